Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono's settings provider writes a setting that still holds its default value as empty
        ' text, which then loads as False, no font and no colour: every value is saved as set.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each deger As SettingsPropertyValue In PropertyValues
                deger.PropertyValue = deger.PropertyValue
            Next
        End Sub

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property liste() As Boolean
            Get
                Return CType(Me("liste"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("liste") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property yliste() As Boolean
            Get
                Return CType(Me("yliste"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("yliste") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("Verdana, 9pt")> _
        Public Property font() As Font
            Get
                Return CType(Me("font"), Font)
            End Get
            Set(ByVal value As Font)
                Me("font") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("White")> _
        Public Property renk() As Color
            Get
                Return CType(Me("renk"), Color)
            End Get
            Set(ByVal value As Color)
                Me("renk") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property ykayit() As String
            Get
                Return CType(Me("ykayit"), String)
            End Get
            Set(ByVal value As String)
                Me("ykayit") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property resim() As String
            Get
                Return CType(Me("resim"), String)
            End Get
            Set(ByVal value As String)
                Me("resim") = value
            End Set
        End Property

        <ApplicationScopedSetting(), DefaultSettingValue("http://channels.example/kanal2/")> _
        Public ReadOnly Property server() As String
            Get
                Return CType(Me("server"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty
        <ComponentModel.Design.HelpKeyword("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
