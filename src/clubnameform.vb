''' <summary>
''' Edits the club setting: the text box starts from My.Settings.club, and closing the form by any
''' route saves it and retitles Form1.
''' </summary>
Public Class clubnameform


    Private Sub clubnameform_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
        clubnamebox.Text = My.Settings.club
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub clubnameform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.club = clubnamebox.Text
        ' VB's string comparison treats an empty string as equal to Nothing, so clearing the box
        ' gives the title "Pictures".
        If My.Settings.club = Nothing Then
            Form1.Text = "Pictures"
        Else
            Form1.Text = My.Settings.club
        End If

    End Sub
End Class
