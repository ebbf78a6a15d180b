''' <summary>
''' Save Settings and Copy Settings: pictures.dat, scores.csv and the preview folder.
''' </summary>
Public Class SaveTests
    Inherits TestSupport

    ''' <summary>
    ''' Every value differs from its default, so reading it back proves it came from the saved file.
    ''' </summary>
    Private Sub ChangeSettings()
        Settings.scoretype = "20" : Settings.showresult = False
        Settings.First = 15 : Settings.Second = 12 : Settings.Third = 9
        Settings.Highly = 6 : Settings.Commended = 3 : Settings.enter = 0
        Settings.Totals = "add" : Settings.showtime = 5 : Settings.titletime = 3
        Settings.randomised = False
        Forms.Form1.compname.Text = "Spring"
        Forms.Form1.roundname.Text = "Round 2"
    End Sub

    Private Sub AssertChangedSettings()
        Assert.Equal({"20", "False", "15", "12", "9", "6", "3", "0", "add", "5", "3", "False"},
                     {Settings.scoretype, Settings.showresult.ToString, Settings.First.ToString, Settings.Second.ToString,
                      Settings.Third.ToString, Settings.Highly.ToString, Settings.Commended.ToString, Settings.enter.ToString,
                      Settings.Totals, Settings.showtime.ToString, Settings.titletime.ToString, Settings.randomised.ToString})
        Assert.Equal("Spring", Forms.Form1.compname.Text)
        Assert.Equal("Round 2", Forms.Form1.roundname.Text)
    End Sub

    <Fact>
    Public Sub SavedListReadsBackWithItsSettings()
        LoadPictures("Ann%Sunset", "Tree")
        ChangeSettings()
        Dim saved As Filerecord() = imagedata.Cast(Of Filerecord).ToArray()
        writedatafile()
        Assert.Contains("noname", IO.File.ReadAllLines(IO.Path.Combine(folder, "pictures.dat")))

        ' Everything read_the_list must restore is reset first: settings return to their stored
        ' values, and the list, titles and both names are emptied.
        Settings.Reload()
        imagedata.Clear()
        Forms.Form1.Picturelist.Items.Clear()
        Forms.Form1.compname.Text = "" : Forms.Form1.roundname.Text = ""
        read_the_list()

        AssertChangedSettings()
        Assert.Equal(saved.Select(Function(f) f.filepath & "|" & f.imagename & "|" & f.ownername),
                     imagedata.Cast(Of Filerecord).Select(Function(f) f.filepath & "|" & f.imagename & "|" & f.ownername))
        ' Entries come back visible with score 0, the enter value ChangeSettings gave.
        Assert.All(imagedata.Cast(Of Filerecord), Sub(f) Assert.True(f.visible AndAlso f.score = 0))
        ' Without randomisation the play order puts Tree, whose owner is empty, before Ann's
        ' Sunset.
        Assert.Equal({"Tree", "Sunset"}, Titles())
        ' Totals "add" is shown as Battle mode.
        Assert.Equal("Mode: Battle", Forms.Form1.totalslabel.Text)
    End Sub

    <Fact>
    Public Sub ListOfAnotherVersionIsRefused()
        ' A list whose header read_the_list does not accept should raise one message and load no
        ' entries.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "pictures.dat"), {"rev1", "123"})

        read_the_list()

        Assert.Equal(1, boxes)
        Assert.Empty(imagedata)
    End Sub

    <Fact>
    Public Sub CopySettingsTakesSettingsButNotEntries()
        LoadPictures("Ann%Sunset")
        ChangeSettings()
        writedatafile()
        Settings.Reload()
        Forms.Form1.compname.Text = ""
        ' With the list emptied, any entry found afterwards would have come from readsettingsonly.
        imagedata.Clear()

        readsettingsonly(folder)
        AssertChangedSettings()
        Assert.Empty(imagedata)
        Assert.Equal(1, boxes)

        Settings.Reload()
        ' This folder is never created, so nothing is read: the settings keep their defaults and
        ' one more message appears.
        readsettingsonly(IO.Path.Combine(folder, "nothing here"))
        Assert.Equal("123", Settings.scoretype)
        Assert.Equal(2, boxes)
    End Sub

    <Fact>
    Public Sub ScoresFileLeavesScoresBlankBeforeTheShow()
        LoadPictures("Ann%Sunset", "Bob%Tree")

        ' With False, the score column is written as a single space for each entry, after the
        ' header row.
        write_score(False)

        Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "scores.csv"))
        Assert.Contains("Photographer,Title,Score", lines)
        Assert.Contains("Ann,Sunset, ", lines)
        Assert.Contains("Bob,Tree, ", lines)
    End Sub

    Private Sub SetScores(ParamArray scores() As Integer)
        For i As Integer = 0 To scores.Length - 1
            ' Scores go to entries in play order, and each changed record is stored back into
            ' imagedata.
            Dim filedata As Filerecord = Entry(i)
            filedata.score = scores(i)
            imagedata(i) = filedata
        Next
    End Sub

    <Fact>
    Public Sub BattleScoresAddUpPerOwner()
        LoadPictures("Ann%Sunset", "Ann%Tree", "Bob%Sea")
        Settings.Totals = "add"
        SetScores(5, 3, 7)

        write_score(True)

        Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "scores.csv"))
        Assert.Contains("Ann,Sunset,5", lines)
        Assert.Contains("Bob,Sea,7", lines)
        ' Totals are the rows after the " Total Scores" line: Ann's 5 and 3 give 8 and Bob's
        ' single 7 stays 7, with a space as title.
        Dim totals As String() = lines.SkipWhile(Function(l) l <> " Total Scores").ToArray()
        Assert.Contains("Ann, ,8", totals)
        Assert.Contains("Bob, ,7", totals)
    End Sub

    <Fact>
    Public Sub PanelScoresGiveOneRowPerSet()
        LoadPictures("Ann%Castle 1", "Ann%Castle 2", "Bob%Forest 1", "Bob%Forest 2", "Cat%Sunset")
        Settings.Totals = "same"
        SetScores(9, 9, 4, 4, 15)

        write_score(True)

        ' Only non-empty rows after the " Set Scores" line count.
        Dim sets As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "scores.csv")).SkipWhile(Function(l) l <> " Set Scores").Skip(1).Where(Function(l) l <> "").ToArray()
        ' Each set gives one row with the score of its entries, not their sum, so Ann's two Castle
        ' entries at 9 give 9; the set name drops the title's last two characters, so Castle 1
        ' gives Castle and a lone Sunset gives Suns.
        Assert.Equal({"Ann,Castle,9", "Bob,Forest,4", "Cat,Suns,15"}, sets)
    End Sub

    <Fact>
    Public Sub PreviewFolderHoldsCopiesListAndSizes()
        ' MakePictures sizes these 120 by 80, 130 by 90 and 140 by 100, in that order.
        LoadPictures("Ann%Sunset", "Bob%Sunset", "Abe%Sunset 1")
        Forms.Form1.compname.Text = "Spring"

        writejudgeslist()

        Dim preview As String = IO.Path.Combine(folder, "preview")
        Assert.True(IO.File.Exists(IO.Path.Combine(preview, "Sunset.jpg")))
        Assert.True(IO.File.Exists(IO.Path.Combine(preview, "Sunset 1.jpg")))
        Dim csv As String() = IO.File.ReadAllLines(IO.Path.Combine(preview, "preview.csv"))
        Assert.Contains("Spring , ", csv)
        Assert.Equal(2, csv.Count(Function(l) l = "Sunset"))
        Dim htm As String = IO.File.ReadAllText(IO.Path.Combine(preview, "preview.htm"))
        Assert.StartsWith(" <html>", htm)
        Assert.EndsWith("</html>", htm)
        ' Ann's 120 by 80 and Bob's 130 by 90 pictures are expected as 12 by 8 and 13 by 9 in the
        ' page.
        Assert.Contains("width=""12"" height=""8""", htm)
        Assert.Contains("width=""13"" height=""9""", htm)
        ' Two titles clash as Sunset and Sunset 1 is taken too, and the page is expected to link a
        ' Sunset 2.jpg.
        Assert.Contains("<a href=""Sunset 2.jpg """, htm)
        Assert.Contains("<img src=""Sunset 2.jpg """, htm)
    End Sub
End Class
