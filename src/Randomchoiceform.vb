''' <summary>
''' Dialog that mirrors the randomised setting in CheckBox1: loading copies the setting into the box
''' and sets the form 10 pixels in from Form1's corner. Closing writes the box back to the setting,
''' refreshes Form1's display and refetches files when redraw is set.
''' </summary>
Public Class Randomchoiceform
    Private Sub Randomchoiceform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
        If My.Settings.randomised Then
            CheckBox1.CheckState = CheckState.Checked
        Else
            CheckBox1.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Closing by any route, not only OK, saves the choice to settings.
    ''' </summary>
    Private Sub Randomchoiceform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If CheckBox1.CheckState = CheckState.Checked Then
            My.Settings.randomised = True
        Else
            My.Settings.randomised = False
        End If
        Form1.setdisplayupdate()
        If redraw Then fetch_the_files()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The setting is saved by the FormClosed handler.
        Close()
    End Sub
End Class
