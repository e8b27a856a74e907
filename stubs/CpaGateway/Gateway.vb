' Stand-in for the SMS gateway's SOAP service, for the tests and the example: not the real
' service. It is written from this library's own types and comments. It answers SOAP 1.1 POSTs
' on one HttpListener prefix, finds the operation by the last segment of SOAPAction, reads the
' parameters from the children of the body's first element by name, and writes the result with
' XmlSerializer from the library's own classes. All state lives in memory for the life of the
' process.

''' <summary>
''' The stand-in gateway. Each public method that the contract CPAWebServiceSoap names is one
''' operation; its parameter names are the element names on the wire.
''' </summary>
Partial Public Class Gateway
    Private Const Ns As String = "http://smsc.vianett.no/CPA/"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const XsiNs As String = "http://www.w3.org/2001/XMLSchema-instance"
    Private Const WrongLogin As String = "Wrong user name or password"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly serializers As New Dictionary(Of String, XmlSerializer)()
    Private ReadOnly accounts As New List(Of Account)()
    Private lastId As Integer = 1000

    ''' <summary>Receives one line per call: the operation and what it answered.</summary>
    Public Log As Action(Of String)

    Public Sub New(prefix As String, userName As String, password As String, companyId As Integer, companyName As String)
        listener.Prefixes.Add(prefix)
        accounts.Add(New Account With {.UserName = userName, .Password = password, .CompanyId = companyId, .CompanyName = companyName})
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
                Return
            End Try
            Answer(context)
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim op = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
        op = op.Substring(op.LastIndexOf("/"c) + 1)
        Dim reply As String
        Dim status = 200
        Try
            Dim method = Me.GetType().GetMethod(op)
            If method Is Nothing OrElse GetType(CPAWebServiceSoap).GetMethod(op) Is Nothing Then
                Throw New InvalidOperationException("Unknown operation " & op)
            End If
            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim body = request.GetElementsByTagName("Body", SoapNs)(0)
            Dim wrapper = body.ChildNodes.OfType(Of XmlElement)().First()
            Dim args = method.GetParameters().Select(Function(p) Read(wrapper, p.Name, p.ParameterType)).ToArray()
            Dim result As Object
            SyncLock accounts
                result = method.Invoke(Me, args)
            End SyncLock
            Dim written = Write(result, method.ReturnType, op & "Result")
            Log?.Invoke(op & ": " & Text.RegularExpressions.Regex.Replace(written, " xmlns(:\w+)?=""[^""]*""", ""))
            reply = "<" & op & "Response xmlns=""" & Ns & """>" & written & "</" & op & "Response>"
        Catch ex As Exception
            Dim cause = If(ex.InnerException, ex)
            Log?.Invoke(op & ": fault " & cause.Message)
            status = 500
            reply = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Security.SecurityElement.Escape(cause.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim bytes = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>" & reply & "</soap:Body></soap:Envelope>")
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>Reads one parameter; an absent or nil element gives Nothing.</summary>
    Private Function Read(wrapper As XmlElement, name As String, type As Type) As Object
        Dim element = wrapper.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = name)
        If element Is Nothing OrElse element.GetAttribute("nil", XsiNs) = "true" Then Return Nothing
        Dim plain = If(Nullable.GetUnderlyingType(type), type)
        Return Serializer(plain, name, element.NamespaceURI).Deserialize(New XmlNodeReader(element))
    End Function

    Private Function Write(value As Object, type As Type, name As String) As String
        Dim text As New IO.StringWriter()
        Using writer = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializer(type, name, Ns).Serialize(writer, value)
        End Using
        Return text.ToString()
    End Function

    Private Function Serializer(type As Type, name As String, elementNs As String) As XmlSerializer
        Dim key = type.FullName & " " & elementNs & " " & name
        SyncLock serializers
            If Not serializers.ContainsKey(key) Then
                serializers(key) = New XmlSerializer(type, New XmlRootAttribute(name) With {.Namespace = elementNs})
            End If
            Return serializers(key)
        End SyncLock
    End Function

    ''' <summary>
    ''' Registers a paid code for a campaign, so that CheckMPayment answers paid for it. Only a
    ''' caller in the same process can do this; no operation of the contract reaches it.
    ''' </summary>
    Public Sub RegisterPayment(campaignId As Integer, code As String)
        SyncLock accounts
            payments.Add(campaignId & "/" & code)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Receives an SMS from a phone to an access number, as a phone would send it. The first
    ''' word of the text picks the keyword.
    ''' </summary>
    Public Sub ReceiveSms(fromTel As Long, accessNumber As String, text As String, received As Date)
        SyncLock accounts
            Dim word = text.Split(" "c)(0)
            incoming.Add(New IncomingSms With {.Received = received, .Tel = fromTel, .AccessNumber = accessNumber, .Text = text,
                .Keyword = keywords.FirstOrDefault(Function(k) k.AccessNumber = accessNumber AndAlso String.Equals(k.Word, word, StringComparison.OrdinalIgnoreCase))})
        End SyncLock
    End Sub

    Private Function NewId() As Integer
        lastId += 1
        Return lastId
    End Function

    Private Function Login(userName As String, password As String) As Account
        Return accounts.FirstOrDefault(Function(a) a.UserName = userName AndAlso a.Password = password)
    End Function

    Private Function Login(companyId As Integer, password As String) As Account
        Return accounts.FirstOrDefault(Function(a) a.CompanyId = companyId AndAlso a.Password = password)
    End Function

    ''' <summary>The country of a number of 10 to 15 digits, by its dial code; Nothing if none.</summary>
    Private Shared Function Place(number As String) As CountryRow
        If number Is Nothing OrElse number.Length < 10 OrElse number.Length > 15 OrElse Not number.All(AddressOf Char.IsDigit) Then Return Nothing
        Return Countries.FirstOrDefault(Function(c) number.StartsWith(CStr(c.DialCode)))
    End Function

    Private Shared ReadOnly Countries As CountryRow() = {
        New CountryRow With {.CountryId = 1, .MCC = 242, .Name = "Norway", .DialCode = 47, .MNC = 1, .TeleOp = 1, .OperatorName = "Nordic Mobile NO", .AccessNumbers = {"2027", "1963"}},
        New CountryRow With {.CountryId = 2, .MCC = 240, .Name = "Sweden", .DialCode = 46, .MNC = 7, .TeleOp = 2, .OperatorName = "Nordic Mobile SE", .AccessNumbers = {"72550"}},
        New CountryRow With {.CountryId = 3, .MCC = 238, .Name = "Denmark", .DialCode = 45, .MNC = 2, .TeleOp = 3, .OperatorName = "Nordic Mobile DK", .AccessNumbers = {"1231"}}}

    Private Class CountryRow
        Public CountryId, MCC, DialCode, MNC, TeleOp As Integer
        Public Name, OperatorName As String
        Public AccessNumbers As String()
    End Class

    Private Class Account
        Public UserName, Password, CompanyName, Email, MoUrl, DrUrl As String
        Public CompanyId, MotherCompanyId, Balance As Integer
        Public Demo, Disabled, MsgLimitActive, FromNrEnabled, PriceGroupEnabled As Boolean
    End Class
End Class
