''' <summary>
''' Passes clicks on the form and its title label, and key presses, to imageform's handlers, so this
''' form reacts to input the way imageform does.
''' </summary>
Public Class titleshowform
    Private Sub titleshowform_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub

    Private Sub titlelabel_MouseClick(sender As Object, e As MouseEventArgs) Handles titlelabel.MouseClick
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub
    Private Sub titleshowform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        imageform.imageform_KeyDown(sender, e)
    End Sub
End Class
