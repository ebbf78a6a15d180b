''' <summary>
''' Fills a panel, placed one pixel to the right of Form1, with a square thumbnail for each visible
''' image, coloured by award placing and given a name-and-placing tooltip, then refreshes
''' Thumbrepeatform. Left-clicking a thumbnail selects the matching Picturelist entry, shows it in
''' imageform and redraws. Right-clicking cycles the size through 6, 5 and 4 per row and redraws.
''' Closing the form restores the Thumbnails button label and hides Thumbrepeatform.
''' </summary>
Public Class Thumbsform
    ' One tooltip serves every redraw; it is emptied before each redraw and disposed with the form.
    Private ReadOnly NewToolTip As New ToolTip()

    Private Sub Thumbsform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Top = Form1.Top
        Left = Form1.Left + Form1.Width + 1
        drawthumbs()
    End Sub
    Public Sub drawthumbs()
        Dim i As Integer
        Dim newthumb As PictureBox
        ' Tooltips tied to the previous thumbnails are dropped before those boxes are removed, so
        ' the shared tooltip holds entries only for the current set.
        NewToolTip.RemoveAll()
        disposethumbs(FlowLayoutPanel1)
        FlowLayoutPanel1.Controls.Clear()
        FlowLayoutPanel1.BackColor = Color.Black

        For i = 0 To Form1.Picturelist.Items.Count - 1
            If imagedata(i).visible = True Then

                newthumb = New PictureBox
                newthumb.Width = FlowLayoutPanel1.Width / My.Settings.thumbsize - 10
                newthumb.Height = newthumb.Width

                newthumb.SizeMode = PictureBoxSizeMode.Zoom
                newthumb.BorderStyle = BorderStyle.None
                newthumb.BackColor = Color.Black
                newthumb.ImageLocation = Form1.folderlabel.Text + imagedata(i).filepath

                Dim Awardname As String

                ' Until an award is given the placings stand at -1, which no score takes.
                Select Case imagedata(i).score
                    ' Case order settles ties: if two placings share a score, or one equals enter,
                    ' the earlier case wins.
                    Case If(Awarded, My.Settings.First, -1)
                        Awardname = "First"
                        newthumb.BorderStyle = BorderStyle.FixedSingle
                        newthumb.BackColor = Color.Gold
                    Case If(Awarded, My.Settings.Second, -1)
                        Awardname = "Second"
                        newthumb.BorderStyle = BorderStyle.FixedSingle
                        newthumb.BackColor = Color.Silver
                    Case If(Awarded, My.Settings.Third, -1)
                        Awardname = "Third"
                        newthumb.BorderStyle = BorderStyle.FixedSingle
                        newthumb.BackColor = Color.DarkGoldenrod
                    Case If(Awarded, My.Settings.Highly, -1)
                        Awardname = "Highly Commended"
                        newthumb.BorderStyle = BorderStyle.FixedSingle
                        newthumb.BackColor = Color.DeepSkyBlue
                    Case If(Awarded, My.Settings.Commended, -1)
                        Awardname = "Commended"
                        newthumb.BorderStyle = BorderStyle.FixedSingle
                        newthumb.BackColor = Color.LightSkyBlue
                    ' Images still holding the entry score get no label, no border and a black
                    ' background.
                    Case My.Settings.enter
                        Awardname = ""
                        newthumb.BorderStyle = BorderStyle.None
                        newthumb.BackColor = Color.Black
                    ' Any other score appears as its number in the tooltip, keeping the plain
                    ' black look set above.
                    Case Else
                        Awardname = imagedata(i).score.ToString
                End Select

                NewToolTip.SetToolTip(newthumb, imagedata(i).imagename + "  " + Awardname)

                AddHandler newthumb.MouseDown, AddressOf pbox_MouseDown

                ' The match is on filepath rather than on index, so every record sharing the
                ' selected file gets the raised border. That border replaces any award border,
                ' though the award colour stays.
                If Form1.Picturelist.SelectedIndex <> -1 Then
                    If imagedata(i).filepath = imagedata(Form1.Picturelist.SelectedIndex).filepath Then newthumb.BorderStyle = BorderStyle.Fixed3D
                End If

                FlowLayoutPanel1.Controls.Add(newthumb)
                newthumb.Show()
                FlowLayoutPanel1.Refresh()

            End If
        Next i
        ' Keeps the repeat view in step with each redraw of this panel.
        Thumbrepeatform.drawthumbs2()
    End Sub

    Sub pbox_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then

            Dim Thumblocation As String = CType(sender, PictureBox).ImageLocation 'get info from the thumbnail clicked
            Dim i As Integer
            For i = 0 To Form1.Picturelist.Items.Count - 1
                ' The clicked box is traced back to its record by rebuilding the same
                ' folder-plus-filepath string used for ImageLocation. Each match selects and
                ' shows, so with duplicate paths the last one stays selected.
                If Form1.folderlabel.Text + imagedata(i).filepath = Thumblocation Then
                    Form1.Picturelist.SelectedIndex = i
                    imageform.showimage()
                End If
            Next
            drawthumbs()
        End If
        If e.Button = MouseButtons.Right Then

            ' A size other than 4, 5 or 6 is left as it is, so the cycle only moves once the
            ' setting holds one of these.
            If My.Settings.thumbsize = 6 Then
                My.Settings.thumbsize = 5
            ElseIf My.Settings.thumbsize = 5 Then
                My.Settings.thumbsize = 4
            ElseIf My.Settings.thumbsize = 4 Then
                My.Settings.thumbsize = 6
            End If
            drawthumbs()
        End If
    End Sub

    Private Sub Thumbsform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        buttonform.Button14.Text = "Thumbnails"
        NewToolTip.Dispose()
        Thumbrepeatform.Visible = False
    End Sub

    Private Sub FlowLayoutPanel1_MouseEnter(sender As Object, e As EventArgs) Handles FlowLayoutPanel1.MouseEnter
        ' Gives this form focus as soon as the pointer enters the panel, without a click.
        Focus()
    End Sub
End Class
