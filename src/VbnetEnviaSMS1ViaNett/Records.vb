' Holds eight plain record classes for XML exchange in one shared namespace: statistics rows,
' incoming and logged messages, country data, and three small configuration holders. Each class
' keeps private backing fields behind public properties, and each property carries an XmlElement
' Order so that XmlSerializer reads and writes the elements in a fixed sequence. Every setter
' stores the value and then calls the class's own RaisePropertyChanged, which raises
' PropertyChanged with the property's name. Listeners therefore see each assignment, including
' those XmlSerializer makes while deserializing. No setter validates or compares values, and the
' classes share no state with one another.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class BulkTrafficStats
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Left unset, this holds Date.MinValue. Because Date is a value type, XmlSerializer always
    ''' writes it, so an unset record serializes that minimum date instead of dropping the element.
    ''' </summary>
    Private dateField As Date
    
    ''' <summary>
    ''' Defaults to 0, so a record read from XML without this element cannot be told apart from one
    ''' whose id really is 0.
    ''' </summary>
    Private campaignIdField As Integer
    
    ''' <summary>
    ''' Starts as Nothing. XmlSerializer omits a Nothing string when writing, and reading that back
    ''' leaves Nothing rather than an empty string, so callers must handle both.
    ''' </summary>
    Private campaignNameField As String
    
    Private numMsgsField As Integer
    
    ''' <summary>
    ''' Nothing ties the counts together: NumMsgs 10, NumDelivered 7 and NumFailed 5 are all
    ''' accepted, so any consistency check is the caller's job.
    ''' </summary>
    Private numDeliveredField As Integer
    
    ''' <summary>
    ''' Every property in this class has an explicit Order. XmlSerializer rejects a type that mixes
    ''' ordered and unordered elements, so a new property needs its own Order value or creating the
    ''' serializer throws InvalidOperationException.
    ''' </summary>
    Private numFailedField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads Date back
            ' sees the new value, not the old one.
            Me.dateField = value
            ' The event fires on every assignment, even when the new value equals the old one. The
            ' name string must match the property exactly or bound controls will not refresh, so
            ' renaming the property means updating this literal too.
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CampaignId() As Integer
        Get
            Return Me.campaignIdField
        End Get
        Set
            Me.campaignIdField = value
            Me.RaisePropertyChanged("CampaignId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CampaignName() As String
        Get
            Return Me.campaignNameField
        End Get
        Set
            Me.campaignNameField = value
            Me.RaisePropertyChanged("CampaignName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property NumMsgs() As Integer
        Get
            Return Me.numMsgsField
        End Get
        Set
            Me.numMsgsField = value
            Me.RaisePropertyChanged("NumMsgs")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property NumDelivered() As Integer
        Get
            Return Me.numDeliveredField
        End Get
        Set
            Me.numDeliveredField = value
            Me.RaisePropertyChanged("NumDelivered")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property NumFailed() As Integer
        Get
            Return Me.numFailedField
        End Get
        Set
            Me.numFailedField = value
            Me.RaisePropertyChanged("NumFailed")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly; subscribers attach with AddHandler.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means that if the last subscriber is removed on
        ' another thread between the test and the call, the local still holds a delegate and no
        ' NullReferenceException occurs.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, as on a fresh object being filled by XmlSerializer, setting a
        ' property only stores the field.
        If (Not (handler) Is Nothing) Then
            ' Handlers run synchronously in subscription order on the setter's thread. An
            ' exception from one escapes through the property setter after the field has already
            ' changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class KeywordStats
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same defaulting as the other record classes: Date.MinValue until set, and always emitted
    ''' when serialized.
    ''' </summary>
    Private dateField As Date
    
    ''' <summary>
    ''' Held as an Integer, so the text form is not kept: an element containing 042 reads back as 42
    ''' and is written out as 42.
    ''' </summary>
    Private mCCField As Integer
    
    Private accessNumberField As String
    
    ''' <summary>
    ''' Keyword and AccessNumber are free text; no trimming, case folding or length limit is applied
    ''' on assignment.
    ''' </summary>
    Private keywordField As String
    
    Private numIncomingSmsField As Integer
    
    ''' <summary>
    ''' No check keeps this at or below NumIncomingSms; a record with 3 incoming and 5 distinct is
    ''' accepted as given.
    ''' </summary>
    Private numDistinctTelField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property MCC() As Integer
        Get
            Return Me.mCCField
        End Get
        Set
            Me.mCCField = value
            ' Raises with the name MCC in capitals, matching the property rather than the mCCField
            ' spelling of its field.
            Me.RaisePropertyChanged("MCC")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property AccessNumber() As String
        Get
            Return Me.accessNumberField
        End Get
        Set
            Me.accessNumberField = value
            Me.RaisePropertyChanged("AccessNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Keyword() As String
        Get
            Return Me.keywordField
        End Get
        Set
            Me.keywordField = value
            Me.RaisePropertyChanged("Keyword")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property NumIncomingSms() As Integer
        Get
            Return Me.numIncomingSmsField
        End Get
        Set
            Me.numIncomingSmsField = value
            Me.RaisePropertyChanged("NumIncomingSms")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property NumDistinctTel() As Integer
        Get
            Return Me.numDistinctTelField
        End Get
        Set
            Me.numDistinctTelField = value
            Me.RaisePropertyChanged("NumDistinctTel")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class declares its own copy of this helper and event, so changing notification
    ''' behaviour means editing every class in the file. Being Protected, it lets a derived class
    ''' raise notifications for values it computes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class IncomingMessage
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dateField As Date
    
    Private accessNumberField As String
    
    ''' <summary>
    ''' Decimal keeps the digits exactly but not the text form. Leading zeros are lost on a round
    ''' trip, so 0047 comes back as 47, and non-numeric text in the element makes XmlSerializer
    ''' throw.
    ''' </summary>
    Private telField As Decimal
    
    ''' <summary>
    ''' Msg is stored as received; nothing limits its length or characters.
    ''' </summary>
    Private msgField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property AccessNumber() As String
        Get
            Return Me.accessNumberField
        End Get
        Set
            Me.accessNumberField = value
            Me.RaisePropertyChanged("AccessNumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Tel() As Decimal
        Get
            Return Me.telField
        End Get
        Set
            Me.telField = value
            Me.RaisePropertyChanged("Tel")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Msg() As String
        Get
            Return Me.msgField
        End Get
        Set
            Me.msgField = value
            Me.RaisePropertyChanged("Msg")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class MessageRow
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dateField As Date
    
    ''' <summary>
    ''' MsgType, Status and ErrorCode are plain strings, so any value is accepted; no list of
    ''' allowed codes is enforced here.
    ''' </summary>
    Private msgTypeField As String
    
    Private sourceAddrField As String
    
    Private countryField As String
    
    Private networkField As String
    
    Private priceGroupField As Integer
    
    ''' <summary>
    ''' Defaults to False, so a row read without this element looks unsuccessful. When reading,
    ''' XmlSerializer accepts true, false, 1 and 0 and throws on other text.
    ''' </summary>
    Private okField As Boolean
    
    ''' <summary>
    ''' Status and ErrorCode are independent of OK: a row with OK True and a non-empty ErrorCode is
    ''' kept as given.
    ''' </summary>
    Private statusField As String
    
    Private errorCodeField As String
    
    ''' <summary>
    ''' Msg is the last of ten ordered elements, Order 0 to 9; changing any Order value changes the
    ''' element sequence written to and expected in XML.
    ''' </summary>
    Private msgField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property MsgType() As String
        Get
            Return Me.msgTypeField
        End Get
        Set
            Me.msgTypeField = value
            Me.RaisePropertyChanged("MsgType")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property SourceAddr() As String
        Get
            Return Me.sourceAddrField
        End Get
        Set
            Me.sourceAddrField = value
            Me.RaisePropertyChanged("SourceAddr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("Country")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Network() As String
        Get
            Return Me.networkField
        End Get
        Set
            Me.networkField = value
            Me.RaisePropertyChanged("Network")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property PriceGroup() As Integer
        Get
            Return Me.priceGroupField
        End Get
        Set
            Me.priceGroupField = value
            Me.RaisePropertyChanged("PriceGroup")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property OK() As Boolean
        Get
            Return Me.okField
        End Get
        Set
            Me.okField = value
            Me.RaisePropertyChanged("OK")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property ErrorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
            Me.RaisePropertyChanged("ErrorCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property Msg() As String
        Get
            Return Me.msgField
        End Get
        Set
            Me.msgField = value
            Me.RaisePropertyChanged("Msg")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as the other classes, so a concurrent unsubscribe cannot leave
    ''' a null delegate between the test and the call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class Country
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' CountryId and MCC are both Integers that default to 0; nothing requires either to be unique
    ''' across Country objects.
    ''' </summary>
    Private countryIdField As Integer
    
    Private mCCField As Integer
    
    Private countryNameField As String
    
    ''' <summary>
    ''' Decimal, so a dial code written with leading zeros in XML keeps only its numeric value: 0047
    ''' becomes 47 when written back.
    ''' </summary>
    Private countryDialCodeField As Decimal
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CountryId() As Integer
        Get
            Return Me.countryIdField
        End Get
        Set
            Me.countryIdField = value
            Me.RaisePropertyChanged("CountryId")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CountryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
            Me.RaisePropertyChanged("CountryName")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property CountryDialCode() As Decimal
        Get
            Return Me.countryDialCodeField
        End Get
        Set
            Me.countryDialCodeField = value
            Me.RaisePropertyChanged("CountryDialCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class WebtoolsMoSyntaxForwardConfig
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only field. The string is stored without checking its form, and a Nothing value is
    ''' omitted when serialized.
    ''' </summary>
    Private urlField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            Me.urlField = value
            Me.RaisePropertyChanged("Url")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class SmsConfirmConfig
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Three independent strings. This class only stores ExpectedReply and performs no comparison,
    ''' so no rule for matching case or whitespace is applied here.
    ''' </summary>
    Private initialMessageField As String
    
    Private expectedReplyField As String
    
    Private incorrectResponseMessageField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property InitialMessage() As String
        Get
            Return Me.initialMessageField
        End Get
        Set
            Me.initialMessageField = value
            Me.RaisePropertyChanged("InitialMessage")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ExpectedReply() As String
        Get
            Return Me.expectedReplyField
        End Get
        Set
            Me.expectedReplyField = value
            Me.RaisePropertyChanged("ExpectedReply")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property IncorrectResponseMessage() As String
        Get
            Return Me.incorrectResponseMessageField
        End Get
        Set
            Me.incorrectResponseMessageField = value
            Me.RaisePropertyChanged("IncorrectResponseMessage")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class or a derived one can raise the event; outside code learns of
    ''' changes only by subscribing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Partial Public Class SmsReplyConfig
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' SenderAddress and ResponseMessage are stored as given, with no length or format check.
    ''' </summary>
    Private senderAddressField As String
    
    Private responseMessageField As String
    
    ''' <summary>
    ''' Defaults to 0, and as a value type it is always serialized, so an unset config writes 0
    ''' rather than omitting the element.
    ''' </summary>
    Private priceGroupField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SenderAddress() As String
        Get
            Return Me.senderAddressField
        End Get
        Set
            Me.senderAddressField = value
            Me.RaisePropertyChanged("SenderAddress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ResponseMessage() As String
        Get
            Return Me.responseMessageField
        End Get
        Set
            Me.responseMessageField = value
            Me.RaisePropertyChanged("ResponseMessage")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property PriceGroup() As Integer
        Get
            Return Me.priceGroupField
        End Get
        Set
            Me.priceGroupField = value
            Me.RaisePropertyChanged("PriceGroup")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Holding the delegate in a local keeps the test and the call on the same object even if
        ' handlers are added or removed concurrently.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
