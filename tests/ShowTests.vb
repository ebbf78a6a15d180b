''' <summary>
''' The show's control panel and the forms it opens.
''' </summary>
Public Class ShowTests
    Inherits TestSupport

    ''' <summary>
    ''' Reads the folder and starts the show with its panel open, as Show Pictures and a key do.
    ''' </summary>
    Private Sub StartShow(ParamArray names() As String)
        LoadPictures(names)
        Forms.imageform.Show()
        Forms.buttonform.Show()
    End Sub

    Private Function Visibles() As Boolean()
        ' One visible flag per entry, in play order.
        Return imagedata.Cast(Of Filerecord).Select(Function(f) f.visible).ToArray()
    End Function

    <Fact>
    Public Sub HideImageTakesTheEntryOutOfTheRound()
        StartShow("Ann%Castle 1", "Ann%Castle 2", "Bob%Forest 1", "Cy%Sea 1")
        Forms.Form1.Picturelist.SelectedIndex = 1

        ' Default mode hides only Ann's Castle 2, and the show moves on to the next visible entry.
        Forms.buttonform.hideimage()
        Assert.Equal({True, False, True, True}, Visibles())
        Assert.Equal(2, Forms.Form1.Picturelist.SelectedIndex)
        Assert.Equal({1, 1}, {Hidden, hidgroups})

        Settings.Totals = "same"
        Forms.Form1.Picturelist.SelectedIndex = 0
        ' Castle 2 is already hidden, so hiding the set raises Hidden by just one to 2, while
        ' hidgroups counts each hide as one.
        Forms.buttonform.hideimage()
        Assert.Equal({False, False, True, True}, Visibles())
        Assert.Equal({2, 2}, {Hidden, hidgroups})
        Assert.Equal(0, boxes)
    End Sub

    <Fact>
    Public Sub HideImageRefusesTheLastVisibleEntryAndNoEntry()
        StartShow("Ann%Sunset", "Bob%Tree")
        ' No entry is on show yet, so the hide is refused with a message.
        Forms.buttonform.hideimage()
        Assert.Equal(1, boxes)

        Forms.Form1.Picturelist.SelectedIndex = 0
        Forms.buttonform.hideimage()
        ' After the first hide the show moves to Tree, which is now the last visible entry, so
        ' this hide is refused.
        Forms.buttonform.hideimage()
        Assert.Equal(2, boxes)
        Assert.Equal({False, True}, Visibles())
        Assert.Equal({1, 1}, {Hidden, hidgroups})
    End Sub

    <Fact>
    Public Sub UnhideBringsTheChosenEntryBack()
        StartShow("Ann%Castle 1", "Ann%Castle 2", "Bob%Forest 1", "Cy%Sea 1")
        Forms.Form1.Picturelist.SelectedIndex = 2
        Forms.buttonform.hideimage()
        ' The first hide shows Cy's Sea 1 next, so the second hides that too.
        Forms.buttonform.hideimage()
        Forms.unhideform.Show()
        Assert.Equal({"Forest 1   Bob", "Sea 1   Cy"}, Forms.unhideform.ListBox1.Items.Cast(Of String))

        ' Row 1 is Cy's entry, which comes back and leaves one row.
        Forms.unhideform.ListBox1.SelectedIndex = 1
        Assert.Equal({True, True, False, True}, Visibles())
        Assert.Equal({1, 1}, {Hidden, hidgroups})
        Assert.Equal({"Forest 1   Bob"}, Forms.unhideform.ListBox1.Items.Cast(Of String))

        Settings.Totals = "same"
        Forms.Form1.Picturelist.SelectedIndex = 0
        Forms.buttonform.hideimage()
        ' The list is only refilled when the form becomes visible, so it is hidden and shown
        ' again.
        Forms.unhideform.Hide()
        Forms.unhideform.Show()
        ' Hidden is 3 after hiding Ann's set, so row 1 is Ann's Castle 2; bringing back its set
        ' returns both Castle entries, taking Hidden to 1 and hidgroups back to 1.
        Forms.unhideform.ListBox1.SelectedIndex = 1
        Assert.Equal({True, True, False, True}, Visibles())
        Assert.Equal({1, 1}, {Hidden, hidgroups})
    End Sub

    <Fact>
    Public Sub FirstGoesToOneEntryOnly()
        StartShow("Ann%Sunset", "Bob%Tree", "Cy%Sea")
        Forms.scorebuttons.Show()
        Forms.Form1.Picturelist.SelectedIndex = 0
        Forms.scorebuttons.Button4.PerformClick()
        reply = "No"
        ' A No answer leaves Entry(0) at its Highly Commended 4, so First is not counted as given.
        Forms.scorebuttons.Button1.PerformClick()
        Assert.False(firstset)
        Assert.Equal(4, Entry(0).score)

        Forms.Form1.Picturelist.SelectedIndex = 1
        Forms.scorebuttons.Button1.PerformClick()
        Assert.True(firstset)
        Assert.Equal(10, Entry(1).score)
        Assert.Equal(Color.Gold, Forms.Thumbsform.FlowLayoutPanel1.Controls(1).BackColor)

        Forms.Form1.Picturelist.SelectedIndex = 2
        Forms.scorebuttons.Button1.PerformClick()
        Assert.Equal(1, Entry(2).score)
        ' The two boxes of the refused replacement and the one refusing a second First make three.
        Assert.Equal(3, boxes)
    End Sub

    <Fact>
    Public Sub EndShowSavesScoresAndListsTheResults()
        Settings.scoretype = "20"
        StartShow("Ann%Sunset", "Bob%Tree", "Cy%Sea")
        ' nextimage first shows entry 0, so Ann, Bob and Cy get 15, 7 and 12.
        For Each score As Integer In {15, 7, 12}
            Forms.imageform.nextimage()
            Forms.numberform.scorevalue(score)
        Next
        ' Disabled as during a show, so the test can see the end of the show enable it again.
        Forms.Form1.Enabled = False

        Forms.buttonform.Button9.PerformClick()

        Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "scores.csv"))
        Assert.Contains("Ann,Sunset,15", lines)
        Assert.Contains("Cy,Sea,12", lines)
        Assert.True(Forms.Form1.Enabled)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is imageform OrElse TypeOf f Is buttonform))
        Assert.True(Forms.Winnersform.Visible)
        ' Results are listed highest first with the raw score, since this is not 1,2,3 mode.
        Assert.Equal({"15   Sunset   Ann", "12   Sea   Cy", "7   Tree   Bob"}, Forms.Winnersform.ListBox1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub EndShowWithResultsOffOpensNoResults()
        Settings.showresult = False
        StartShow("Ann%Sunset")
        Forms.imageform.nextimage()
        Forms.numberform.scorevalue(5)

        Forms.buttonform.Button9.PerformClick()

        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "scores.csv")))
        ' Scores are still saved when results are not shown.
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is Winnersform))
    End Sub

    <Fact>
    Public Sub ResultsNamePlacingsInOneTwoThreeMode()
        LoadPictures("a%A", "b%B", "c%C", "d%D", "e%E", "f%F")
        For i As Integer = 0 To 5
            Forms.Form1.Picturelist.SelectedIndex = i
            Forms.numberform.scorevalue({6, 2, 10, 1, 8, 4}(i))
        Next

        Forms.Winnersform.Show()

        ' Scores 10, 8, 6, 4 and 2 match the default placings, so C, E, A, F and B are named; D's
        ' score of 1 is the enter value and is left out.
        Assert.Equal({"First   C   c", "Second   E   e", "Third   A   a", "Highly Commended   F   f", "Commended   B   b"},
                     Forms.Winnersform.ListBox1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub TimerButtonStartsAndStopsTheTimedShow()
        StartShow("Ann%Sunset", "Bob%Tree", "Cat%Sea")

        Forms.buttonform.Button3.PerformClick()
        Assert.Equal("Stop Timer", Forms.buttonform.Button3.Text)
        Assert.True(Forms.imageform.Showtimer.Enabled)
        ' Starting from no entry on show, the timer starts at the first entry.
        Assert.Equal(0, Forms.Form1.Picturelist.SelectedIndex)

        Forms.buttonform.Button3.PerformClick()
        Assert.Equal("Start Timer", Forms.buttonform.Button3.Text)
        Assert.False(Forms.imageform.Showtimer.Enabled)

        ' Hidden entries at the end of the list are passed over, back to the first.
        setvisible(entryset(2), False)
        ' Entry 2 is hidden without touching the counters; timerun moves from entry 0 to 1.
        Forms.imageform.timerun()
        Assert.Equal(1, Forms.Form1.Picturelist.SelectedIndex)
        ' Showtimer_Tick is private, so it is called by reflection; past entry 1 only the hidden
        ' entry 2 is left, so the show wraps to 0.
        GetType(imageform).GetMethod("Showtimer_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.imageform, {Nothing, EventArgs.Empty})
        Assert.Equal(0, Forms.Form1.Picturelist.SelectedIndex)

        setvisible(entryset(1), False)
        ' With entries 1 and 2 hidden, the only visible entry is 0, so the show stays there.
        Forms.imageform.timerun()
        Assert.Equal(0, Forms.Form1.Picturelist.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ThumbnailsButtonOpensAndClosesTheGallery()
        Settings.enter = 0
        StartShow("Ann%Sunset", "Bob%Tree")

        Forms.buttonform.Button14.PerformClick()
        Assert.True(Forms.Thumbsform.Visible)
        Assert.Equal(2, Forms.Thumbsform.FlowLayoutPanel1.Controls.Count)
        Assert.Equal(Color.Black, Forms.Thumbsform.FlowLayoutPanel1.Controls(0).BackColor)
        Assert.NotEqual("Thumbnails", Forms.buttonform.Button14.Text)

        Dim thumb As Control = Forms.Thumbsform.FlowLayoutPanel1.Controls(0)
        Dim shortlisted As Control = Forms.Thumbrepeatform.FlowLayoutPanel1.Controls(0)
        ' Redrawing the gallery disposes its old thumbnails and those of the shortlist, which it
        ' redraws too.
        Forms.Thumbsform.drawthumbs()
        Assert.True(thumb.IsDisposed)
        Assert.True(shortlisted.IsDisposed)

        Forms.buttonform.Button14.PerformClick()
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is Thumbsform))
        Assert.Equal("Thumbnails", Forms.buttonform.Button14.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndClosesOnOK()
        Dim about As AboutBox1 = Forms.AboutBox1
        about.Show()
        Assert.Contains(pictures.My.MyProject.Application.Info.Version.ToString, about.Version.Text)
        ' The title must differ from the designer's placeholder, so Load has filled it.
        Assert.NotEqual("Application Title", about.ApplicationTitle.Text)

        about.OKButton.PerformClick()
        ' Closing a form shown with Show disposes it.
        Assert.True(about.IsDisposed)
    End Sub
End Class
