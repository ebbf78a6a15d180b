''' <summary>
''' Forwards every mouse click on the form and on Clublabel, complabel and roundlabel to
''' imageform.PictureBox1_MouseDown, passing the original sender and event arguments unchanged.
''' </summary>
Public Class announceform
    Private Sub announceform_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' Each handler delegates, so click behaviour lives in one routine on imageform.
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub

    Private Sub Clublabel_MouseClick(sender As Object, e As MouseEventArgs) Handles Clublabel.MouseClick
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub

    Private Sub complabel_MouseClick(sender As Object, e As MouseEventArgs) Handles complabel.MouseClick
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub

    Private Sub roundlabel_MouseClick(sender As Object, e As MouseEventArgs) Handles roundlabel.MouseClick
        imageform.PictureBox1_MouseDown(sender, e)
    End Sub
End Class
