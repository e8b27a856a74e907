' Defines the XML data shapes exchanged with an SMS account service: configuration records,
' keyword and account descriptions, product rows, and a family of response types built on one
' abstract base that carries OK, ErrorCode and ErrorDescription. Each class is a property bag
' whose setters store the value in a private field and then raise PropertyChanged through a
' protected RaisePropertyChanged, so anything bound to an object sees every assignment.
' XmlSerializer reads and writes these types; XmlType places all of them in one shared XML
' namespace, and the Order values fix the sequence of child elements. Results nest: a keyword
' listing holds countries that hold keyword records, and an account record holds product rows. A
' caller walks these arrays top-down, and any of them may be Nothing when its element was absent.
Option Strict On
Option Explicit On



''' <summary>
''' Pairs a Url string with an integer ForwardType. XmlType puts its elements in the same XML
''' namespace as every other type here, so changing the namespace on this type alone would stop
''' incoming elements from matching its members. Serializable and DebuggerStepThrough affect only
''' runtime serialization and debugger stepping, not the XML shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class HttpForwardConfig
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until it is set or the serializer finds a Url element. XmlSerializer omits a
    ''' Nothing string on output rather than writing an empty element.
    ''' </summary>
    Private urlField As String
    
    ''' <summary>
    ''' Plain Integer with no range check. It is always written, as 0 when it was never set, and 0
    ''' is also what a missing element leaves after reading.
    ''' </summary>
    Private forwardTypeField As Integer
    
    ''' <summary>
    ''' Order makes XmlSerializer emit and expect Url before ForwardType. Once Order appears on one
    ''' member of a type, it must appear on every serialized member, or building the serializer
    ''' throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Url() As String
        Get
            Return Me.urlField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads Url back sees
            ' the new value. There is no equality check, so assigning the same value again still
            ' raises PropertyChanged.
            Me.urlField = value
            Me.RaisePropertyChanged("Url")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ForwardType() As Integer
        Get
            Return Me.forwardTypeField
        End Get
        Set
            Me.forwardTypeField = value
            Me.RaisePropertyChanged("ForwardType")
        End Set
    End Property
    
    ''' <summary>
    ''' Each standalone class declares its own event. The response subclasses further down declare
    ''' none and raise the one inherited from GeneralResponse.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a fresh PropertyChangedEventArgs on each call, with Me as sender. RaiseEvent does
    ''' nothing when no handler is attached, so no null check is needed. Callers pass the property
    ''' name as a literal string, so renaming a property without updating that string would notify
    ''' under the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds a sender address, a sender display name and a list of recipient addresses, written in that
''' element order. No format check is made on any address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class Sms2EmailConfig
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private senderMailAddressField As String
    
    Private senderMailNameField As String
    
    ''' <summary>
    ''' The setter stores the array reference exactly as given. A caller who keeps that array can
    ''' change its items afterwards, and no PropertyChanged is raised for that change.
    ''' </summary>
    Private recipientMailAddressesField() As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property SenderMailAddress() As String
        Get
            Return Me.senderMailAddressField
        End Get
        Set
            Me.senderMailAddressField = value
            Me.RaisePropertyChanged("SenderMailAddress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property SenderMailName() As String
        Get
            Return Me.senderMailNameField
        End Get
        Set
            Me.senderMailNameField = value
            Me.RaisePropertyChanged("SenderMailName")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the entries in one RecipientMailAddresses element. Each child is named after
    ''' the item type, because no XmlArrayItem is given. On output, a Nothing array writes no
    ''' wrapper at all. On reading, an absent wrapper leaves Nothing, while an empty wrapper gives a
    ''' zero-length array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property RecipientMailAddresses() As String()
        Get
            Return Me.recipientMailAddressesField
        End Get
        Set
            Me.recipientMailAddressesField = value
            Me.RaisePropertyChanged("RecipientMailAddresses")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one keyword on one access number: whether it is available, whether manual processing
''' is required, an error code, optional establishment and monthly fees with a currency, and a debug
''' string. KeywordCountry groups these records under a country.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class KeywordInfo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private accessNumberField As String
    
    ''' <summary>
    ''' Integer with no range check. A missing MCC element leaves 0.
    ''' </summary>
    Private mCCField As Integer
    
    Private companyIdField As Integer
    
    Private keywordField As String
    
    Private isAvailableField As Boolean
    
    Private isManualProcessingRequiredField As Boolean
    
    ''' <summary>
    ''' Kept per keyword, separate from the ErrorCode of the enclosing response. One response can
    ''' therefore report OK while individual keywords carry their own codes.
    ''' </summary>
    Private errorCodeField As Integer
    
    ''' <summary>
    ''' Nullable, so that "no fee given" stays distinct from a fee of 0.0.
    ''' </summary>
    Private establishmentFeeField As System.Nullable(Of Double)
    
    Private monthlyFeeField As System.Nullable(Of Double)
    
    Private currencyField As String
    
    Private debugField As String
    
    ''' <summary>
    ''' AccessNumber is a string, not a number, so leading zeros or symbols in it survive a round
    ''' trip unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property AccessNumber() As String
        Get
            Return Me.accessNumberField
        End Get
        Set
            Me.accessNumberField = value
            Me.RaisePropertyChanged("AccessNumber")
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
    Public Property CompanyId() As Integer
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("CompanyId")
        End Set
    End Property
    
    ''' <summary>
    ''' Keyword text is stored as received, with no trimming or case change. Two records that differ
    ''' only in case therefore stay distinct.
    ''' </summary>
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
    
    ''' <summary>
    ''' Both flags are non-nullable Booleans. An absent element reads as False, which looks the same
    ''' as an explicit False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property IsAvailable() As Boolean
        Get
            Return Me.isAvailableField
        End Get
        Set
            Me.isAvailableField = value
            Me.RaisePropertyChanged("IsAvailable")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property IsManualProcessingRequired() As Boolean
        Get
            Return Me.isManualProcessingRequiredField
        End Get
        Set
            Me.isManualProcessingRequiredField = value
            Me.RaisePropertyChanged("IsManualProcessingRequired")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ErrorCode() As Integer
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
            Me.RaisePropertyChanged("ErrorCode")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write an element marked xsi:nil when the value is
    ''' Nothing, rather than dropping it, and read that marker back as Nothing. For example, a fee
    ''' never set goes out as a nil element, while 0.0 goes out as the number 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property EstablishmentFee() As System.Nullable(Of Double)
        Get
            Return Me.establishmentFeeField
        End Get
        Set
            Me.establishmentFeeField = value
            Me.RaisePropertyChanged("EstablishmentFee")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same nil handling as EstablishmentFee. Currency is a separate string and is not
    ''' checked against either fee.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property MonthlyFee() As System.Nullable(Of Double)
        Get
            Return Me.monthlyFeeField
        End Get
        Set
            Me.monthlyFeeField = value
            Me.RaisePropertyChanged("MonthlyFee")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
    ''' Debug is last in the KeywordInfo sequence, so a new member would need Order 11 or higher to
    ''' follow it without reshuffling existing positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property Debug() As String
        Get
            Return Me.debugField
        End Get
        Set
            Me.debugField = value
            Me.RaisePropertyChanged("Debug")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One product row of an account: a name, MCC and MNC, a transaction count, and first and last
''' dates. Rows are nested inside AccountInfo.Products.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class Product
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private productNameField As String
    
    Private mCCField As Integer
    
    Private mNCField As Integer
    
    ''' <summary>
    ''' Integer count. A value in incoming XML beyond Integer range makes deserialization throw
    ''' rather than wrap around.
    ''' </summary>
    Private numTransactionsField As Integer
    
    ''' <summary>
    ''' Non-nullable Date, so it is always written. An unset value goes out as DateTime.MinValue
    ''' rather than being omitted, unlike the nullable dates of KeywordTrafficResponse.
    ''' </summary>
    Private firstDateField As Date
    
    Private lastDateField As Date
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ProductName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
            Me.RaisePropertyChanged("ProductName")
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
    Public Property NumTransactions() As Integer
        Get
            Return Me.numTransactionsField
        End Get
        Set
            Me.numTransactionsField = value
            Me.RaisePropertyChanged("NumTransactions")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property FirstDate() As Date
        Get
            Return Me.firstDateField
        End Get
        Set
            Me.firstDateField = value
            Me.RaisePropertyChanged("FirstDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing checks that LastDate is not earlier than FirstDate. Setting the two dates in either
    ''' order raises one event each.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property LastDate() As Date
        Get
            Return Me.lastDateField
        End Get
        Set
            Me.lastDateField = value
            Me.RaisePropertyChanged("LastDate")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Account record holding a company id, a company name, the id of a mother company, and the
''' account's Product rows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class AccountInfo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private companyIdField As Integer
    
    Private companyNameField As String
    
    ''' <summary>
    ''' Plain Integer, so a missing MotherCompanyId element reads as 0 and cannot be told apart from
    ''' an explicit 0.
    ''' </summary>
    Private motherCompanyIdField As Integer
    
    Private productsField() As Product
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
            Me.RaisePropertyChanged("CompanyName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property MotherCompanyId() As Integer
        Get
            Return Me.motherCompanyIdField
        End Get
        Set
            Me.motherCompanyIdField = value
            Me.RaisePropertyChanged("MotherCompanyId")
        End Set
    End Property
    
    ''' <summary>
    ''' Products is written as one wrapper element with one Product child per row. The setter raises
    ''' PropertyChanged only when the whole array is replaced. A change inside a single Product
    ''' raises that Product's own event, not this one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property Products() As Product()
        Get
            Return Me.productsField
        End Get
        Set
            Me.productsField = value
            Me.RaisePropertyChanged("Products")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One country of a keyword list: its MCC and name, with the account's keywords there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class KeywordCountry
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' MCC appears here for the country, and each nested KeywordInfo also carries its own MCC.
    ''' Nothing in these classes forces the two to agree.
    ''' </summary>
    Private mCCField As Integer
    
    Private countryNameField As String
    
    Private keywordsField() As KeywordInfo
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property MCC() As Integer
        Get
            Return Me.mCCField
        End Get
        Set
            Me.mCCField = value
            Me.RaisePropertyChanged("MCC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CountryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
            Me.RaisePropertyChanged("CountryName")
        End Set
    End Property
    
    ''' <summary>
    ''' Child elements are named KeywordInfo, after the item type. An empty country gives a
    ''' zero-length array and an absent element gives Nothing, so loops over Keywords need a Nothing
    ''' check first.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property Keywords() As KeywordInfo()
        Get
            Return Me.keywordsField
        End Get
        Set
            Me.keywordsField = value
            Me.RaisePropertyChanged("Keywords")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One account of a keyword traffic report, with the statistics of its keywords.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class KeywordAccountInfo
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' CompanyId and CompanyName repeat the fields of AccountInfo, but this type has no Products or
    ''' mother company id. The two account types are not interchangeable.
    ''' </summary>
    Private companyIdField As Integer
    
    Private companyNameField As String
    
    ''' <summary>
    ''' Holds KeywordStats rather than KeywordInfo. This is the same item type that
    ''' GeneralStatisticsOverviewResponse.Keywords uses.
    ''' </summary>
    Private keywordsField() As KeywordStats
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
            Me.RaisePropertyChanged("CompanyName")
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper element is named Keywords with KeywordStats children. Replacing the array raises
    ''' the event once, whatever its length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property Keywords() As KeywordStats()
        Get
            Return Me.keywordsField
        End Get
        Set
            Me.keywordsField = value
            Me.RaisePropertyChanged("Keywords")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' XmlInclude lists every derived response so that a serializer built for GeneralResponse knows
''' about them. An instance can then be written through a GeneralResponse reference, with an
''' xsi:type naming the subtype, and read back as that subtype. A new response class needs its own
''' XmlInclude here, or serializing it through the base type throws InvalidOperationException.
''' Because the class is MustInherit, every response must be one of these derived types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateDefaultHttpDrUrlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateHttpMoUrlResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateKeywordResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteKeywordResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ListKeywordsResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(KeywordTrafficResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GeneralStatisticsOverviewResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IncomingMessageLogResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TrafficLogResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AvailableKeywordCountriesResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AdvancedReplyConfigResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetupServiceOnKeywordResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateKeywordResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckKeywordResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSubAccountConsumptionResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateSubAccountBalanceResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateSubAccountSettingsResponse)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateSubAccountResponse)),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public MustInherit Class GeneralResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Success flag shared by every response. A reply with no OK element reads as False, which is
    ''' the same as a reported failure.
    ''' </summary>
    Private okField As Boolean
    
    ''' <summary>
    ''' Reads as 0 when the element is missing. No code in these classes interprets the value, so OK
    ''' is the only built-in success signal.
    ''' </summary>
    Private errorCodeField As Integer
    
    Private errorDescriptionField As String
    
    ''' <summary>
    ''' XmlSerializer writes base-class elements before derived ones. OK, ErrorCode and
    ''' ErrorDescription therefore open every response, and each subclass restarts its own Order at
    ''' 0 without clashing with these.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrorCode() As Integer
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
            Me.RaisePropertyChanged("ErrorCode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrorDescription() As String
        Get
            Return Me.errorDescriptionField
        End Get
        Set
            Me.errorDescriptionField = value
            Me.RaisePropertyChanged("ErrorDescription")
        End Set
    End Property
    
    ''' <summary>
    ''' The single PropertyChanged event for all response types. Subclasses reach it through the
    ''' protected RaisePropertyChanged, because VB allows RaiseEvent only inside the class that
    ''' declares the event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no members of its own. A reply of this type carries only the inherited OK, ErrorCode and
''' ErrorDescription, and its type name is what xsi:type records when it is written through the
''' base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class UpdateDefaultHttpDrUrlResponse
    Inherits GeneralResponse
    
End Class

''' <summary>
''' Same shape as UpdateDefaultHttpDrUrlResponse: only the inherited status fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class UpdateHttpMoUrlResponse
    Inherits GeneralResponse
    
End Class

''' <summary>
''' Another status-only reply. Code that needs just success or failure can treat it as a
''' GeneralResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class UpdateKeywordResponse
    Inherits GeneralResponse
    
End Class

''' <summary>
''' Status-only as well. A failed delete is signalled solely through OK and the error fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class DeleteKeywordResponse
    Inherits GeneralResponse
    
End Class

''' <summary>
''' Listing reply whose payload is nested three levels deep: an array of KeywordCountry, each
''' holding KeywordInfo records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class ListKeywordsResponse
    Inherits GeneralResponse
    
    Private countryField() As KeywordCountry
    
    ''' <summary>
    ''' The property is named Country but holds an array of KeywordCountry. The wrapper element is
    ''' Country and each child is KeywordCountry, so renaming the property changes the XML it reads
    ''' and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Country() As KeywordCountry()
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("Country")
        End Set
    End Property
End Class

''' <summary>
''' Traffic report holding per-account keyword statistics plus two optional dates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class KeywordTrafficResponse
    Inherits GeneralResponse
    
    Private accountsField() As KeywordAccountInfo
    
    ''' <summary>
    ''' Nullable dates with IsNullable:=true. Nothing is written as xsi:nil and read back as
    ''' Nothing, so callers must test HasValue before reading Value, which throws
    ''' InvalidOperationException when empty.
    ''' </summary>
    Private firstDateField As System.Nullable(Of Date)
    
    Private lastDateField As System.Nullable(Of Date)
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Accounts() As KeywordAccountInfo()
        Get
            Return Me.accountsField
        End Get
        Set
            Me.accountsField = value
            Me.RaisePropertyChanged("Accounts")
        End Set
    End Property
    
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

''' <summary>
''' Carries keyword statistics and bulk traffic statistics side by side, as two independent arrays
''' with no link between their entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class GeneralStatisticsOverviewResponse
    Inherits GeneralResponse
    
    Private keywordsField() As KeywordStats
    
    Private bulkField() As BulkTrafficStats
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Keywords() As KeywordStats()
        Get
            Return Me.keywordsField
        End Get
        Set
            Me.keywordsField = value
            Me.RaisePropertyChanged("Keywords")
        End Set
    End Property
    
    ''' <summary>
    ''' Bulk follows Keywords in the element sequence. Either array may be Nothing when its wrapper
    ''' is absent, independently of the other.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property Bulk() As BulkTrafficStats()
        Get
            Return Me.bulkField
        End Get
        Set
            Me.bulkField = value
            Me.RaisePropertyChanged("Bulk")
        End Set
    End Property
End Class

''' <summary>
''' Log reply whose Messages array holds IncomingMessage items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class IncomingMessageLogResponse
    Inherits GeneralResponse
    
    Private messagesField() As IncomingMessage
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Messages() As IncomingMessage()
        Get
            Return Me.messagesField
        End Get
        Set
            Me.messagesField = value
            Me.RaisePropertyChanged("Messages")
        End Set
    End Property
End Class

''' <summary>
''' Also exposes a property named Messages, but its items are MessageRow rather than
''' IncomingMessage. Code handling both log replies cannot share one array type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class TrafficLogResponse
    Inherits GeneralResponse
    
    Private messagesField() As MessageRow
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Messages() As MessageRow()
        Get
            Return Me.messagesField
        End Get
        Set
            Me.messagesField = value
            Me.RaisePropertyChanged("Messages")
        End Set
    End Property
End Class

''' <summary>
''' Reply listing countries as Country items, a different type from the KeywordCountry used by
''' ListKeywordsResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class AvailableKeywordCountriesResponse
    Inherits GeneralResponse
    
    Private countriesField() As Country
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Countries() As Country()
        Get
            Return Me.countriesField
        End Get
        Set
            ' Like every array setter here, it stores the given reference and raises one event. A
            ' zero-length array and Nothing are both accepted and serialize differently: an empty
            ' wrapper versus no element at all.
            Me.countriesField = value
            Me.RaisePropertyChanged("Countries")
        End Set
    End Property
End Class
