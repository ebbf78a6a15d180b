Public Class scorebuttons
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        once(firstset, My.Settings.First, "First")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        once(secondset, My.Settings.Second, "Second")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        once(thirdset, My.Settings.Third, "Third")
    End Sub

    ''' <summary>
    ''' First, Second and Third go to one entry (one set in Panels mode) each: placed becomes True
    ''' once the placing is stored, and a second one is refused.
    ''' </summary>
    Sub once(ByRef placed As Boolean, value As Integer, name As String)
        If placed Then
            MsgBox(name & " has already been awarded.")
        Else
            placed = placing(value)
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
