' Defines the request and response message shapes for a set of SOAP operations: sending single,
' prioritised and bulk SMS, creating group messages, updating sub-account settings, reading
' sub-account consumption, creating keywords and switching keyword services. Each operation has a
' Request class that a service proxy serialises into the outgoing body and a Response class that
' it fills from the reply. Body members are written as child elements in their Order value under a
' wrapper element named by the class attribute, in one shared namespace. The classes hold no logic
' and share no state: a caller fills a request, sends it and reads the single result field of the
' matching response.
Option Strict On
Option Explicit On



''' <summary>
''' Wraps every body member of the Advanced4 request in one element with this wrapper name and
''' namespace. Renaming the class leaves the wire format unchanged, but changing WrapperName, the
''' namespace or any field name changes the XML the service receives. The step-through attribute
''' makes the debugger skip these members. The EditorBrowsable setting hides the class from
''' IntelliSense unless advanced members are shown.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced4", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced4Request
    
    ''' <summary>
    ''' No Name is given on these body members, so each element takes the field's own name. Order
    ''' fixes the sequence: UserName is written first, PassWord second, and so on up to
    ''' ReplyPathValue at Order 15.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UserName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public PassWord As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MsgID As Integer
    
    ''' <summary>
    ''' FromNr and Tel are 64-bit Long values, not strings, so numbers longer than Integer allows
    ''' still fit. Any leading zeros or a plus sign cannot be carried in them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public FromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public FromAlpha As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public Tel As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public Msg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public PriceGroup As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public CampaignID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public TeleOp As Short
    
    ''' <summary>
    ''' Nrq is a plain Boolean, so it is always written, as False unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=10)>  _
    Public Nrq As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=11)>  _
    Public DeliveryEmailAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=12)>  _
    Public MetaData As String
    
    ''' <summary>
    ''' The three members from here on are Nullable. Under XmlSerializer, Nothing is written as an
    ''' element marked nil rather than left out, so the body still carries all sixteen elements in
    ''' order. Members that are not Nullable always carry a value, for example MsgID 0 when it is
    ''' left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=13),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=14),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=15),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Leaves strings at Nothing, numbers at 0, Nrq at False and the Nullable members without a
    ''' value. Callers can then set only the fields they need, and a serializer can create an empty
    ''' instance before filling it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies each argument into the field of the same name. Me is required because each parameter
    ''' hides its field. The arguments follow the same sequence as the Order values, so positional
    ''' calls line up with the wire order.
    ''' </summary>
    Public Sub New(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long))
        MyBase.New
        Me.UserName = UserName
        Me.PassWord = PassWord
        Me.MsgID = MsgID
        Me.FromNr = FromNr
        Me.FromAlpha = FromAlpha
        Me.Tel = Tel
        Me.Msg = Msg
        Me.PriceGroup = PriceGroup
        Me.CampaignID = CampaignID
        Me.TeleOp = TeleOp
        Me.Nrq = Nrq
        Me.DeliveryEmailAddress = DeliveryEmailAddress
        Me.MetaData = MetaData
        Me.ScheduledDate = ScheduledDate
        Me.ReplyPathId = ReplyPathId
        Me.ReplyPathValue = ReplyPathValue
    End Sub
End Class

''' <summary>
''' Reply wrapper for the Advanced4 operation. Its single body member is read back from the element
''' of the same name inside this wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced4Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced4Response
    
    ''' <summary>
    ''' The result arrives as a string. This class does no parsing, so any meaning in its text is
    ''' left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public SendSMS_Advanced4Result As String
    
    ''' <summary>
    ''' Empty constructor so a serializer can create the object before setting
    ''' SendSMS_Advanced4Result from the reply.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SendSMS_Advanced4Result As String)
        MyBase.New
        Me.SendSMS_Advanced4Result = SendSMS_Advanced4Result
    End Sub
End Class

