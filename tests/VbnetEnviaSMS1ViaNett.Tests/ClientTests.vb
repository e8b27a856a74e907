''' <summary>Making the client: from the application config, and from code.</summary>
Public Class ClientTests
    Inherits GatewayTest

    <Fact>
    Public Sub ClientFromApplicationConfigSends()
        ' Takes the binding from the endpoint named CPAWebServiceSoap in the application config
        ' and overrides only its address with the gateway's free port.
        Using configured As New CPAWebServiceSoapClient("CPAWebServiceSoap", Address)
            Assert.Matches("^OK \d+$", configured.SendSMS_Simple1(User, Pass, 4790000001, "From config"))
        End Using
    End Sub

    <Fact>
    Public Sub ClientFromBindingAndAddressSends()
        ' The same send, with binding and address given in code.
        Using coded As New CPAWebServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(Address))
            Assert.Matches("^OK \d+$", coded.SendSMS_Simple1(User, Pass, 4790000001, "From code"))
        End Using
    End Sub
End Class
