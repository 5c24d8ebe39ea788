''' <summary>
''' Checks that Main prints every setting and that each setting comes from the config file or, when
''' removed, from its default. The shared constructor runs once before these tests and points
''' APP_CONFIG_FILE at an altered temp copy of the config.
''' </summary>
Public Class AppTests
    ' The shipped App.dll.config with TDAdminUser changed and EmailHost taken out, read in place of the test host's own.
    Shared Sub New()
        Dim config = XDocument.Load(Path.Combine(AppContext.BaseDirectory, "App.dll.config"))
        config...<setting>.First(Function(s) s.@name = "TDAdminUser").<value>.Single().Value = "tester"
        config...<setting>.First(Function(s) s.@name = "EmailHost").Remove()
        Dim file = Path.GetTempFileName()
        config.Save(file)
        AppDomain.CurrentDomain.SetData("APP_CONFIG_FILE", file)
    End Sub

    <Fact>
    Sub MainPrintsEachSetting()
        Dim output As New StringWriter()
        Console.SetOut(output)
        Program.Main()
        Dim lines = output.ToString().Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries)
        ' Twelve matches Main's WriteLine calls, and RemoveEmptyEntries drops the empty piece
        ' after the final newline.
        Assert.Equal(12, lines.Length)
        Assert.Contains("TDAdminUser=tester", lines)
        Assert.Contains("EmailHost=smtphost", lines)
    End Sub

    <Fact>
    Sub SettingsComeFromTheConfigFileElseTheDefault()
        Assert.Equal("tester", Global.My.MySettings.Default.TDAdminUser)
        Assert.Equal("smtphost", Global.My.MySettings.Default.EmailHost)
    End Sub
End Class
