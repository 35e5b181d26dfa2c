' Acts as a client for a SOAP service that sends text messages. It exposes four remote operations,
' each as one blocking call and a pair of asynchronous overloads, and defines the serializable
' types that those operations exchange. A blocking call packs its arguments into an Object array,
' passes it to the base Invoke under the operation name, and casts element 0 of the reply. An
' asynchronous call creates its callback once, hands it to InvokeAsync, and on completion raises
' an event whose typed args rethrow any error or cancellation before returning the result. The
' constructor, Url and UseDefaultCredentials share one flag, which decides whether default
' credentials are switched off when the endpoint moves from a local address to a remote one.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ASPSMS SOAP Web ServiceSoap", [Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class ASPSMSSOAPWebService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Callback given to InvokeAsync for GetASPSMSXObj. It stays Nothing until the first
    ''' asynchronous call creates it, and later calls reuse the same delegate.
    ''' </summary>
    Private GetASPSMSXObjOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Lazily created, reused completion callback for PutASPSMSXObj.
    ''' </summary>
    Private PutASPSMSXObjOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Lazily created, reused completion callback for CheckCredits.
    ''' </summary>
    Private CheckCreditsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Lazily created, reused completion callback for SimpleTextSMS.
    ''' </summary>
    Private SimpleTextSMSOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the caller has chosen credentials, or when the endpoint was not local at
    ''' construction. While it is False, moving Url from a local address to a non-local one resets
    ''' UseDefaultCredentials to False.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' The endpoint address is read from application settings, so pointing the client at
        ' another server needs no code change.
        Me.Url = Global.WindowsApplication1.com.aspsms.webservice.My.MySettings.Default.ASPSMSXdemo_com_aspsms_webservice_ASPSMS_x0020_SOAP_x0020_Web_x0020_Service
        ' A local endpoint gets default credentials automatically. Assigning them through Me runs
        ' the shadowing setter, which sets the flag to True, so the flag must be cleared right
        ' after; otherwise a later move to a remote Url would keep sending default credentials.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' A non-local endpoint counts as explicitly configured, so later Url changes never
            ' alter the credentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so that changing the endpoint can also undo credentials that were
    ''' applied automatically for a local address.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Credentials are dropped only when all three conditions hold: the current Url is
            ' local, the caller never set credentials, and the new value is not local. Example:
            ' current Url is localhost on port 8080, the flag is False, and the new value names
            ' another host; UseDefaultCredentials becomes False. The old address is tested before
            ' it is overwritten, so this check must come first.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly, so the flag stays False and the automatic
                ' setting is not mistaken for a caller's choice.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property only to record that the caller made a choice.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any assignment, even of the current value, marks credentials as chosen. After that,
            ' the Url setter never resets them.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Raised from the completion callbacks only when at least one handler is attached.
    ''' </summary>
    Public Event GetASPSMSXObjCompleted As GetASPSMSXObjCompletedEventHandler
    
    Public Event PutASPSMSXObjCompleted As PutASPSMSXObjCompletedEventHandler
    
    Public Event CheckCreditsCompleted As CheckCreditsCompletedEventHandler
    
    Public Event SimpleTextSMSCompleted As SimpleTextSMSCompletedEventHandler
    
    ''' <summary>
    ''' The SOAP action, request and response namespaces, and wrapped literal style here decide the
    ''' shape of the message sent to the server; they must match the service contract.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/GetASPSMSXObj", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetASPSMSXObj() As cASPSMSX
        ' Takes no parameters, so an empty array with upper bound -1 is sent. Invoke serializes
        ' the request, waits for the reply, and returns its parts, with the return value at index
        ' 0.
        Dim results() As Object = Me.Invoke("GetASPSMSXObj", New Object(-1) {})
        Return CType(results(0),cASPSMSX)
    End Function
    
    ''' <summary>
    ''' Starts the call with Nothing as userState, so it cannot be told apart from other pending
    ''' calls that also passed Nothing.
    ''' </summary>
    Public Overloads Sub GetASPSMSXObjAsync()
        Me.GetASPSMSXObjAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetASPSMSXObjAsync(ByVal userState As Object)
        ' The delegate is built on first use and kept for every later asynchronous call.
        If (Me.GetASPSMSXObjOperationCompleted Is Nothing) Then
            Me.GetASPSMSXObjOperationCompleted = AddressOf Me.OnGetASPSMSXObjOperationCompleted
        End If
        ' userState is handed back in the completion args and is also the key that CancelAsync
        ' matches.
        Me.InvokeAsync("GetASPSMSXObj", New Object(-1) {}, Me.GetASPSMSXObjOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes; the argument is the base class's InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetASPSMSXObjOperationCompleted(ByVal arg As Object)
        ' GetASPSMSXObjCompletedEvent is the hidden backing field that VB creates for the event.
        ' When no handler is attached, the outcome is dropped without building event args.
        If (Not (Me.GetASPSMSXObjCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results, Error, Cancelled and UserState are passed through unchanged. A handler
            ' must check Error or Cancelled first, because reading Result rethrows.
            RaiseEvent GetASPSMSXObjCompleted(Me, New GetASPSMSXObjCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole cASPSMSX request object and receives a cResult describing the outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/PutASPSMSXObj", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PutASPSMSXObj(ByVal BoosterObj As cASPSMSX) As cResult
        ' The request object is serialized as the single wrapped parameter; its property values
        ' become the message content.
        Dim results() As Object = Me.Invoke("PutASPSMSXObj", New Object() {BoosterObj})
        ' The reply's first part is deserialized as cResult; its fields, not the absence of an
        ' exception, tell whether the operation did what was asked.
        Return CType(results(0),cResult)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub PutASPSMSXObjAsync(ByVal BoosterObj As cASPSMSX)
        Me.PutASPSMSXObjAsync(BoosterObj, Nothing)
    End Sub
    
    Public Overloads Sub PutASPSMSXObjAsync(ByVal BoosterObj As cASPSMSX, ByVal userState As Object)
        ' Builds the completion delegate once and reuses it afterwards.
        If (Me.PutASPSMSXObjOperationCompleted Is Nothing) Then
            Me.PutASPSMSXObjOperationCompleted = AddressOf Me.OnPutASPSMSXObjOperationCompleted
        End If
        ' The same request object is serialized for the asynchronous path; the caller should not
        ' change it while the call is pending.
        Me.InvokeAsync("PutASPSMSXObj", New Object() {BoosterObj}, Me.PutASPSMSXObjOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base completion data into PutASPSMSXObjCompletedEventArgs, but only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnPutASPSMSXObjOperationCompleted(ByVal arg As Object)
        If (Not (Me.PutASPSMSXObjCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PutASPSMSXObjCompleted(Me, New PutASPSMSXObjCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Queries the service with a user key and password and returns its answer as a plain string,
    ''' with no parsing here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/CheckCredits", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckCredits(ByVal Userkey As String, ByVal Password As String) As String
        ' The argument order must match the declared parameter order, since the values are placed
        ' positionally into the wrapped request.
        Dim results() As Object = Me.Invoke("CheckCredits", New Object() {Userkey, Password})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CheckCreditsAsync(ByVal Userkey As String, ByVal Password As String)
        Me.CheckCreditsAsync(Userkey, Password, Nothing)
    End Sub
    
    Public Overloads Sub CheckCreditsAsync(ByVal Userkey As String, ByVal Password As String, ByVal userState As Object)
        ' Builds the completion delegate once and reuses it afterwards.
        If (Me.CheckCreditsOperationCompleted Is Nothing) Then
            Me.CheckCreditsOperationCompleted = AddressOf Me.OnCheckCreditsOperationCompleted
        End If
        ' Same positional argument array as the blocking call, with the callback and userState
        ' added.
        Me.InvokeAsync("CheckCredits", New Object() {Userkey, Password}, Me.CheckCreditsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CheckCreditsCompleted with the reply string wrapped in typed args, but only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnCheckCreditsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckCreditsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckCreditsCompleted(Me, New CheckCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one text message in a single call and returns the service's Boolean reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/SimpleTextSMS", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SimpleTextSMS(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String) As Boolean
        ' Five values go in declared order: key, password, recipient, originator and message text.
        ' Swapping two strings of the same type would still compile but send the wrong fields.
        Dim results() As Object = Me.Invoke("SimpleTextSMS", New Object() {Userkey, Password, Recipient, Originator, MessageText})
        ' The reply part is a boxed Boolean, and CType unboxes it.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub SimpleTextSMSAsync(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String)
        Me.SimpleTextSMSAsync(Userkey, Password, Recipient, Originator, MessageText, Nothing)
    End Sub
    
    Public Overloads Sub SimpleTextSMSAsync(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String, ByVal userState As Object)
        ' Builds the completion delegate once and reuses it afterwards.
        If (Me.SimpleTextSMSOperationCompleted Is Nothing) Then
            Me.SimpleTextSMSOperationCompleted = AddressOf Me.OnSimpleTextSMSOperationCompleted
        End If
        ' Same five positional arguments as the blocking call.
        Me.InvokeAsync("SimpleTextSMS", New Object() {Userkey, Password, Recipient, Originator, MessageText}, Me.SimpleTextSMSOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SimpleTextSMSCompleted with the Boolean reply wrapped in typed args, but only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnSimpleTextSMSOperationCompleted(ByVal arg As Object)
        If (Not (Me.SimpleTextSMSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SimpleTextSMSCompleted(Me, New SimpleTextSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels a pending asynchronous call identified by the userState object that was given to its
    ''' ...Async overload.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Treats an address as local only when its host equals localhost, ignoring case, and its port
    ''' is 1024 or higher. Examples: localhost on port 8080 gives True; localhost on port 80 gives
    ''' False; any other host name, including a numeric loopback address, gives False.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' A Nothing or empty address returns False before any parsing is attempted.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A string that is not an absolute URI makes the Uri constructor throw, and the exception
        ' reaches the caller, whether that is the constructor or the Url setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class cASPSMSX
    
    ''' <summary>
    ''' Each private field backs one public property. XmlSerializer reads and writes the properties,
    ''' so each one becomes an element named after its property in the service namespace.
    ''' </summary>
    Private userKeyField As String
    
    Private passwordField As String
    
    Private originatorField As String
    
    Private originatorUnlockCodeField As String
    
    Private deferredDeliveryTimeField As String
    
    Private messageDataField As String
    
    ''' <summary>
    ''' Boolean and Integer fields default to False and 0 and, as value types, are still written
    ''' into the request when the caller never sets them.
    ''' </summary>
    Private flashingSMSField As Boolean
    
    Private blinkingSMSField As Boolean
    
    ''' <summary>
    ''' A plain Integer, so no range is checked before sending.
    ''' </summary>
    Private replaceMessageField As Integer
    
    Private uRLBufferedMessageNotificationField As String
    
    Private uRLDeliveryNotificationField As String
    
    Private uRLNonDeliveryNotificationField As String
    
    Private timeOutField As Integer
    
    Private timeZoneField As Integer
    
    Private recipientsField As String
    
    ''' <summary>
    ''' The nested settings objects stay Nothing until the caller assigns them.
    ''' </summary>
    Private notificationInquirySettingsField As cNotificationInquirySettings
    
    Private messageWaitingIndicationSettingsField As cMessageWaitingIndicationSettings
    
    Private vCardField As cVCard
    
    Private mMCField As Integer
    
    Private mNCField As Integer
    
    Private xSerField As String
    
    Private tRNsForNotificationInquiryField As String
    
    ''' <summary>
    ''' Holds an ASPSMSX_Operation value. If it is never assigned, it keeps the default 0, which is
    ''' OP_TextSMS.
    ''' </summary>
    Private operationField As ASPSMSX_Operation
    
    Private lifeTimeField As Integer
    
    Private wAPPushSettingsField As cWAPPushSettings
    
    Public Property UserKey() As String
        Get
            Return Me.userKeyField
        End Get
        Set
            Me.userKeyField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property Originator() As String
        Get
            Return Me.originatorField
        End Get
        Set
            Me.originatorField = value
        End Set
    End Property
    
    Public Property OriginatorUnlockCode() As String
        Get
            Return Me.originatorUnlockCodeField
        End Get
        Set
            Me.originatorUnlockCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as text, so the client applies no date parsing or time-zone conversion.
    ''' </summary>
    Public Property DeferredDeliveryTime() As String
        Get
            Return Me.deferredDeliveryTimeField
        End Get
        Set
            Me.deferredDeliveryTimeField = value
        End Set
    End Property
    
    Public Property MessageData() As String
        Get
            Return Me.messageDataField
        End Get
        Set
            Me.messageDataField = value
        End Set
    End Property
    
    Public Property FlashingSMS() As Boolean
        Get
            Return Me.flashingSMSField
        End Get
        Set
            Me.flashingSMSField = value
        End Set
    End Property
    
    Public Property BlinkingSMS() As Boolean
        Get
            Return Me.blinkingSMSField
        End Get
        Set
            Me.blinkingSMSField = value
        End Set
    End Property
    
    Public Property ReplaceMessage() As Integer
        Get
            Return Me.replaceMessageField
        End Get
        Set
            Me.replaceMessageField = value
        End Set
    End Property
    
    Public Property URLBufferedMessageNotification() As String
        Get
            Return Me.uRLBufferedMessageNotificationField
        End Get
        Set
            Me.uRLBufferedMessageNotificationField = value
        End Set
    End Property
    
    Public Property URLDeliveryNotification() As String
        Get
            Return Me.uRLDeliveryNotificationField
        End Get
        Set
            Me.uRLDeliveryNotificationField = value
        End Set
    End Property
    
    Public Property URLNonDeliveryNotification() As String
        Get
            Return Me.uRLNonDeliveryNotificationField
        End Get
        Set
            Me.uRLNonDeliveryNotificationField = value
        End Set
    End Property
    
    Public Property TimeOut() As Integer
        Get
            Return Me.timeOutField
        End Get
        Set
            Me.timeOutField = value
        End Set
    End Property
    
    Public Property TimeZone() As Integer
        Get
            Return Me.timeZoneField
        End Get
        Set
            Me.timeZoneField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A single string with no splitting or validation here; its content is passed to the service
    ''' as is.
    ''' </summary>
    Public Property Recipients() As String
        Get
            Return Me.recipientsField
        End Get
        Set
            Me.recipientsField = value
        End Set
    End Property
    
    Public Property NotificationInquirySettings() As cNotificationInquirySettings
        Get
            Return Me.notificationInquirySettingsField
        End Get
        Set
            Me.notificationInquirySettingsField = value
        End Set
    End Property
    
    Public Property MessageWaitingIndicationSettings() As cMessageWaitingIndicationSettings
        Get
            Return Me.messageWaitingIndicationSettingsField
        End Get
        Set
            Me.messageWaitingIndicationSettingsField = value
        End Set
    End Property
    
    Public Property VCard() As cVCard
        Get
            Return Me.vCardField
        End Get
        Set
            Me.vCardField = value
        End Set
    End Property
    
    Public Property MMC() As Integer
        Get
            Return Me.mMCField
        End Get
        Set
            Me.mMCField = value
        End Set
    End Property
    
    Public Property MNC() As Integer
        Get
            Return Me.mNCField
        End Get
        Set
            Me.mNCField = value
        End Set
    End Property
    
    Public Property XSer() As String
        Get
            Return Me.xSerField
        End Get
        Set
            Me.xSerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain text passed through to the service without client-side checks.
    ''' </summary>
    Public Property TRNsForNotificationInquiry() As String
        Get
            Return Me.tRNsForNotificationInquiryField
        End Get
        Set
            Me.tRNsForNotificationInquiryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Selects which kind of action the request asks for; see ASPSMSX_Operation.
    ''' </summary>
    Public Property Operation() As ASPSMSX_Operation
        Get
            Return Me.operationField
        End Get
        Set
            Me.operationField = value
        End Set
    End Property
    
    Public Property LifeTime() As Integer
        Get
            Return Me.lifeTimeField
        End Get
        Set
            Me.lifeTimeField = value
        End Set
    End Property
    
    Public Property WAPPushSettings() As cWAPPushSettings
        Get
            Return Me.wAPPushSettingsField
        End Get
        Set
            Me.wAPPushSettingsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class cNotificationInquirySettings
    
    ''' <summary>
    ''' Nested under cASPSMSX.NotificationInquirySettings. Format is an unchecked Integer and
    ''' Separator is free text.
    ''' </summary>
    Private formatField As Integer
    
    Private separatorField As String
    
    Public Property Format() As Integer
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    Public Property Separator() As String
        Get
            Return Me.separatorField
        End Get
        Set
            Me.separatorField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class cResult
    
    ''' <summary>
    ''' Filled from the PutASPSMSXObj reply; nothing in this client interprets ErrorCode, so its
    ''' meaning comes from the service.
    ''' </summary>
    Private errorCodeField As Integer
    
    Private errorDescriptionField As String
    
    Private additionalDataField As String
    
    Public Property ErrorCode() As Integer
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    Public Property ErrorDescription() As String
        Get
            Return Me.errorDescriptionField
        End Get
        Set
            Me.errorDescriptionField = value
        End Set
    End Property
    
    Public Property AdditionalData() As String
        Get
            Return Me.additionalDataField
        End Get
        Set
            Me.additionalDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class cWAPPushSettings
    
    ''' <summary>
    ''' Nested under cASPSMSX.WAPPushSettings; both values are free text sent without validation.
    ''' </summary>
    Private descriptionField As String
    
    Private uRLField As String
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Partial Public Class cVCard
    
    ''' <summary>
    ''' Nested under cASPSMSX.VCard; both values are free text sent without validation.
    ''' </summary>
    Private nameField As String
    
    Private phoneNumberField As String
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Nested under cASPSMSX.MessageWaitingIndicationSettings. Each kind pairs a Boolean indication
''' flag with an Integer count, plus a single StoreMessage flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Public Class cMessageWaitingIndicationSettings
    
    ''' <summary>
    ''' Each flag and its count are independent fields; nothing here keeps a count at zero when its
    ''' flag is False.
    ''' </summary>
    Private voiceIndicationField As Boolean
    
    Private countVoiceMessagesField As Integer
    
    Private faxIndicationField As Boolean
    
    Private countFaxMessagesField As Integer
    
    Private eMailIndicationField As Boolean
    
    Private countEmailMessagesField As Integer
    
    Private otherIndicationField As Boolean
    
    Private countOtherMessagesField As Integer
    
    Private storeMessageField As Boolean
    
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
''' Built only inside this assembly, since the constructor is Friend, by the GetASPSMSXObj
''' completion callback; it holds the raw reply array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetASPSMSXObjCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply parts exactly as the base completion data delivered them; only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As cASPSMSX
        Get
            ' Throws InvalidOperationException if the call was cancelled, or
            ' TargetInvocationException wrapping Error if it failed, so results(0) is read only
            ' after a successful call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),cASPSMSX)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion args for PutASPSMSXObj; Result follows the same rethrow-then-cast pattern.
''' </summary>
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
    
    Public ReadOnly Property Result() As cResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result after a successful call yields the cResult from the reply.
            Return CType(Me.results(0),cResult)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion args for CheckCredits; Result rethrows on failure or cancellation, then returns
''' the reply string.
''' </summary>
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
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Typed completion args for SimpleTextSMS; Result rethrows on failure or cancellation, then
''' returns the Boolean reply.
''' </summary>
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
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Unboxes the Boolean reply part.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' XmlSerializer writes enum members by their identifiers rather than their numbers, so renaming a
''' member changes what the server receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
Public Enum ASPSMSX_Operation
    
    ''' <summary>
    ''' The default value, which an unassigned cASPSMSX.Operation takes.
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
''' Handler signature for GetASPSMSXObjCompleted; sender is the client instance that raised the
''' event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub GetASPSMSXObjCompletedEventHandler(ByVal sender As Object, ByVal e As GetASPSMSXObjCompletedEventArgs)

''' <summary>
''' Handler signature for PutASPSMSXObjCompleted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub PutASPSMSXObjCompletedEventHandler(ByVal sender As Object, ByVal e As PutASPSMSXObjCompletedEventArgs)

''' <summary>
''' Handler signature for CheckCreditsCompleted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub CheckCreditsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCreditsCompletedEventArgs)

''' <summary>
''' Handler signature for SimpleTextSMSCompleted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
Public Delegate Sub SimpleTextSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SimpleTextSMSCompletedEventArgs)