''' <summary>
''' Same sixteen body members in the same order as the Advanced4 request, plus Priority at Order 16
''' and a different wrapper name. The two classes are separate types, so code written for one does
''' not accept the other.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced5", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced5Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UserName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public PassWord As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MsgID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public FromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public FromAlpha As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public Tel As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public Msg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public PriceGroup As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public CampaignID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public TeleOp As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=10)>  _
    Public Nrq As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=11)>  _
    Public DeliveryEmailAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=12)>  _
    Public MetaData As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=13),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=14),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=15),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Priority is the only member added over the Advanced4 request. It comes last, at Order 16, so
    ''' the elements before it keep their positions. Left as Nothing, it is sent as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=16),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Priority As System.Nullable(Of Short)
    
    ''' <summary>
    ''' Parameterless constructor. Priority and the other Nullable members start without a value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same assignments as the Advanced4 constructor, with Priority taken as a seventeenth argument
    ''' and stored last.
    ''' </summary>
    Public Sub New(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long), ByVal Priority As System.Nullable(Of Short))
        MyBase.New
        Me.UserName = UserName
        Me.PassWord = PassWord
        Me.MsgID = MsgID
        Me.FromNr = FromNr
        Me.FromAlpha = FromAlpha
        Me.Tel = Tel
        Me.Msg = Msg
        Me.PriceGroup = PriceGroup
        Me.CampaignID = CampaignID
        Me.TeleOp = TeleOp
        Me.Nrq = Nrq
        Me.DeliveryEmailAddress = DeliveryEmailAddress
        Me.MetaData = MetaData
        Me.ScheduledDate = ScheduledDate
        Me.ReplyPathId = ReplyPathId
        Me.ReplyPathValue = ReplyPathValue
        Me.Priority = Priority
    End Sub
End Class

''' <summary>
''' Reply wrapper for the Advanced5 operation. Like the Advanced4 reply, it carries one string
''' result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced5Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced5Response
    
    ''' <summary>
    ''' Filled from the reply element of this name. No parsing is done here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public SendSMS_Advanced5Result As String
    
    ''' <summary>
    ''' Empty constructor for serializer use. SendSMS_Advanced5Result stays Nothing until it is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SendSMS_Advanced5Result As String)
        MyBase.New
        Me.SendSMS_Advanced5Result = SendSMS_Advanced5Result
    End Sub
End Class

