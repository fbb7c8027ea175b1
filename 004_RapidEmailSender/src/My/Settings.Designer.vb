Namespace My

    <Global.System.Configuration.SettingsProvider(GetType(Global.System.Configuration.LocalFileSettingsProvider)), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Rapid Email Sender")> _
        Public ReadOnly Property ProgramName() As String
            Get
                Return CType(Me("ProgramName"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ReplyToMail() As String
            Get
                Return CType(Me("ReplyToMail"), String)
            End Get
            Set(ByVal value As String)
                Me("ReplyToMail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UserAsSender() As Boolean
            Get
                Return CType(Me("UserAsSender"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UserAsSender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SenderName() As String
            Get
                Return CType(Me("SenderName"), String)
            End Get
            Set(ByVal value As String)
                Me("SenderName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SenderEmail() As String
            Get
                Return CType(Me("SenderEmail"), String)
            End Get
            Set(ByVal value As String)
                Me("SenderEmail") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.RapidEmailSender.My.MySettings
            Get
                Return Global.RapidEmailSender.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
