Public Class buttonform
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        imageform.nextimage()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        imageform.previmage()
    End Sub

    ''' <summary>
    ''' timerun sets the text to "Stop Timer", and the timer puts "Start Timer" back once round.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Button3.Text = "Start Timer" Then
            imageform.timerun()
        Else
            imageform.Showtimer.Stop()
            Button3.Text = "Start Timer"
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        hideimage()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        unhideform.Show()
    End Sub

    ''' <summary>
    ''' The score buttons open below the panel, which stays on top of them on one screen.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim scoreform As Form
        If My.Settings.scoretype = "123" Then scoreform = scorebuttons Else scoreform = numberform
        scoreform.Show()
        scoreform.Location = New Point(Left, Top + Height)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        setimeform.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Thumbrepeatform.Visible Then Thumbrepeatform.Hide() Else Thumbrepeatform.Show()
    End Sub

    ''' <summary>
    ''' Thumbsform's FormClosed puts the text back to "Thumbnails".
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Thumbsform.Visible Then
            Thumbsform.Close()
        Else
            Thumbsform.Show()
            Button14.Text = "Close Thumbnails"
        End If
    End Sub

    ''' <summary>
    ''' Scores are written before the show closes; imageform's FormClosed enables the main window.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If scored Then write_score(True)
        imageform.Close()
        scorebuttons.Close()
        numberform.Close()
        Thumbrepeatform.Close()
        Close()
        If scored And My.Settings.showresult Then Winnersform.Show()
    End Sub

    ''' <summary>
    ''' Hides the entry on show and, with Totals = "same", its set, then shows the next visible
    ''' entry. The last visible entry is never hidden, so nextimage always finds one.
    ''' </summary>
    Public Sub hideimage()
        Dim entries As List(Of Integer)
        Dim stillshown As Integer = 0

        If Form1.Picturelist.SelectedIndex = -1 Then
            MsgBox("There is no image on show to hide.")
            Exit Sub
        End If
        entries = entryset(Form1.Picturelist.SelectedIndex)
        For first As Integer = 0 To imagedata.Count - 1
            If imagedata.Item(first).visible And Not entries.Contains(first) Then stillshown += 1
        Next
        If stillshown = 0 Then
            MsgBox("The last image on show cannot be hidden.")
            Exit Sub
        End If
        Hidden += setvisible(entries, False)
        hidgroups += 1
        ' showimage redraws an open gallery, and the gallery redraws the shortlist.
        imageform.nextimage()
        If Not Thumbsform.Visible Then Thumbrepeatform.drawthumbs2()
    End Sub
End Class