''' <summary>
''' Bulk request: the same text and sender go to many recipients in one call. Unlike the Advanced
''' requests, it has no TeleOp, DeliveryEmailAddress or MetaData members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Bulk2", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Bulk2Request
    
    ''' <summary>
    ''' These field names are lower case, and the element names come from the field names. Changing
    ''' their casing changes the XML sent, even though VB itself ignores case.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public msgId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public fromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public fromAlpha As String
    
    ''' <summary>
    ''' Recipients travel as an array of Long inside one element at Order 5. An empty array or
    ''' Nothing is passed on as given, because nothing here checks its length.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public tels() As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public msg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public pricegroup As Short
    
    ''' <summary>
    ''' This member is called campaign here but CampaignID in the Advanced requests, so the wire
    ''' element names differ between the operations.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public campaign As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public nrq As Boolean
    
    ''' <summary>
    ''' The Nullable members sit at Orders 10 to 12 here, three places earlier than in the Advanced
    ''' requests, because TeleOp, DeliveryEmailAddress and MetaData are absent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=11),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=12),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Leaves tels as Nothing. Callers using this constructor must assign the array before sending
    ''' if any recipients are meant.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores each argument in its matching field. The parameter names repeat the lower-case field
    ''' names, so Me is what points each assignment at the field.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long))
        MyBase.New
        Me.username = username
        Me.password = password
        Me.msgId = msgId
        Me.fromNr = fromNr
        Me.fromAlpha = fromAlpha
        ' Arrays are reference types, so this stores the caller's array itself. Changes the caller
        ' makes to it before the request is serialised appear in the sent message.
        Me.tels = tels
        Me.msg = msg
        Me.pricegroup = pricegroup
        Me.campaign = campaign
        Me.nrq = nrq
        Me.ScheduledDate = ScheduledDate
        Me.ReplyPathId = ReplyPathId
        Me.ReplyPathValue = ReplyPathValue
    End Sub
End Class

''' <summary>
''' Reply wrapper for the bulk send. It carries one string for the whole batch, not one per
''' recipient.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Bulk2Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Bulk2Response
    
    ''' <summary>
    ''' Filled from the reply element named SendSMS_Bulk2Result. Any per-recipient detail would have
    ''' to be read out of this string by the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public SendSMS_Bulk2Result As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SendSMS_Bulk2Result As String)
        MyBase.New
        Me.SendSMS_Bulk2Result = SendSMS_Bulk2Result
    End Sub
End Class

''' <summary>
''' Request for creating a message aimed at groups, not at individual numbers. The sender is a
''' single string here, fromAddress, rather than the numeric and alphanumeric pair used by the SMS
''' requests.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SgCreateMessage", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SgCreateMessageRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' Target groups are given as an Integer array, one element per group id. The array reference
    ''' is stored as passed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public groupIds() As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public fromAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public message As String
    
    ''' <summary>
    ''' pricegroup is an Integer here, while the SMS requests use Short. Values above 32767 fit only
    ''' in this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public pricegroup As Integer
    
    ''' <summary>
    ''' The only optional member. Left as Nothing, it is written as a nil element in the last
    ''' position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sendDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns all eight members in their Order sequence. groupIds keeps the caller's array, not a
    ''' copy.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal groupIds() As Integer, ByVal description As String, ByVal fromAddress As String, ByVal message As String, ByVal pricegroup As Integer, ByVal sendDate As System.Nullable(Of Date))
        MyBase.New
        Me.username = username
        Me.password = password
        Me.groupIds = groupIds
        Me.description = description
        Me.fromAddress = fromAddress
        Me.message = message
        Me.pricegroup = pricegroup
        Me.sendDate = sendDate
    End Sub
End Class

''' <summary>
''' Reply wrapper for SgCreateMessage.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SgCreateMessageResponse", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SgCreateMessageResponse
    
    ''' <summary>
    ''' Unlike the SMS replies, the result is an Integer, which defaults to 0 if it is never set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public SgCreateMessageResult As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SgCreateMessageResult As Integer)
        MyBase.New
        Me.SgCreateMessageResult = SgCreateMessageResult
    End Sub
End Class

''' <summary>
''' Request that changes settings of a sub-account picked out by SubCompanyId. Every setting after
''' CompanyName is optional.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSubAccountSettings1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class UpdateSubAccountSettings1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public SubCompanyId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public CompanyName As String
    
    ''' <summary>
    ''' Each of these five Boolean settings is Nullable, so it has three states: True, False, or
    ''' Nothing, which is sent as a nil element. How the service treats nil is not decided here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Demo As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Disabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public MsgLimitActive As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public FromNrEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public PriceGroupEnabled As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Leaves all five Nullable settings without a value and SubCompanyId at 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the account identity and each optional setting. Passing Nothing for a setting keeps
    ''' it Nothing in the request.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal SubCompanyId As Integer, ByVal CompanyName As String, ByVal Demo As System.Nullable(Of Boolean), ByVal Disabled As System.Nullable(Of Boolean), ByVal MsgLimitActive As System.Nullable(Of Boolean), ByVal FromNrEnabled As System.Nullable(Of Boolean), ByVal PriceGroupEnabled As System.Nullable(Of Boolean))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.SubCompanyId = SubCompanyId
        Me.CompanyName = CompanyName
        Me.Demo = Demo
        Me.Disabled = Disabled
        Me.MsgLimitActive = MsgLimitActive
        Me.FromNrEnabled = FromNrEnabled
        Me.PriceGroupEnabled = PriceGroupEnabled
    End Sub
End Class

''' <summary>
''' Reply wrapper for the sub-account settings update.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSubAccountSettings1Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class UpdateSubAccountSettings1Response
    
    ''' <summary>
    ''' The result is a structured UpdateSubAccountSettingsResponse, not a string. It is Nothing
    ''' until the reply is read into it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UpdateSubAccountSettings1Result As UpdateSubAccountSettingsResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UpdateSubAccountSettings1Result As UpdateSubAccountSettingsResponse)
        MyBase.New
        Me.UpdateSubAccountSettings1Result = UpdateSubAccountSettings1Result
    End Sub
End Class

''' <summary>
''' Request for a sub-account consumption figure over a date range.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubAccountConsumption1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class GetSubAccountConsumption1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' StartDate is a plain Date, so it is always sent. If unset it holds Date's default value, not
    ''' an empty value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public StartDate As Date
    
    ''' <summary>
    ''' EndDate is the only optional member. Nothing is sent as a nil element in the last position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public EndDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the four members in Order sequence. No check is made that EndDate comes after
    ''' StartDate.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As System.Nullable(Of Date))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.StartDate = StartDate
        Me.EndDate = EndDate
    End Sub
End Class

''' <summary>
''' Reply wrapper for the consumption query.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubAccountConsumption1Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class GetSubAccountConsumption1Response
    
    ''' <summary>
    ''' Holds the structured GetSubAccountConsumptionResponse read from the reply, or Nothing before
    ''' that.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public GetSubAccountConsumption1Result As GetSubAccountConsumptionResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSubAccountConsumption1Result As GetSubAccountConsumptionResponse)
        MyBase.New
        Me.GetSubAccountConsumption1Result = GetSubAccountConsumption1Result
    End Sub
