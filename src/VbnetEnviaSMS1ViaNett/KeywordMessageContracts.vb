' Defines the WCF message contracts for two SOAP operations in the CPA namespace: one
' request/response pair reads keyword traffic over an optional date range, and the other updates a
' keyword. Each request class places Username and Password first, and its fields are written in
' ascending Order inside a wrapper element named by WrapperName. Each response class holds a
' single result object. Every class has a parameterless constructor for the serializer and a
' constructor that assigns every field from its arguments.
Option Strict On
Option Explicit On
Option Infer On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Net.Security
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Because IsWrapped is true, the four body members are nested inside a GetKeywordTraffic1 element.
''' Changing WrapperName or WrapperNamespace would stop the message from matching the operation the
''' service expects.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetKeywordTraffic1", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class GetKeywordTraffic1Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' IsNullable on FromDate and ToDate means a date left as Nothing is written as a nil element
    ''' rather than dropped. Either end of the range can therefore be sent empty.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public FromDate As System.Nullable(Of Date)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public ToDate As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Leaves every field at its default: strings and dates are Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments are copied in the same order as the Order values, so a positional call such as
    ''' New(user, pass, Nothing, Date.Today) fills only ToDate.
    ''' </summary>
    Public Sub New(ByVal Username As String, ByVal Password As String, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date))
        MyBase.New
        Me.Username = Username
        Me.Password = Password
        Me.FromDate = FromDate
        Me.ToDate = ToDate
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetKeywordTraffic1Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class GetKeywordTraffic1Response
    
    ''' <summary>
    ''' This is the only body member, so the response wrapper contains just the result object.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public GetKeywordTraffic1Result As KeywordTrafficResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetKeywordTraffic1Result As KeywordTrafficResponse)
        MyBase.New
        Me.GetKeywordTraffic1Result = GetKeywordTraffic1Result
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateKeyword2", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class UpdateKeyword2Request
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public Username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=1)>  _
    Public Password As String
    
    ''' <summary>
    ''' MCC is a plain Integer, not a Nullable. If the caller never sets it, 0 is still sent, unlike
    ''' CampaignId and TypeId.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=2)>  _
    Public MCC As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=3)>  _
    Public AccessNumber As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=4)>  _
    Public Keyword As String
    
    ''' <summary>
    ''' CampaignId and TypeId are optional. Nothing is sent as a nil element, so the service can
    ''' tell an unset value from 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CampaignId As System.Nullable(Of Integer)
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public TypeId As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' There are seven parameters, one for each body member, in Order 0 through 6. Arguments for
    ''' optional members can be passed as Nothing.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateKeyword2Response", WrapperNamespace:="http://smsc.vianett.no/CPA/", IsWrapped:=true)>  _
Public Class UpdateKeyword2Response
    
    ''' <summary>
    ''' This response also carries one body member: a result of type UpdateKeywordResponse, whose
    ''' fields decide what the caller reads after an update.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://smsc.vianett.no/CPA/", Order:=0)>  _
    Public UpdateKeyword2Result As UpdateKeywordResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given result as-is. Passing Nothing produces a response with no result.
    ''' </summary>
    Public Sub New(ByVal UpdateKeyword2Result As UpdateKeywordResponse)
        MyBase.New
        Me.UpdateKeyword2Result = UpdateKeyword2Result
    End Sub
End Class
