Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SshServer() As String
            Get
                Return CType(Me("SshServer"), String)
            End Get
            Set(ByVal value As String)
                Me("SshServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property SshPort() As Integer
            Get
                Return CType(Me("SshPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SshPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SshOptionen() As String
            Get
                Return CType(Me("SshOptionen"), String)
            End Get
            Set(ByVal value As String)
                Me("SshOptionen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ZugangsdatenSpeichern() As Boolean
            Get
                Return CType(Me("ZugangsdatenSpeichern"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ZugangsdatenSpeichern") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Benutzer() As String
            Get
                Return CType(Me("Benutzer"), String)
            End Get
            Set(ByVal value As String)
                Me("Benutzer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Passwort() As String
            Get
                Return CType(Me("Passwort"), String)
            End Get
            Set(ByVal value As String)
                Me("Passwort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Sprache() As String
            Get
                Return CType(Me("Sprache"), String)
            End Get
            Set(ByVal value As String)
                Me("Sprache") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Email() As String
            Get
                Return CType(Me("Email"), String)
            End Get
            Set(ByVal value As String)
                Me("Email") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property GuiId() As Integer
            Get
                Return CType(Me("GuiId"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GuiId") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Skriptpfad() As String
            Get
                Return CType(Me("Skriptpfad"), String)
            End Get
            Set(ByVal value As String)
                Me("Skriptpfad") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Daten")> _
        Public ReadOnly Property Datenordner() As String
            Get
                Return CType(Me("Datenordner"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Server=127.0.0.1;Port=3306;Database=verwaltung;Uid=verwaltung;Pwd=verwaltung")> _
        Public ReadOnly Property Datenbank() As String
            Get
                Return CType(Me("Datenbank"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Server=127.0.0.1;Port=3306;Database=webseiten;Uid=verwaltung;Pwd=verwaltung")> _
        Public ReadOnly Property WebseitenDatenbank() As String
            Get
                Return CType(Me("WebseitenDatenbank"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