End Class

''' <summary>
''' Request that creates a keyword. MCC, AccessNumber and Keyword are sent together after the
''' credentials.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateKeyword2", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class CreateKeyword2Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' MCC is a plain Integer and is always sent, as 0 when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MCC As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public AccessNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public Keyword As String
    
    ''' <summary>
    ''' CampaignId and TypeId are Nullable Integers. Unlike CampaignID in the SMS requests, a
    ''' missing campaign can be sent here as nil instead of 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CampaignId As System.Nullable(Of Integer)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public TypeId As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Parameterless constructor. Both Nullable members start without a value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the seven members in Order sequence. Note that CampaignId here differs in casing
    ''' from CampaignID in the SMS requests.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal CampaignId As System.Nullable(Of Integer), ByVal TypeId As System.Nullable(Of Integer))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.MCC = MCC
        Me.AccessNumber = AccessNumber
        Me.Keyword = Keyword
        Me.CampaignId = CampaignId
        Me.TypeId = TypeId
    End Sub
End Class

''' <summary>
''' Reply wrapper for keyword creation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateKeyword2Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class CreateKeyword2Response
    
    ''' <summary>
    ''' Filled with the structured CreateKeywordResponse from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public CreateKeyword2Result As CreateKeywordResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CreateKeyword2Result As CreateKeywordResponse)
        MyBase.New
        Me.CreateKeyword2Result = CreateKeyword2Result
    End Sub
End Class

''' <summary>
''' Request that turns services on or off for one keyword. The keyword is identified by the same
''' MCC, AccessNumber and Keyword trio used when it was created.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetupEnabledOrDisabledServicesOnKeyword1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SetupEnabledOrDisabledServicesOnKeyword1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MCC As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public AccessNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public Keyword As String
    
    ''' <summary>
    ''' The six service switches are Nullable Booleans, written in Orders 5 to 10. Each one can be
    ''' True, False or Nothing; Nothing is sent as a nil element instead of a value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Sms2EmailEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public HttpForwardEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public SmsReplyEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public NumberLookupEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=9),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public SmsConfirmEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public WebtoolsMoSyntaxForwardEnabled As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Leaves all six switches without a value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the keyword identity and all six switches in their Order sequence. A switch passed as
    ''' Nothing stays Nothing.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal MCC As Integer, ByVal AccessNumber As String, ByVal Keyword As String, ByVal Sms2EmailEnabled As System.Nullable(Of Boolean), ByVal HttpForwardEnabled As System.Nullable(Of Boolean), ByVal SmsReplyEnabled As System.Nullable(Of Boolean), ByVal NumberLookupEnabled As System.Nullable(Of Boolean), ByVal SmsConfirmEnabled As System.Nullable(Of Boolean), ByVal WebtoolsMoSyntaxForwardEnabled As System.Nullable(Of Boolean))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.MCC = MCC
        Me.AccessNumber = AccessNumber
        Me.Keyword = Keyword
        Me.Sms2EmailEnabled = Sms2EmailEnabled
        Me.HttpForwardEnabled = HttpForwardEnabled
        Me.SmsReplyEnabled = SmsReplyEnabled
        Me.NumberLookupEnabled = NumberLookupEnabled
        Me.SmsConfirmEnabled = SmsConfirmEnabled
        Me.WebtoolsMoSyntaxForwardEnabled = WebtoolsMoSyntaxForwardEnabled
    End Sub
End Class

''' <summary>
''' Reply wrapper for the keyword service setup.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SetupEnabledOrDisabledServicesOnKeyword1Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SetupEnabledOrDisabledServicesOnKeyword1Response
    
    ''' <summary>
    ''' Holds the SetupServiceOnKeywordResponse read from the reply. It stays Nothing until the
    ''' reply is read into it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public SetupEnabledOrDisabledServicesOnKeyword1Result As SetupServiceOnKeywordResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetupEnabledOrDisabledServicesOnKeyword1Result As SetupServiceOnKeywordResponse)
        MyBase.New
        Me.SetupEnabledOrDisabledServicesOnKeyword1Result = SetupEnabledOrDisabledServicesOnKeyword1Result
    End Sub
End Class
