' Defines the reply objects an XML web service client reads back. XmlSerializer fills each one
' element by element, in the sequence fixed by the Order values, within the XML namespace named by
' XmlType. Every property setter stores the value in a private backing field and then raises
' PropertyChanged with the property's own name, so bound views can refresh. Most classes get that
' raising from GeneralResponse, while RouteTestResponse, MPaymentResponse and MTStatusResponse
' derive from Object and declare their own event and RaisePropertyChanged. Option Strict and
' Option Explicit make the compiler reject implicit narrowing conversions, late binding and
' undeclared variables here.
Option Strict On
Option Explicit On



''' <summary>
''' Holds the advanced reply settings as pairs of an on/off flag followed by its settings object;
''' NumberLookupEnabled is the one flag with no settings companion. Serializable allows runtime
''' serialization, DebuggerStepThrough makes the debugger step over these accessors, and
''' DesignerCategory("code") keeps the class out of a design surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class AdvancedReplyConfigResponse
    Inherits GeneralResponse
    
    ''' <summary>
    ''' Boolean flags default to False, so an Enabled element missing from the XML reads back as
    ''' disabled rather than as unknown.
    ''' </summary>
    Private sms2EmailEnabledField As Boolean
    
    ''' <summary>
    ''' Settings objects stay Nothing when their element is absent. Check for Nothing before reading
    ''' their members, even when the matching flag is True, because nothing here ties a flag to its
    ''' values.
    ''' </summary>
    Private sms2EmailValuesField As Sms2EmailConfig
    
    Private httpForwardEnabledField As Boolean
    
    Private httpForwardValuesField As HttpForwardConfig
    
    Private smsReplyEnabledField As Boolean
    
    Private smsReplyValuesField As SmsReplyConfig
    
    Private numberLookupEnabledField As Boolean
    
    Private smsConfirmEnabledField As Boolean
    
    Private smsConfirmValuesField As SmsConfirmConfig
    
    Private webtoolsMoSyntaxForwardEnabledField As Boolean
    
    Private webtoolsMoSyntaxForwardValuesField As WebtoolsMoSyntaxForwardConfig
    
    ''' <summary>
    ''' Once one member of a class carries an Order, XmlSerializer requires it on every serialized
    ''' member of that class and refuses to build the mapping otherwise. The numbers set the element
    ''' sequence both written and expected, so a new element needs an Order that places it where the
    ''' XML puts it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Sms2EmailEnabled() As Boolean
        Get
            Return Me.sms2EmailEnabledField
        End Get
        Set
            Me.sms2EmailEnabledField = value
            ' The value is stored before the notification fires, so a handler that reads
            ' Sms2EmailEnabled sees the new value. The event fires on every assignment, including
            ' one that repeats the current value.
            Me.RaisePropertyChanged("Sms2EmailEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places the settings element directly after its flag. The same flag-then-values
    ''' rhythm repeats for HttpForward, SmsReply, SmsConfirm and WebtoolsMoSyntaxForward.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Sms2EmailValues() As Sms2EmailConfig
        Get
            Return Me.sms2EmailValuesField
        End Get
        Set
            Me.sms2EmailValuesField = value
            ' The string must match the property name exactly, because listeners such as data
            ' bindings find the changed property by this text. Renaming the property without
            ' changing the literal silently stops their updates.
            Me.RaisePropertyChanged("Sms2EmailValues")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property HttpForwardEnabled() As Boolean
        Get
            Return Me.httpForwardEnabledField
        End Get
        Set
            Me.httpForwardEnabledField = value
            Me.RaisePropertyChanged("HttpForwardEnabled")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property HttpForwardValues() As HttpForwardConfig
        Get
            Return Me.httpForwardValuesField
        End Get
        Set
            ' Only the reference is replaced and announced here. Later changes made inside the
            ' HttpForwardConfig object raise nothing from this class.
            Me.httpForwardValuesField = value
            Me.RaisePropertyChanged("HttpForwardValues")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property SmsReplyEnabled() As Boolean
        Get
            Return Me.smsReplyEnabledField
        End Get
        Set
            Me.smsReplyEnabledField = value
            Me.RaisePropertyChanged("SmsReplyEnabled")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property SmsReplyValues() As SmsReplyConfig
        Get
            Return Me.smsReplyValuesField
        End Get
        Set
            Me.smsReplyValuesField = value
            Me.RaisePropertyChanged("SmsReplyValues")
        End Set
    End Property
    
    ''' <summary>
    ''' NumberLookupEnabled at Order 6 is a bare flag, so SmsConfirmEnabled follows at 7 with no
    ''' values element in between.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property NumberLookupEnabled() As Boolean
        Get
            Return Me.numberLookupEnabledField
        End Get
        Set
            Me.numberLookupEnabledField = value
            Me.RaisePropertyChanged("NumberLookupEnabled")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property SmsConfirmEnabled() As Boolean
        Get
            Return Me.smsConfirmEnabledField
        End Get
        Set
            Me.smsConfirmEnabledField = value
            Me.RaisePropertyChanged("SmsConfirmEnabled")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property SmsConfirmValues() As SmsConfirmConfig
        Get
            Return Me.smsConfirmValuesField
        End Get
        Set
            Me.smsConfirmValuesField = value
            Me.RaisePropertyChanged("SmsConfirmValues")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property WebtoolsMoSyntaxForwardEnabled() As Boolean
        Get
            Return Me.webtoolsMoSyntaxForwardEnabledField
        End Get
        Set
            Me.webtoolsMoSyntaxForwardEnabledField = value
            Me.RaisePropertyChanged("WebtoolsMoSyntaxForwardEnabled")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 closes this type's own element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property WebtoolsMoSyntaxForwardValues() As WebtoolsMoSyntaxForwardConfig
        Get
            Return Me.webtoolsMoSyntaxForwardValuesField
        End Get
        Set
            Me.webtoolsMoSyntaxForwardValuesField = value
            Me.RaisePropertyChanged("WebtoolsMoSyntaxForwardValues")
        End Set
    End Property
End Class

''' <summary>
''' Adds no members of its own, so its readable content is whatever GeneralResponse declares. The
''' separate class gives this reply its own XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class SetupServiceOnKeywordResponse
    Inherits GeneralResponse
