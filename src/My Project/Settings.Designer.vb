Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0")> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property pornire_automata() As String
            Get
                Return CType(Me("pornire_automata"), String)
            End Get
            Set(ByVal value As String)
                Me("pornire_automata") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property limbaj() As String
            Get
                Return CType(Me("limbaj"), String)
            End Get
            Set(ByVal value As String)
                Me("limbaj") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property cota_tva() As String
            Get
                Return CType(Me("cota_tva"), String)
            End Get
            Set(ByVal value As String)
                Me("cota_tva") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property adaos_standard() As String
            Get
                Return CType(Me("adaos_standard"), String)
            End Get
            Set(ByVal value As String)
                Me("adaos_standard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property versiune_curenta() As String
            Get
                Return CType(Me("versiune_curenta"), String)
            End Get
            Set(ByVal value As String)
                Me("versiune_curenta") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property actualizare_automata() As String
            Get
                Return CType(Me("actualizare_automata"), String)
            End Get
            Set(ByVal value As String)
                Me("actualizare_automata") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property perioada_actualizare() As String
            Get
                Return CType(Me("perioada_actualizare"), String)
            End Get
            Set(ByVal value As String)
                Me("perioada_actualizare") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property numar_rulari() As Integer
            Get
                Return CType(Me("numar_rulari"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("numar_rulari") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("mail.weldator.ro")> _
        Public ReadOnly Property server_smtp() As String
            Get
                Return CType(Me("server_smtp"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.CV.My.MySettings
            Get
                Return Global.CV.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
