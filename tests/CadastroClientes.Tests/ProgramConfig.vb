' Mono's settings provider reads the config of the entry assembly, which under the test host is
' the host's own; so the tests load the program's config, CadastroClientes.exe.config, into MySettings.
Friend Module ProgramConfig

    Friend Sub Load()
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(GetType(CadastroDataSet).Assembly.Location)
        Dim section As ClientSettingsSection = CType(config.GetSection("applicationSettings/CadastroClientes.My.MySettings"), ClientSettingsSection)
        CadastroClientes.My.MySettings.Default("CadastroConnectionString") = section.Settings.Get("CadastroConnectionString").Value.ValueXml.InnerText
    End Sub
End Module
