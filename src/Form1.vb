''' <summary>
''' Drives the main window of a picture show. The user picks a folder, and its picture list is
''' either loaded from a saved pictures.dat or built fresh. That list can then be shown, saved or
''' reset, and settings for scoring, totals, timing, randomisation and result display are edited
''' from menu items or by clicking the summary panels. Each handler opens a helper form or calls a
''' shared routine, and they share state such as path, the score flags and the picture list. After a
''' change to My.Settings, calling setdisplayupdate refreshes the summary labels.
''' </summary>
Public Class Form1
    Private Sub GetPicturesButton_Click(sender As Object, e As EventArgs) Handles GetPicturesButton.Click
        ' The list and folder label are cleared before the dialog opens, so cancelling leaves an
        ' empty list with no folder shown.
        Picturelist.Items.Clear()
        folderlabel.Text = "Folder"
        Dim Result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If Result <> DialogResult.Cancel Then
            path = FolderBrowserDialog1.SelectedPath
            ' A pictures.dat saved earlier in the chosen folder takes priority over scanning the
            ' folder again.
            If My.Computer.FileSystem.FileExists(path & "\pictures.dat") Then
                read_the_list()
            Else
                fetch_the_files()
            End If
            ' These shared scoring and award flags are reset so a newly loaded folder starts a
            ' show from scratch.
            Hidden = 0 : hidgroups = 0 : Awarded = False : scored = False
            folderlabel.Text = path
            firstset = False : secondset = False : thirdset = False
            ' Saving is enabled only once a folder has been chosen, and starting a show disables
            ' it again.
            savebutton.Enabled = True
            SaveSettingsToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Sub ShowPicturesButton_Click(sender As Object, e As EventArgs) Handles ShowPicturesButton.Click
        ' A show cannot start with an empty list, so this exits before any form opens.
        If Picturelist.Items.Count = 0 Then MsgBox("No Pictures selected", vbOKOnly) : Exit Sub
        savebutton.Enabled = False
        SaveSettingsToolStripMenuItem.Enabled = False
        imageform.Show()
        Winnersform.Hide()
        ' This form is disabled so its controls take no input while imageform runs the show.
        Me.Enabled = False
    End Sub

    Private Sub ScoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScoresToolStripMenuItem.Click
        scoring()
    End Sub

    Private Sub TimingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimingsToolStripMenuItem.Click
        setimeform.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    Private Sub RandomisationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomisationToolStripMenuItem.Click
        randomising()
    End Sub

    Private Sub TotalsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TotalsToolStripMenuItem.Click
        calculating()
    End Sub

    Private Sub savebutton_Click(sender As Object, e As EventArgs) Handles savebutton.Click
        If Picturelist.Items.Count > 0 Then
            writedatafile()
            ' Settings and play order are written first, and the preview folder is written only if
            ' the user answers Yes.
            write_score(False)
            Dim result As MsgBoxResult = MsgBox("Do you want to create a preview folder?", MsgBoxStyle.YesNo)
            If result = MsgBoxResult.Yes Then writejudgeslist()
            MsgBox("Settings and play order saved in " & path)
        Else
            MsgBox("No Pictures selected", vbOKOnly)
        End If

    End Sub

    Private Sub CopySettingsFromAFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopySettingsFromAFileToolStripMenuItem.Click
        Dim Result As DialogResult = FolderBrowserDialog1.ShowDialog()
        Dim loadpath As String
        If Result <> DialogResult.Cancel Then
            loadpath = FolderBrowserDialog1.SelectedPath
            ' The settings are read from the chosen folder, while path still names the folder
            ' already loaded.
            readsettingsonly(loadpath)
            ' The list is rebuilt with fetch_the_files only when it already held items, and an
            ' empty list stays empty.
            If Picturelist.Items.Count <> 0 Then
                Picturelist.Items.Clear()
                fetch_the_files()
            End If
        End If
    End Sub

    Public Sub setdisplayupdate()
        Dim x As String = ""
        ' Only the scoretype "123" shows the points for each place. Any other value shows the
        ' single range label and blanks the rest.
        If My.Settings.scoretype = "123" Then
            Firstscorelabel.Text = "First: " + My.Settings.First.ToString
            secondscorelabel.Text = "Second: " + My.Settings.Second.ToString
            thirdscorelabel.Text = "Third: " + My.Settings.Third.ToString
            highlyscorelabel.Text = "Highly Commended: " + My.Settings.Highly.ToString
            commendedscorelabel.Text = "Commended: " + My.Settings.Commended.ToString
            enterscorelabel.Text = "Enter: " + My.Settings.enter.ToString
        Else
            Firstscorelabel.Text = "0 to 20" : secondscorelabel.Text = " " : thirdscorelabel.Text = " "
            highlyscorelabel.Text = " " : commendedscorelabel.Text = " " : enterscorelabel.Text = " "
        End If
        ' An unrecognised Totals value leaves x empty, so the label reads just "Mode: ".
        If My.Settings.Totals = "normal" Then x = "Individual"
        If My.Settings.Totals = "same" Then x = "Panels"
        If My.Settings.Totals = "add" Then x = "Battle"
        totalslabel.Text = "Mode: " & x
        ' Only a value of exactly 1 takes the singular.
        If My.Settings.showtime = 1 Then x = " second" Else x = " seconds"
        displaytimelabel.Text = "Display: " & My.Settings.showtime.ToString & x
        ' A title time of 0 means no titles are shown, and 1 takes the singular.
        If My.Settings.titletime = 0 Then x = " no titles" Else If My.Settings.titletime = 1 Then x = " 1 second" Else x = My.Settings.titletime.ToString & " seconds"
        titletimelable.Text = "Title :  " & x
        If My.Settings.randomised Then x = "on" Else x = "off"
        sortorderlabel.Text = "Randomisation: " + x
        If My.Settings.showresult Then
            resultshowlabel.Text = "Results Shown"
        Else
            resultshowlabel.Text = "Results Not Shown"
        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        setdisplayupdate()
        ' In Visual Basic, comparing a String with Nothing is also true for an empty string, so an
        ' unset or blank club name gives the default title.
        If My.Settings.club = Nothing Then
            Me.Text = "Pictures"
        Else
            Me.Text = My.Settings.club

            ToolTip1.SetToolTip(Me.GetPicturesButton, "Choose the directory containing the pictures to show")
            ToolTip1.SetToolTip(Me.savebutton, "Save the settings and display order to show later")
            ToolTip1.SetToolTip(Me.ShowPicturesButton, "Start the show")
            ToolTip1.SetToolTip(Me.folderlabel, "The folder conatining the pictures")
            ToolTip1.SetToolTip(Me.Picturelist, "A list of the pictures in the order to be shown")
            ToolTip1.SetToolTip(Me.GroupBox1, "The current settings")

        End If
    End Sub

    ''' <summary>
    ''' The score panel opens the place-points form in "123" mode and the totals form otherwise,
    ''' matching what setdisplayupdate shows there.
    ''' </summary>
    Private Sub Panel1_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel1.MouseClick, thirdscorelabel.MouseClick, secondscorelabel.MouseClick, Firstscorelabel.MouseClick, highlyscorelabel.MouseClick, commendedscorelabel.MouseClick, enterscorelabel.MouseClick
        If My.Settings.scoretype = "123" Then scoring() Else calculating()
    End Sub

    Private Sub Panel3_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel3.MouseClick, totalslabel.MouseClick
        calculating()
    End Sub


    Private Sub Panel2_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel2.MouseClick, titletimelable.MouseClick, displaytimelabel.MouseClick
        setimeform.Show()
    End Sub

    Private Sub Panel4_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseClick, sortorderlabel.MouseClick
        randomising()
    End Sub

    Private Sub DeleteASaveFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteASaveFileToolStripMenuItem.Click
        Dim Result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If Result <> DialogResult.Cancel Then
            path = FolderBrowserDialog1.SelectedPath
            ' The saved file is deleted only if it exists, and path keeps the chosen folder either
            ' way.
            If My.Computer.FileSystem.FileExists(path & "\pictures.dat") = True Then
                MsgBox("Settings and play order deleted from " & path)
                My.Computer.FileSystem.DeleteFile(path + "\pictures.dat")
            Else MsgBox("No Save file exists at that location")
            End If

        End If

    End Sub
    Private Sub SetClubNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetClubNameToolStripMenuItem.Click
        clubnameform.Show()
    End Sub

    Private Sub randomising()
        ' redraw tells the random-choice form whether a list existed, and it is set True only when
        ' items were present and then cleared.
        redraw = False
        If Me.Picturelist.Items.Count = 0 Then Randomchoiceform.Show() : Exit Sub
        redraw = True : Picturelist.Items.Clear() : Randomchoiceform.Show()

    End Sub
    Private Sub calculating()
        Totalchoiceform.Show()
    End Sub
    Private Sub scoring()
        setscoreform.Show()
    End Sub
    Private Sub ClearTheListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTheListToolStripMenuItem.Click
        Picturelist.Items.Clear()
        ' Clearing path too means a later save has no folder to write to until a new one is
        ' chosen.
        path = ""
        folderlabel.Text = "Folder"
    End Sub

    Private Sub SmallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SmallToolStripMenuItem.Click
        ' Small sets 6, Medium 5 and Large 4, so the stored value falls as the chosen size grows.
        My.Settings.thumbsize = 6
    End Sub

    Private Sub MediumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MediumToolStripMenuItem.Click
        My.Settings.thumbsize = 5
    End Sub

    Private Sub LargeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LargeToolStripMenuItem.Click
        My.Settings.thumbsize = 4
    End Sub

    Private Sub SaveSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSettingsToolStripMenuItem.Click
        ' The menu item reuses the button's handler, so it applies the same empty-list check and
        ' prompts.
        savebutton_Click(sender, New System.EventArgs)
    End Sub

    Private Sub OnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnToolStripMenuItem.Click
        ' Each toggle refreshes the summary labels at once so the results label matches the
        ' setting.
        My.Settings.showresult = True
        setdisplayupdate()
    End Sub

    Private Sub OffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OffToolStripMenuItem.Click
        My.Settings.showresult = False
        setdisplayupdate()
    End Sub

    Private Sub Panel5_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel5.MouseClick, resultshowlabel.MouseClick
        ' Clicking the panel flips the current showresult value through the matching menu handler.
        If My.Settings.showresult Then OffToolStripMenuItem_Click(sender, e) Else OnToolStripMenuItem_Click(sender, e)
    End Sub
End Class
