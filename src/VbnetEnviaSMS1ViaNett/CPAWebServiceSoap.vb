
''' <summary>
''' Declares the client-side SOAP contract that a WCF channel or proxy uses to call a remote
''' messaging service: sending SMS singly and in bulk, number and area lookups, delivery status,
''' prefix, campaign and keyword administration, subscriber groups, sub-accounts, and traffic
''' statistics. Each operation comes as a pair: a blocking member and a Task-returning Async member
''' with the same Action, which WCF folds into one operation so either can be called on the same
''' channel. The ConfigurationName ties this contract to an endpoint entry in the application
''' configuration, where the address and binding are set. No operation here opens a login, so most
''' calls carry their own credentials and can be made in any order. Results come back as typed
''' response objects or as plain strings and integers whose meaning the service decides.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://smsc.vianett.no/CPA/", ConfigurationName:="ViaNett.CPAWebServiceSoap")>  _
Public Interface CPAWebServiceSoap
    
    ''' <summary>
    ''' The caller is identified by a numeric companyId rather than a username. With the
    ''' XmlSerializer format, parameter names become element names in the wrapped request, so
    ''' renaming a parameter here changes the message the service receives, even though the .NET
    ''' call site still compiles.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitSm1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitSm1(ByVal companyId As Integer, ByVal password As String, ByVal referenceId As String, ByVal sourceAddr As String, ByVal destinationAddr As String, ByVal message As String, ByVal operatorId As Integer, ByVal pricegroup As Integer, ByVal campaignId As Integer) As SubmitSmResponse
    
    ''' <summary>
    ''' Task-based twin of SubmitSm1. The shared Action string is what pairs it with the synchronous
    ''' member, and it carries no serializer attributes of its own, relying on that member's
    ''' settings. A SOAP fault shows up as a faulted task and is thrown when the task is awaited.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitSm1", ReplyAction:="*")>  _
    Function SubmitSm1Async(ByVal companyId As Integer, ByVal password As String, ByVal referenceId As String, ByVal sourceAddr As String, ByVal destinationAddr As String, ByVal message As String, ByVal operatorId As Integer, ByVal pricegroup As Integer, ByVal campaignId As Integer) As Global.System.Threading.Tasks.Task(Of SubmitSmResponse)
    
    ''' <summary>
    ''' The phone number is a String, so leading zeros or a plus sign reach the service unchanged.
    ''' In the SendSMS operations the number is a Long, and "0012345678" would arrive there as
    ''' 12345678.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLR1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitHLR1(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As SubmitHLRResponse
    
    ''' <summary>
    ''' Keep this Action identical to SubmitHLR1's when editing, since the matching Action is what
    ''' ties the two members together.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLR1", ReplyAction:="*")>  _
    Function SubmitHLR1Async(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As Global.System.Threading.Tasks.Task(Of SubmitHLRResponse)
    
    ''' <summary>
    ''' Batch form of the lookup: one call carries the whole array, so 50 numbers cost one round
    ''' trip instead of 50. The contract itself does not tie response positions to input positions;
    ''' that correspondence is set by the service.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLRs1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitHLRs1(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As SubmitHLRResponse()
    
    ''' <summary>
    ''' The returned array is only available once the complete reply has been received and
    ''' deserialized; there is no per-element streaming.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLRs1", ReplyAction:="*")>  _
    Function SubmitHLRs1Async(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As Global.System.Threading.Tasks.Task(Of SubmitHLRResponse())
    
    ''' <summary>
    ''' Same parameter list and result type as SubmitHLR1, with a different Action. The service
    ''' tells the two apart only by the action header, so swapping the Action strings would silently
    ''' route calls to the other implementation.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLR2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitHLR2(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As SubmitHLRResponse
    
    ''' <summary>
    ''' Asynchronous counterpart of SubmitHLR2, returning the same single response type.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLR2", ReplyAction:="*")>  _
    Function SubmitHLR2Async(ByVal username As String, ByVal password As String, ByVal phonenumber As String) As Global.System.Threading.Tasks.Task(Of SubmitHLRResponse)
    
    ''' <summary>
    ''' Array variant matching SubmitHLR2, just as SubmitHLRs1 matches SubmitHLR1; the version
    ''' suffix in the Action is the only difference between the two batch calls.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLRs2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitHLRs2(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As SubmitHLRResponse()
    
    ''' <summary>
    ''' Await this rather than blocking on .Result from a UI thread, where blocking can deadlock
    ''' against the captured synchronization context.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitHLRs2", ReplyAction:="*")>  _
    Function SubmitHLRs2Async(ByVal username As String, ByVal password As String, ByVal phonenumber() As String) As Global.System.Threading.Tasks.Task(Of SubmitHLRResponse())
    
    ''' <summary>
    ''' timeoutInSeconds is sent as an ordinary integer element. The client channel enforces its own
    ''' binding send timeout independently of it, so a value larger than that timeout can leave the
    ''' client giving up first.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitAreaQuery1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SubmitAreaQuery1(ByVal companyId As Integer, ByVal password As String, ByVal phonenumber As String, ByVal timeoutInSeconds As Integer) As SubmitAreaQueryResponse
    
    ''' <summary>
    ''' Task twin; like the synchronous form, it authenticates with companyId plus password rather
    ''' than a username.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SubmitAreaQuery1", ReplyAction:="*")>  _
    Function SubmitAreaQuery1Async(ByVal companyId As Integer, ByVal password As String, ByVal phonenumber As String, ByVal timeoutInSeconds As Integer) As Global.System.Threading.Tasks.Task(Of SubmitAreaQueryResponse)
    
    ''' <summary>
    ''' Month and msgId are free-form strings, so the contract enforces no format; the caller must
    ''' supply whatever layout the service expects. isSMSCId travels as an xs:boolean next to msgId.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/MTStatus1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function MTStatus1(ByVal username As String, ByVal password As String, ByVal month As String, ByVal msgId As String, ByVal isSMSCId As Boolean) As MTStatusResponse
    
    ''' <summary>
    ''' Asynchronous twin of MTStatus1 with an identical parameter order; element order on the wire
    ''' follows that order.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/MTStatus1", ReplyAction:="*")>  _
    Function MTStatus1Async(ByVal username As String, ByVal password As String, ByVal month As String, ByVal msgId As String, ByVal isSMSCId As Boolean) As Global.System.Threading.Tasks.Task(Of MTStatusResponse)
    
    ''' <summary>
    ''' Unlike most operations, this one takes no username or password. The request consists only of
    ''' the CampaignID integer and the MPayCode string.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckMPayment", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function CheckMPayment(ByVal CampaignID As Integer, ByVal MPayCode As String) As MPaymentResponse
    
    ''' <summary>
    ''' Task twin of CheckMPayment; the MPaymentResponse becomes available when the task completes.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckMPayment", ReplyAction:="*")>  _
    Function CheckMPaymentAsync(ByVal CampaignID As Integer, ByVal MPayCode As String) As Global.System.Threading.Tasks.Task(Of MPaymentResponse)
    
    ''' <summary>
    ''' Returns a plain String, so any outcome is carried in text the caller has to interpret.
    ''' AccessNumber and CountryID are Long here, so an access number with leading zeros loses them
    ''' before it is sent.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/checkPrefix", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function checkPrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As String
    
    ''' <summary>
    ''' Asynchronous form; the task's String result needs the same interpretation as the synchronous
    ''' return value.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/checkPrefix", ReplyAction:="*")>  _
    Function checkPrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' CampaignID and TypeID are Long here, while bindCampaignToConnection takes CampaignID as an
    ''' Integer. A campaign id of 3,000,000,000 fits this call but overflows when converted for that
    ''' one, whose limit is 2,147,483,647.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/createPrefix", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function createPrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal CampaignID As Long, ByVal TypeID As Long, ByVal Prefix As String) As String
    
    ''' <summary>
    ''' Same seven parameters in the same order as createPrefix; reordering either declaration
    ''' changes the element order in the request.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/createPrefix", ReplyAction:="*")>  _
    Function createPrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal CampaignID As Long, ByVal TypeID As Long, ByVal Prefix As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Identical parameter list to checkPrefix. The two operations are distinguished entirely by
    ''' their Action header.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/deletePrefix", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function deletePrefix(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As String
    
    ''' <summary>
    ''' Task twin of deletePrefix, also returning a String.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/deletePrefix", ReplyAction:="*")>  _
    Function deletePrefixAsync(ByVal UserName As String, ByVal PassWord As String, ByVal AccessNumber As Long, ByVal CountryID As Long, ByVal Prefix As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Returns a String rather than a typed id. Any value taken from this reply for use as an
    ''' Integer CampaignID elsewhere must be converted by the caller, and a non-numeric reply makes
    ''' Integer.Parse throw.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/createCampaign", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function createCampaign(ByVal UserName As String, ByVal PassWord As String, ByVal CampaignName As String) As String
    
    ''' <summary>
    ''' Asynchronous form of createCampaign; CampaignName is the only non-credential argument.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/createCampaign", ReplyAction:="*")>  _
    Function createCampaignAsync(ByVal UserName As String, ByVal PassWord As String, ByVal CampaignName As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Both ids are Integer, unlike createPrefix's Long CampaignID, so values above
    ''' Integer.MaxValue cannot be passed here.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/bindCampaignToConnection", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function bindCampaignToConnection(ByVal UserName As String, ByVal PassWord As String, ByVal ConnectionID As Integer, ByVal CampaignID As Integer) As String
    
    ''' <summary>
    ''' Task twin; the String result carries the service's answer in the same way as the synchronous
    ''' call.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/bindCampaignToConnection", ReplyAction:="*")>  _
    Function bindCampaignToConnectionAsync(ByVal UserName As String, ByVal PassWord As String, ByVal ConnectionID As Integer, ByVal CampaignID As Integer) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' PriceGroup and TeleOp are Short, capping them at 32,767. FromNr and Tel are Long, so numbers
    ''' travel without leading zeros or a plus sign. Value-type arguments are always written to the
    ''' message, so a FromNr of 0 is sent as 0 rather than being left out.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Advanced1(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
                ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
                ByVal TeleOp As Short, ByVal Nrq As Boolean) As String
    
    ''' <summary>
    ''' Async twin with the same eleven parameters; it must keep the same order as the synchronous
    ''' member.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced1", ReplyAction:="*")>  _
    Function SendSMS_Advanced1Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
        ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
        ByVal TeleOp As Short, ByVal Nrq As Boolean) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Extends SendSMS_Advanced1 by appending DeliveryEmailAddress as the last element. Element
    ''' order on the wire follows parameter order, so the new field is added at the end rather than
    ''' in the middle.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Advanced2(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
        ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
        ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String) As String
    
    ''' <summary>
    ''' Task twin of SendSMS_Advanced2; the trailing DeliveryEmailAddress is included here too.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced2", ReplyAction:="*")>  _
    Function SendSMS_Advanced2Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
        ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
        ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Adds MetaData after DeliveryEmailAddress. The three flat Advanced variants differ only in
    ''' their trailing parameters and Action, so choosing one depends on which extra fields are
    ''' needed.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced3", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Advanced3(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
        ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
        ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String) As String
    
    ''' <summary>
    ''' Task twin of SendSMS_Advanced3, taking thirteen parameters in the same order.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced3", ReplyAction:="*")>  _
    Function SendSMS_Advanced3Async(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, _
        ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, _
        ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' From this version on, the whole input is one request object and the output is one response
    ''' object. The fields sent are set on that object instead of being listed in this signature.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced4", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Advanced4(ByVal request As SendSMS_Advanced4Request) As SendSMS_Advanced4Response
    
    ''' <summary>
    ''' Asynchronous form taking the same request object; the task yields the wrapped response.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced4", ReplyAction:="*")>  _
    Function SendSMS_Advanced4Async(ByVal request As SendSMS_Advanced4Request) As Global.System.Threading.Tasks.Task(Of SendSMS_Advanced4Response)
    
    ''' <summary>
    ''' Follows the same single-request-object pattern as SendSMS_Advanced4, under its own Action.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced5", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Advanced5(ByVal request As SendSMS_Advanced5Request) As SendSMS_Advanced5Response
    
    ''' <summary>
    ''' Task twin of SendSMS_Advanced5.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Advanced5", ReplyAction:="*")>  _
    Function SendSMS_Advanced5Async(ByVal request As SendSMS_Advanced5Request) As Global.System.Threading.Tasks.Task(Of SendSMS_Advanced5Response)
    
    ''' <summary>
    ''' One message text goes to every number in tels, and the whole batch returns a single String.
    ''' Per-recipient outcomes are not separated in the return type. The campaign argument is named
    ''' campaign here, which also becomes its element name.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Bulk", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Bulk(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, _
            ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean) As String
    
    ''' <summary>
    ''' Task twin of SendSMS_Bulk; all recipients are contained in the single request.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Bulk", ReplyAction:="*")>  _
    Function SendSMS_BulkAsync(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, _
        ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Request-object form of the bulk send, replacing the flat parameter list of SendSMS_Bulk.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Bulk2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Bulk2(ByVal request As SendSMS_Bulk2Request) As SendSMS_Bulk2Response
    
    ''' <summary>
    ''' Asynchronous form of SendSMS_Bulk2.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Bulk2", ReplyAction:="*")>  _
    Function SendSMS_Bulk2Async(ByVal request As SendSMS_Bulk2Request) As Global.System.Threading.Tasks.Task(Of SendSMS_Bulk2Response)
    
    ''' <summary>
    ''' The minimal send: credentials, Tel and Msg only. Nothing about sender, price group or
    ''' campaign is sent with this call.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Simple1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SendSMS_Simple1(ByVal UserName As String, ByVal PassWord As String, ByVal Tel As Long, ByVal Msg As String) As String
    
    ''' <summary>
    ''' Task twin; Tel is still a Long, so the number loses any leading zeros before it is sent.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SendSMS_Simple1", ReplyAction:="*")>  _
    Function SendSMS_Simple1Async(ByVal UserName As String, ByVal PassWord As String, ByVal Tel As Long, ByVal Msg As String) As Global.System.Threading.Tasks.Task(Of String)
    
    ''' <summary>
    ''' Takes no credentials and returns an array. TeleOp is an Integer here but a Short in the
    ''' SendSMS_Advanced calls, so an operator value such as 40,000 is accepted here yet cannot be
    ''' passed there.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckRouteStatus", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function CheckRouteStatus(ByVal TeleOp As Integer, ByVal MCC As Integer) As RouteTestResponse()
    
    ''' <summary>
    ''' The task completes with the full array of route results once the reply has been read.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckRouteStatus", ReplyAction:="*")>  _
    Function CheckRouteStatusAsync(ByVal TeleOp As Integer, ByVal MCC As Integer) As Global.System.Threading.Tasks.Task(Of RouteTestResponse())
    
    ''' <summary>
    ''' groupId is an Integer, the same type SgCreateGroup returns. tel is a Long, and name is sent
    ''' as text alongside it.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgAddUser", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SgAddUser(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long, ByVal name As String) As Integer
    
    ''' <summary>
    ''' Async twin of SgAddUser; the Integer result is delivered through the task.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgAddUser", ReplyAction:="*")>  _
    Function SgAddUserAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long, ByVal name As String) As Global.System.Threading.Tasks.Task(Of Integer)
    
    ''' <summary>
    ''' A member is identified by groupId and tel alone, with no name, so only the number matters
    ''' when deleting.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgDeleteUser", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SgDeleteUser(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long) As Integer
    
    ''' <summary>
    ''' Task twin of SgDeleteUser, returning the service's Integer result.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgDeleteUser", ReplyAction:="*")>  _
    Function SgDeleteUserAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer, ByVal tel As Long) As Global.System.Threading.Tasks.Task(Of Integer)
    
    ''' <summary>
    ''' Needs only credentials and a name; the Integer it returns is the type that the groupId
    ''' parameters of the other group calls take.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgCreateGroup", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SgCreateGroup(ByVal username As String, ByVal password As String, ByVal name As String) As Integer
    
    ''' <summary>
    ''' Asynchronous group creation.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgCreateGroup", ReplyAction:="*")>  _
    Function SgCreateGroupAsync(ByVal username As String, ByVal password As String, ByVal name As String) As Global.System.Threading.Tasks.Task(Of Integer)
    
    ''' <summary>
    ''' Removes a group by its Integer id; the contract does not state what happens to the users
    ''' previously added to that group.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgDeleteGroup", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SgDeleteGroup(ByVal username As String, ByVal password As String, ByVal groupId As Integer) As Integer
    
    ''' <summary>
    ''' Task twin of SgDeleteGroup.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgDeleteGroup", ReplyAction:="*")>  _
    Function SgDeleteGroupAsync(ByVal username As String, ByVal password As String, ByVal groupId As Integer) As Global.System.Threading.Tasks.Task(Of Integer)
    
    ''' <summary>
    ''' Group messages use a request object rather than flat parameters, unlike the other group
    ''' operations.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgCreateMessage", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SgCreateMessage(ByVal request As SgCreateMessageRequest) As SgCreateMessageResponse
    
    ''' <summary>
    ''' Task twin of SgCreateMessage.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SgCreateMessage", ReplyAction:="*")>  _
    Function SgCreateMessageAsync(ByVal request As SgCreateMessageRequest) As Global.System.Threading.Tasks.Task(Of SgCreateMessageResponse)
    
    ''' <summary>
    ''' Carries two sets of credentials: the parent account's Username and Password to authorize the
    ''' call, and the new sub-account's username, password and email as data. SubAccountCreateAsDemo
    ''' is a plain Boolean flag.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CreateSubAccount1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function CreateSubAccount1(ByVal Username As String, ByVal Password As String, ByVal SubAccountName As String, _
                ByVal SubAccountUsername As String, ByVal SubAccountPassword As String, ByVal SubAccountEmail As String, _
                ByVal SubAccountCreateAsDemo As Boolean) As CreateSubAccountResponse
    
    ''' <summary>
    ''' Async twin of CreateSubAccount1; the seven parameters keep the same order.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CreateSubAccount1", ReplyAction:="*")>  _
    Function CreateSubAccount1Async(ByVal Username As String, ByVal Password As String, ByVal SubAccountName As String, _
            ByVal SubAccountUsername As String, ByVal SubAccountPassword As String, ByVal SubAccountEmail As String, _
            ByVal SubAccountCreateAsDemo As Boolean) As Global.System.Threading.Tasks.Task(Of CreateSubAccountResponse)
    
    ''' <summary>
    ''' Settings are sent as one request object, so the fields that can be changed are set by that
    ''' type.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateSubAccountSettings1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function UpdateSubAccountSettings1(ByVal request As UpdateSubAccountSettings1Request) As UpdateSubAccountSettings1Response
    
    ''' <summary>
    ''' Task twin of UpdateSubAccountSettings1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateSubAccountSettings1", ReplyAction:="*")>  _
    Function UpdateSubAccountSettings1Async(ByVal request As UpdateSubAccountSettings1Request) As Global.System.Threading.Tasks.Task(Of UpdateSubAccountSettings1Response)
    
    ''' <summary>
    ''' NumMsgs is a signed Integer, so a negative count can be expressed on the wire.
    ''' IsIncrementalValue is sent as a separate flag beside it, and the sub-account is chosen by
    ''' its Integer SubCompanyId.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateSubAccountBalance1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function UpdateSubAccountBalance1(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, _
            ByVal NumMsgs As Integer, ByVal IsIncrementalValue As Boolean) As UpdateSubAccountBalanceResponse
    
    ''' <summary>
    ''' Asynchronous balance update with the same five arguments in the same order.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateSubAccountBalance1", ReplyAction:="*")>  _
    Function UpdateSubAccountBalance1Async(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, _
                ByVal NumMsgs As Integer, ByVal IsIncrementalValue As Boolean) As Global.System.Threading.Tasks.Task(Of UpdateSubAccountBalanceResponse)
    
    ''' <summary>
    ''' Consumption queries use the request-object form; any period or filter belongs on that
    ''' object.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetSubAccountConsumption1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetSubAccountConsumption1(ByVal request As GetSubAccountConsumption1Request) As GetSubAccountConsumption1Response
    
    ''' <summary>
    ''' Task twin of GetSubAccountConsumption1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetSubAccountConsumption1", ReplyAction:="*")>  _
    Function GetSubAccountConsumption1Async(ByVal request As GetSubAccountConsumption1Request) As Global.System.Threading.Tasks.Task(Of GetSubAccountConsumption1Response)
    
    ''' <summary>
    ''' Checks a keyword by MCC and Keyword only. The keyword setup, delete and reply-config calls
    ''' also require an AccessNumber.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckKeyword2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function CheckKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
            ByVal Keyword As String) As CheckKeywordResponse
    
    ''' <summary>
    ''' Async twin of CheckKeyword2, written on a single line but with the same four parameters.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CheckKeyword2", ReplyAction:="*")>  _
    Function CheckKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal Keyword As String) As Global.System.Threading.Tasks.Task(Of CheckKeywordResponse)
    
    ''' <summary>
    ''' Keyword creation uses a request object, unlike the flat CheckKeyword2 and DeleteKeyword2.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CreateKeyword2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function CreateKeyword2(ByVal request As CreateKeyword2Request) As CreateKeyword2Response
    
    ''' <summary>
    ''' Task twin of CreateKeyword2.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/CreateKeyword2", ReplyAction:="*")>  _
    Function CreateKeyword2Async(ByVal request As CreateKeyword2Request) As Global.System.Threading.Tasks.Task(Of CreateKeyword2Response)
    
    ''' <summary>
    ''' The five Setup...OnKeyword1 operations share the same six leading parameters and the same
    ''' response type; only the Config type and the Action differ. AccessNumber is a String here, so
    ''' leading zeros are kept, unlike the Long AccessNumber in the prefix calls.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSms2EmailOnKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupSms2EmailOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
                ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
                ByVal Config As Sms2EmailConfig) As SetupServiceOnKeywordResponse
    
    ''' <summary>
    ''' Task twin; Config is serialized with the XmlSerializer settings declared on the synchronous
    ''' member.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSms2EmailOnKeyword1", ReplyAction:="*")>  _
    Function SetupSms2EmailOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
            ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
            ByVal Config As Sms2EmailConfig) As Global.System.Threading.Tasks.Task(Of SetupServiceOnKeywordResponse)
    
    ''' <summary>
    ''' Same keyword key and EnableIfDisabled flag as the other setup calls; HttpForwardConfig is
    ''' the only part that varies.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupHttpForwardOnKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupHttpForwardOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
                ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
                ByVal Config As HttpForwardConfig) As SetupServiceOnKeywordResponse
    
    ''' <summary>
    ''' Async twin of SetupHttpForwardOnKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupHttpForwardOnKeyword1", ReplyAction:="*")>  _
    Function SetupHttpForwardOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
            ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
            ByVal Config As HttpForwardConfig) As Global.System.Threading.Tasks.Task(Of SetupServiceOnKeywordResponse)
    
    ''' <summary>
    ''' Same pattern again with SmsReplyConfig. The shared SetupServiceOnKeywordResponse lets
    ''' callers handle every setup result with one code path.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSmsReplyOnKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupSmsReplyOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
                ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
                ByVal Config As SmsReplyConfig) As SetupServiceOnKeywordResponse
    
    ''' <summary>
    ''' Task twin of SetupSmsReplyOnKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSmsReplyOnKeyword1", ReplyAction:="*")>  _
    Function SetupSmsReplyOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
                ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
                ByVal Config As SmsReplyConfig) As Global.System.Threading.Tasks.Task(Of SetupServiceOnKeywordResponse)
    
    ''' <summary>
    ''' Confirm-style setup, differing from its siblings only by SmsConfirmConfig and the Action
    ''' string.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSmsConfirmKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupSmsConfirmKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
                ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
                ByVal Config As SmsConfirmConfig) As SetupServiceOnKeywordResponse
    
    ''' <summary>
    ''' Async twin of SetupSmsConfirmKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupSmsConfirmKeyword1", ReplyAction:="*")>  _
    Function SetupSmsConfirmKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
        ByVal Config As SmsConfirmConfig) As Global.System.Threading.Tasks.Task(Of SetupServiceOnKeywordResponse)
    
    ''' <summary>
    ''' Last of the flat setup calls, taking WebtoolsMoSyntaxForwardConfig as its configuration.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupWebtoolsMoSyntaxForwardOnKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupWebtoolsMoSyntaxForwardOnKeyword1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
        ByVal Config As WebtoolsMoSyntaxForwardConfig) As SetupServiceOnKeywordResponse
    
    ''' <summary>
    ''' Task twin of SetupWebtoolsMoSyntaxForwardOnKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupWebtoolsMoSyntaxForwardOnKeyword1", ReplyAction:="*")>  _
    Function SetupWebtoolsMoSyntaxForwardOnKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String, ByVal EnableIfDisabled As Boolean, _
        ByVal Config As WebtoolsMoSyntaxForwardConfig) As Global.System.Threading.Tasks.Task(Of SetupServiceOnKeywordResponse)
    
    ''' <summary>
    ''' Unlike the other setup calls, this one takes one request object rather than the shared
    ''' six-parameter shape.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupEnabledOrDisabledServicesOnKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function SetupEnabledOrDisabledServicesOnKeyword1(ByVal request As SetupEnabledOrDisabledServicesOnKeyword1Request) As SetupEnabledOrDisabledServicesOnKeyword1Response
    
    ''' <summary>
    ''' Task twin of SetupEnabledOrDisabledServicesOnKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/SetupEnabledOrDisabledServicesOnKeyword1", ReplyAction:="*")>  _
    Function SetupEnabledOrDisabledServicesOnKeyword1Async(ByVal request As SetupEnabledOrDisabledServicesOnKeyword1Request) As Global.System.Threading.Tasks.Task(Of SetupEnabledOrDisabledServicesOnKeyword1Response)
    
    ''' <summary>
    ''' Looks up a keyword by the same MCC, AccessNumber and Keyword triple that DeleteKeyword2 uses
    ''' to identify one.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetKeywordAdvancedReplyConfig1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetKeywordAdvancedReplyConfig1(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String) As AdvancedReplyConfigResponse
    
    ''' <summary>
    ''' Asynchronous read of the reply configuration.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetKeywordAdvancedReplyConfig1", ReplyAction:="*")>  _
    Function GetKeywordAdvancedReplyConfig1Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String) As Global.System.Threading.Tasks.Task(Of AdvancedReplyConfigResponse)
    
    ''' <summary>
    ''' Needs only credentials, so it can be called before any keyword exists to see which countries
    ''' the other keyword calls can target.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetAvailableKeywordCountries1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetAvailableKeywordCountries1(ByVal Username As String, ByVal Password As String) As AvailableKeywordCountriesResponse
    
    ''' <summary>
    ''' Task twin of GetAvailableKeywordCountries1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetAvailableKeywordCountries1", ReplyAction:="*")>  _
    Function GetAvailableKeywordCountries1Async(ByVal Username As String, ByVal Password As String) As Global.System.Threading.Tasks.Task(Of AvailableKeywordCountriesResponse)
    
    ''' <summary>
    ''' Tel is a Decimal here rather than the Long used by the send calls, though it still carries
    ''' no leading zeros. The Date values are written as xs:dateTime, whose offset follows each
    ''' value's DateTimeKind, so mixing local and UTC dates shifts the requested window.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetSmsTrafficLogForTel1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetSmsTrafficLogForTel1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
            ByVal EndDate As Date, ByVal Tel As Decimal) As TrafficLogResponse
    
    ''' <summary>
    ''' Async twin; pass StartDate and EndDate with the same Kind, as in the synchronous call.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetSmsTrafficLogForTel1", ReplyAction:="*")>  _
    Function GetSmsTrafficLogForTel1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
        ByVal EndDate As Date, ByVal Tel As Decimal) As Global.System.Threading.Tasks.Task(Of TrafficLogResponse)
    
    ''' <summary>
    ''' Combines a date range with the MCC, AccessNumber and Keyword triple, so the log covers one
    ''' keyword within one window.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetIncomingSmsTrafficLogForKeyword1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetIncomingSmsTrafficLogForKeyword1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
                ByVal EndDate As Date, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As IncomingMessageLogResponse
    
    ''' <summary>
    ''' Task twin of GetIncomingSmsTrafficLogForKeyword1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetIncomingSmsTrafficLogForKeyword1", ReplyAction:="*")>  _
    Function GetIncomingSmsTrafficLogForKeyword1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
                ByVal EndDate As Date, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String) As Global.System.Threading.Tasks.Task(Of IncomingMessageLogResponse)
    
    ''' <summary>
    ''' Account-wide statistics over a date range; there is no keyword or number filter, only the
    ''' two dates.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetGeneralStatisticsDashboardOverview1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetGeneralStatisticsDashboardOverview1(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
            ByVal EndDate As Date) As GeneralStatisticsOverviewResponse
    
    ''' <summary>
    ''' Async form; the same Date serialization applies to both bounds.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetGeneralStatisticsDashboardOverview1", ReplyAction:="*")>  _
    Function GetGeneralStatisticsDashboardOverview1Async(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, _
                ByVal EndDate As Date) As Global.System.Threading.Tasks.Task(Of GeneralStatisticsOverviewResponse)
    
    ''' <summary>
    ''' Per-keyword traffic is requested through a request object rather than the flat parameter
    ''' list used by the incoming log call.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetKeywordTraffic1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function GetKeywordTraffic1(ByVal request As GetKeywordTraffic1Request) As GetKeywordTraffic1Response
    
    ''' <summary>
    ''' Task twin of GetKeywordTraffic1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/GetKeywordTraffic1", ReplyAction:="*")>  _
    Function GetKeywordTraffic1Async(ByVal request As GetKeywordTraffic1Request) As Global.System.Threading.Tasks.Task(Of GetKeywordTraffic1Response)
    
    ''' <summary>
    ''' Credentials only; the response holds the keywords, which pair with the MCC, AccessNumber and
    ''' Keyword parameters of the other keyword calls.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/ListKeywords1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function ListKeywords1(ByVal Username As String, ByVal Password As String) As ListKeywordsResponse
    
    ''' <summary>
    ''' Task twin of ListKeywords1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/ListKeywords1", ReplyAction:="*")>  _
    Function ListKeywords1Async(ByVal Username As String, ByVal Password As String) As Global.System.Threading.Tasks.Task(Of ListKeywordsResponse)
    
    ''' <summary>
    ''' Deletion takes the full keyword triple, whereas CheckKeyword2 uses only MCC and Keyword.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/DeleteKeyword2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function DeleteKeyword2(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String) As DeleteKeywordResponse
    
    ''' <summary>
    ''' Async twin of DeleteKeyword2.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/DeleteKeyword2", ReplyAction:="*")>  _
    Function DeleteKeyword2Async(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, _
        ByVal AccessNumber As String, ByVal Keyword As String) As Global.System.Threading.Tasks.Task(Of DeleteKeywordResponse)
    
    ''' <summary>
    ''' Keyword updates go through a request object, so the fields that can change are set by that
    ''' type.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateKeyword2", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function UpdateKeyword2(ByVal request As UpdateKeyword2Request) As UpdateKeyword2Response
    
    ''' <summary>
    ''' Task twin of UpdateKeyword2.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateKeyword2", ReplyAction:="*")>  _
    Function UpdateKeyword2Async(ByVal request As UpdateKeyword2Request) As Global.System.Threading.Tasks.Task(Of UpdateKeyword2Response)
    
    ''' <summary>
    ''' Url is a plain String that the contract does not check; any text, including an empty string,
    ''' is sent as given.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateHttpMoUrl1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function UpdateHttpMoUrl1(ByVal Username As String, ByVal Password As String, ByVal Url As String) As UpdateHttpMoUrlResponse
    
    ''' <summary>
    ''' Async twin of UpdateHttpMoUrl1.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateHttpMoUrl1", ReplyAction:="*")>  _
    Function UpdateHttpMoUrl1Async(ByVal Username As String, ByVal Password As String, ByVal Url As String) As Global.System.Threading.Tasks.Task(Of UpdateHttpMoUrlResponse)
    
    ''' <summary>
    ''' Same credentials-plus-Url shape as UpdateHttpMoUrl1 under a different Action, returning its
    ''' own response type.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateDefaultHttpDrUrl1", ReplyAction:="*"),  _
     Global.System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     Global.System.ServiceModel.ServiceKnownTypeAttribute(GetType(GeneralResponse))>  _
    Function UpdateDefaultHttpDrUrl1(ByVal Username As String, ByVal Password As String, ByVal Url As String) As UpdateDefaultHttpDrUrlResponse
    
    ''' <summary>
    ''' Last operation pair; as with the others, its Action must stay identical to the synchronous
    ''' member's so WCF treats them as one operation.
    ''' </summary>
    <Global.System.ServiceModel.OperationContractAttribute(Action:="http://smsc.vianett.no/CPA/UpdateDefaultHttpDrUrl1", ReplyAction:="*")>  _
    Function UpdateDefaultHttpDrUrl1Async(ByVal Username As String, ByVal Password As String, ByVal Url As String) As Global.System.Threading.Tasks.Task(Of UpdateDefaultHttpDrUrlResponse)
    
End Interface
