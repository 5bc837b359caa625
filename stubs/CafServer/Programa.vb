' Start of the service stand-in: CafServer.exe [url base], the url base else the setting UrlBase of
' CafServer.exe.config; the records come from dados.xml beside the program.

Module Programa

    Sub Main(ByVal args() As String)
        Dim sUrlBase As String = If(args.Length > 0, args(0), Configuration.ConfigurationManager.AppSettings("UrlBase"))
        Dim oServidor As New Servidor(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dados.xml"))
        oServidor.Iniciar(sUrlBase)
        Console.WriteLine("CafServer atendendo em " & sUrlBase)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
