Public Class scorebuttons
    ''' <summary>
    ''' First, Second and Third go to one entry (one set in Panels mode) each.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If firstset Then
            MsgBox("First has already been awarded.")
        Else
            firstset = placing(My.Settings.First)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If secondset Then
            MsgBox("Second has already been awarded.")
        Else
            secondset = placing(My.Settings.Second)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If thirdset Then
            MsgBox("Third has already been awarded.")
        Else
            thirdset = placing(My.Settings.Third)
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        placing(My.Settings.Highly)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        placing(My.Settings.Commended)
    End Sub

    ''' <summary>
    ''' Stores value through numberform.scorevalue and returns True when the entry on show holds it.
    ''' Awarded is set first so that scorevalue's redraw shows the placing on the thumbnail.
    ''' </summary>
    Function placing(value As Integer) As Boolean
        Awarded = True
        numberform.scorevalue(value)
        Return Form1.Picturelist.SelectedIndex <> -1 AndAlso imagedata.Item(Form1.Picturelist.SelectedIndex).score = value
    End Function
End Class
