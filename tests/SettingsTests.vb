Imports System.Configuration

' Each program's App.config points its data layer's My.Settings connection string at this machine,
' in the section that Mono's settings provider reads: the one named after the settings class.
Public Class SettingsTests

    <Theory>
    <InlineData("DonorMisc1.exe", "App", "My.MySettings", "DonorDBConnectionString")>
    <InlineData("DonorMisc2.exe", "App", "My.MySettings", "DonorDBConnectionString")>
    <InlineData("test1dno.exe", "test1dno", "test1dno.My.MySettings", "basicPayConnectionString")>
    Public Sub ProgramConfigPointsTheSettingAtThisMachine(program As String, settingsAssembly As String, settingsClass As String, setting As String)
        Dim settingsType = Reflection.Assembly.Load(settingsAssembly).GetType(settingsClass, True)
        Dim config = ConfigurationManager.OpenExeConfiguration(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, program))
        Dim section = CType(config.GetSection("applicationSettings/" & settingsType.FullName), ClientSettingsSection)
        Assert.NotNull(settingsType.GetProperty(setting))
        Assert.StartsWith("Data Source=tcp:127.0.0.1,", section.Settings.Get(setting).Value.ValueXml.InnerText)
    End Sub

End Class
