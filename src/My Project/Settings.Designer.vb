Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits System.Configuration.ApplicationSettingsBase

        <System.Configuration.UserScopedSetting(), System.Configuration.DefaultSettingValue("Control")> _
        Public Property Background() As System.Drawing.Color
            Get
                Return Me("Background")
            End Get
            Set
                Me("Background") = Value
            End Set
        End Property
    End Class

    <Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As New MySettings
    End Module
End Namespace
