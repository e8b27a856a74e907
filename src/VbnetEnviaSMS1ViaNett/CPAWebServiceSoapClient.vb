
''' <summary>
''' Exposes a remote SOAP service as ordinary methods by routing every call through the WCF channel
''' that ClientBase builds for the CPAWebServiceSoap contract. Most methods pass their arguments to
''' that channel unchanged. Some operations take a single request object; for those, a public
''' overload with a flat parameter list fills a new request object and hands it to the
''' request-taking overload of the same name, which then calls the channel. The constructors only
''' decide where the binding and address come from, and the class keeps no fields of its own, so
''' credentials and every other value must travel with each call. Each synchronous method blocks
''' until a reply, a fault or a timeout. Each Async method returns the channel's Task without
''' awaiting it, and DebuggerStepThrough makes the debugger step over all of these members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CPAWebServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap)
    Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap
    
    ''' <summary>
    ''' Uses the single client endpoint in the application configuration whose contract is
    ''' CPAWebServiceSoap. ClientBase throws if it finds no such entry or more than one, so adding a
    ''' second endpoint for the same contract makes this constructor fail and forces callers onto
    ''' the named-entry overloads.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configuration endpoint entry by its name attribute, which lets one configuration
    ''' file hold several endpoints for this contract. A name that matches no entry makes ClientBase
    ''' throw when the client is constructed.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviours from the named configuration entry but replaces its address
    ''' with this string. The string is turned into an EndpointAddress, so a malformed URI fails
    ''' during construction rather than at the first call.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Works like the string-address overload, but takes an EndpointAddress that the caller has
    ''' already built. That object can carry an identity or address headers, which a plain string
    ''' cannot.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Ignores the configuration file completely: the endpoint has only this binding and this
    ''' address. Timeouts, message size limits and the security mode therefore all come from the
    ''' binding object passed in, and nothing in a configuration file can change them afterwards.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards all nine arguments in their original order and returns the server's response object
    ''' as it is. Because the class stores nothing between calls, companyId and password have to be
    ''' supplied on every call.
    ''' </summary>
    Public Function SubmitSm1(ByVal companyId As Integer, ByVal password As String, ByVal referenceId As String, ByVal sourceAddr As String, ByVal destinationAddr As String, ByVal message As String, ByVal operatorId As Integer, ByVal pricegroup As Integer, ByVal campaignId As Integer) As Vbnet_EnviaSMS1.ViaNett.SubmitSmResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitSm1
        ' The first use of MyBase.Channel on a new instance creates the channel and opens it. That
        ' first call therefore also pays for connection setup, and a failure to reach the endpoint
        ' appears as an exception from this line.
        Return MyBase.Channel.SubmitSm1(companyId, password, referenceId, sourceAddr, destinationAddr, message, operatorId, pricegroup, campaignId)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it, so a SOAP fault or a timeout reaches the
    ''' caller through the task rather than as an exception from this method. This overload uses the
    ''' same instance and channel as the synchronous SubmitSm1.
    ''' </summary>
    Public Function SubmitSm1Async(ByVal companyId As Integer, ByVal password As String, ByVal referenceId As String, ByVal sourceAddr As String, ByVal destinationAddr As String, ByVal message As String, ByVal operatorId As Integer, ByVal pricegroup As Integer, ByVal campaignId As Integer) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitSmResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitSm1Async
        Return MyBase.Channel.SubmitSm1Async(companyId, password, referenceId, sourceAddr, destinationAddr, message, operatorId, pricegroup, campaignId)
    End Function
    
    ''' <summary>
    ''' A fault raised by the server arrives as a FaultException. A transport failure or a timeout
    ''' arrives as a CommunicationException or TimeoutException and leaves the client in the Faulted
    ''' state. After that the instance has to be aborted and replaced, because it cannot be used
    ''' again.
    ''' </summary>
    Public Function SubmitHLR1(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLR1
        ' username, password and phonenumber travel as operation parameters inside the message
        ' body. How they are protected in transit therefore depends on the security mode of the
        ' binding chosen in the constructor, not on anything in this class.
        Return MyBase.Channel.SubmitHLR1(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' No CancellationToken is passed, so once the call has started it ends only with a reply, a
    ''' fault or the binding's timeout. Aborting the client is the only way to stop it early.
    ''' </summary>
    Public Function SubmitHLR1Async(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLR1Async
        Return MyBase.Channel.SubmitHLR1Async(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Sends the phonenumber array as it is: a Nothing array, an empty array and repeated numbers
    ''' are all forwarded without any check. Nothing here compares the returned array with the
    ''' input, so a caller that matches results to numbers must do so from the content of each
    ''' response.
    ''' </summary>
    Public Function SubmitHLRs1(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse() Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLRs1
        Return MyBase.Channel.SubmitHLRs1(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Awaiting this Task gives the same array of SubmitHLRResponse that SubmitHLRs1 returns
    ''' directly. Any fault is delivered through the Task instead.
    ''' </summary>
    Public Function SubmitHLRs1Async(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse()) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLRs1Async
        Return MyBase.Channel.SubmitHLRs1Async(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Takes exactly the same three arguments and returns the same response type as SubmitHLR1. The
    ''' two methods differ only in which server operation the channel calls, so any difference in
    ''' behaviour between them comes from the server.
    ''' </summary>
    Public Function SubmitHLR2(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLR2
        Return MyBase.Channel.SubmitHLR2(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Task form of SubmitHLR2. It carries the same three values, and the same rules apply to
    ''' faults and timeouts as for the other Async members.
    ''' </summary>
    Public Function SubmitHLR2Async(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLR2Async
        Return MyBase.Channel.SubmitHLR2Async(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Array form of SubmitHLR2. Like SubmitHLRs1, it neither checks the input array nor pairs the
    ''' results with it.
    ''' </summary>
    Public Function SubmitHLRs2(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse() Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLRs2
        Return MyBase.Channel.SubmitHLRs2(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' Awaiting this Task gives the array that SubmitHLRs2 would return.
    ''' </summary>
    Public Function SubmitHLRs2Async(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitHLRResponse()) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitHLRs2Async
        Return MyBase.Channel.SubmitHLRs2Async(username, password, phonenumber)
    End Function
    
    ''' <summary>
    ''' timeoutInSeconds is only sent to the server as a value; it does not change how long the
    ''' client waits. The client's wait is bounded by the binding's SendTimeout. For example, with
    ''' timeoutInSeconds = 120 and a binding SendTimeout of 60 seconds, the client gives up with a
    ''' TimeoutException after 60 seconds, even if the server would still answer later.
    ''' </summary>
    Public Function SubmitAreaQuery1(ByVal companyId As Integer, ByVal password As String, ByVal phonenumber As String, ByVal timeoutInSeconds As Integer) As Vbnet_EnviaSMS1.ViaNett.SubmitAreaQueryResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitAreaQuery1
        Return MyBase.Channel.SubmitAreaQuery1(companyId, password, phonenumber, timeoutInSeconds)
    End Function
    
    ''' <summary>
    ''' The Task form does not shorten or lengthen the wait. The binding's SendTimeout still bounds
    ''' the call, and timeoutInSeconds is still sent only as a value to the server.
    ''' </summary>
    Public Function SubmitAreaQuery1Async(ByVal companyId As Integer, ByVal password As String, ByVal phonenumber As String, ByVal timeoutInSeconds As Integer) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SubmitAreaQueryResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SubmitAreaQuery1Async
        Return MyBase.Channel.SubmitAreaQuery1Async(companyId, password, phonenumber, timeoutInSeconds)
    End Function
    
    ''' <summary>
    ''' The format of month and msgId is not checked on this side, so a wrongly formatted value
    ''' reaches the server unchanged, and any complaint comes back in the response or as a fault.
    ''' isSMSCId is a plain Boolean, so it is always sent and cannot be left unset.
    ''' </summary>
    Public Function MTStatus1(ByVal username As String, ByVal password As String, ByVal month As String, ByVal msgId As String, ByVal isSMSCId As Boolean) As Vbnet_EnviaSMS1.ViaNett.MTStatusResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.MTStatus1
        Return MyBase.Channel.MTStatus1(username, password, month, msgId, isSMSCId)
    End Function
    
    ''' <summary>
    ''' Task form of MTStatus1. It sends the same five values, and the returned MTStatusResponse is
    ''' obtained by awaiting.
    ''' </summary>
    Public Function MTStatus1Async(ByVal username As String, ByVal password As String, ByVal month As String, ByVal msgId As String, ByVal isSMSCId As Boolean) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.MTStatusResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.MTStatus1Async
        Return MyBase.Channel.MTStatus1Async(username, password, month, msgId, isSMSCId)
    End Function
    
    ''' <summary>
    ''' Unlike most operations in this class, this one sends no username or password; CampaignID and
    ''' MPayCode are its only arguments. CampaignID is an Integer here, while createPrefix takes it
    ''' as a Long.
    ''' </summary>
    Public Function CheckMPayment(ByVal CampaignID As Integer, ByVal MPayCode As String) As Vbnet_EnviaSMS1.ViaNett.MPaymentResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckMPayment
        Return MyBase.Channel.CheckMPayment(CampaignID, MPayCode)
    End Function
    
    ''' <summary>
    ''' Task form of CheckMPayment. A fault or a timeout appears only when the task is awaited.
    ''' </summary>
    Public Function CheckMPaymentAsync(ByVal CampaignID As Integer, ByVal MPayCode As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.MPaymentResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckMPaymentAsync
        Return MyBase.Channel.CheckMPaymentAsync(CampaignID, MPayCode)
    End Function
    
    ''' <summary>
    ''' Returns the server's reply as a bare String and does not parse it. A refusal that the server
    ''' reports inside the text therefore arrives as a normal return value rather than an exception,
    ''' and the caller must inspect it. AccessNumber is a Long here but a String in the keyword
    ''' methods further down, so a leading zero is lost when text such as 0123 is converted to 123
    ''' for this call.
    ''' </summary>
    Public Function checkPrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.checkPrefix
        Return MyBase.Channel.checkPrefix(UserName, PassWord, AccessNumber, CountryID, Prefix)
    End Function
    
    ''' <summary>
    ''' Task(Of String) form of checkPrefix. Awaiting it gives the same uninterpreted reply text.
    ''' </summary>
    Public Function checkPrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.checkPrefixAsync
        Return MyBase.Channel.checkPrefixAsync(UserName, PassWord, AccessNumber, CountryID, Prefix)
    End Function
    
    ''' <summary>
    ''' CampaignID and TypeID are Long here, while bindCampaignToConnection and CheckMPayment take
    ''' CampaignID as an Integer. An id above 2147483647 fits this call but throws OverflowException
    ''' when it is narrowed for those methods.
    ''' </summary>
    Public Function createPrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal CampaignID As Long, ByVal TypeID As Long, ByVal Prefix As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.createPrefix
        Return MyBase.Channel.createPrefix(UserName, PassWord, AccessNumber, CountryID, CampaignID, TypeID, Prefix)
    End Function
    
    ''' <summary>
    ''' Task form of createPrefix, which takes the same seven values.
    ''' </summary>
    Public Function createPrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal CampaignID As Long, ByVal TypeID As Long, ByVal Prefix As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.createPrefixAsync
        Return MyBase.Channel.createPrefixAsync(UserName, PassWord, AccessNumber, CountryID, CampaignID, TypeID, Prefix)
    End Function
    
    ''' <summary>
    ''' Takes the same five arguments as checkPrefix and returns a String in the same way, so the
    ''' caller has to read the text to tell whether the delete took place.
    ''' </summary>
    Public Function deletePrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.deletePrefix
        Return MyBase.Channel.deletePrefix(UserName, PassWord, AccessNumber, CountryID, Prefix)
    End Function
    
    ''' <summary>
    ''' Task form of deletePrefix.
    ''' </summary>
    Public Function deletePrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.deletePrefixAsync
        Return MyBase.Channel.deletePrefixAsync(UserName, PassWord, AccessNumber, CountryID, Prefix)
    End Function
    
    ''' <summary>
    ''' Returns only a String. If the caller wants a campaign id from this reply for
    ''' bindCampaignToConnection, which takes an Integer, it has to parse and convert the text
    ''' itself, because nothing here does that.
    ''' </summary>
    Public Function createCampaign(ByVal UserName As String, ByVal PassWord As String, ByVal CampaignName As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.createCampaign
        Return MyBase.Channel.createCampaign(UserName, PassWord, CampaignName)
    End Function
    
    ''' <summary>
    ''' Task form of createCampaign.
    ''' </summary>
    Public Function createCampaignAsync(ByVal UserName As String, ByVal PassWord As String, ByVal CampaignName As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.createCampaignAsync
        Return MyBase.Channel.createCampaignAsync(UserName, PassWord, CampaignName)
    End Function
    
    ''' <summary>
    ''' ConnectionID and CampaignID are Integer. Passing a Long larger than 2147483647 makes Visual
    ''' Basic's checked conversion throw OverflowException before the call is sent.
    ''' </summary>
    Public Function bindCampaignToConnection(ByVal UserName As String, ByVal PassWord As String, ByVal ConnectionID As Integer, ByVal CampaignID As Integer) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.bindCampaignToConnection
        Return MyBase.Channel.bindCampaignToConnection(UserName, PassWord, ConnectionID, CampaignID)
    End Function
    
    ''' <summary>
    ''' Task form of bindCampaignToConnection.
    ''' </summary>
    Public Function bindCampaignToConnectionAsync(ByVal UserName As String, ByVal PassWord As String, ByVal ConnectionID As Integer, ByVal CampaignID As Integer) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.bindCampaignToConnectionAsync
        Return MyBase.Channel.bindCampaignToConnectionAsync(UserName, PassWord, ConnectionID, CampaignID)
    End Function
    
    ''' <summary>
    ''' Tel and FromNr are Long, so they hold digits only, and a leading zero or a plus sign cannot
    ''' be represented. PriceGroup and TeleOp are Short, with a range of -32768 to 32767; for
    ''' example, converting an Integer 40000 for PriceGroup throws OverflowException on the caller's
    ''' side. Both FromNr and FromAlpha are always sent, and nothing here chooses between them.
    ''' </summary>
    Public Function SendSMS_Advanced1(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced1
        Return MyBase.Channel.SendSMS_Advanced1(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq)
    End Function
    
    ''' <summary>
    ''' Task form of SendSMS_Advanced1, taking the same eleven values.
    ''' </summary>
    Public Function SendSMS_Advanced1Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced1Async
        Return MyBase.Channel.SendSMS_Advanced1Async(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq)
    End Function
    
    ''' <summary>
    ''' Takes the same parameters as SendSMS_Advanced1 plus DeliveryEmailAddress. That address is
    ''' sent as plain text and is not checked for form on this side.
    ''' </summary>
    Public Function SendSMS_Advanced2(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced2
        Return MyBase.Channel.SendSMS_Advanced2(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq, DeliveryEmailAddress)
    End Function
    
    ''' <summary>
    ''' Task form of SendSMS_Advanced2.
    ''' </summary>
    Public Function SendSMS_Advanced2Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced2Async
        Return MyBase.Channel.SendSMS_Advanced2Async(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq, DeliveryEmailAddress)
    End Function
    
    ''' <summary>
    ''' Adds MetaData to the SendSMS_Advanced2 parameter list; it is a free String that is passed
    ''' through unchanged.
    ''' </summary>
    Public Function SendSMS_Advanced3(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced3
        Return MyBase.Channel.SendSMS_Advanced3(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq, DeliveryEmailAddress, MetaData)
    End Function
    
    ''' <summary>
    ''' Task form of SendSMS_Advanced3.
    ''' </summary>
    Public Function SendSMS_Advanced3Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced3Async
        Return MyBase.Channel.SendSMS_Advanced3Async(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, TeleOp, Nrq, DeliveryEmailAddress, MetaData)
    End Function
    
    ''' <summary>
    ''' Sends a request object that the caller has already built, as the whole message.
    ''' EditorBrowsable Advanced hides this overload from the default member list, but it is the
    ''' member that implements the contract operation, and both flat overloads below go through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Advanced4(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request) As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced4
        Return MyBase.Channel.SendSMS_Advanced4(request)
    End Function
    
    ''' <summary>
    ''' This flat overload is not part of the contract interface, so it can be reached only through
    ''' a CPAWebServiceSoapClient reference. It takes the thirteen SendSMS_Advanced3 parameters plus
    ''' ScheduledDate, ReplyPathId and ReplyPathValue.
    ''' </summary>
    Public Function SendSMS_Advanced4(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long)) As String
        ' A new request object is created on each call, so no value from an earlier send can stay
        ' in it.
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request()
        inValue.UserName = UserName
        inValue.PassWord = PassWord
        inValue.MsgID = MsgID
        inValue.FromNr = FromNr
        inValue.FromAlpha = FromAlpha
        inValue.Tel = Tel
        inValue.Msg = Msg
        inValue.PriceGroup = PriceGroup
        inValue.CampaignID = CampaignID
        inValue.TeleOp = TeleOp
        inValue.Nrq = Nrq
        inValue.DeliveryEmailAddress = DeliveryEmailAddress
        inValue.MetaData = MetaData
        ' ScheduledDate, ReplyPathId and ReplyPathValue are Nullable, so passing Nothing stores a
        ' value whose HasValue is False. That is a different case from passing 0 or a real date.
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        ' Only the result field is handed back, and anything else the response object carries
        ' is dropped. If the call fails, an exception is raised and nothing is returned.
        Return Me.SendSMS_Advanced4(inValue).SendSMS_Advanced4Result
    End Function
    
    ''' <summary>
    ''' Task counterpart of the request-object overload. It hands the caller's request to the
    ''' channel as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Advanced4Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced4Async
        Return MyBase.Channel.SendSMS_Advanced4Async(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous flat overload, this one returns the whole SendSMS_Advanced4Response
    ''' inside the Task, so after awaiting the caller must read SendSMS_Advanced4Result. Swapping
    ''' one flat overload for the other therefore changes the result type from String to that
    ''' response object.
    ''' </summary>
    Public Function SendSMS_Advanced4Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced4Request()
        inValue.UserName = UserName
        inValue.PassWord = PassWord
        inValue.MsgID = MsgID
        inValue.FromNr = FromNr
        inValue.FromAlpha = FromAlpha
        inValue.Tel = Tel
        inValue.Msg = Msg
        inValue.PriceGroup = PriceGroup
        inValue.CampaignID = CampaignID
        inValue.TeleOp = TeleOp
        inValue.Nrq = Nrq
        inValue.DeliveryEmailAddress = DeliveryEmailAddress
        inValue.MetaData = MetaData
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        ' Calls this class's request-object Async overload rather than the channel directly, so
        ' both flat and request-object callers follow the same path.
        Return Me.SendSMS_Advanced4Async(inValue)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for the fifth variant, and the member that implements the
    ''' contract operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Advanced5(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request) As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced5
        Return MyBase.Channel.SendSMS_Advanced5(request)
    End Function
    
    ''' <summary>
    ''' Takes the sixteen SendSMS_Advanced4 parameters plus Priority, and returns the String result
    ''' taken out of the response.
    ''' </summary>
    Public Function SendSMS_Advanced5(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long), ByVal Priority As System.Nullable(Of Short)) As String
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request()
        inValue.UserName = UserName
        inValue.PassWord = PassWord
        inValue.MsgID = MsgID
        inValue.FromNr = FromNr
        inValue.FromAlpha = FromAlpha
        inValue.Tel = Tel
        inValue.Msg = Msg
        inValue.PriceGroup = PriceGroup
        inValue.CampaignID = CampaignID
        inValue.TeleOp = TeleOp
        inValue.Nrq = Nrq
        inValue.DeliveryEmailAddress = DeliveryEmailAddress
        inValue.MetaData = MetaData
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        ' Priority is a Nullable(Of Short): Nothing leaves it unset, and a value such as 5 is sent
        ' as given without any range check here.
        inValue.Priority = Priority
        ' Returns only SendSMS_Advanced5Result, just as the fourth variant does, and any fault
        ' from the request-object overload passes straight through this line.
        Return Me.SendSMS_Advanced5(inValue).SendSMS_Advanced5Result
    End Function
    
    ''' <summary>
    ''' Task counterpart of the request-object overload for the fifth variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Advanced5Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Advanced5Async
        Return MyBase.Channel.SendSMS_Advanced5Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole SendSMS_Advanced5Response inside a Task, not the String that the
    ''' synchronous flat overload returns.
    ''' </summary>
    Public Function SendSMS_Advanced5Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long), ByVal Priority As System.Nullable(Of Short)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Advanced5Request()
        inValue.UserName = UserName
        inValue.PassWord = PassWord
        inValue.MsgID = MsgID
        inValue.FromNr = FromNr
        inValue.FromAlpha = FromAlpha
        inValue.Tel = Tel
        inValue.Msg = Msg
        inValue.PriceGroup = PriceGroup
        inValue.CampaignID = CampaignID
        inValue.TeleOp = TeleOp
        inValue.Nrq = Nrq
        inValue.DeliveryEmailAddress = DeliveryEmailAddress
        inValue.MetaData = MetaData
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        inValue.Priority = Priority
        ' Goes through the request-object Async overload, the same as the fourth variant.
        Return Me.SendSMS_Advanced5Async(inValue)
    End Function
    
    ''' <summary>
    ''' Sends one msg together with an array of Long numbers, and the reply is a single String for
    ''' the whole batch rather than one per number. A Nothing or empty tels array is forwarded
    ''' without any check. There is no TeleOp parameter, and the campaign id is named campaign.
    ''' </summary>
    Public Function SendSMS_Bulk(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Bulk
        Return MyBase.Channel.SendSMS_Bulk(username, password, msgId, fromNr, fromAlpha, tels, msg, pricegroup, campaign, nrq)
    End Function
    
    ''' <summary>
    ''' Task form of SendSMS_Bulk.
    ''' </summary>
    Public Function SendSMS_BulkAsync(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_BulkAsync
        Return MyBase.Channel.SendSMS_BulkAsync(username, password, msgId, fromNr, fromAlpha, tels, msg, pricegroup, campaign, nrq)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for the second bulk variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Bulk2(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request) As Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Bulk2
        Return MyBase.Channel.SendSMS_Bulk2(request)
    End Function
    
    ''' <summary>
    ''' Takes the SendSMS_Bulk parameters plus ScheduledDate, ReplyPathId and ReplyPathValue, whose
    ''' Nothing handling matches that of the fourth Advanced variant.
    ''' </summary>
    Public Function SendSMS_Bulk2(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long)) As String
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request()
        inValue.username = username
        inValue.password = password
        inValue.msgId = msgId
        inValue.fromNr = fromNr
        inValue.fromAlpha = fromAlpha
        inValue.tels = tels
        inValue.msg = msg
        inValue.pricegroup = pricegroup
        inValue.campaign = campaign
        inValue.nrq = nrq
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        ' Returns only SendSMS_Bulk2Result from the response.
        Return Me.SendSMS_Bulk2(inValue).SendSMS_Bulk2Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SendSMS_Bulk2Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Bulk2Async
        Return MyBase.Channel.SendSMS_Bulk2Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the SendSMS_Bulk2Response wrapper inside the Task, not the String that the
    ''' synchronous flat overload returns.
    ''' </summary>
    Public Function SendSMS_Bulk2Async(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request = New Vbnet_EnviaSMS1.ViaNett.SendSMS_Bulk2Request()
        inValue.username = username
        inValue.password = password
        inValue.msgId = msgId
        inValue.fromNr = fromNr
        inValue.fromAlpha = fromAlpha
        inValue.tels = tels
        inValue.msg = msg
        inValue.pricegroup = pricegroup
        inValue.campaign = campaign
        inValue.nrq = nrq
        inValue.ScheduledDate = ScheduledDate
        inValue.ReplyPathId = ReplyPathId
        inValue.ReplyPathValue = ReplyPathValue
        Return Me.SendSMS_Bulk2Async(inValue)
    End Function
    
    ''' <summary>
    ''' The smallest send call: it takes only credentials, one Long number and the text. There are
    ''' no sender, price group or campaign arguments, so any such choice is left to the server.
    ''' </summary>
    Public Function SendSMS_Simple1(ByVal UserName As String, ByVal PassWord As String, ByVal Tel As Long, ByVal Msg As String) As String Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Simple1
        Return MyBase.Channel.SendSMS_Simple1(UserName, PassWord, Tel, Msg)
    End Function
    
    ''' <summary>
    ''' Task form of SendSMS_Simple1.
    ''' </summary>
    Public Function SendSMS_Simple1Async(ByVal UserName As String, ByVal PassWord As String, ByVal Tel As Long, ByVal Msg As String) As System.Threading.Tasks.Task(Of String) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SendSMS_Simple1Async
        Return MyBase.Channel.SendSMS_Simple1Async(UserName, PassWord, Tel, Msg)
    End Function
    
    ''' <summary>
    ''' Sends no credentials. TeleOp is an Integer here, while the send methods take a Short, so a
    ''' value read from this reply fits those methods only if it lies between -32768 and 32767.
    ''' </summary>
    Public Function CheckRouteStatus(ByVal TeleOp As Integer, ByVal MCC As Integer) As Vbnet_EnviaSMS1.ViaNett.RouteTestResponse() Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckRouteStatus
        Return MyBase.Channel.CheckRouteStatus(TeleOp, MCC)
    End Function
    
    ''' <summary>
    ''' Awaiting this Task gives the same RouteTestResponse array that CheckRouteStatus returns.
    ''' </summary>
    Public Function CheckRouteStatusAsync(ByVal TeleOp As Integer, ByVal MCC As Integer) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.RouteTestResponse()) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckRouteStatusAsync
        Return MyBase.Channel.CheckRouteStatusAsync(TeleOp, MCC)
    End Function
    
    ''' <summary>
    ''' Returns the server's Integer as it is. Nothing here tells a success value from an error
    ''' code, so the caller has to interpret the number.
    ''' </summary>
    Public Function SgAddUser(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long, ByVal name As String) As Integer Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgAddUser
        Return MyBase.Channel.SgAddUser(username, password, groupId, tel, name)
    End Function
    
    ''' <summary>
    ''' Task(Of Integer) form of SgAddUser.
    ''' </summary>
    Public Function SgAddUserAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long, ByVal name As String) As System.Threading.Tasks.Task(Of Integer) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgAddUserAsync
        Return MyBase.Channel.SgAddUserAsync(username, password, groupId, tel, name)
    End Function
    
    ''' <summary>
    ''' Sends only groupId and tel, without a name. The Long tel has the same leading-zero limit as
    ''' the other numeric phone parameters.
    ''' </summary>
    Public Function SgDeleteUser(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long) As Integer Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgDeleteUser
        Return MyBase.Channel.SgDeleteUser(username, password, groupId, tel)
    End Function
    
    ''' <summary>
    ''' Task form of SgDeleteUser.
    ''' </summary>
    Public Function SgDeleteUserAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long) As System.Threading.Tasks.Task(Of Integer) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgDeleteUserAsync
        Return MyBase.Channel.SgDeleteUserAsync(username, password, groupId, tel)
    End Function
    
    ''' <summary>
    ''' Sends only the credentials and a name, and returns the server's Integer without interpreting
    ''' it.
    ''' </summary>
    Public Function SgCreateGroup(ByVal username As String, ByVal password As String, ByVal name As String) As Integer Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgCreateGroup
        Return MyBase.Channel.SgCreateGroup(username, password, name)
    End Function
    
    ''' <summary>
    ''' Task form of SgCreateGroup.
    ''' </summary>
    Public Function SgCreateGroupAsync(ByVal username As String, ByVal password As String, ByVal name As String) As System.Threading.Tasks.Task(Of Integer) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgCreateGroupAsync
        Return MyBase.Channel.SgCreateGroupAsync(username, password, name)
    End Function
    
    ''' <summary>
    ''' Sends groupId as an Integer and returns the server's Integer unchanged.
    ''' </summary>
    Public Function SgDeleteGroup(ByVal username As String, ByVal password As String, ByVal groupId As Integer) As Integer Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgDeleteGroup
        Return MyBase.Channel.SgDeleteGroup(username, password, groupId)
    End Function
    
    ''' <summary>
    ''' Task form of SgDeleteGroup.
    ''' </summary>
    Public Function SgDeleteGroupAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer) As System.Threading.Tasks.Task(Of Integer) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgDeleteGroupAsync
        Return MyBase.Channel.SgDeleteGroupAsync(username, password, groupId)
    End Function
    
    ''' <summary>
    ''' Request-object entry point and the member that implements the contract operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SgCreateMessage(ByVal request As Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest) As Vbnet_EnviaSMS1.ViaNett.SgCreateMessageResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgCreateMessage
        Return MyBase.Channel.SgCreateMessage(request)
    End Function
    
    ''' <summary>
    ''' groupIds is an Integer array that is passed on without any check, and sendDate is a
    ''' Nullable, so Nothing leaves it unset. Only the Integer SgCreateMessageResult is returned.
    ''' </summary>
    Public Function SgCreateMessage(ByVal username As String, ByVal password As String, ByVal groupIds() As Integer, ByVal description As String, ByVal fromAddress As String, ByVal message As String, ByVal pricegroup As Integer, ByVal sendDate As System.Nullable(Of Date)) As Integer
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest = New Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest()
        inValue.username = username
        inValue.password = password
        inValue.groupIds = groupIds
        inValue.description = description
        inValue.fromAddress = fromAddress
        inValue.message = message
        inValue.pricegroup = pricegroup
        inValue.sendDate = sendDate
        Return Me.SgCreateMessage(inValue).SgCreateMessageResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SgCreateMessageAsync(ByVal request As Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SgCreateMessageResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SgCreateMessageAsync
        Return MyBase.Channel.SgCreateMessageAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the SgCreateMessageResponse wrapper inside the Task, not the bare Integer.
    ''' </summary>
    Public Function SgCreateMessageAsync(ByVal username As String, ByVal password As String, ByVal groupIds() As Integer, ByVal description As String, ByVal fromAddress As String, ByVal message As String, ByVal pricegroup As Integer, ByVal sendDate As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SgCreateMessageResponse)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest = New Vbnet_EnviaSMS1.ViaNett.SgCreateMessageRequest()
        inValue.username = username
        inValue.password = password
        inValue.groupIds = groupIds
        inValue.description = description
        inValue.fromAddress = fromAddress
        inValue.message = message
        inValue.pricegroup = pricegroup
        inValue.sendDate = sendDate
        Return Me.SgCreateMessageAsync(inValue)
    End Function
    
    ''' <summary>
    ''' SubAccountPassword travels in the message body just like the caller's own Password, under
    ''' the protection the binding provides. SubAccountCreateAsDemo is a plain Boolean, so it is
    ''' always sent.
    ''' </summary>
    Public Function CreateSubAccount1(ByVal Username As String, ByVal Password As String, ByVal SubAccountName As String, ByVal SubAccountUsername As String, ByVal SubAccountPassword As String, ByVal SubAccountEmail As String, ByVal SubAccountCreateAsDemo As Boolean) As Vbnet_EnviaSMS1.ViaNett.CreateSubAccountResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CreateSubAccount1
        Return MyBase.Channel.CreateSubAccount1(Username, Password, SubAccountName, SubAccountUsername, SubAccountPassword, SubAccountEmail, SubAccountCreateAsDemo)
    End Function
    
    ''' <summary>
    ''' Task form of CreateSubAccount1.
    ''' </summary>
    Public Function CreateSubAccount1Async(ByVal Username As String, ByVal Password As String, ByVal SubAccountName As String, ByVal SubAccountUsername As String, ByVal SubAccountPassword As String, ByVal SubAccountEmail As String, ByVal SubAccountCreateAsDemo As Boolean) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.CreateSubAccountResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CreateSubAccount1Async
        Return MyBase.Channel.CreateSubAccount1Async(Username, Password, SubAccountName, SubAccountUsername, SubAccountPassword, SubAccountEmail, SubAccountCreateAsDemo)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for updating sub-account settings.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateSubAccountSettings1(ByVal request As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request) As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateSubAccountSettings1
        Return MyBase.Channel.UpdateSubAccountSettings1(request)
    End Function
    
    ''' <summary>
    ''' Each of the five flags is a Nullable(Of Boolean), so each has three states: True, False or
    ''' Nothing, which leaves the request field unset. For example, Demo = Nothing together with
    ''' Disabled = True gives the request a value only for Disabled.
    ''' </summary>
    Public Function UpdateSubAccountSettings1(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, ByVal CompanyName As String, ByVal Demo As System.Nullable(Of Boolean), ByVal Disabled As System.Nullable(Of Boolean), ByVal MsgLimitActive As System.Nullable(Of Boolean), ByVal FromNrEnabled As System.Nullable(Of Boolean), ByVal PriceGroupEnabled As System.Nullable(Of Boolean)) As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettingsResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request = New Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.SubCompanyId = SubCompanyId
        inValue.CompanyName = CompanyName
        inValue.Demo = Demo
        inValue.Disabled = Disabled
        inValue.MsgLimitActive = MsgLimitActive
        inValue.FromNrEnabled = FromNrEnabled
        inValue.PriceGroupEnabled = PriceGroupEnabled
        ' Returns only UpdateSubAccountSettings1Result, which is typed as
        ' UpdateSubAccountSettingsResponse.
        Return Me.UpdateSubAccountSettings1(inValue).UpdateSubAccountSettings1Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateSubAccountSettings1Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateSubAccountSettings1Async
        Return MyBase.Channel.UpdateSubAccountSettings1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the UpdateSubAccountSettings1Response wrapper inside the Task, not the inner result.
    ''' </summary>
    Public Function UpdateSubAccountSettings1Async(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, ByVal CompanyName As String, ByVal Demo As System.Nullable(Of Boolean), ByVal Disabled As System.Nullable(Of Boolean), ByVal MsgLimitActive As System.Nullable(Of Boolean), ByVal FromNrEnabled As System.Nullable(Of Boolean), ByVal PriceGroupEnabled As System.Nullable(Of Boolean)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request = New Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountSettings1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.SubCompanyId = SubCompanyId
        inValue.CompanyName = CompanyName
        inValue.Demo = Demo
        inValue.Disabled = Disabled
        inValue.MsgLimitActive = MsgLimitActive
        inValue.FromNrEnabled = FromNrEnabled
        inValue.PriceGroupEnabled = PriceGroupEnabled
        Return Me.UpdateSubAccountSettings1Async(inValue)
    End Function
    
    ''' <summary>
    ''' NumMsgs can be any Integer, including zero or a negative value, because nothing here limits
    ''' it. IsIncrementalValue is always sent, and how the two values combine is decided only by the
    ''' server.
    ''' </summary>
    Public Function UpdateSubAccountBalance1(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, ByVal NumMsgs As Integer, ByVal IsIncrementalValue As Boolean) As Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountBalanceResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateSubAccountBalance1
        Return MyBase.Channel.UpdateSubAccountBalance1(Username, Password, SubCompanyId, NumMsgs, IsIncrementalValue)
    End Function
    
    ''' <summary>
    ''' Task form of UpdateSubAccountBalance1.
    ''' </summary>
    Public Function UpdateSubAccountBalance1Async(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, ByVal NumMsgs As Integer, ByVal IsIncrementalValue As Boolean) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateSubAccountBalanceResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateSubAccountBalance1Async
        Return MyBase.Channel.UpdateSubAccountBalance1Async(Username, Password, SubCompanyId, NumMsgs, IsIncrementalValue)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for the consumption query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubAccountConsumption1(ByVal request As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request) As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetSubAccountConsumption1
        Return MyBase.Channel.GetSubAccountConsumption1(request)
    End Function
    
    ''' <summary>
    ''' StartDate is a plain Date and must always be given, while EndDate is Nullable and can be
    ''' left as Nothing. This mix differs from GetKeywordTraffic1, where both dates are Nullable.
    ''' </summary>
    Public Function GetSubAccountConsumption1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As System.Nullable(Of Date)) As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumptionResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request = New Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        ' Returns only GetSubAccountConsumption1Result, which is typed as
        ' GetSubAccountConsumptionResponse.
        Return Me.GetSubAccountConsumption1(inValue).GetSubAccountConsumption1Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetSubAccountConsumption1Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetSubAccountConsumption1Async
        Return MyBase.Channel.GetSubAccountConsumption1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the GetSubAccountConsumption1Response wrapper inside the Task.
    ''' </summary>
    Public Function GetSubAccountConsumption1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request = New Vbnet_EnviaSMS1.ViaNett.GetSubAccountConsumption1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.StartDate = StartDate
        inValue.EndDate = EndDate
        Return Me.GetSubAccountConsumption1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes MCC and Keyword but no AccessNumber, unlike CreateKeyword2, DeleteKeyword2 and
    ''' UpdateKeyword2.
    ''' </summary>
    Public Function CheckKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal Keyword As String) As Vbnet_EnviaSMS1.ViaNett.CheckKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckKeyword2
        Return MyBase.Channel.CheckKeyword2(Username, Password, MCC, Keyword)
    End Function
    
    ''' <summary>
    ''' Task form of CheckKeyword2.
    ''' </summary>
    Public Function CheckKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal Keyword As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.CheckKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CheckKeyword2Async
        Return MyBase.Channel.CheckKeyword2Async(Username, Password, MCC, Keyword)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for creating a keyword.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateKeyword2(ByVal request As Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request) As Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CreateKeyword2
        Return MyBase.Channel.CreateKeyword2(request)
    End Function
    
    ''' <summary>
    ''' CampaignId and TypeId are Nullable(Of Integer) here, while createPrefix takes its ids as
    ''' Long. A Long above 2147483647 cannot be passed to this method without an overflow.
    ''' </summary>
    Public Function CreateKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal CampaignId As System.Nullable(Of Integer), ByVal TypeId As System.Nullable(Of Integer)) As Vbnet_EnviaSMS1.ViaNett.CreateKeywordResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request = New Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.CampaignId = CampaignId
        inValue.TypeId = TypeId
        ' Returns only CreateKeyword2Result, which is typed as CreateKeywordResponse.
        Return Me.CreateKeyword2(inValue).CreateKeyword2Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CreateKeyword2Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.CreateKeyword2Async
        Return MyBase.Channel.CreateKeyword2Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the CreateKeyword2Response wrapper inside the Task.
    ''' </summary>
    Public Function CreateKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal CampaignId As System.Nullable(Of Integer), ByVal TypeId As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request = New Vbnet_EnviaSMS1.ViaNett.CreateKeyword2Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.CampaignId = CampaignId
        inValue.TypeId = TypeId
        Return Me.CreateKeyword2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Config is a reference type. During this synchronous call the channel serialises its state at
    ''' that moment, so changes made to the object after the call returns do not reach the server. A
    ''' Nothing Config is forwarded as well.
    ''' </summary>
    Public Function SetupSms2EmailOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.Sms2EmailConfig) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSms2EmailOnKeyword1
        Return MyBase.Channel.SetupSms2EmailOnKeyword1(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Task form of SetupSms2EmailOnKeyword1.
    ''' </summary>
    Public Function SetupSms2EmailOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.Sms2EmailConfig) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSms2EmailOnKeyword1Async
        Return MyBase.Channel.SetupSms2EmailOnKeyword1Async(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Takes the same six leading arguments as SetupSms2EmailOnKeyword1; only the type of Config
    ''' differs, and the response type is the same.
    ''' </summary>
    Public Function SetupHttpForwardOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.HttpForwardConfig) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupHttpForwardOnKeyword1
        Return MyBase.Channel.SetupHttpForwardOnKeyword1(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Task form of SetupHttpForwardOnKeyword1.
    ''' </summary>
    Public Function SetupHttpForwardOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.HttpForwardConfig) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupHttpForwardOnKeyword1Async
        Return MyBase.Channel.SetupHttpForwardOnKeyword1Async(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Same argument pattern with a SmsReplyConfig. All of these Setup methods share
    ''' SetupServiceOnKeywordResponse as their result type.
    ''' </summary>
    Public Function SetupSmsReplyOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.SmsReplyConfig) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSmsReplyOnKeyword1
        Return MyBase.Channel.SetupSmsReplyOnKeyword1(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Task form of SetupSmsReplyOnKeyword1.
    ''' </summary>
    Public Function SetupSmsReplyOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.SmsReplyConfig) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSmsReplyOnKeyword1Async
        Return MyBase.Channel.SetupSmsReplyOnKeyword1Async(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Same argument pattern with a SmsConfirmConfig. EnableIfDisabled is a plain Boolean and is
    ''' always sent.
    ''' </summary>
    Public Function SetupSmsConfirmKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.SmsConfirmConfig) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSmsConfirmKeyword1
        Return MyBase.Channel.SetupSmsConfirmKeyword1(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Task form of SetupSmsConfirmKeyword1.
    ''' </summary>
    Public Function SetupSmsConfirmKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.SmsConfirmConfig) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupSmsConfirmKeyword1Async
        Return MyBase.Channel.SetupSmsConfirmKeyword1Async(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' The last of the Config-based Setup methods; it takes a WebtoolsMoSyntaxForwardConfig.
    ''' </summary>
    Public Function SetupWebtoolsMoSyntaxForwardOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.WebtoolsMoSyntaxForwardConfig) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupWebtoolsMoSyntaxForwardOnKeyword1
        Return MyBase.Channel.SetupWebtoolsMoSyntaxForwardOnKeyword1(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Task form of SetupWebtoolsMoSyntaxForwardOnKeyword1.
    ''' </summary>
    Public Function SetupWebtoolsMoSyntaxForwardOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, ByVal Config As Vbnet_EnviaSMS1.ViaNett.WebtoolsMoSyntaxForwardConfig) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupWebtoolsMoSyntaxForwardOnKeyword1Async
        Return MyBase.Channel.SetupWebtoolsMoSyntaxForwardOnKeyword1Async(Username, Password, MCC, AccessNumber, Keyword, EnableIfDisabled, Config)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for switching several keyword services at once.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetupEnabledOrDisabledServicesOnKeyword1(ByVal request As Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request) As Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupEnabledOrDisabledServicesOnKeyword1
        Return MyBase.Channel.SetupEnabledOrDisabledServicesOnKeyword1(request)
    End Function
    
    ''' <summary>
    ''' Takes six Nullable(Of Boolean) flags, so a call can change some services and leave the
    ''' others unset. For example, passing only HttpForwardEnabled = False and Nothing for the other
    ''' five sets a value for just that one field. The result has the same type as the Config-based
    ''' Setup methods.
    ''' </summary>
    Public Function SetupEnabledOrDisabledServicesOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal Sms2EmailEnabled As System.Nullable(Of Boolean), ByVal HttpForwardEnabled As System.Nullable(Of Boolean), ByVal SmsReplyEnabled As System.Nullable(Of Boolean), ByVal NumberLookupEnabled As System.Nullable(Of Boolean), ByVal SmsConfirmEnabled As System.Nullable(Of Boolean), ByVal WebtoolsMoSyntaxForwardEnabled As System.Nullable(Of Boolean)) As Vbnet_EnviaSMS1.ViaNett.SetupServiceOnKeywordResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request = New Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.Sms2EmailEnabled = Sms2EmailEnabled
        inValue.HttpForwardEnabled = HttpForwardEnabled
        inValue.SmsReplyEnabled = SmsReplyEnabled
        inValue.NumberLookupEnabled = NumberLookupEnabled
        inValue.SmsConfirmEnabled = SmsConfirmEnabled
        inValue.WebtoolsMoSyntaxForwardEnabled = WebtoolsMoSyntaxForwardEnabled
        ' Returns only SetupEnabledOrDisabledServicesOnKeyword1Result, which is typed as
        ' SetupServiceOnKeywordResponse.
        Return Me.SetupEnabledOrDisabledServicesOnKeyword1(inValue).SetupEnabledOrDisabledServicesOnKeyword1Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SetupEnabledOrDisabledServicesOnKeyword1Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.SetupEnabledOrDisabledServicesOnKeyword1Async
        Return MyBase.Channel.SetupEnabledOrDisabledServicesOnKeyword1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the SetupEnabledOrDisabledServicesOnKeyword1Response wrapper inside the Task, not
    ''' the inner SetupServiceOnKeywordResponse.
    ''' </summary>
    Public Function SetupEnabledOrDisabledServicesOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal Sms2EmailEnabled As System.Nullable(Of Boolean), ByVal HttpForwardEnabled As System.Nullable(Of Boolean), ByVal SmsReplyEnabled As System.Nullable(Of Boolean), ByVal NumberLookupEnabled As System.Nullable(Of Boolean), ByVal SmsConfirmEnabled As System.Nullable(Of Boolean), ByVal WebtoolsMoSyntaxForwardEnabled As System.Nullable(Of Boolean)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request = New Vbnet_EnviaSMS1.ViaNett.SetupEnabledOrDisabledServicesOnKeyword1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.Sms2EmailEnabled = Sms2EmailEnabled
        inValue.HttpForwardEnabled = HttpForwardEnabled
        inValue.SmsReplyEnabled = SmsReplyEnabled
        inValue.NumberLookupEnabled = NumberLookupEnabled
        inValue.SmsConfirmEnabled = SmsConfirmEnabled
        inValue.WebtoolsMoSyntaxForwardEnabled = WebtoolsMoSyntaxForwardEnabled
        Return Me.SetupEnabledOrDisabledServicesOnKeyword1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Takes the same five arguments used by DeleteKeyword2 and returns an
    ''' AdvancedReplyConfigResponse unchanged.
    ''' </summary>
    Public Function GetKeywordAdvancedReplyConfig1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As Vbnet_EnviaSMS1.ViaNett.AdvancedReplyConfigResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetKeywordAdvancedReplyConfig1
        Return MyBase.Channel.GetKeywordAdvancedReplyConfig1(Username, Password, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Task form of GetKeywordAdvancedReplyConfig1.
    ''' </summary>
    Public Function GetKeywordAdvancedReplyConfig1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.AdvancedReplyConfigResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetKeywordAdvancedReplyConfig1Async
        Return MyBase.Channel.GetKeywordAdvancedReplyConfig1Async(Username, Password, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Needs only the credentials.
    ''' </summary>
    Public Function GetAvailableKeywordCountries1(ByVal Username As String, ByVal Password As String) As Vbnet_EnviaSMS1.ViaNett.AvailableKeywordCountriesResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetAvailableKeywordCountries1
        Return MyBase.Channel.GetAvailableKeywordCountries1(Username, Password)
    End Function
    
    ''' <summary>
    ''' Task form of GetAvailableKeywordCountries1.
    ''' </summary>
    Public Function GetAvailableKeywordCountries1Async(ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.AvailableKeywordCountriesResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetAvailableKeywordCountries1Async
        Return MyBase.Channel.GetAvailableKeywordCountries1Async(Username, Password)
    End Function
    
    ''' <summary>
    ''' Tel is a Decimal here rather than a Long. A Long value widens to Decimal without loss, but a
    ''' Decimal with a fractional part, such as 123.5, is sent as it is, because no rounding happens
    ''' here.
    ''' </summary>
    Public Function GetSmsTrafficLogForTel1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Tel As Decimal) As Vbnet_EnviaSMS1.ViaNett.TrafficLogResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetSmsTrafficLogForTel1
        Return MyBase.Channel.GetSmsTrafficLogForTel1(Username, Password, StartDate, EndDate, Tel)
    End Function
    
    ''' <summary>
    ''' Task form of GetSmsTrafficLogForTel1.
    ''' </summary>
    Public Function GetSmsTrafficLogForTel1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Tel As Decimal) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.TrafficLogResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetSmsTrafficLogForTel1Async
        Return MyBase.Channel.GetSmsTrafficLogForTel1Async(Username, Password, StartDate, EndDate, Tel)
    End Function
    
    ''' <summary>
    ''' Both dates are plain Dates and are always sent. Nothing here checks that StartDate comes
    ''' before EndDate.
    ''' </summary>
    Public Function GetIncomingSmsTrafficLogForKeyword1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As Vbnet_EnviaSMS1.ViaNett.IncomingMessageLogResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetIncomingSmsTrafficLogForKeyword1
        Return MyBase.Channel.GetIncomingSmsTrafficLogForKeyword1(Username, Password, StartDate, EndDate, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Task form of GetIncomingSmsTrafficLogForKeyword1.
    ''' </summary>
    Public Function GetIncomingSmsTrafficLogForKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.IncomingMessageLogResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetIncomingSmsTrafficLogForKeyword1Async
        Return MyBase.Channel.GetIncomingSmsTrafficLogForKeyword1Async(Username, Password, StartDate, EndDate, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Takes two required Dates that are not checked against each other, so a reversed range goes
    ''' to the server as given.
    ''' </summary>
    Public Function GetGeneralStatisticsDashboardOverview1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date) As Vbnet_EnviaSMS1.ViaNett.GeneralStatisticsOverviewResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetGeneralStatisticsDashboardOverview1
        Return MyBase.Channel.GetGeneralStatisticsDashboardOverview1(Username, Password, StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' Task form of GetGeneralStatisticsDashboardOverview1.
    ''' </summary>
    Public Function GetGeneralStatisticsDashboardOverview1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As Date) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.GeneralStatisticsOverviewResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetGeneralStatisticsDashboardOverview1Async
        Return MyBase.Channel.GetGeneralStatisticsDashboardOverview1Async(Username, Password, StartDate, EndDate)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for the keyword traffic query.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetKeywordTraffic1(ByVal request As Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request) As Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetKeywordTraffic1
        Return MyBase.Channel.GetKeywordTraffic1(request)
    End Function
    
    ''' <summary>
    ''' Both FromDate and ToDate are Nullable, so either one, or both, can be left as Nothing.
    ''' </summary>
    Public Function GetKeywordTraffic1(ByVal Username As String, ByVal Password As String, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date)) As Vbnet_EnviaSMS1.ViaNett.KeywordTrafficResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request = New Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        ' Returns only GetKeywordTraffic1Result, which is typed as KeywordTrafficResponse.
        Return Me.GetKeywordTraffic1(inValue).GetKeywordTraffic1Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetKeywordTraffic1Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.GetKeywordTraffic1Async
        Return MyBase.Channel.GetKeywordTraffic1Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the GetKeywordTraffic1Response wrapper inside the Task.
    ''' </summary>
    Public Function GetKeywordTraffic1Async(ByVal Username As String, ByVal Password As String, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request = New Vbnet_EnviaSMS1.ViaNett.GetKeywordTraffic1Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.FromDate = FromDate
        inValue.ToDate = ToDate
        Return Me.GetKeywordTraffic1Async(inValue)
    End Function
    
    ''' <summary>
    ''' Needs only the credentials and returns the ListKeywordsResponse unchanged.
    ''' </summary>
    Public Function ListKeywords1(ByVal Username As String, ByVal Password As String) As Vbnet_EnviaSMS1.ViaNett.ListKeywordsResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.ListKeywords1
        Return MyBase.Channel.ListKeywords1(Username, Password)
    End Function
    
    ''' <summary>
    ''' Task form of ListKeywords1.
    ''' </summary>
    Public Function ListKeywords1Async(ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.ListKeywordsResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.ListKeywords1Async
        Return MyBase.Channel.ListKeywords1Async(Username, Password)
    End Function
    
    ''' <summary>
    ''' AccessNumber is a String here, so leading zeros survive; this differs from the Long
    ''' AccessNumber used by the prefix methods.
    ''' </summary>
    Public Function DeleteKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As Vbnet_EnviaSMS1.ViaNett.DeleteKeywordResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.DeleteKeyword2
        Return MyBase.Channel.DeleteKeyword2(Username, Password, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Task form of DeleteKeyword2.
    ''' </summary>
    Public Function DeleteKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.DeleteKeywordResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.DeleteKeyword2Async
        Return MyBase.Channel.DeleteKeyword2Async(Username, Password, MCC, AccessNumber, Keyword)
    End Function
    
    ''' <summary>
    ''' Request-object entry point for updating a keyword.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateKeyword2(ByVal request As Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request) As Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Response Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateKeyword2
        Return MyBase.Channel.UpdateKeyword2(request)
    End Function
    
    ''' <summary>
    ''' Takes the same parameters as CreateKeyword2, including the Nullable CampaignId and TypeId,
    ''' but returns an UpdateKeywordResponse.
    ''' </summary>
    Public Function UpdateKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal CampaignId As System.Nullable(Of Integer), ByVal TypeId As System.Nullable(Of Integer)) As Vbnet_EnviaSMS1.ViaNett.UpdateKeywordResponse
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request = New Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.CampaignId = CampaignId
        inValue.TypeId = TypeId
        ' Returns only UpdateKeyword2Result from the wrapper.
        Return Me.UpdateKeyword2(inValue).UpdateKeyword2Result
    End Function
    
    ''' <summary>
    ''' Task counterpart that sends a request object built by the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateKeyword2Async(ByVal request As Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Response) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateKeyword2Async
        Return MyBase.Channel.UpdateKeyword2Async(request)
    End Function
    
    ''' <summary>
    ''' Returns the UpdateKeyword2Response wrapper inside the Task.
    ''' </summary>
    Public Function UpdateKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal CampaignId As System.Nullable(Of Integer), ByVal TypeId As System.Nullable(Of Integer)) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Response)
        Dim inValue As Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request = New Vbnet_EnviaSMS1.ViaNett.UpdateKeyword2Request()
        inValue.Username = Username
        inValue.Password = Password
        inValue.MCC = MCC
        inValue.AccessNumber = AccessNumber
        inValue.Keyword = Keyword
        inValue.CampaignId = CampaignId
        inValue.TypeId = TypeId
        Return Me.UpdateKeyword2Async(inValue)
    End Function
    
    ''' <summary>
    ''' Url is sent as plain text and is not parsed or checked as a URI here, so a malformed value
    ''' reaches the server unchanged.
    ''' </summary>
    Public Function UpdateHttpMoUrl1(ByVal Username As String, ByVal Password As String, ByVal Url As String) As Vbnet_EnviaSMS1.ViaNett.UpdateHttpMoUrlResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateHttpMoUrl1
        Return MyBase.Channel.UpdateHttpMoUrl1(Username, Password, Url)
    End Function
    
    ''' <summary>
    ''' Task form of UpdateHttpMoUrl1.
    ''' </summary>
    Public Function UpdateHttpMoUrl1Async(ByVal Username As String, ByVal Password As String, ByVal Url As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateHttpMoUrlResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateHttpMoUrl1Async
        Return MyBase.Channel.UpdateHttpMoUrl1Async(Username, Password, Url)
    End Function
    
    ''' <summary>
    ''' Takes the same three arguments as UpdateHttpMoUrl1 and likewise does not check the Url text.
    ''' </summary>
    Public Function UpdateDefaultHttpDrUrl1(ByVal Username As String, ByVal Password As String, ByVal Url As String) As Vbnet_EnviaSMS1.ViaNett.UpdateDefaultHttpDrUrlResponse Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateDefaultHttpDrUrl1
        Return MyBase.Channel.UpdateDefaultHttpDrUrl1(Username, Password, Url)
    End Function
    
    ''' <summary>
    ''' Task form of UpdateDefaultHttpDrUrl1.
    ''' </summary>
    Public Function UpdateDefaultHttpDrUrl1Async(ByVal Username As String, ByVal Password As String, ByVal Url As String) As System.Threading.Tasks.Task(Of Vbnet_EnviaSMS1.ViaNett.UpdateDefaultHttpDrUrlResponse) Implements Vbnet_EnviaSMS1.ViaNett.CPAWebServiceSoap.UpdateDefaultHttpDrUrl1Async
        Return MyBase.Channel.UpdateDefaultHttpDrUrl1Async(Username, Password, Url)
    End Function
End Class
