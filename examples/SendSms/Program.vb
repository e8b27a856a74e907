' Sends one SMS with the library's client, whose endpoint comes from App.config, then prints the
' gateway's reply and the status of that message.
Module Program
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("Usage: SendSms.exe <user name> <password> <phone number> <text>")
            Return 1
        End If
        Dim text = String.Join(" ", args.Skip(3))
        Using client As New CPAWebServiceSoapClient()
            Dim reply = client.SendSMS_Simple1(args(0), args(1), CLng(args(2)), text)
            Console.WriteLine("Reply: " & reply)
            If reply.StartsWith("OK ") Then
                Dim status = client.MTStatus1(args(0), args(1), "", reply.Substring(3), True)
                Console.WriteLine("Status: " & If(status.OK = "True", status.Status & ", " & status.DeliveryStatus, status.ErrorDescription))
            End If
        End Using
        Return 0
    End Function
End Module