End Class

''' <summary>
''' Same empty shape as SetupServiceOnKeywordResponse; everything readable comes from
''' GeneralResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class CreateKeywordResponse
    Inherits GeneralResponse
End Class

''' <summary>
''' Adds one member to GeneralResponse: the list of keyword entries the reply carries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class CheckKeywordResponse
    Inherits GeneralResponse
    
    ''' <summary>
    ''' Stays Nothing when the reply has no Keywords element at all, which differs from the empty
    ''' array an empty wrapper element gives. Loops over it need a Nothing check first.
    ''' </summary>
    Private keywordsField() As KeywordInfo
    
    ''' <summary>
    ''' XmlArray reads and writes a Keywords wrapper element whose children are the KeywordInfo
    ''' items, rather than KeywordInfo elements repeated directly under the response.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Keywords() As KeywordInfo()
        Get
            Return Me.keywordsField
        End Get
        Set
            ' Replacing the whole array raises PropertyChanged, but changing an element inside the
            ' array does not, since only this setter raises the event.
            Me.keywordsField = value
            Me.RaisePropertyChanged("Keywords")
        End Set
    End Property
End Class

''' <summary>
''' Combines a list of per-account entries with an optional first and last date. Nothing in the
''' class checks how the dates relate to the accounts or to each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class GetSubAccountConsumptionResponse
    Inherits GeneralResponse
    
    ''' <summary>
    ''' Like Keywords above, this array is Nothing when the Accounts wrapper is missing, and item
    ''' changes raise no notification.
    ''' </summary>
    Private accountsField() As AccountInfo
    
    ''' <summary>
    ''' Nullable dates let the reply leave a boundary unset. Check HasValue before reading Value,
    ''' which throws InvalidOperationException when no date is present.
    ''' </summary>
    Private firstDateField As System.Nullable(Of Date)
    
    Private lastDateField As System.Nullable(Of Date)
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Accounts() As AccountInfo()
        Get
            Return Me.accountsField
        End Get
        Set
            Me.accountsField = value
            Me.RaisePropertyChanged("Accounts")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing date as an element marked xsi:nil="true" instead of
    ''' leaving it out, and reading such an element yields Nothing again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property FirstDate() As System.Nullable(Of Date)
        Get
            Return Me.firstDateField
        End Get
        Set
            Me.firstDateField = value
            Me.RaisePropertyChanged("FirstDate")
        End Set
    End Property
    
    ''' <summary>
    ''' LastDate follows FirstDate at Order 2. No check here ensures that it is not earlier than
    ''' FirstDate.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property LastDate() As System.Nullable(Of Date)
        Get
            Return Me.lastDateField
        End Get
        Set
            Me.lastDateField = value
            Me.RaisePropertyChanged("LastDate")
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class UpdateSubAccountBalanceResponse
    Inherits GeneralResponse
    
    ''' <summary>
    ''' An Integer defaults to 0 when the element is missing, so this field alone cannot tell a
    ''' reply without CurrentBalance from a real zero balance.
    ''' </summary>
    Private currentBalanceField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CurrentBalance() As Integer
        Get
            Return Me.currentBalanceField
        End Get
        Set
            Me.currentBalanceField = value
            Me.RaisePropertyChanged("CurrentBalance")
        End Set
    End Property
End Class

''' <summary>
''' Another reply with no members beyond GeneralResponse; its content is whatever the base class
''' declares.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class UpdateSubAccountSettingsResponse
    Inherits GeneralResponse
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class CreateSubAccountResponse
    Inherits GeneralResponse
    
    ''' <summary>
    ''' Defaults to 0 if the reply carries no CompanyId element. A caller that treats 0 as a real id
    ''' will misread such a reply.
    ''' </summary>
    Private companyIdField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property CompanyId() As Integer
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("CompanyId")
        End Set
    End Property
