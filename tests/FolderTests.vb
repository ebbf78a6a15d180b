''' <summary>
''' Get Pictures: reading a folder into the play order.
''' </summary>
Public Class FolderTests
    Inherits TestSupport

    <Fact>
    Public Sub FetchReadsOwnerAndTitleFromFileNames()
        ' A non-default enter score shows that each fetched entry starts with the enter value as
        ' its score.
        Settings.enter = 3
        LoadPictures("Ann%Sunset", "Tree", "a%b%Wave")

        Dim entries = imagedata.Cast(Of Filerecord).ToDictionary(Function(f) f.imagename)
        Assert.Equal(3, entries.Count)
        Assert.Equal("Ann", entries("Sunset").ownername)
        Assert.Equal("", entries("Tree").ownername)
        ' The owner is everything before the last %, so a%b%Wave gives owner a%b and title Wave,
        ' and a name with no % gives an empty owner.
        Assert.Equal("a%b", entries("Wave").ownername)
        ' filepath is expected to be the file name under the picture folder, led by the separator,
        ' not a full path.
        Assert.Equal(IO.Path.DirectorySeparatorChar & "Ann%Sunset.jpg", entries("Sunset").filepath)
        Assert.All(entries.Values, Sub(f) Assert.True(f.visible AndAlso f.score = 3))
        Assert.Equal(imagedata.Cast(Of Filerecord).Select(Function(f) f.imagename), Titles())
    End Sub

    <Fact>
    Public Sub FetchRefusesAFolderWithoutPictures()
        ' The fixture's folder is new and empty, so fetching should raise exactly one message and
        ' load nothing.
        fetch_the_files()

        Assert.Equal(1, boxes)
        Assert.Empty(imagedata)
        Assert.Empty(Titles())
    End Sub

    <Fact>
    Public Sub PlayOrderWithoutRandomisationIsByOwnerThenTitle()
        LoadPictures("zed%a", "yan%b", "ann%d", "bob%c", "ann%c", "Lone")

        ' Play order is owner then title: the empty owner of Lone comes first, and ann's c comes
        ' before ann's d.
        Assert.Equal({"Lone", "c", "d", "c", "b", "a"}, Titles())
        Assert.Equal({"", "ann", "ann", "bob", "yan", "zed"}, imagedata.Cast(Of Filerecord).Select(Function(f) f.ownername))
    End Sub

    <Fact>
    Public Sub PanelsKeepEachSetTogetherWhenRandomised()
        Settings.Totals = "same"
        MakePictures("ann%Castle 1", "bob%Forest 1", "carl%Sea 1", "dan%Moor 1", "ann%Castle 2", "bob%Forest 2", "carl%Sea 2", "dan%Moor 2")
        ' Randomisation is left at its default here, so several shuffles give a split set more
        ' chances to show up.
        For run As Integer = 1 To 5
            Forms.Form1.Picturelist.Items.Clear()
            fetch_the_files()

            Dim owners As String() = imagedata.Cast(Of Filerecord).Select(Function(f) f.ownername).ToArray()
            Assert.Equal(8, owners.Length)
            For Each owner As String In {"ann", "bob", "carl", "dan"}
                ' A set's two entries are adjacent when the owner's first index plus one is its
                ' last index.
                Assert.Equal(Array.IndexOf(owners, owner) + 1, Array.LastIndexOf(owners, owner))
            Next
        Next
    End Sub

    <Fact>
    Public Sub RandomSortKeepsEveryEntryAndEachPanelSet()
        Dim list As New ArrayList
        Dim filedata As New Filerecord
        For i As Integer = 0 To 11
            filedata.ownername = "owner" & i \ 2
            filedata.imagename = "Set " & i
            list.Add(filedata)
        Next
        Dim before As String() = list.Cast(Of Filerecord).Select(Function(f) f.imagename).ToArray()

        RandomSort(list)
        Assert.Equal(before.OrderBy(Function(s) s), list.Cast(Of Filerecord).Select(Function(f) f.imagename).OrderBy(Function(s) s))

        ' In Panels mode "Set 10" and "Set 11" of one owner are one set.
        Settings.Totals = "same"
        list.Clear()
        For i As Integer = 0 To 11
            filedata.ownername = "owner" & i \ 2
            ' Mod binds tighter than &, so i = 3 gives "Set 1" & 1, that is Set 11, under owner1.
            filedata.imagename = "Set 1" & i Mod 2
            list.Add(filedata)
        Next
        RandomSort(list)
        Dim owners As String() = list.Cast(Of Filerecord).Select(Function(f) f.ownername).ToArray()
        Assert.Equal(12, owners.Length)
        For i As Integer = 0 To 5
            Assert.Equal(Array.IndexOf(owners, "owner" & i) + 1, Array.LastIndexOf(owners, "owner" & i))
        Next
    End Sub
End Class
