''' <summary>
''' Shared state used by every form: imagedata is read by index alongside Form1.Picturelist as
''' Filerecord entries, while flags such as Awarded and settings such as mode steer how the views
''' are drawn.
''' </summary>
Module StructureModule

    Public imagedata As New ArrayList
    Structure Filerecord
        Dim imagename As String
        Dim ownername As String
        Dim score As Integer
        Dim visible As Boolean
        Dim filepath As String
    End Structure
    Public path As String = ""
    Public Hidden As Integer = 0
    Public hidgroups As Integer = 0
    Public Awarded As Boolean = False
    Public scored As Boolean = False
    Public mode As String = "standard"
    Public redraw As Boolean = False
    Public firstset As Boolean = False
    Public secondset As Boolean = False
    Public thirdset As Boolean = False

End Module
