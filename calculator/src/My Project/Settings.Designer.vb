Namespace My

    ''' <summary>
    ''' velsalia is the window title; Form1 binds its Text to it both ways, so it is user-scoped.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("calculator")>
        Public Property velsalia() As String
            Get
                Return CType(Me("velsalia"), String)
            End Get
            Set(value As String)
                Me("velsalia") = value
            End Set
        End Property
    End Class
End Namespace
