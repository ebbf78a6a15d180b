<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GetPicturesButton = New System.Windows.Forms.Button()
        Me.Picturelist = New System.Windows.Forms.ListBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ShowPicturesButton = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopySettingsFromAFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteASaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearTheListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TotalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TimingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RandomisationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetResultsDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ThumbnailSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetClubNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.savebutton = New System.Windows.Forms.Button()
        Me.folderlabel = New System.Windows.Forms.Label()
        Me.sortorderlabel = New System.Windows.Forms.Label()
        Me.displaytimelabel = New System.Windows.Forms.Label()
        Me.titletimelable = New System.Windows.Forms.Label()
        Me.totalslabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.enterscorelabel = New System.Windows.Forms.Label()
        Me.commendedscorelabel = New System.Windows.Forms.Label()
        Me.highlyscorelabel = New System.Windows.Forms.Label()
        Me.thirdscorelabel = New System.Windows.Forms.Label()
        Me.secondscorelabel = New System.Windows.Forms.Label()
        Me.Firstscorelabel = New System.Windows.Forms.Label()
        Me.resultshowlabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.roundname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.compname = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GetPicturesButton
        '
        Me.GetPicturesButton.Location = New System.Drawing.Point(22, 460)
        Me.GetPicturesButton.Name = "GetPicturesButton"
        Me.GetPicturesButton.Size = New System.Drawing.Size(103, 51)
        Me.GetPicturesButton.TabIndex = 0
        Me.GetPicturesButton.Text = "Get Pictures"
        Me.GetPicturesButton.UseVisualStyleBackColor = True
        '
        'Picturelist
        '
        Me.Picturelist.FormattingEnabled = True
        Me.Picturelist.Location = New System.Drawing.Point(11, 58)
        Me.Picturelist.Name = "Picturelist"
        Me.Picturelist.Size = New System.Drawing.Size(268, 394)
        Me.Picturelist.TabIndex = 1
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.SelectedPath = "C:\"
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'ShowPicturesButton
        '
        Me.ShowPicturesButton.Location = New System.Drawing.Point(176, 460)
        Me.ShowPicturesButton.Name = "ShowPicturesButton"
        Me.ShowPicturesButton.Size = New System.Drawing.Size(103, 51)
        Me.ShowPicturesButton.TabIndex = 2
        Me.ShowPicturesButton.Text = "Show Pictures"
        Me.ShowPicturesButton.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(467, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopySettingsFromAFileToolStripMenuItem, Me.SaveSettingsToolStripMenuItem, Me.DeleteASaveFileToolStripMenuItem, Me.ClearTheListToolStripMenuItem, Me.ToolStripSeparator1, Me.TotalsToolStripMenuItem, Me.ScoresToolStripMenuItem, Me.ToolStripSeparator2, Me.TimingsToolStripMenuItem, Me.RandomisationToolStripMenuItem, Me.SetResultsDisplayToolStripMenuItem, Me.ToolStripSeparator3, Me.ThumbnailSizeToolStripMenuItem, Me.ToolStripSeparator4, Me.SetClubNameToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Settings"
        '
        'CopySettingsFromAFileToolStripMenuItem
        '
        Me.CopySettingsFromAFileToolStripMenuItem.Name = "CopySettingsFromAFileToolStripMenuItem"
        Me.CopySettingsFromAFileToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.CopySettingsFromAFileToolStripMenuItem.Text = "Copy Settings from a file"
        '
        'SaveSettingsToolStripMenuItem
        '
        Me.SaveSettingsToolStripMenuItem.Name = "SaveSettingsToolStripMenuItem"
        Me.SaveSettingsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SaveSettingsToolStripMenuItem.Text = "Save Settings"
        '
        'DeleteASaveFileToolStripMenuItem
        '
        Me.DeleteASaveFileToolStripMenuItem.Name = "DeleteASaveFileToolStripMenuItem"
        Me.DeleteASaveFileToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.DeleteASaveFileToolStripMenuItem.Text = "Delete a Save file"
        '
        'ClearTheListToolStripMenuItem
        '
        Me.ClearTheListToolStripMenuItem.Name = "ClearTheListToolStripMenuItem"
        Me.ClearTheListToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ClearTheListToolStripMenuItem.Text = "Clear The List"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(228, 6)
        '
        'TotalsToolStripMenuItem
        '
        Me.TotalsToolStripMenuItem.Name = "TotalsToolStripMenuItem"
        Me.TotalsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.TotalsToolStripMenuItem.Text = "Set Scoring Mode"
        '
        'ScoresToolStripMenuItem
        '
        Me.ScoresToolStripMenuItem.Name = "ScoresToolStripMenuItem"
        Me.ScoresToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ScoresToolStripMenuItem.Text = "Set Scores for 1,2,3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'TimingsToolStripMenuItem
        '
        Me.TimingsToolStripMenuItem.Name = "TimingsToolStripMenuItem"
        Me.TimingsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.TimingsToolStripMenuItem.Text = "Set Timings"
        '
        'RandomisationToolStripMenuItem
        '
        Me.RandomisationToolStripMenuItem.Name = "RandomisationToolStripMenuItem"
        Me.RandomisationToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.RandomisationToolStripMenuItem.Text = "Set Play Order Randomisation"
        '
        'SetResultsDisplayToolStripMenuItem
        '
        Me.SetResultsDisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.SetResultsDisplayToolStripMenuItem.Name = "SetResultsDisplayToolStripMenuItem"
        Me.SetResultsDisplayToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SetResultsDisplayToolStripMenuItem.Text = "Set Results Display"
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.OnToolStripMenuItem.Text = "on"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.OffToolStripMenuItem.Text = "off"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(228, 6)
        '
        'ThumbnailSizeToolStripMenuItem
        '
        Me.ThumbnailSizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmallToolStripMenuItem, Me.MediumToolStripMenuItem, Me.LargeToolStripMenuItem})
        Me.ThumbnailSizeToolStripMenuItem.Name = "ThumbnailSizeToolStripMenuItem"
        Me.ThumbnailSizeToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ThumbnailSizeToolStripMenuItem.Text = "Set Thumbnail size"
        '
        'SmallToolStripMenuItem
        '
        Me.SmallToolStripMenuItem.Name = "SmallToolStripMenuItem"
        Me.SmallToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SmallToolStripMenuItem.Text = "small"
        '
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        Me.MediumToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.MediumToolStripMenuItem.Text = "medium"
        '
        'LargeToolStripMenuItem
        '
        Me.LargeToolStripMenuItem.Name = "LargeToolStripMenuItem"
        Me.LargeToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.LargeToolStripMenuItem.Text = "large"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(228, 6)
        '
        'SetClubNameToolStripMenuItem
        '
        Me.SetClubNameToolStripMenuItem.Name = "SetClubNameToolStripMenuItem"
        Me.SetClubNameToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SetClubNameToolStripMenuItem.Text = "Set Club Name"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'savebutton
        '
        Me.savebutton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.savebutton.Location = New System.Drawing.Point(19, 427)
        Me.savebutton.Name = "savebutton"
        Me.savebutton.Size = New System.Drawing.Size(132, 51)
        Me.savebutton.TabIndex = 4
        Me.savebutton.Text = "Save Settings "
        Me.savebutton.UseVisualStyleBackColor = True
        '
        'folderlabel
        '
        Me.folderlabel.AutoSize = True
        Me.folderlabel.Location = New System.Drawing.Point(8, 33)
        Me.folderlabel.Name = "folderlabel"
        Me.folderlabel.Size = New System.Drawing.Size(36, 13)
        Me.folderlabel.TabIndex = 5
        Me.folderlabel.Text = "Folder"
        '
        'sortorderlabel
        '
        Me.sortorderlabel.AutoSize = True
        Me.sortorderlabel.Location = New System.Drawing.Point(9, 9)
        Me.sortorderlabel.Name = "sortorderlabel"
        Me.sortorderlabel.Size = New System.Drawing.Size(95, 13)
        Me.sortorderlabel.TabIndex = 6
        Me.sortorderlabel.Text = "Randomisation: on"
        '
        'displaytimelabel
        '
        Me.displaytimelabel.AutoSize = True
        Me.displaytimelabel.Location = New System.Drawing.Point(10, 9)
        Me.displaytimelabel.Name = "displaytimelabel"
        Me.displaytimelabel.Size = New System.Drawing.Size(99, 13)
        Me.displaytimelabel.TabIndex = 7
        Me.displaytimelabel.Text = "Display:  2 seconds"
        '
        'titletimelable
        '
        Me.titletimelable.AutoSize = True
        Me.titletimelable.Location = New System.Drawing.Point(10, 22)
        Me.titletimelable.Name = "titletimelable"
        Me.titletimelable.Size = New System.Drawing.Size(85, 13)
        Me.titletimelable.TabIndex = 8
        Me.titletimelable.Text = "Title:  1 seconds"
        '
        'totalslabel
        '
        Me.totalslabel.AutoSize = True
        Me.totalslabel.Location = New System.Drawing.Point(9, 11)
        Me.totalslabel.Name = "totalslabel"
        Me.totalslabel.Size = New System.Drawing.Size(37, 13)
        Me.totalslabel.TabIndex = 17
        Me.totalslabel.Text = "Mode:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "SCORING"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "TIMING"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.enterscorelabel)
        Me.Panel1.Controls.Add(Me.commendedscorelabel)
        Me.Panel1.Controls.Add(Me.highlyscorelabel)
        Me.Panel1.Controls.Add(Me.thirdscorelabel)
        Me.Panel1.Controls.Add(Me.secondscorelabel)
        Me.Panel1.Controls.Add(Me.Firstscorelabel)
        Me.Panel1.Location = New System.Drawing.Point(20, 161)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(135, 97)
        Me.Panel1.TabIndex = 16
        '
        'enterscorelabel
        '
        Me.enterscorelabel.AutoSize = True
        Me.enterscorelabel.Location = New System.Drawing.Point(10, 74)
        Me.enterscorelabel.Name = "enterscorelabel"
        Me.enterscorelabel.Size = New System.Drawing.Size(41, 13)
        Me.enterscorelabel.TabIndex = 10
        Me.enterscorelabel.Text = "Enter : "
        '
        'commendedscorelabel
        '
        Me.commendedscorelabel.AutoSize = True
        Me.commendedscorelabel.Location = New System.Drawing.Point(10, 61)
        Me.commendedscorelabel.Name = "commendedscorelabel"
        Me.commendedscorelabel.Size = New System.Drawing.Size(69, 13)
        Me.commendedscorelabel.TabIndex = 11
        Me.commendedscorelabel.Text = "Commended:"
        '
        'highlyscorelabel
        '
        Me.highlyscorelabel.AutoSize = True
        Me.highlyscorelabel.Location = New System.Drawing.Point(10, 48)
        Me.highlyscorelabel.Name = "highlyscorelabel"
        Me.highlyscorelabel.Size = New System.Drawing.Size(101, 13)
        Me.highlyscorelabel.TabIndex = 12
        Me.highlyscorelabel.Text = "Highly Commended:"
        '
        'thirdscorelabel
        '
        Me.thirdscorelabel.AutoSize = True
        Me.thirdscorelabel.Location = New System.Drawing.Point(10, 35)
        Me.thirdscorelabel.Name = "thirdscorelabel"
        Me.thirdscorelabel.Size = New System.Drawing.Size(37, 13)
        Me.thirdscorelabel.TabIndex = 13
        Me.thirdscorelabel.Text = "Third: "
        '
        'secondscorelabel
        '
        Me.secondscorelabel.AutoSize = True
        Me.secondscorelabel.Location = New System.Drawing.Point(10, 22)
        Me.secondscorelabel.Name = "secondscorelabel"
        Me.secondscorelabel.Size = New System.Drawing.Size(47, 13)
        Me.secondscorelabel.TabIndex = 14
        Me.secondscorelabel.Text = "Second:"
        '
        'Firstscorelabel
        '
        Me.Firstscorelabel.AutoSize = True
        Me.Firstscorelabel.Location = New System.Drawing.Point(10, 9)
        Me.Firstscorelabel.Name = "Firstscorelabel"
        Me.Firstscorelabel.Size = New System.Drawing.Size(29, 13)
        Me.Firstscorelabel.TabIndex = 15
        Me.Firstscorelabel.Text = "First:"
        '
        'resultshowlabel
        '
        Me.resultshowlabel.AutoSize = True
        Me.resultshowlabel.Location = New System.Drawing.Point(10, 9)
        Me.resultshowlabel.Name = "resultshowlabel"
        Me.resultshowlabel.Size = New System.Drawing.Size(78, 13)
        Me.resultshowlabel.TabIndex = 9
        Me.resultshowlabel.Text = "Results Shown"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.titletimelable)
        Me.Panel2.Controls.Add(Me.displaytimelabel)
        Me.Panel2.Location = New System.Drawing.Point(19, 322)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(135, 44)
        Me.Panel2.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 369)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "RANDOMISATION"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.totalslabel)
        Me.Panel3.Location = New System.Drawing.Point(21, 119)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(134, 36)
        Me.Panel3.TabIndex = 22
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.sortorderlabel)
        Me.Panel4.Location = New System.Drawing.Point(20, 388)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(132, 33)
        Me.Panel4.TabIndex = 23
        '
        'roundname
        '
        Me.roundname.Location = New System.Drawing.Point(21, 77)
        Me.roundname.Name = "roundname"
        Me.roundname.Size = New System.Drawing.Size(134, 20)
        Me.roundname.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Round"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Competition"
        '
        'compname
        '
        Me.compname.Location = New System.Drawing.Point(18, 35)
        Me.compname.Name = "compname"
        Me.compname.Size = New System.Drawing.Size(134, 20)
        Me.compname.TabIndex = 26
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.savebutton)
        Me.GroupBox1.Controls.Add(Me.compname)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.roundname)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(285, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 484)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Settings"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.resultshowlabel)
        Me.Panel5.Location = New System.Drawing.Point(19, 264)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(134, 36)
        Me.Panel5.TabIndex = 28
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 523)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.folderlabel)
        Me.Controls.Add(Me.ShowPicturesButton)
        Me.Controls.Add(Me.GetPicturesButton)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Picturelist)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Pictures"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GetPicturesButton As Button
    Friend WithEvents Picturelist As ListBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ShowPicturesButton As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RandomisationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TotalsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents savebutton As Button
    Friend WithEvents CopySettingsFromAFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents folderlabel As Label
    Friend WithEvents sortorderlabel As Label
    Friend WithEvents displaytimelabel As Label
    Friend WithEvents titletimelable As Label
    Friend WithEvents totalslabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents enterscorelabel As Label
    Friend WithEvents commendedscorelabel As Label
    Friend WithEvents highlyscorelabel As Label
    Friend WithEvents thirdscorelabel As Label
    Friend WithEvents secondscorelabel As Label
    Friend WithEvents Firstscorelabel As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents DeleteASaveFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SetClubNameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents roundname As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents compname As TextBox
    Friend WithEvents ClearTheListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThumbnailSizeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SmallToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MediumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LargeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents SaveSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents resultshowlabel As Label
    Friend WithEvents SetResultsDisplayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel5 As Panel
End Class
