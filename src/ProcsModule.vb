' Builds and maintains the shared imagedata list of competition entries, either from the JPEG
' files in the picture folder or from pictures.dat, then orders it, changes scores and visibility,
' and writes scores.csv, pictures.dat and a preview folder from it. Form1.Picturelist is filled in
' imagedata order, so samescores uses a list index directly as an imagedata index. A set here
' means entries with the same owner whose titles match once their last two characters are dropped.
' With Totals = "same", RandomSort keeps sets adjacent and write_score gives one row per run. The
' line order of pictures.dat must stay the same in writedatafile, read_the_list and
' readsettingsonly.
Imports System.IO
Imports System.Text
Module ProcsModule

    ''' <summary>
    ''' Rebuilds imagedata from the top level of the picture folder, splits each file name into
    ''' owner and title, sorts alphabetically, optionally shuffles, then appends the titles to
    ''' Picturelist in the final order.
    ''' </summary>
    Public Sub fetch_the_files()
        Dim first As Integer
        Dim last As Integer
        Dim seperator As Integer
        Dim strname As String
        Dim ctr As Char
        Dim filedata As Filerecord
        Dim totalfiles As Integer
        Dim filestring As String
        Dim namelist As New List(Of String)

        imagedata.Clear()
        totalfiles = 0
        ' The pattern also accepts extensions that start with .jpg. The folder's own file order
        ' does not matter because trueSort reorders everything below.
        For Each filestring In My.Computer.FileSystem.GetFiles(path, FileIO.SearchOption.SearchTopLevelOnly, "*.jpg*")
            strname = My.Computer.FileSystem.GetName(filestring)

            ' The leading separator lets the path be appended straight to the folder text when
            ' images are copied and loaded.
            filedata.filepath = System.IO.Path.DirectorySeparatorChar & strname
            totalfiles += 1
            ' The scan keeps the position of the last "%" in the name, so for "A%B%C.jpg" the
            ' owner is "A%B" and the title is "C".
            seperator = 0
            last = strname.Length - 1
            For first = 0 To last
                ctr = strname.Chars(first)
                If ctr = "%" Then seperator = first
            Next

            ' A "%" at index 0 leaves seperator at 0, so such a name is treated as having no
            ' owner.
            If seperator > 0 Then
                ' name is owner%picture_name.jpg
                Dim surplus As Integer = last - seperator
                ' For "Ann%Sunset.jpg" (length 14), seperator is 3, last is 13 and surplus is 10.
                ' Substring(4, 6) gives "Sunset", dropping the four characters of ".jpg".
                filedata.imagename = strname.Substring(seperator + 1, surplus - 4)
                filedata.ownername = strname.Substring(0, seperator)
            Else
                ' name is picture_name.jpg  no owner seperator
                filedata.imagename = strname.Substring(0, strname.Length - 4)
                filedata.ownername = ""
            End If
            ' Each entry starts at the score in the enter setting and is visible.
            filedata.score = My.Settings.enter
            filedata.visible = True
            imagedata.Add(filedata)

        Next
        ' When nothing is found, imagedata has already been cleared and Picturelist is left
        ' untouched.
        If totalfiles < 1 Then
            MsgBox("There are no JPEG images in the Picture folder.")
            Exit Sub
        End If

        ' Alphabetical order first, so that a set's entries stand together when RandomSort runs.
        For first = 0 To imagedata.Count - 1
            namelist.Add(imagedata.Item(first).imagename)
        Next
        ' trueSort takes the titles from namelist by index, so namelist must be built from
        ' imagedata in its current order, as the loop above does.
        trueSort(imagedata, namelist)
        If My.Settings.randomised Then 'randomise order
            RandomSort(imagedata)
        End If
        ' Items are appended, not replaced, and their order matches imagedata index for index.
        For first = 0 To imagedata.Count - 1
            Form1.Picturelist.Items.Add(imagedata.Item(first).imagename)
        Next
    End Sub
    ''' <summary>
    ''' Writes scores.csv in the picture folder: a heading, one row per entry, and, when post is
    ''' True, per-owner totals or per-set rows depending on the Totals setting.
    ''' </summary>
    Public Sub write_score(ByVal post As Boolean)
        Dim encode As Encoding = Encoding.ASCII
        Dim first, last, total, second As Integer
        Dim lookup As Boolean
        Dim name1 As String
        Dim name2 As String
        Dim samenames As Boolean
        Dim totallist As New ArrayList

        ' Only this first write has append set to False, so each call starts the file afresh.
        ' Every later write appends.
        My.Computer.FileSystem.WriteAllText(path & "\scores.csv", My.Settings.club & vbCrLf & vbCrLf, False, encode)
        'write competition title in file
        My.Computer.FileSystem.WriteAllText(path & "\scores.csv", Form1.compname.Text & " , " & Form1.roundname.Text & vbCrLf & vbCrLf, True, encode)
        'write column header
        My.Computer.FileSystem.WriteAllText(path & "\scores.csv", "Photographer,Title,Score" & vbCrLf & vbCrLf, True, encode)
        For first = 0 To imagedata.Count - 1
            If post Then
                My.Computer.FileSystem.WriteAllText(path & "\scores.csv", imagedata.Item(first).ownername + "," + imagedata.Item(first).imagename + "," + ((imagedata.Item(first).score).ToString) + vbCrLf, True, encode)
            Else
                ' With post False the score column is written as a single space.
                My.Computer.FileSystem.WriteAllText(path & "\scores.csv", imagedata.Item(first).ownername + "," + imagedata.Item(first).imagename + "," + " " + vbCrLf, True, encode)
            End If
        Next
        ' Each owner is totalled once, at the first entry of theirs in play order. For example,
        ' Ann scoring 8 and 6 gives one row "Ann, ,14". Entries with no owner are totalled
        ' together under a blank name.
        If post And My.Settings.Totals = "add" Then
            ' add totals
            My.Computer.FileSystem.WriteAllText(path & "\scores.csv", vbCrLf & " Total Scores" & vbCrLf & vbCrLf, True, encode)
            For first = 0 To imagedata.Count - 1
                lookup = False
                ' totallist holds owners already written. This linear search is what prevents a
                ' second row for the same owner.
                For second = 0 To totallist.Count - 1
                    If totallist(second) = imagedata.Item(first).ownername Then lookup = True
                Next
                If Not (lookup) Then 'name not in total list
                    totallist.Add(imagedata.Item(first).ownername)
                    total = 0
                    For last = 0 To imagedata.Count - 1
                        If imagedata.Item(last).ownername = imagedata.Item(first).ownername Then total += imagedata.Item(last).score
                    Next
                    My.Computer.FileSystem.WriteAllText(path & "\scores.csv", imagedata.Item(first).ownername + ", ," + total.ToString + vbCrLf, True, encode)
                End If
            Next
        End If
        ' Reads item 0, so it needs at least one entry, and it trims two characters from titles,
        ' so each title must have at least two characters. Only adjacent entries are compared,
        ' which relies on RandomSort keeping sets together.
        If post And My.Settings.Totals = "same" Then ' additional same entries
            ' add same entries
            My.Computer.FileSystem.WriteAllText(path & "\scores.csv", vbCrLf & " Set Scores" & vbCrLf & vbCrLf, True, encode)
            ' Trace: Ann "Sunset 1", Ann "Sunset 2", Bob "Tree 1". At first=1, the row
            ' "Ann,Sunset" is written with the first score, then the match sets samenames. At
            ' first=2 nothing is written, and Bob differs. At first=3 the row "Bob,Tree" is
            ' written and the loop exits.
            name1 = imagedata.Item(0).ownername
            name2 = imagedata.Item(0).imagename
            samenames = False
            For first = 1 To imagedata.Count
                name2 = name2.Substring(0, name2.Length - 2)
                ' A row is written for the previous entry only when it did not continue a set, so
                ' a run of matching entries gives one row with the shortened title and the score
                ' of its first entry; the last pass only writes the last entry's row.
                If samenames = False Then My.Computer.FileSystem.WriteAllText(path & "\scores.csv", imagedata.Item(first - 1).ownername + "," + name2 + "," + imagedata.Item(first - 1).score.ToString + vbCrLf, True, encode)
                If first = imagedata.Count Then Exit For
                samenames = True
                ' samenames stays True only when this entry has the previous entry's owner and the
                ' same shortened title.
                If Not (imagedata.Item(first).ownername = name1) Then
                    samenames = False
                Else ' found two entries from same photographer
                    Dim c As String = imagedata.Item(first).imagename
                    c = c.Substring(0, c.Length - 2)
                    If Not (c = name2) Then samenames = False
                End If
                name1 = imagedata.Item(first).ownername
                name2 = imagedata.Item(first).imagename
            Next
        End If


    End Sub

    ''' <summary>
    ''' Shuffles the list in place and returns the same list. With Totals = "same" it moves whole
    ''' sets past one another, otherwise it moves single entries.
    ''' </summary>
    Public Function RandomSort(ByRef list As ArrayList) As ArrayList
        'randomly sort the list
        Dim random_no As New Random() ' random number generator
        Dim temp_variable As Object
        Dim random_location, sortcounter As Integer

        If My.Settings.Totals = "same" Then
            Dim first As Integer = 0
            Dim last As Integer
            Dim insertsame As Integer
            Dim namesame As String
            Dim namesequence As String
            Dim searchname As String
            Dim samesequence As String
            Dim samesearch As String
            Dim firstform As Integer

            ' first always marks the start of the set being moved. Each pass either moves the
            ' following set in front of it or steps on to that following set.
            While first < list.Count - 1 'write same entries together
                namesame = list(first).ownername
                namesequence = list(first).imagename
                namesequence = namesequence.Substring(0, namesequence.Length - 2)
                last = first

                ' last becomes the highest later index in the same set. trueSort has already made
                ' sets contiguous, so last is the end of this run.
                For x As Integer = first + 1 To list.Count - 1
                    If list(x).ownername = namesame Then
                        searchname = list(x).imagename
                        searchname = searchname.Substring(0, searchname.Length - 2)
                        If searchname = namesequence Then last = x
                    End If
                Next
                ' The pass ends once the current set reaches the second-last index or beyond, so
                ' there is at least one further entry whenever list(last + 1) is read below.
                If last >= list.Count - 2 Then Exit While
                samesearch = list(last + 1).ownername
                samesequence = list(last + 1).imagename
                samesequence = samesequence.Substring(0, samesequence.Length - 2)
                insertsame = last + 1
                ' insertsame becomes the last index of the set that begins just after the current
                ' one.
                For k As Integer = last + 2 To list.Count - 1
                    If list(k).ownername = samesearch Then
                        searchname = list(k).imagename
                        searchname = searchname.Substring(0, searchname.Length - 2)
                        If searchname = samesequence Then insertsame = k
                    End If
                Next
                'insertsame is where found same name  
                If random_no.Next(10) > 5 Then
                    ' firstform is the size of the next set. Each firstpass lifts one of its
                    ' entries out and shifts the current set up by one. For sets A at 0–1 and B at
                    ' 2, list(2) goes to index 0 and A moves to 1–2.
                    firstform = insertsame - last
                    For firstpass = 1 To firstform
                        temp_variable = list(last + firstpass)
                        For secondpass = last + firstpass - 1 To first + firstpass - 1 Step -1
                            list(secondpass + 1) = list(secondpass)
                        Next
                        list(first + firstpass - 1) = temp_variable
                    Next
                    ' After the move, the current set starts firstform places later, so first
                    ' follows it and it can be compared again with the set that is now after it.
                    first += firstform
                Else
                    first = last + 1
                End If
            End While
        Else 'randomsort for single entries
            ' Each position takes a random entry from itself to the end, Random.Next giving 0 to
            ' Count − sortcounter − 1, so every order is possible.
            For sortcounter = 0 To list.Count - 1
                temp_variable = list(sortcounter)
                random_location = sortcounter + random_no.Next(list.Count - sortcounter)
                list(sortcounter) = list(random_location)
                list(random_location) = temp_variable
            Next
        End If
        Return (list)
    End Function
    ''' <summary>
    ''' Replaces imagedata, the settings, and the competition and round names from pictures.dat in
    ''' the picture folder, then fills Picturelist in the stored order.
    ''' </summary>
    Public Sub read_the_list()
        imagedata.Clear()
        Dim filedata As Filerecord
        Dim ownername As String
        Dim third As Integer

        Dim file_reader As StreamReader = New StreamReader(path & "\pictures.dat")
        ' After the "rev2" line, each setting sits on its own line in the same order writedatafile
        ' writes them, and each is assigned through the typed My.Settings properties.
        If file_reader.ReadLine() = "rev2" Then
            My.Settings.scoretype = file_reader.ReadLine()
            My.Settings.showresult = file_reader.ReadLine()
            My.Settings.First = file_reader.ReadLine()
            My.Settings.Second = file_reader.ReadLine()
            My.Settings.Third = file_reader.ReadLine()
            My.Settings.Highly = file_reader.ReadLine()
            My.Settings.Commended = file_reader.ReadLine()
            My.Settings.enter = file_reader.ReadLine()
            My.Settings.Totals = file_reader.ReadLine()
            My.Settings.showtime = file_reader.ReadLine()
            My.Settings.titletime = file_reader.ReadLine()
            My.Settings.randomised = file_reader.ReadLine()
            Form1.compname.Text = file_reader.ReadLine
            Form1.roundname.Text = file_reader.ReadLine
            ' Entries follow as triples of path, title and owner. Loop Until tests only after a
            ' triple is read, so the body runs at least once.
            Do
                filedata.filepath = file_reader.ReadLine()
                filedata.imagename = file_reader.ReadLine()
                ownername = file_reader.ReadLine()
                If ownername = "noname" Then
                    filedata.ownername = ""
                Else
                    filedata.ownername = ownername
                End If
                ' Scores and visibility are not stored in the file, so every loaded entry restarts
                ' at the enter setting.
                filedata.score = My.Settings.enter
                filedata.visible = True
                imagedata.Add(filedata)
            Loop Until file_reader.EndOfStream
            file_reader.Dispose()
            Form1.setdisplayupdate()
            For third = 0 To imagedata.Count - 1
                Form1.Picturelist.Items.Add(imagedata.Item(third).imagename)
            Next
        Else
            file_reader.Dispose()
            MsgBox("Incorrect data file version.")
        End If
    End Sub
    ''' <summary>
    ''' Gives newscore to the selected entry and to every entry in its set.
    ''' </summary>
    Public Sub samescores(ByVal newscore As Integer)
        ' give the new score to entries from same owner with the same title
        Dim first As Integer
        Dim filedata As Filerecord
        Dim name1 As String
        Dim name2 As String

        For first = 0 To imagedata.Count - 1
            ' Needs a selection, and relies on Picturelist holding the titles in imagedata order,
            ' since SelectedIndex is used as the imagedata index.
            If imagedata.Item(first).ownername = imagedata.Item(Form1.Picturelist.SelectedIndex).ownername Then
                name1 = imagedata.Item(Form1.Picturelist.SelectedIndex).imagename
                name1 = name1.Substring(0, name1.Length - 2)
                name2 = imagedata.Item(first).imagename
                name2 = name2.Substring(0, name2.Length - 2)
                If name2 = name1 Then
                    filedata = imagedata.Item(first)
                    filedata.score = newscore
                    ' Removing and inserting at the same index keeps the count and positions
                    ' unchanged, so the loop's upper bound and the selected index stay valid.
                    imagedata.RemoveAt(first)
                    imagedata.Insert(first, filedata)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The index of the entry and, with Totals = "same", of every entry in its set: the same
    ''' owner and the same title less its last two characters, as samescores matches them.
    ''' </summary>
    Public Function entryset(ByVal index As Integer) As List(Of Integer)
        Dim entries As New List(Of Integer)
        Dim name1 As String = imagedata.Item(index).imagename
        Dim name2 As String

        ' The requested index is always included, and indices come out in ascending order.
        For first As Integer = 0 To imagedata.Count - 1
            If first = index Then
                entries.Add(first)
            ElseIf My.Settings.Totals = "same" And imagedata.Item(first).ownername = imagedata.Item(index).ownername Then
                name2 = imagedata.Item(first).imagename
                If name2.Substring(0, name2.Length - 2) = name1.Substring(0, name1.Length - 2) Then entries.Add(first)
            End If
        Next
        Return entries
    End Function

    ''' <summary>
    ''' Sets visible on the listed entries, written back as samescores writes records back, and
    ''' returns how many of them changed.
    ''' </summary>
    Public Function setvisible(ByVal entries As List(Of Integer), ByVal show As Boolean) As Integer
        Dim filedata As Filerecord
        Dim changed As Integer = 0

        ' An index listed twice is counted once, because by the second visit its visible value
        ' already equals show.
        For Each first As Integer In entries
            filedata = imagedata.Item(first)
            If filedata.visible <> show Then changed += 1
            filedata.visible = show
            imagedata.RemoveAt(first)
            imagedata.Insert(first, filedata)
        Next
        Return changed
    End Function

    ''' <summary>
    ''' Releases a gallery's thumbnails and the pictures they loaded before the gallery is redrawn.
    ''' The thumbnail whose click began the redraw goes when its button is up: Mono loses the next
    ''' click if it goes before.
    ''' </summary>
    Public Sub disposethumbs(ByVal panel As FlowLayoutPanel)
        ' ToArray takes a copy first, because disposing a control removes it from panel.Controls
        ' while the loop is still running.
        For Each oldthumb As PictureBox In panel.Controls.OfType(Of PictureBox).ToArray()
            Dim release As Action = Sub()
                                        If oldthumb.Image IsNot Nothing Then oldthumb.Image.Dispose()
                                        oldthumb.Dispose()
                                    End Sub
            ' Capture is True while a mouse button held down on the thumbnail is still down. In
            ' that case release runs from the MouseUp handler instead of at once.
            If oldthumb.Capture Then AddHandler oldthumb.MouseUp, Sub() release() Else release()
        Next
    End Sub

    ''' <summary>
    ''' Saves the version line, the settings, the competition and round names, and each entry as a
    ''' path, title and owner triple, overwriting pictures.dat.
    ''' </summary>
    Public Sub writedatafile()
        Dim first As Integer
        Dim file_writer As New StreamWriter(path & "\pictures.dat")

        file_writer.WriteLine("rev2")
        file_writer.WriteLine(My.Settings.scoretype)
        file_writer.WriteLine(My.Settings.showresult)
        file_writer.WriteLine(My.Settings.First)
        file_writer.WriteLine(My.Settings.Second)
        file_writer.WriteLine(My.Settings.Third)
        file_writer.WriteLine(My.Settings.Highly)
        file_writer.WriteLine(My.Settings.Commended)
        file_writer.WriteLine(My.Settings.enter)
        file_writer.WriteLine(My.Settings.Totals)
        file_writer.WriteLine(My.Settings.showtime)
        file_writer.WriteLine(My.Settings.titletime)
        file_writer.WriteLine(My.Settings.randomised)
        file_writer.WriteLine(Form1.compname.Text)
        file_writer.WriteLine(Form1.roundname.Text)

        For first = 0 To imagedata.Count - 1
            file_writer.WriteLine(imagedata.Item(first).filepath)
            file_writer.WriteLine(imagedata.Item(first).imagename)
            ' A blank owner is written as "noname", and read_the_list turns it back into a blank.
            If imagedata.Item(first).ownername = "" Then
                file_writer.WriteLine("noname")
            Else
                file_writer.WriteLine(imagedata.Item(first).ownername)
            End If

        Next

        file_writer.Dispose()
    End Sub
    ''' <summary>
    ''' Loads only the header block of another folder's pictures.dat into the settings and the form,
    ''' leaving imagedata alone. It reads the same line order as read_the_list.
    ''' </summary>
    Public Sub readsettingsonly(ByVal filepath As String)
        If My.Computer.FileSystem.FileExists(filepath & "\pictures.dat") Then
            Dim file_reader As StreamReader = New StreamReader(filepath & "\pictures.dat")
            If file_reader.ReadLine() = "rev2" Then
                My.Settings.scoretype = file_reader.ReadLine()
                My.Settings.showresult = file_reader.ReadLine()
                My.Settings.First = file_reader.ReadLine()
                My.Settings.Second = file_reader.ReadLine()
                My.Settings.Third = file_reader.ReadLine()
                My.Settings.Highly = file_reader.ReadLine()
                My.Settings.Commended = file_reader.ReadLine()
                My.Settings.enter = file_reader.ReadLine()
                My.Settings.Totals = file_reader.ReadLine()
                My.Settings.showtime = file_reader.ReadLine()
                My.Settings.titletime = file_reader.ReadLine()
                My.Settings.randomised = file_reader.ReadLine()
                Form1.compname.Text = file_reader.ReadLine
                Form1.roundname.Text = file_reader.ReadLine
                file_reader.Dispose()
                Form1.setdisplayupdate()
                MsgBox("Settings copied from " & filepath)
            Else
                file_reader.Dispose()
                MsgBox("Incorrect data file version.")
            End If
        Else
            MsgBox("No data file found")

        End If
    End Sub

    ''' <summary>
    ''' Puts array1 in alphabetical order of owner and, for one owner, of title; namelist holds each
    ''' entry's title at the same index.
    ''' </summary>
    Public Function trueSort(ByRef array1 As ArrayList, ByVal namelist As List(Of String)) As ArrayList
        ' The entries are copied out before array1 is cleared, because the LINQ query below only
        ' runs when the For Each walks it.
        Dim entries As Object() = array1.ToArray()
        ' OrderBy and ThenBy are stable, so entries with equal owner and title keep their current
        ' relative order. A blank owner sorts before any name.
        Dim order = Enumerable.Range(0, entries.Length).OrderBy(Function(i) CStr(entries(i).ownername)).ThenBy(Function(i) namelist(i))

        ' Clearing here does not disturb the query, which reads only entries and namelist.
        array1.Clear()
        For Each first As Integer In order
            array1.Add(entries(first))
        Next
        Return (array1)
    End Function

    ''' <summary>
    ''' Recreates the preview folder with a copy of each image plus preview.csv and preview.htm,
    ''' which list the titles and thumbnails in play order.
    ''' </summary>
    Public Sub writejudgeslist()
        'preview build with folder name
        Dim x As Integer = 1
        Dim encode As Encoding = Encoding.ASCII

        ' The folder is deleted and rebuilt, so copies from an earlier run cannot cause the
        ' duplicate renaming below.
        If My.Computer.FileSystem.DirectoryExists(path & "\preview") Then
            My.Computer.FileSystem.DeleteDirectory(path & "\preview", FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        My.Computer.FileSystem.CreateDirectory(path & "\preview")
        Dim image_name_only As String
        ' The name each entry's copy has in the preview folder, for the links and thumbnails.
        Dim copynames As New List(Of String)
        For first = 0 To imagedata.Count - 1
            image_name_only = LTrim(imagedata.Item(first).imagename)
            Do While My.Computer.FileSystem.FileExists(path & "\preview\" & image_name_only & ".jpg")
                ' Str puts a space before a positive number, so a second "Sunset" becomes "Sunset
                ' 1", or "Sunset 2" where a "Sunset 1" is there; x counts across all duplicates,
                ' not per title.
                image_name_only = LTrim(imagedata.Item(first).imagename) & Str(x)
                x += 1
            Loop
            ' Overwrite is off; the name found above is not yet in the preview folder.
            My.Computer.FileSystem.CopyFile(Form1.folderlabel.Text + imagedata.Item(first).filepath, path & "\preview\" & image_name_only & ".jpg", False)
            copynames.Add(image_name_only)
        Next
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.csv", My.Settings.club & vbCrLf & vbCrLf, False, encode)
        'write competition title in file
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.csv", Form1.compname.Text & " , " & Form1.roundname.Text & vbCrLf & vbCrLf, True, encode)
        ' one column list of image names for order
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.csv", "List of titles in play order" & vbCrLf & vbCrLf, True, encode)
        ' The CSV lists titles, not copy names, one per line in imagedata order.
        For second As Integer = 0 To imagedata.Count - 1
            My.Computer.FileSystem.WriteAllText(path & "\preview\preview.csv", imagedata.Item(second).imagename + vbCrLf, True, encode)
        Next
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", " <html> <head> <title> Preview </title> </head> <body> " & vbCrLf, False, encode)
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", My.Settings.club & "   " & Form1.compname.Text & "   " & Form1.roundname.Text & " </title> </head> <body> <p align= ""left""> " & vbCrLf, True, encode)
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", "A list of files can be found in <a href=""preview.csv""> Preview.csv</a>  it may be opened with a spreadsheet or notepad <p align= ""left""> " & vbCrLf, True, encode)
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", " Images shown in display order, click any thumbnail to see full size <p align= ""left""> " & vbCrLf, True, encode)
        For third = 0 To imagedata.Count - 1
            My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", imagedata.Item(third).imagename + vbCrLf + " ", True, encode)
            My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", "<a href=""" + copynames(third) + ".jpg "" target=""_blank"">" + vbCrLf, True, encode)
            ' Each image is opened only to read its size, and it is disposed once its lines are
            ' written.
            Dim image As System.Drawing.Image = System.Drawing.Image.FromFile(Form1.folderlabel.Text + imagedata.Item(third).filepath)
            Dim image_width As Integer = CInt(image.PhysicalDimension.Width)
            Dim image_height As Integer = CInt(image.PhysicalDimension.Height)
            ' The thumbnail is shown at one tenth of the image size. Integer / gives a Double, so
            ' 4000 becomes "400" and 4005 becomes "400.5". copynames shares imagedata's indexing,
            ' so each link points to that entry's copy.
            My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", "<img src=""" + copynames(third) + ".jpg "" width=""" + (image_width / 10).ToString + """ height=""" + (image_height / 10).ToString + """ border=""1"" />" + vbCrLf, True, encode)
            My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", "</a> <p align= ""left""> " & vbCrLf, True, encode)
            image.Dispose()
        Next
        My.Computer.FileSystem.WriteAllText(path & "\preview\preview.htm", " </body>  </html>", True, encode)
    End Sub
End Module