End Class

''' <summary>
''' Unlike the classes above, this one does not inherit GeneralResponse, so it has none of that
''' class's members and supplies its own PropertyChanged event. Its Integer fields fall to 0 when
''' absent, while its String and Nullable fields stay Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class RouteTestResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private teleOpField As Integer
    
    ''' <summary>
    ''' MCC and MNC are held as Integer here, so a leading zero is lost when the text is parsed: an
    ''' element holding 05 reads back as 5. MTStatusResponse keeps the same two names as String
    ''' instead.
    ''' </summary>
    Private mCCField As Integer
    
    ''' <summary>
    ''' Country and Operator stay Nothing when their elements are absent; an empty element gives an
    ''' empty string instead.
    ''' </summary>
    Private countryField As String
    
    Private mNCField As Integer
    
    Private operatorField As String
    
    Private lastSentField As System.Nullable(Of Date)
    
    Private lastDeliveredField As System.Nullable(Of Date)
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TeleOp() As Integer
        Get
            Return Me.teleOpField
        End Get
        Set
            Me.teleOpField = value
            Me.RaisePropertyChanged("TeleOp")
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
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("Country")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property MNC() As Integer
        Get
            Return Me.mNCField
        End Get
        Set
            Me.mNCField = value
            Me.RaisePropertyChanged("MNC")
        End Set
    End Property
    
    ''' <summary>
    ''' Square brackets let the VB keyword Operator serve as a property name. The XML element is
    ''' still named Operator because no ElementName is given, and the notification string uses the
    ''' same bare name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property [Operator]() As String
        Get
            Return Me.operatorField
        End Get
        Set
            Me.operatorField = value
            Me.RaisePropertyChanged("Operator")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing LastSent is written as a nil element, and a nil element reads back as Nothing,
    ''' which is not the same as Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property LastSent() As System.Nullable(Of Date)
        Get
            Return Me.lastSentField
        End Get
        Set
            Me.lastSentField = value
            Me.RaisePropertyChanged("LastSent")
        End Set
    End Property
    
    ''' <summary>
    ''' LastDelivered follows the same nil handling as LastSent. Nothing here orders the two dates
    ''' relative to each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property LastDelivered() As System.Nullable(Of Date)
        Get
            Return Me.lastDeliveredField
        End Get
        Set
            Me.lastDeliveredField = value
            Me.RaisePropertyChanged("LastDelivered")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements so code holding the object only as INotifyPropertyChanged can
    ''' subscribe. Each setter above reaches it through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived classes can announce their own properties. RaiseEvent does nothing when
    ''' no handler is attached, so no Nothing check is needed before raising.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A standalone result with an OK flag and a Msg text, not derived from GeneralResponse. OK
''' defaults to False when the element is missing, so a reply without it reads as not OK.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class MPaymentResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private okField As Boolean
    
    Private msgField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OK() As Boolean
        Get
            Return Me.okField
        End Get
        Set
            Me.okField = value
            Me.RaisePropertyChanged("OK")
        End Set
    End Property
    
    ''' <summary>
    ''' Msg is plain text and stays Nothing if the element is absent, so string operations on it
    ''' need a Nothing check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' The event argument carries only the property name, so handlers reread the property to get
    ''' the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one message's status as 41 text properties read in Order 0 through 40. Every value
