Public Class unhideform
    ''' <summary>
    ''' Row i of ListBox1 shows the entry at index hiddenlist(i) of imagedata.
    ''' </summary>
    Dim hiddenlist As New List(Of Integer)

    Private Sub unhideform_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then listhidden()
    End Sub

    Sub listhidden()
        ListBox1.Items.Clear()
        hiddenlist.Clear()
        For first As Integer = 0 To imagedata.Count - 1
            If Not imagedata.Item(first).visible Then
                hiddenlist.Add(first)
                ListBox1.Items.Add(imagedata.Item(first).imagename & "   " & imagedata.Item(first).ownername)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Brings the chosen entry back and, with Totals = "same", its set, as hideimage hid it.
    ''' Refilling the list raises this again with no row chosen.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Hidden -= setvisible(entryset(hiddenlist(ListBox1.SelectedIndex)), True)
        hidgroups -= 1
        listhidden()
        Thumbsform.drawthumbs()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
