' Stand-in for the SMS gateway's SOAP service, for the tests and the example: not the real
' service. Starts the gateway on the prefix of App.config (or the first argument) and prints one
' line per call until the process is stopped.
Module Program
    Sub Main(args As String())
        Dim settings = System.Configuration.ConfigurationManager.AppSettings
        Dim prefix = If(args.Length > 0, args(0), settings("Prefix"))
        Dim gateway As New Gateway(prefix, settings("UserName"), settings("Password"), CInt(settings("CompanyId")), settings("CompanyName"))
        gateway.Log = AddressOf Console.WriteLine
        gateway.Start()
        Console.WriteLine("CPA gateway stand-in listening on " & prefix)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
