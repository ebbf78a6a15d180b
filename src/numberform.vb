''' <summary>
''' Lets the user score the image selected in Form1's Picturelist by clicking one of twenty buttons,
''' each of which passes its own number, 1 to 20, to scorevalue. scorevalue finds the record at the
''' same index in imagedata and asks for confirmation if that record already holds a score other
''' than My.Settings.enter. It then writes the new score back at that index. When the Totals setting
''' is "same" it also calls samescores, and it sets the scored flag. After scoring, each button
''' moves imageform to the next image if CheckBox1 is checked.
''' </summary>
Public Class numberform
    ''' <summary>
    ''' Holds the selected record only between reading it and reinserting it inside scorevalue; no
    ''' other member here uses it.
    ''' </summary>
    Dim thisrecord As Filerecord
    ''' <summary>
    ''' Every button handler follows this pattern with its own number. Scoring runs before any move
    ''' to the next image, so the score goes to the image that was selected when the button was
    ''' clicked.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        scorevalue(1)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        scorevalue(2)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        scorevalue(3)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        scorevalue(4)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        scorevalue(5)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        scorevalue(6)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        scorevalue(7)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        scorevalue(8)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        scorevalue(9)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        scorevalue(10)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        scorevalue(11)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        scorevalue(12)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        scorevalue(13)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        scorevalue(14)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        scorevalue(15)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        scorevalue(16)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        scorevalue(17)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        scorevalue(18)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        scorevalue(19)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        scorevalue(20)
        If CheckBox1.Checked Then
            imageform.nextimage()
        End If
    End Sub
    ''' <summary>
    ''' Stores value exactly as passed, with no range check; the buttons in this form only pass 1 to
    ''' 20.
    ''' </summary>
    Public Sub scorevalue(value As Integer)
        ' SelectedIndex of -1 means nothing is selected, so no record is touched, but the
        ' thumbnails are still redrawn at the end.
        If Not Form1.Picturelist.SelectedIndex = -1 Then
            Dim cancelall As Boolean = False
            ' My.Settings.enter marks a record as unscored, so a record holding any other value
            ' asks before it is overwritten. For example, if the record holds 7 and the user
            ' clicks 3, answering No keeps 7.
            If Not imagedata.Item(Form1.Picturelist.SelectedIndex).score = My.Settings.enter Then  'checking if the image has already been scored
                Dim response = MsgBox("This image has already been assigned a score, do you want to change it?", MsgBoxStyle.YesNo)
                If response = MsgBoxResult.No Then
                    cancelall = True
                Else
                    ' This message appears before the new score is actually written, which happens
                    ' in the block below.
                    MsgBox("New score assigned")
                End If
            End If
            If Not cancelall Then
                ' The same SelectedIndex is used for imagedata, so this relies on Picturelist
                ' entries and imagedata records sharing the same positions.
                thisrecord = CType(imagedata.Item(Form1.Picturelist.SelectedIndex), Filerecord) 'I thought it would save code if I assigned the current record to a 'thisrecord' variable to deal 
                'with then assign it back to the imagedata list at the end
                thisrecord.score = value
                imagedata.RemoveAt(Form1.Picturelist.SelectedIndex) 'the reason that to change a score, the orignal record has to be removed with removeAt then a new
                'record has to be inserted. Any other way, an amended record just doesn't seem to work, it puts a blank in its place
                imagedata.Insert(Form1.Picturelist.SelectedIndex, thisrecord)
                ' samescores receives the newly assigned value, and only when the setting equals
                ' "same"; any other setting skips it.
                If My.Settings.Totals = "same" Then
                    samescores(value)
                End If
                ' Set only when a score was actually written, not on cancel or when nothing is
                ' selected.
                scored = True
            Else
                MsgBox("Score assignment cancelled")
            End If
        End If
        ' Runs on every call, whether the score was written, cancelled, or skipped for lack of a
        ' selection.
        Thumbsform.drawthumbs()
    End Sub

End Class
