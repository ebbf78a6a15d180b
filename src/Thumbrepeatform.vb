''' <summary>
''' Shows, in a window set 50 pixels inside imageform on every side, thumbnails of the visible
''' images whose score still equals My.Settings.enter. The panel is rebuilt on load and again at the
''' end of each Thumbsform redraw.
''' </summary>
Public Class Thumbrepeatform

    Private Sub Thumbrepeatform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Top = imageform.Top + 50
        Left = imageform.Left + 50
        Width = imageform.Width - 100
        Height = imageform.Height - 100


        drawthumbs2()
    End Sub
    Public Sub drawthumbs2()
        Dim i As Integer

        Dim newthumb As PictureBox
        disposethumbs(FlowLayoutPanel1)
        FlowLayoutPanel1.Controls.Clear()


        ' firstgroup stays True for every image unless Totals is "same"; then only the first image
        ' in each run of consecutive records with the same owner passes, so an owner who reappears
        ' later starts a new run.
        Dim firstgroup As Boolean = True
        Dim swap As Boolean = True
        Dim oldname As String = ""
        For i = 0 To Form1.Picturelist.Items.Count - 1
            If My.Settings.Totals = "same" Then
                If swap = True Then
                    firstgroup = True
                    swap = False
                    oldname = imagedata(i).ownername
                Else
                    If imagedata(i).ownername = oldname Then
                        firstgroup = False
                    Else
                        firstgroup = True
                        oldname = imagedata(i).ownername
                    End If
                End If
            End If

            If imagedata(i).visible = True And imagedata(i).score = My.Settings.enter And firstgroup = True Then
                newthumb = New PictureBox
                ' thumbsize is the number of columns, less a 10-pixel margin each; for example, a
                ' 600-pixel panel with thumbsize 5 gives 600 / 5 - 10 = 110-pixel squares.
                newthumb.Width = FlowLayoutPanel1.Width / My.Settings.thumbsize - 10
                newthumb.Height = newthumb.Width
                newthumb.SizeMode = PictureBoxSizeMode.Zoom
                newthumb.ImageLocation = Form1.folderlabel.Text + imagedata(i).filepath

                FlowLayoutPanel1.Controls.Add(newthumb)

            End If
        Next
    End Sub
End Class
