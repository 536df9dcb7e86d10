Namespace My
' The program's settings. The database file lies beside the program unless the application domain's
' "DataDirectory" names another folder.
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|Records.db")> _
    Public ReadOnly Property RecordsConnectionString() As String
        Get
            Return CType(Me("RecordsConnectionString"), String)
        End Get
    End Property
End Class

End Namespace
