''' <summary>
''' Writes both connection-string settings from the default settings instance to the console.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine(Global.My.MySettings.Default.MyConnStr)
        Console.WriteLine(Global.My.MySettings.Default.templateConnectionString)
    End Sub
End Module
