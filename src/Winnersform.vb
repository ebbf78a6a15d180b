Public Class Winnersform
    Private Sub Winnersform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
    End Sub

    ''' <summary>
    ''' The form is hidden, not closed, when a new show starts, so the list is rebuilt each time it
    ''' is shown.
    ''' </summary>
    Private Sub Winnersform_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then listwinners()
    End Sub

    ''' <summary>
    ''' Scored entries, highest score first; equal scores keep play order.
    ''' </summary>
    Sub listwinners()
        Dim entries As New List(Of Filerecord)
        ListBox1.Items.Clear()
        For Each filedata As Filerecord In imagedata
            If filedata.score <> My.Settings.enter Then entries.Add(filedata)
        Next
        For Each filedata As Filerecord In entries.OrderByDescending(Function(entry) entry.score)
            ListBox1.Items.Add(placing(filedata.score) & "   " & filedata.imagename & "   " & filedata.ownername)
        Next
    End Sub

    ''' <summary>
    ''' The placing's name in 1,2,3 mode, else the score itself.
    ''' </summary>
    Function placing(score As Integer) As String
        If My.Settings.scoretype = "123" Then
            Select Case score
                Case My.Settings.First : Return "First"
                Case My.Settings.Second : Return "Second"
                Case My.Settings.Third : Return "Third"
                Case My.Settings.Highly : Return "Highly Commended"
                Case My.Settings.Commended : Return "Commended"
            End Select
        End If
        Return score.ToString
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
