''' <summary>
''' Full-screen slideshow of the images listed in Form1.Picturelist, where the list's SelectedIndex
''' chooses which imagedata entry is shown. Mouse clicks and keys step forward or back, wrapping at
''' either end and skipping entries whose visible flag is False. Showtimer steps forward on its own
''' until the selection returns to where the run began. With one screen the form fills it and hides
''' the cursor. With several screens it moves to the next screen and opens buttonform at once. Title
''' and announcement overlays sit above the image, and closing the form closes the helper forms.
''' </summary>
Public Class imageform
    ''' <summary>
    ''' Set by a key pressed with Ctrl held and cleared by any other key; while it is set, the next
    ''' left click hides the image through buttonform instead of advancing.
    ''' </summary>
    Dim cont As Boolean
    ''' <summary>
    ''' Index selected when timerun began; Showtimer_Tick ends the run when the selection returns to
    ''' it.
    ''' </summary>
    Dim firstimage As Integer

    Private Sub imageform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim screens As Screen() = Screen.AllScreens
        Dim me_screen As Screen = Screen.FromControl(Me)
        Dim which_screen As Integer = Array.IndexOf(screens, me_screen)

        ' The single-screen branch fills the screen, while the multi-screen branch targets the
        ' next screen and shows the button panel straight away.
        If screens.Length = 1 Then
            Me.Top = 0
            Me.Left = 0
            ' The screen's size now: Mono maximizes only later, and the banner is placed from it.
            Me.Size = me_screen.Bounds.Size
            Me.WindowState = FormWindowState.Maximized
            Cursor.Hide()
        Else

            ' Find the current workspace in the screen
            ' following the one the window is displayed on.
            ' i.e. go to one screen to the right
            ' or to the first screen if we are at one with the highest coordinate.
            Dim next_screen As Screen =
            screens((which_screen + 1) Mod screens.Length)
            ' The next screen wraps by Mod: with two screens and the window on index 1, (1 + 1)
            ' Mod 2 = 0 picks the first screen.
            Dim bounds As Rectangle = next_screen.WorkingArea

            ' Position the window at the center of the next workspace.
            ' How to center the window:
            ' http://stackoverflow.com/questions/2648755/how-to-center-a-window-with-multiple-screen-in-vb-net.
            Dim pt_center As New Point(
            bounds.Width \ 2,
            bounds.Height \ 2)
            ' For a 1920x1080 working area whose left edge is 1920, the window's corner goes to
            ' (2880, 540), a point inside the target screen.
            Dim dest_pt As New Point(
            pt_center.X + bounds.Left,
            pt_center.Y + bounds.Top)
            Me.Location = dest_pt

            ' Maximize window.
            Me.WindowState = FormWindowState.Maximized
            showbuttons()
        End If
        PictureBox1.Width = Width
        PictureBox1.Height = Height
        ' With -1 as the selection, a left click moves to index 0, and a right click sees -1 and
        ' starts the timer instead, matching the banner text.
        Form1.Picturelist.SelectedIndex = -1

        If screens.Length = 1 Then
            titleshowform.titlelabel.Text = " Left click to show the first image or right click to start the timer"
            titleshowform.Width = titleshowform.titlelabel.Width + 20
            titleshowform.Top = Me.Top + 10
            titleshowform.Left = Me.Left + 10
            titleshowform.TopMost = True
            titleshowform.Show()
        End If

        ' The announcement appears only when a competition name is entered, centred on the window
        ' at half its width.
        If Form1.compname.Text <> "" Then
            announceform.Clublabel.Text = My.Settings.club
            announceform.complabel.Text = Form1.compname.Text
            announceform.roundlabel.Text = Form1.roundname.Text
            announceform.Width = Me.Width / 2
            announceform.Top = Me.Top + Me.Height / 2 - announceform.Height / 2
            announceform.Left = Me.Left + Me.Width / 2 - announceform.Width / 2
            announceform.TopMost = True
            announceform.Show()

        End If
    End Sub

    ''' <summary>
    ''' Middle toggles the control panel, left advances or hides the image, and right steps back or
    ''' starts the timer.
    ''' </summary>
    Public Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Middle Then
            titleshowform.Hide()
            announceform.Close()
            showbuttons()
        End If
        If e.Button = MouseButtons.Left Then
            If cont Then
                buttonform.hideimage()
                cont = False
            Else
                nextimage()
            End If
        End If
        If e.Button = MouseButtons.Right Then
            previmage()
        End If

    End Sub

    Sub showimage()
        ' The folder text and the entry's filepath are joined as they stand, so any separator
        ' between them must come from one of them.
        PictureBox1.ImageLocation = Form1.folderlabel.Text + imagedata(Form1.Picturelist.SelectedIndex).filepath
        ' The title time is in seconds, so a setting of 3 gives a 3000 ms interval, and 0 turns
        ' titles off.
        If My.Settings.titletime > 0 Then
            titletimer.Interval = My.Settings.titletime * 1000
            titleshowform.titlelabel.Text = imagedata(Form1.Picturelist.SelectedIndex).imagename

            titleshowform.Show()
            titleshowform.Top = Me.Top + 10
            titleshowform.Left = Me.Left + 10
            titleshowform.Width = titleshowform.titlelabel.Width + 20
            titletimer.Start()
        End If
        Me.Refresh()

        If Thumbsform.Visible Then
            Thumbsform.drawthumbs()
        End If
    End Sub

    Private Sub titletimer_Tick(sender As Object, e As EventArgs) Handles titletimer.Tick
        ' The timer fires once per image, so the title is hidden after a single interval.
        titletimer.Stop()

        titleshowform.TopMost = False
        titleshowform.Hide()
    End Sub

    Sub timerun()
        Showtimer.Interval = My.Settings.showtime * 1000
        firstimage = Form1.Picturelist.SelectedIndex
        ' Steps forward with wrap: on a five-item list at index 4, the index is set to -1 and then
        ' raised to 0, repeating until a visible entry is reached.
        Do
            If Form1.Picturelist.SelectedIndex = Form1.Picturelist.Items.Count - 1 Then Form1.Picturelist.SelectedIndex = -1
            Form1.Picturelist.SelectedIndex += 1
        Loop Until imagedata(Form1.Picturelist.SelectedIndex).visible = True
        showimage()
        Showtimer.Start()
        buttonform.Button3.Text = "Stop Timer"
    End Sub

    Private Sub Showtimer_Tick(sender As Object, e As EventArgs) Handles Showtimer.Tick
        Showtimer.Stop()
        ' The run ends once the selection is back at the starting image; the timer stays stopped,
        ' and the button offers Start again.
        If Form1.Picturelist.SelectedIndex = firstimage Then
            buttonform.Button3.Text = "Start Timer"
        Else
            ' A run begun with nothing selected counts index 0 as its start, so it ends when the
            ' selection comes back there.
            If firstimage = -1 Then firstimage = 0
            Do
                If Form1.Picturelist.SelectedIndex = Form1.Picturelist.Items.Count - 1 Then Form1.Picturelist.SelectedIndex = -1
                Form1.Picturelist.SelectedIndex += 1
            Loop Until imagedata(Form1.Picturelist.SelectedIndex).visible = True
            showimage()
            Showtimer.Start()
        End If
    End Sub


    Public Sub imageform_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Any key without Ctrl clears the overlays, toggles the panel and clears cont.
        If e.Control = False Then
            titleshowform.Hide()
            announceform.Hide()
            showbuttons()
            cont = False
        Else
            cont = True
        End If

    End Sub

    Private Sub imageform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Thumbsform.Close()
        titleshowform.Close()
        unhideform.Close()
        setimeform.Close()
        Showtimer.Stop()
        announceform.Close()
        Form1.Enabled = True
    End Sub

    ''' <summary>
    ''' With one screen the panel toggles, and hiding it also hides the helper forms and the cursor;
    ''' with several screens it is only ever shown and focused.
    ''' </summary>
    Sub showbuttons()

        Dim screens As Screen() = Screen.AllScreens
        Dim me_screen As Screen = Screen.FromControl(Me)

        If screens.Length = 1 Then
            buttonform.Left = 50
            buttonform.Top = 50
            buttonform.TopMost = True

            If buttonform.Visible Then
                buttonform.Hide()
                Thumbsform.Hide()
                unhideform.Hide()
                setimeform.Hide()
                scorebuttons.Hide()
                numberform.Hide()
                Cursor.Hide()
            Else
                buttonform.Show()
                Cursor.Show()
            End If
        Else
            If Not buttonform.Visible Then
                buttonform.Top = Form1.Top
                ' The panel goes just right of Form1; if Form1's left edge is 1000 and its width
                ' 950, the panel's left is 1951, past a 1920 right edge, so it moves to the
                ' working area's left edge.
                buttonform.Left = Form1.Left + Form1.Width + 1
                If buttonform.Left > me_screen.WorkingArea.Right Then
                    buttonform.Left = me_screen.WorkingArea.Left
                End If
                buttonform.Show()
            End If
            buttonform.Focus()
        End If

    End Sub

    Sub nextimage()
        titletimer.Stop()
        titleshowform.Hide()
        announceform.Close()
        Do
            ' Steps forward with wrap, going from the last index back to 0.
            If Form1.Picturelist.SelectedIndex < Form1.Picturelist.Items.Count - 1 Then
                Form1.Picturelist.SelectedIndex += 1
            Else
                Form1.Picturelist.SelectedIndex = 0
            End If
        Loop Until imagedata(Form1.Picturelist.SelectedIndex).visible = True
        showimage()

    End Sub

    Sub previmage()
        titletimer.Stop()
        titleshowform.Hide()
        announceform.Close()

        ' With nothing selected, a right click starts the timed run instead of stepping back.
        If Form1.Picturelist.SelectedIndex = -1 Then
            timerun()
            buttonform.Button3.Text = "Stop Timer"
            announceform.Close()
        Else
            Do
                ' Steps back with wrap, going from index 0 to the last index.
                If Form1.Picturelist.SelectedIndex > 0 Then
                    Form1.Picturelist.SelectedIndex -= 1
                Else
                    Form1.Picturelist.SelectedIndex = Form1.Picturelist.Items.Count - 1
                End If
            Loop Until imagedata(Form1.Picturelist.SelectedIndex).visible = True
            showimage()
        End If
    End Sub

End Class
