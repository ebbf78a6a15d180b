''' <summary>
''' Saves the user's totals mode ("normal", "same" or "add") and score type ("123" or "20") to
''' My.Settings as soon as each radio button is used. The "add" mode forces the "20" score type and
''' disables Panel1, while the other two modes enable it again. Load restores the buttons from the
''' saved settings, and closing the form calls Form1.setdisplayupdate.
''' </summary>
Public Class Totalchoiceform
    Private Sub Choosenone_Click(sender As Object, e As EventArgs) Handles Choosenone.Click
        Panel1.Enabled = True
        My.Settings.Totals = "normal"
    End Sub

    Private Sub Choosesame_Click(sender As Object, e As EventArgs) Handles Choosesame.Click
        Panel1.Enabled = True
        My.Settings.Totals = "same"
    End Sub

    Private Sub Chooseadd_CheckedChanged(sender As Object, e As EventArgs) Handles Chooseadd.CheckedChanged
        My.Settings.Totals = "add"
        ' Checking this button fires choosenum_CheckedChanged, which saves scoretype "20".
        choosenum.Checked = True
        Panel1.Enabled = False
    End Sub

    Private Sub Totalchoiceform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
        If My.Settings.Totals = "normal" Then
            Choosenone.Checked = True
            Panel1.Enabled = True
        End If

        If My.Settings.Totals = "add" Then
            Chooseadd.Checked = True
            choosenum.Checked = True
            Panel1.Enabled = False
        End If
        If My.Settings.Totals = "same" Then
            Choosesame.Checked = True
            Panel1.Enabled = True
        End If
        If My.Settings.scoretype = "123" Then
            choosepos.Checked = True
        Else
            choosenum.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Totalchoiceform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.setdisplayupdate()
    End Sub

    Private Sub choosepos_CheckedChanged(sender As Object, e As EventArgs) Handles choosepos.CheckedChanged
        My.Settings.scoretype = "123"
    End Sub

    Private Sub choosenum_CheckedChanged(sender As Object, e As EventArgs) Handles choosenum.CheckedChanged
        My.Settings.scoretype = "20"
    End Sub
End Class
