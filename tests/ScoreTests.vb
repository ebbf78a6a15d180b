''' <summary>
''' Scoring an entry, and the settings panel of the main window.
''' </summary>
Public Class ScoreTests
    Inherits TestSupport

    <Fact>
    Public Sub SameScoresGoToTheWholeSetOnly()
        LoadPictures("Ann%Castle 1", "Ann%Castle 2", "Ann%Forest 1", "Bob%Castle 1")
        Forms.Form1.Picturelist.SelectedIndex = 1

        ' Play order puts Ann's Castle 1 and 2 at 0 and 1; Ann's Forest 1 and Bob's Castle 1 are
        ' outside that set and keep the enter score 1.
        samescores(5)

        Assert.Equal({5, 5, 1, 1}, imagedata.Cast(Of Filerecord).Select(Function(f) f.score))
    End Sub

    <Fact>
    Public Sub ScoreValueStoresTheScoreOfTheEntryOnShow()
        LoadPictures("Ann%Castle 1", "Ann%Castle 2", "Bob%Forest 1")
        ' With no entry on show, scorevalue stores nothing and scored stays False.
        Forms.numberform.scorevalue(7)
        Assert.False(scored)

        Forms.Form1.Picturelist.SelectedIndex = 2
        ' In the default mode only the entry on show takes the score.
        Forms.numberform.scorevalue(7)
        Assert.Equal({1, 1, 7}, imagedata.Cast(Of Filerecord).Select(Function(f) f.score))
        Assert.True(scored)

        Settings.Totals = "same"
        Forms.Form1.Picturelist.SelectedIndex = 0
        ' With Totals = "same" the score goes to both entries of Ann's Castle set, and no message
        ' is raised for either.
        Forms.numberform.scorevalue(12)
        Assert.Equal({12, 12, 7}, imagedata.Cast(Of Filerecord).Select(Function(f) f.score))
        Assert.Equal(0, boxes)
    End Sub

    <Fact>
    Public Sub ScoreValueAsksBeforeItReplacesAScore()
        LoadPictures("Ann%Sunset")
        Forms.Form1.Picturelist.SelectedIndex = 0
        Forms.numberform.scorevalue(7)

        ' Replacing a score asks first; each refused or accepted replacement counts two boxes, and
        ' only Yes changes the score.
        reply = "No"
        Forms.numberform.scorevalue(9)
        Assert.Equal(7, Entry(0).score)
        Assert.Equal(2, boxes)

        reply = "Yes"
        Forms.numberform.scorevalue(9)
        Assert.Equal(9, Entry(0).score)
        Assert.Equal(4, boxes)
    End Sub

    <Fact>
    Public Sub SettingsPanelShowsTheSettings()
        Dim form As Form1 = Forms.Form1
        form.setdisplayupdate()
        ' After Reload the labels show the default settings, with the singular second for a title
        ' time of 1.
        Assert.Equal({"Mode: Individual", "First: 10", "Second: 8", "Third: 6", "Highly Commended: 4", "Commended: 2", "Enter: 1",
                      "Display: 2 seconds", "Title :   1 second", "Randomisation: on", "Results Shown"},
                     {form.totalslabel.Text, form.Firstscorelabel.Text, form.secondscorelabel.Text, form.thirdscorelabel.Text,
                      form.highlyscorelabel.Text, form.commendedscorelabel.Text, form.enterscorelabel.Text,
                      form.displaytimelabel.Text, form.titletimelable.Text, form.sortorderlabel.Text, form.resultshowlabel.Text})

        Settings.scoretype = "20" : Settings.Totals = "same" : Settings.showtime = 1 : Settings.titletime = 0
        Settings.randomised = False : Settings.showresult = False
        form.setdisplayupdate()
        ' In 0 to 20 mode the range takes the First label and the other placing labels show a
        ' space; a title time of 0 reads as no titles.
        Assert.Equal({"Mode: Panels", "0 to 20", " ", " ", "Display: 1 second", "Title :   no titles", "Randomisation: off", "Results Not Shown"},
                     {form.totalslabel.Text, form.Firstscorelabel.Text, form.secondscorelabel.Text, form.enterscorelabel.Text,
                      form.displaytimelabel.Text, form.titletimelable.Text, form.sortorderlabel.Text, form.resultshowlabel.Text})
    End Sub
End Class
