<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own default forms and settings, as its code reaches them.
''' </summary>
Public Module App
    Friend ReadOnly Property Forms As pictures.My.MyProject.MyForms
        Get
            Return pictures.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As pictures.My.MySettings
        Get
            Return pictures.My.MySettings.Default
        End Get
    End Property

    Friend Function Entry(index As Integer) As Filerecord
        Return CType(imagedata(index), Filerecord)
    End Function
End Module

''' <summary>
''' Each test starts from the first settings, an empty list and a new picture folder. Every MsgBox
''' is answered, once its loop is idle, with the button named reply (or its first button) and
''' counted in boxes, so that no test waits on one.
''' </summary>
Public MustInherit Class TestSupport
    Implements IDisposable

    Protected ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pictures-tests-" & Guid.NewGuid().ToString("N"))
    Protected reply As String = "OK"
    Protected boxes As Integer
    Private ReadOnly answered As New HashSet(Of Form)

    Protected Sub New()
        IO.Directory.CreateDirectory(folder)
        Settings.Reload()
        imagedata.Clear()
        Forms.Form1.Picturelist.Items.Clear()
        Forms.Form1.compname.Text = ""
        Forms.Form1.roundname.Text = ""
        Forms.Form1.folderlabel.Text = folder
        path = folder
        Hidden = 0 : hidgroups = 0 : Awarded = False : scored = False
        firstset = False : secondset = False : thirdset = False
        AddHandler Application.Idle, AddressOf answer
    End Sub

    Private Sub answer(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso answered.Add(f)).ToArray()
            Dim buttons As Button() = box.Controls.OfType(Of Button).ToArray()
            Dim chosen As Button = buttons.FirstOrDefault(Function(b) b.Text = reply)
            If chosen Is Nothing Then chosen = buttons(0)
            boxes += 1
            chosen.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Writes a real JPEG for each name, each one 10 pixels wider and taller than the one before.
    ''' </summary>
    Protected Sub MakePictures(ParamArray names() As String)
        For i As Integer = 0 To names.Length - 1
            Using picture As New Bitmap(120 + 10 * i, 80 + 10 * i)
                picture.Save(IO.Path.Combine(folder, names(i) & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Reads the folder as Get Pictures does, in play order without randomisation.
    ''' </summary>
    Protected Sub LoadPictures(ParamArray names() As String)
        MakePictures(names)
        Settings.randomised = False
        fetch_the_files()
    End Sub

    Protected Function Titles() As String()
        Return Forms.Form1.Picturelist.Items.Cast(Of String).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.Idle, AddressOf answer
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            form.Close()
        Next
        IO.Directory.Delete(folder, True)
    End Sub
End Class
