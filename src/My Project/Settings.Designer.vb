Namespace My

    ' My.Settings: the settings that the forms read and write, kept per user.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono writes every setting that this run did not assign as an empty value, so each one
        ' gets its own value first and is written as it is.
        Public Overrides Sub Save()
            For Each reglage As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(reglage.Name) = Me(reglage.Name)
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Activation() As String
            Get
                Return CType(Me("Activation"), String)
            End Get
            Set(ByVal value As String)
                Me("Activation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Connected_user() As String
            Get
                Return CType(Me("Connected_user"), String)
            End Get
            Set(ByVal value As String)
                Me("Connected_user") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property role() As String
            Get
                Return CType(Me("role"), String)
            End Get
            Set(ByVal value As String)
                Me("role") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Mecanoplus.accdb")> _
        Public Property datasource() As String
            Get
                Return CType(Me("datasource"), String)
            End Get
            Set(ByVal value As String)
                Me("datasource") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property firstrun_date() As String
            Get
                Return CType(Me("firstrun_date"), String)
            End Get
            Set(ByVal value As String)
                Me("firstrun_date") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("logo.png")> _
        Public Property logo_facture() As String
            Get
                Return CType(Me("logo_facture"), String)
            End Get
            Set(ByVal value As String)
                Me("logo_facture") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property company_name() As String
            Get
                Return CType(Me("company_name"), String)
            End Get
            Set(ByVal value As String)
                Me("company_name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property company_adress() As String
            Get
                Return CType(Me("company_adress"), String)
            End Get
            Set(ByVal value As String)
                Me("company_adress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property company_tel() As String
            Get
                Return CType(Me("company_tel"), String)
            End Get
            Set(ByVal value As String)
                Me("company_tel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property updateurl() As String
            Get
                Return CType(Me("updateurl"), String)
            End Get
            Set(ByVal value As String)
                Me("updateurl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AddToStartup() As Boolean
            Get
                Return CType(Me("AddToStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AddToStartup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-3")> _
        Public Property date_period() As Integer
            Get
                Return CType(Me("date_period"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("date_period") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property id_recherche() As Integer
            Get
                Return CType(Me("id_recherche"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("id_recherche") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.2")> _
        Public Property tva() As Double
            Get
                Return CType(Me("tva"), Double)
            End Get
            Set(ByVal value As Double)
                Me("tva") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SteelBlue")> _
        Public Property theme_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("theme_color"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("theme_color") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Mecano_plus.My.MySettings
            Get
                Return Global.Mecano_plus.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