''' stays a String, including dates, prices, codes and OK, so parsing to numbers, dates or Boolean
''' is left to callers. Malformed text never fails during deserialization here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class MTStatusResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All fields start as Nothing. An element absent from the XML leaves its field Nothing, while
    ''' an empty element gives an empty string, so callers that test for missing values must treat
    ''' both cases.
    ''' </summary>
    Private errorDescriptionField As String
    
    Private viaNett_MsgIDField As String
    
    Private customer_MsgIDField As String
    
    Private dateField As String
    
    Private mSISDNField As String
    
    Private fromNrField As String
    
    Private fromAlphaField As String
    
    Private msgBinaryField As String
    
    Private msgHeaderField As String
    
    Private msgField As String
    
    Private dataCodingSchemeField As String
    
    Private typeField As String
    
    Private subTypeField As String
    
    Private sentDateField As String
    
    Private nrqField As String
    
    Private statusField As String
    
    Private deliveryStatusField As String
    
    Private deliveryTextField As String
    
    Private deliveryDateField As String
    
    Private okField As String
    
    Private errorCodeField As String
    
    Private countryIDField As String
    
    Private countryNameField As String
    
    Private teleOPField As String
    
    Private operatorNameField As String
    
    Private companyIDField As String
    
    Private companyNameField As String
    
    Private campaignField As String
    
    Private campaignNameField As String
    
    Private priceGroupField As String
    
    Private curNoField As String
    
    Private currencyField As String
    
    Private consumerPriceField As String
    
    Private netPriceField As String
    
    Private cPARevenueField As String
    
    Private cPACostField As String
    
    Private cPAContentCostField As String
    
    Private mCCField As String
    
    Private mCC_NameField As String
    
    Private mNCField As String
    
    Private mNC_NameField As String
    
    ''' <summary>
    ''' As in the other classes, each property has an Order, and the numbers run in the same
    ''' sequence as the field declarations above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ErrorDescription() As String
        Get
            Return Me.errorDescriptionField
        End Get
        Set
            Me.errorDescriptionField = value
            Me.RaisePropertyChanged("ErrorDescription")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ViaNett_MsgID() As String
        Get
            Return Me.viaNett_MsgIDField
        End Get
        Set
            Me.viaNett_MsgIDField = value
            Me.RaisePropertyChanged("ViaNett_MsgID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Customer_MsgID() As String
        Get
            Return Me.customer_MsgIDField
        End Get
        Set
            Me.customer_MsgIDField = value
            Me.RaisePropertyChanged("Customer_MsgID")
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets let the VB keyword Date name a property. The element and the notification string
    ''' both use the bare name Date, and the value remains unparsed text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property [Date]() As String
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
            Me.RaisePropertyChanged("Date")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property MSISDN() As String
        Get
            Return Me.mSISDNField
        End Get
        Set
            Me.mSISDNField = value
            Me.RaisePropertyChanged("MSISDN")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property FromNr() As String
        Get
            Return Me.fromNrField
        End Get
        Set
            Me.fromNrField = value
            Me.RaisePropertyChanged("FromNr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property FromAlpha() As String
        Get
            Return Me.fromAlphaField
        End Get
        Set
            Me.fromAlphaField = value
            Me.RaisePropertyChanged("FromAlpha")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property MsgBinary() As String
        Get
            Return Me.msgBinaryField
        End Get
        Set
            Me.msgBinaryField = value
            Me.RaisePropertyChanged("MsgBinary")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property MsgHeader() As String
        Get
            Return Me.msgHeaderField
        End Get
        Set
            Me.msgHeaderField = value
            Me.RaisePropertyChanged("MsgHeader")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property DataCodingScheme() As String
        Get
            Return Me.dataCodingSchemeField
        End Get
        Set
            Me.dataCodingSchemeField = value
            Me.RaisePropertyChanged("DataCodingScheme")
        End Set
    End Property
    
    ''' <summary>
    ''' Type and SubType are plain strings. The class does not restrict them to any fixed set of
    ''' values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
            Me.RaisePropertyChanged("Type")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property SubType() As String
        Get
            Return Me.subTypeField
        End Get
        Set
            Me.subTypeField = value
            Me.RaisePropertyChanged("SubType")
        End Set
    End Property
    
    ''' <summary>
    ''' SentDate and DeliveryDate are text like Date, so turning them into Date values depends on
    ''' the format and culture the caller parses with.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property SentDate() As String
        Get
            Return Me.sentDateField
        End Get
        Set
            Me.sentDateField = value
            Me.RaisePropertyChanged("SentDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property Nrq() As String
        Get
            Return Me.nrqField
        End Get
        Set
            Me.nrqField = value
            Me.RaisePropertyChanged("Nrq")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("Status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property DeliveryStatus() As String
        Get
            Return Me.deliveryStatusField
        End Get
        Set
            Me.deliveryStatusField = value
            Me.RaisePropertyChanged("DeliveryStatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property DeliveryText() As String
        Get
            Return Me.deliveryTextField
        End Get
        Set
            Me.deliveryTextField = value
            Me.RaisePropertyChanged("DeliveryText")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property DeliveryDate() As String
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
            Me.RaisePropertyChanged("DeliveryDate")
        End Set
    End Property
    
    ''' <summary>
    ''' OK here is a String, unlike the Boolean OK of MPaymentResponse. Code that tests it must
    ''' compare text and decide how to treat Nothing or an empty value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property OK() As String
        Get
            Return Me.okField
        End Get
        Set
            Me.okField = value
            Me.RaisePropertyChanged("OK")
        End Set
    End Property
    
    ''' <summary>
    ''' ErrorCode is text as well, so a numeric comparison needs an explicit parse that can fail on
    ''' non-numeric content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property ErrorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
            Me.RaisePropertyChanged("ErrorCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property CountryID() As String
        Get
            Return Me.countryIDField
        End Get
        Set
            Me.countryIDField = value
            Me.RaisePropertyChanged("CountryID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property CountryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
            Me.RaisePropertyChanged("CountryName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property TeleOP() As String
        Get
            Return Me.teleOPField
        End Get
        Set
            Me.teleOPField = value
            Me.RaisePropertyChanged("TeleOP")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property OperatorName() As String
        Get
            Return Me.operatorNameField
        End Get
        Set
            Me.operatorNameField = value
            Me.RaisePropertyChanged("OperatorName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property CompanyID() As String
        Get
            Return Me.companyIDField
        End Get
        Set
            Me.companyIDField = value
            Me.RaisePropertyChanged("CompanyID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
            Me.RaisePropertyChanged("CompanyName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property Campaign() As String
        Get
            Return Me.campaignField
        End Get
        Set
            Me.campaignField = value
            Me.RaisePropertyChanged("Campaign")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property CampaignName() As String
        Get
            Return Me.campaignNameField
        End Get
        Set
            Me.campaignNameField = value
            Me.RaisePropertyChanged("CampaignName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property PriceGroup() As String
        Get
            Return Me.priceGroupField
        End Get
        Set
            Me.priceGroupField = value
            Me.RaisePropertyChanged("PriceGroup")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
    Public Property CurNo() As String
        Get
            Return Me.curNoField
        End Get
        Set
            Me.curNoField = value
            Me.RaisePropertyChanged("CurNo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
    Public Property Currency() As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
            Me.RaisePropertyChanged("Currency")
        End Set
    End Property
    
    ''' <summary>
    ''' Prices arrive as text, so parsing needs an explicit culture. Decimal.Parse reads "1,50" as
    ''' 150 under a culture that uses comma as a group separator, and as 1.5 under one that uses
    ''' comma as the decimal mark.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
    Public Property ConsumerPrice() As String
        Get
            Return Me.consumerPriceField
        End Get
        Set
            Me.consumerPriceField = value
            Me.RaisePropertyChanged("ConsumerPrice")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property NetPrice() As String
        Get
            Return Me.netPriceField
        End Get
        Set
            Me.netPriceField = value
            Me.RaisePropertyChanged("NetPrice")
        End Set
    End Property
    
    ''' <summary>
    ''' The three CPA amounts follow the same text-only rule as the prices above. Adding them
    ''' requires each to parse successfully first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
    Public Property CPARevenue() As String
        Get
            Return Me.cPARevenueField
        End Get
        Set
            Me.cPARevenueField = value
            Me.RaisePropertyChanged("CPARevenue")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=35)>  _
    Public Property CPACost() As String
        Get
            Return Me.cPACostField
        End Get
        Set
            Me.cPACostField = value
            Me.RaisePropertyChanged("CPACost")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
    Public Property CPAContentCost() As String
        Get
            Return Me.cPAContentCostField
        End Get
        Set
            Me.cPAContentCostField = value
            Me.RaisePropertyChanged("CPAContentCost")
        End Set
    End Property
    
    ''' <summary>
    ''' MCC and MNC are strings here, so any leading zeros survive. Values compared with
    ''' RouteTestResponse's Integer MCC need converting first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=37)>  _
    Public Property MCC() As String
        Get
            Return Me.mCCField
        End Get
        Set
            Me.mCCField = value
            Me.RaisePropertyChanged("MCC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=38)>  _
    Public Property MCC_Name() As String
        Get
            Return Me.mCC_NameField
        End Get
        Set
            Me.mCC_NameField = value
            Me.RaisePropertyChanged("MCC_Name")
        End Set
    End Property
    
    ''' <summary>
    ''' MNC and MNC_Name close the sequence at Orders 39 and 40. A new element added after them
    ''' takes Order 41.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=39)>  _
    Public Property MNC() As String
        Get
            Return Me.mNCField
        End Get
        Set
            Me.mNCField = value
            Me.RaisePropertyChanged("MNC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=40)>  _
    Public Property MNC_Name() As String
        Get
            Return Me.mNC_NameField
        End Get
        Set
            Me.mNC_NameField = value
            Me.RaisePropertyChanged("MNC_Name")
        End Set
    End Property
    
    ''' <summary>
    ''' The event exists separately in each of the three Object-derived classes, so a handler
    ''' attached to one instance hears only that instance's changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a fresh PropertyChangedEventArgs on every call. The name passed must equal the
    ''' property name, for example "MNC_Name" for the last property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
