Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSerializer maps this type to the service namespace given below, so the namespace must
''' match what the service sends and expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Public Class cMessageWaitingIndicationSettings
    Inherits Object
    
    ''' <summary>
    ''' Each private field backs one public property. XmlSerializer reads and writes only the
    ''' public read/write properties, so removing a setter drops that value from the message.
    ''' </summary>
    Private voiceIndicationField As Boolean
    
    ''' <summary>
    ''' Unset counts go out as zero, and unset flags go out as False.
    ''' </summary>
    Private countVoiceMessagesField As Integer
    
    Private faxIndicationField As Boolean
    
    Private countFaxMessagesField As Integer
    
    Private eMailIndicationField As Boolean
    
    Private countEmailMessagesField As Integer
    
    Private otherIndicationField As Boolean
    
    Private countOtherMessagesField As Integer
    
    Private storeMessageField As Boolean
    
    ''' <summary>
    ''' Property names become the element names in the SOAP message, so renaming one changes the
    ''' message format.
    ''' </summary>
    Public Property VoiceIndication() As Boolean
        Get
            Return Me.voiceIndicationField
        End Get
        Set
            Me.voiceIndicationField = value
        End Set
    End Property
    
    Public Property CountVoiceMessages() As Integer
        Get
            Return Me.countVoiceMessagesField
        End Get
        Set
            Me.countVoiceMessagesField = value
        End Set
    End Property
    
    Public Property FaxIndication() As Boolean
        Get
            Return Me.faxIndicationField
        End Get
        Set
            Me.faxIndicationField = value
        End Set
    End Property
    
    Public Property CountFaxMessages() As Integer
        Get
            Return Me.countFaxMessagesField
        End Get
        Set
            Me.countFaxMessagesField = value
        End Set
    End Property
    
    Public Property EMailIndication() As Boolean
        Get
            Return Me.eMailIndicationField
        End Get
        Set
            Me.eMailIndicationField = value
        End Set
    End Property
    
    Public Property CountEmailMessages() As Integer
        Get
            Return Me.countEmailMessagesField
        End Get
        Set
            Me.countEmailMessagesField = value
        End Set
    End Property
    
    Public Property OtherIndication() As Boolean
        Get
            Return Me.otherIndicationField
        End Get
        Set
            Me.otherIndicationField = value
        End Set
    End Property
    
    Public Property CountOtherMessages() As Integer
        Get
            Return Me.countOtherMessagesField
        End Get
        Set
            Me.countOtherMessagesField = value
        End Set
    End Property
    
    Public Property StoreMessage() As Boolean
        Get
            Return Me.storeMessageField
        End Get
        Set
            Me.storeMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the outcome of the asynchronous GetASPSMSXObj call to its completion handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetASPSMSXObjCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly builds these arguments; handlers only read them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As cASPSMSX
        Get
            ' Throws if the call was cancelled or failed, so a handler should check Cancelled
            ' and Error before reading Result.
            Me.RaiseExceptionIfNecessary
            ' The results array holds the call's single return value at index zero.
            Return CType(Me.results(0),cASPSMSX)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PutASPSMSXObjCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the cResult returned by PutASPSMSXObj once the call has completed without error.
    ''' </summary>
    Public ReadOnly Property Result() As cResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),cResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CheckCreditsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The credit balance arrives as a String, so callers must parse it themselves before doing
    ''' arithmetic.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SimpleTextSMSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converting Nothing to Boolean gives False, so a missing value reads as a False result
    ''' rather than an error.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' XmlSerializer writes enum members by name, not by number. Renaming a member changes what is
''' sent, while the numeric values matter only inside .NET code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Public Enum ASPSMSX_Operation
    
    ''' <summary>
    ''' Casting any integer outside zero to twelve to this type gives a value that has no name,
    ''' so XmlSerializer cannot write it.
    ''' </summary>
    OP_TextSMS = 0
    
    OP_PictureMessage = 1
    
    OP_Logo = 2
    
    OP_GroupLogo = 3
    
    OP_Ringtone = 4
    
    OP_VCard = 5
    
    OP_BinaryData = 6
    
    OP_MessageWaitingIndication = 7
    
    OP_RandomLogo = 8
    
    OP_InquireDeliveryNotifications = 9
    
    OP_CheckOriginatorAuthorization = 10
    
    OP_SendOriginatorUnlockCode = 11
    
    OP_UnlockOriginator = 12
End Enum

''' <summary>
''' The handler signature must take the matching event-args type so that it can be attached to
''' the completion event of the same call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetASPSMSXObjCompletedEventHandler(ByVal sender As Object, ByVal e As GetASPSMSXObjCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub PutASPSMSXObjCompletedEventHandler(ByVal sender As Object, ByVal e As PutASPSMSXObjCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub CheckCreditsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCreditsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SimpleTextSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SimpleTextSMSCompletedEventArgs)
