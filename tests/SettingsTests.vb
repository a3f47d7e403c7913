''' <summary>
''' Xunit facts that pin the exact strings the default settings instance returns for both connection
''' settings, so changing either stored value breaks a test.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub MyConnStrIsItsDefaultWhenTheConfigSetsNone()
        Assert.Equal("Data Source=.;Initial Catalog=enadb2000;Persist Security Info=True;User ID=sa;Password=YOUR_PASSWORD", Global.My.MySettings.Default.MyConnStr)
    End Sub

    <Fact>
    Public Sub TemplateConnectionStringComesFromTheConfigEntry()
        Assert.Equal("Data Source=test.mdb", Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Class
