Namespace My

    ' The program's user settings, with the first values that a new user starts from.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("123")> _
        Public Property scoretype() As String
            Get
                Return CType(Me("scoretype"), String)
            End Get
            Set
                Me("scoretype") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property showresult() As Boolean
            Get
                Return CType(Me("showresult"), Boolean)
            End Get
            Set
                Me("showresult") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property First() As Integer
            Get
                Return CType(Me("First"), Integer)
            End Get
            Set
                Me("First") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property Second() As Integer
            Get
                Return CType(Me("Second"), Integer)
            End Get
            Set
                Me("Second") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("6")> _
        Public Property Third() As Integer
            Get
                Return CType(Me("Third"), Integer)
            End Get
            Set
                Me("Third") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property Highly() As Integer
            Get
                Return CType(Me("Highly"), Integer)
            End Get
            Set
                Me("Highly") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property Commended() As Integer
            Get
                Return CType(Me("Commended"), Integer)
            End Get
            Set
                Me("Commended") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property enter() As Integer
            Get
                Return CType(Me("enter"), Integer)
            End Get
            Set
                Me("enter") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("normal")> _
        Public Property Totals() As String
            Get
                Return CType(Me("Totals"), String)
            End Get
            Set
                Me("Totals") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property showtime() As Integer
            Get
                Return CType(Me("showtime"), Integer)
            End Get
            Set
                Me("showtime") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property titletime() As Integer
            Get
                Return CType(Me("titletime"), Integer)
            End Get
            Set
                Me("titletime") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property randomised() As Boolean
            Get
                Return CType(Me("randomised"), Boolean)
            End Get
            Set
                Me("randomised") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property club() As String
            Get
                Return CType(Me("club"), String)
            End Get
            Set
                Me("club") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property thumbsize() As Integer
            Get
                Return CType(Me("thumbsize"), Integer)
            End Get
            Set
                Me("thumbsize") = Value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.pictures.My.MySettings
            Get
                Return Global.pictures.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
