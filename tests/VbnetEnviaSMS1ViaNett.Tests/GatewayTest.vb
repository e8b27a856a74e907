''' <summary>
''' Starts the stand-in gateway on a free port of 127.0.0.1 for each test, with its own account,
''' and a client of the library bound to it from code.
''' </summary>
Public MustInherit Class GatewayTest
    Implements IDisposable

    Protected Const User As String = "tester"
    Protected Const Pass As String = "secret"
    Protected Const CompanyId As Integer = 500
    Protected ReadOnly Address As String
    Protected ReadOnly Gateway As CpaGateway.Gateway
    Protected ReadOnly Client As CPAWebServiceSoapClient

    Protected Sub New()
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Address = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/CPA/"
        probe.Stop()
        Gateway = New CpaGateway.Gateway(Address, User, Pass, CompanyId, "Test Company")
        Gateway.Start()
        Client = New CPAWebServiceSoapClient(New BasicHttpBinding(), New EndpointAddress(Address))
    End Sub

    ''' <summary>The first access number of Norway, as the gateway reports it.</summary>
    Protected Function AccessNumber() As String
        Return Client.CheckKeyword2(User, Pass, 242, "ANY").Keywords(0).AccessNumber
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Client.Abort()
        Gateway.Stop()
    End Sub
End Class
