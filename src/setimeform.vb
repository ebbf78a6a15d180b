''' <summary>
''' Lets the user edit the show time and title time, and saves each value to My.Settings as it
''' changes. The title time is kept no greater than the show time, and closing the form asks Form1
''' to refresh its display.
''' </summary>
Public Class setimeform

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub


    Private Sub setimeform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = Form1.Top + 10
        Me.Left = Form1.Left + 10
        setshow.Value = My.Settings.showtime
        setitle.Value = My.Settings.titletime

    End Sub

    Private Sub setshow_ValueChanged(sender As Object, e As EventArgs) Handles setshow.ValueChanged

        ' A show time of zero becomes 1. Assigning Value raises ValueChanged again, so the check
        ' below runs on the new value.
        If setshow.Value = 0 Then
            setshow.Value = 1
        End If

        ' If the title time would exceed the new show time, the saved show time is restored and
        ' nothing is saved. For example, with a title time of 5, lowering the show time to 4 snaps
        ' it back.
        If setitle.Value > setshow.Value Then
            setshow.Value = My.Settings.showtime
            MsgBox(" The Title time cannot be more than the Show time")
            Exit Sub
        End If

        My.Settings.showtime = CInt(setshow.Value)
    End Sub

    Private Sub setitle_ValueChanged(sender As Object, e As EventArgs) Handles setitle.ValueChanged

        If setitle.Value > setshow.Value Then
            setitle.Value = My.Settings.titletime
            MsgBox(" The Title time cannot be more than the Show time")
            Exit Sub
        End If

        My.Settings.titletime = CInt(setitle.Value)
    End Sub

    Private Sub setimeform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.setdisplayupdate()
    End Sub
End Class
