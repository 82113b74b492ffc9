' The part's application settings (My.Settings), which no file of the part held: only the setting
' its callers read. IkkatuKotei is the billing-kbn code (SeikyuKbn) that frmZaiMsKeyTekiyoInput
' puts into a key summary's billing column; its value comes from the program's configuration
' (section Jalnorex.Ixvorio.Zai.Ms.UI.My.MySettings); unset, it is empty and no code matches.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property IkkatuKotei() As String
            Get
                Return CType(Me("IkkatuKotei"), String)
            End Get
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Jalnorex.Ixvorio.Zai.Ms.UI.My.MySettings
            Get
                Return Global.Jalnorex.Ixvorio.Zai.Ms.UI.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
