' Defines three data classes that XmlSerializer maps to and from XML elements in the service's
' namespace: an area query reply, an HLR lookup reply and a message submission reply. Each class
' keeps its values in private backing fields and exposes them through properties whose Order
' attribute fixes the sequence of child elements. Every setter stores the value first and then
' raises PropertyChanged with the property's name. The classes share no state, and each instance
' carries its own event.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Carries an area query reply: a success flag, a description, the phone number and MSCGlobalTitle,
''' read and written as elements in Order 0 to 3.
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
    ''' If the reply omits an element, the field keeps its default, so successField reads False and
    ''' the string fields stay Nothing.
    ''' </summary>
    Private successField As Boolean
    
    Private descriptionField As String
    
    Private phonenumberField As String
    
    Private mSCGlobalTitleField As String
    
    ''' <summary>
    ''' With XmlSerializer, once one member has an Order, every serialized member must have one, and
    ''' each number must be unique within the class; renumbering changes the expected element
    ''' sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
            ' The event fires even when the value has not changed, so setting Success to False
            ' twice sends two notifications.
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
            ' The name passed must match the property name exactly, or bound listeners will not
            ' connect the notification to this property.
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
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so the setters also work during
    ''' deserialization when no listener exists yet.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries an HLR lookup reply: the phone number, MCC, MNC, LocationMCC, two user-state flags, and
''' an error code with its text, in element Order 0 to 7.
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
    
    ''' <summary>
    ''' The Integer fields default to 0 when their element is missing, so a reply without MCC cannot
    ''' be told apart from one that carries 0.
    ''' </summary>
    Private mCCField As Integer
    
    Private mNCField As Integer
    
    Private locationMCCField As Integer
    
    ''' <summary>
    ''' AbsentUser and NotExistingUser are separate flags that the code never ties together, and
    ''' both default to False when absent.
    ''' </summary>
    Private absentUserField As Boolean
    
    Private notExistingUserField As Boolean
    
    ''' <summary>
    ''' ErrorCode is held as a String, not a number, so a missing element leaves Nothing rather than
    ''' 0.
    ''' </summary>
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
    
    ''' <summary>
    ''' This class declares its own event and raiser rather than sharing a base class, so a handler
    ''' attached here hears only this instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the reply to SubmitSm1: whether the message was accepted and the service's text about
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2556.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://smsc.vianett.no/CPA/")>  _
Public Class SubmitSmResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private successField As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Order 0 and 1 place Success before Description in the XML; a reply without Success leaves it
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Success() As Boolean
        Get
            Return Me.successField
        End Get
        Set
            Me.successField = value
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
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so a derived class can raise notifications for properties it adds
    ''' under the same rules.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
