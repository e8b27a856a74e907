Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds the reply to an area query. Every property raises PropertyChanged when set, so it can
''' be bound directly to UI controls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class SubmitAreaQueryResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Writing a backing field directly skips PropertyChanged, so bound controls will not
    ''' refresh. Use the property.
    ''' </summary>
    Private successField As Boolean
    
    Private descriptionField As String
    
    Private phonenumberField As String
    
    Private mSCGlobalTitleField As String
    
    ''' <summary>
    ''' Order sets the element sequence used when this response is read and written. It must
    ''' keep matching the sequence the service sends.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            ' The field is stored before the event is raised, so handlers that read the
            ' property see the new value. The event fires on every set, even when the value is
            ' unchanged.
            Me.RaisePropertyChanged("Success")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' The string passed must match the property name exactly, or bindings listening
            ' for that name will not update.
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Phonenumber() As String
        Get
            Return Me.phonenumberField
        End Get
        Set
            Me.phonenumberField = value
            Me.RaisePropertyChanged("Phonenumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MSCGlobalTitle() As String
        Get
            Return Me.mSCGlobalTitleField
        End Get
        Set
            Me.mSCGlobalTitleField = value
            Me.RaisePropertyChanged("MSCGlobalTitle")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed
        ' before it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Integer and Boolean properties in this response keep 0 or False when the element is absent
''' from the reply. Those defaults look the same as values actually returned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class SubmitHLRResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private phoneNumberField As String
    
    Private mCCField As Integer
    
    Private mNCField As Integer
    
    Private locationMCCField As Integer
    
    ''' <summary>
    ''' AbsentUser and NotExistingUser are separate flags, so both can be False at once; nothing
    ''' here enforces that at most one is True.
    ''' </summary>
    Private absentUserField As Boolean
    
    Private notExistingUserField As Boolean
    
    Private errorCodeField As String
    
    Private errorDescriptionField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
            Me.RaisePropertyChanged("PhoneNumber")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property MCC() As Integer
        Get
            Return Me.mCCField
        End Get
        Set
            Me.mCCField = value
            Me.RaisePropertyChanged("MCC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property MNC() As Integer
        Get
            Return Me.mNCField
        End Get
        Set
            Me.mNCField = value
            Me.RaisePropertyChanged("MNC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property LocationMCC() As Integer
        Get
            Return Me.locationMCCField
        End Get
        Set
            Me.locationMCCField = value
            Me.RaisePropertyChanged("LocationMCC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property AbsentUser() As Boolean
        Get
            Return Me.absentUserField
        End Get
        Set
            Me.absentUserField = value
            Me.RaisePropertyChanged("AbsentUser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property NotExistingUser() As Boolean
        Get
            Return Me.notExistingUserField
        End Get
        Set
            Me.notExistingUserField = value
            Me.RaisePropertyChanged("NotExistingUser")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ErrorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
            Me.RaisePropertyChanged("ErrorCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ErrorDescription() As String
        Get
            Return Me.errorDescriptionField
        End Get
        Set
            Me.errorDescriptionField = value
            Me.RaisePropertyChanged("ErrorDescription")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The wrapper element name, not the class name, identifies the operation to the service. The
''' class can be renamed, but WrapperName and WrapperNamespace must stay as they are.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced4", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced4Request
    
    ''' <summary>
    ''' Order fixes each body element's position inside the wrapper. The numbers must stay
    ''' unique and keep the sequence the service expects; inserting a member means renumbering
    ''' the ones after it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UserName As String
    
    ''' <summary>
    ''' The credentials travel in every request body as plain string members, in the order given
    ''' by Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public PassWord As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MsgID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public FromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public FromAlpha As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public Tel As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public Msg As String
    
    ''' <summary>
    ''' PriceGroup is a Short, range -32768 to 32767. With Option Strict Off, an Integer
    ''' assigned here compiles, but a value above 32767 throws OverflowException at run time.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public PriceGroup As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public CampaignID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public TeleOp As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=10)>  _
    Public Nrq As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=11)>  _
    Public DeliveryEmailAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=12)>  _
    Public MetaData As String
    
    ''' <summary>
    ''' IsNullable makes Nothing go out as an element marked nil instead of being dropped. The
    ''' service then sees an explicit null rather than a missing element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=13),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=14),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=15),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    ''' <summary>
    ''' The parameterless constructor leaves every member at its default: Nothing for strings,
    ''' arrays and Nullable values, 0 or False for the rest. XmlSerializer needs a public
    ''' parameterless constructor to create instances.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments map to members one for one and in the same order as the body elements, so
    ''' inserting a parameter shifts every positional call after it.
    ''' </summary>
    Public Sub New(ByVal UserName As String, ByVal PassWord As String, ByVal MsgID As Integer, ByVal FromNr As Long, ByVal FromAlpha As String, ByVal Tel As Long, ByVal Msg As String, ByVal PriceGroup As Short, ByVal CampaignID As Integer, ByVal TeleOp As Short, ByVal Nrq As Boolean, ByVal DeliveryEmailAddress As String, ByVal MetaData As String, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long))
        MyBase.New
        ' Me. is required on each assignment in these constructors because every parameter has
        ' the same name as its field. VB names are case-insensitive, so without Me the
        ' parameter would be assigned to itself and the field would keep its default.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Advanced5", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Advanced5Request
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UserName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public PassWord As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MsgID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public FromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public FromAlpha As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public Tel As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public Msg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public PriceGroup As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public CampaignID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public TeleOp As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=10)>  _
    Public Nrq As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=11)>  _
    Public DeliveryEmailAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=12)>  _
    Public MetaData As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=13),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=14),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=15),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Priority is the only member Advanced5 adds over Advanced4; the first 16 members match in
    ''' name and order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=16),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Priority As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS_Bulk2", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SendSMS_Bulk2Request
    
    ''' <summary>
    ''' Lower-case member names are kept as they stand. Each name becomes the XML element name
    ''' sent to the service, so renaming or recasing a member changes what goes on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public password As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public msgId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public fromNr As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public fromAlpha As String
    
    ''' <summary>
    ''' The same message goes to every number in tels. Numbers are sent in array order, and this
    ''' class does not remove duplicates.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public tels() As Long
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public msg As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=7)>  _
    Public pricegroup As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=8)>  _
    Public campaign As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=9)>  _
    Public nrq As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=10),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ScheduledDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=11),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathId As System.Nullable(Of Long)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=12),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ReplyPathValue As System.Nullable(Of Long)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Same member-for-member copy as the other request constructors; tels keeps the caller's
    ''' array instance.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal msgId As Integer, ByVal fromNr As Long, ByVal fromAlpha As String, ByVal tels() As Long, ByVal msg As String, ByVal pricegroup As Short, ByVal campaign As Integer, ByVal nrq As Boolean, ByVal ScheduledDate As System.Nullable(Of Date), ByVal ReplyPathId As System.Nullable(Of Long), ByVal ReplyPathValue As System.Nullable(Of Long))
        MyBase.New
        Me.username = username
        Me.password = password
        Me.msgId = msgId
        Me.fromNr = fromNr
        Me.fromAlpha = fromAlpha
        ' Only the array reference is stored. Later changes the caller makes to the same array
        ' show up in the request until it is sent.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SgCreateMessage", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class SgCreateMessageRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' Each group id is sent as its own item in array order; an empty array sends no ids.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public groupIds() As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public description As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public fromAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=5)>  _
    Public message As String
    
    ''' <summary>
    ''' pricegroup is an Integer here but a Short in the SMS send requests, so a value that fits
    ''' this field may not fit those.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=6)>  _
    Public pricegroup As Integer
    
    ''' <summary>
    ''' sendDate Nothing is sent as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sendDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSubAccountSettings1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class UpdateSubAccountSettings1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' SubCompanyId is always sent, as 0 when not set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public SubCompanyId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public CompanyName As String
    
    ''' <summary>
    ''' Each setting is three-state: True, False or Nothing. Nothing is sent as nil, so the
    ''' request can carry a null for any setting the caller leaves unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Demo As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Disabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public MsgLimitActive As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public FromNrEnabled As System.Nullable(Of Boolean)
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public PriceGroupEnabled As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSubAccountConsumption1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class GetSubAccountConsumption1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' StartDate is a plain Date, so it is always sent. If it is never set, it goes out as the
    ''' first day of year 1, not as an absent value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public StartDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://smsc.vianett.no/CPA/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public EndDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal StartDate As Date, ByVal EndDate As System.Nullable(Of Date))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.StartDate = StartDate
        Me.EndDate = EndDate
    End Sub
End Class
