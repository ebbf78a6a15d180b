''' <summary>
''' Fills the About box from the assembly's info when it loads and closes it on OK; Version.Text
''' serves as the format string, so the version appears where the designer text holds {0}.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' As SplashScreen1 does: the title, or the assembly name when there is none.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Version.Text = String.Format(Version.Text, My.Application.Info.Version.ToString)
        Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub
End Class
