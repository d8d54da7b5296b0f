Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's settings provider writes a setting that still holds its default value as empty
        ' text, which then loads as False, no font and no colour: every value is saved as set.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each deger As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                deger.PropertyValue = deger.PropertyValue
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property liste() As Boolean
            Get
                Return CType(Me("liste"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("liste") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property yliste() As Boolean
            Get
                Return CType(Me("yliste"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("yliste") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Verdana, 9pt")> _
        Public Property font() As Global.System.Drawing.Font
            Get
                Return CType(Me("font"), Global.System.Drawing.Font)
            End Get
            Set(ByVal value As Global.System.Drawing.Font)
                Me("font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("White")> _
        Public Property renk() As Global.System.Drawing.Color
            Get
                Return CType(Me("renk"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("renk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ykayit() As String
            Get
                Return CType(Me("ykayit"), String)
            End Get
            Set(ByVal value As String)
                Me("ykayit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property resim() As String
            Get
                Return CType(Me("resim"), String)
            End Get
            Set(ByVal value As String)
                Me("resim") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://channels.example/kanal2/")> _
        Public ReadOnly Property server() As String
            Get
                Return CType(Me("server"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
