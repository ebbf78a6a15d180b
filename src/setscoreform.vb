''' <summary>
''' Edits six score thresholds held in My.Settings and keeps them strictly decreasing, from first
''' down to enter, with each value at least one below the one above. Each ValueChanged handler
''' raises the Minimum of the control above and lowers the Maximum of the control below. Values are
''' saved only when the form closes, and then Form1 refreshes its display.
''' </summary>
Public Class setscoreform

    Private Sub setscoreform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each assignment fires its handler and tightens neighbouring limits. Loading from the top
        ' down lets setfirst cap setsecond before setsecond is set.
        setfirst.Value = My.Settings.First
        setsecond.Value = My.Settings.Second
        setthird.Value = My.Settings.Third
        setcom.Value = My.Settings.Commended
        sethigh.Value = My.Settings.Highly
        setenter.Value = My.Settings.enter

        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
    End Sub

    Private Sub setfirst_ValueChanged(sender As Object, e As EventArgs) Handles setfirst.ValueChanged
        ' For example, first at 10 caps second at 9; second at 7 then lifts first's minimum to 8
        ' and caps third at 6.
        setsecond.Maximum = setfirst.Value - 1
    End Sub

    Private Sub setsecond_ValueChanged(sender As Object, e As EventArgs) Handles setsecond.ValueChanged
        setfirst.Minimum = setsecond.Value + 1
        setthird.Maximum = setsecond.Value - 1
    End Sub

    Private Sub setthird_ValueChanged(sender As Object, e As EventArgs) Handles setthird.ValueChanged

        setsecond.Minimum = setthird.Value + 1
        sethigh.Maximum = setthird.Value - 1
    End Sub

    Private Sub sethigh_ValueChanged(sender As Object, e As EventArgs) Handles sethigh.ValueChanged
        setthird.Minimum = sethigh.Value + 1
        setcom.Maximum = sethigh.Value - 1
    End Sub

    Private Sub setcom_ValueChanged(sender As Object, e As EventArgs) Handles setcom.ValueChanged
        sethigh.Minimum = setcom.Value + 1
        setenter.Maximum = setcom.Value - 1

    End Sub

    Private Sub setenter_ValueChanged(sender As Object, e As EventArgs) Handles setenter.ValueChanged
        setcom.Minimum = setenter.Value + 1
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub setscoreform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing the form by any route saves all six values, not only closing through Button1.
        My.Settings.enter = CInt(setenter.Value)
        My.Settings.Commended = CInt(setcom.Value)
        My.Settings.Highly = CInt(sethigh.Value)
        My.Settings.Third = CInt(setthird.Value)
        My.Settings.Second = CInt(setsecond.Value)
        My.Settings.First = CInt(setfirst.Value)
        Form1.setdisplayupdate()
    End Sub
End Class
