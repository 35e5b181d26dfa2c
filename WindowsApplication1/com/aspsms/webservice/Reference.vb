Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.aspsms.webservice
    
    ''' <summary>
    ''' This is the SOAP client for the gateway. Each operation has a blocking method and an
    ''' event-based asynchronous pair, and all of them share this instance's Url and credential
    ''' settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ASPSMS SOAP Web ServiceSoap", [Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class ASPSMSSOAPWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one completion delegate per operation, left as Nothing until that operation is
        ''' first called asynchronously.
        ''' </summary>
        Private GetASPSMSXObjOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PutASPSMSXObjOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckCreditsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SimpleTextSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This records whether a caller assigned UseDefaultCredentials, as opposed to the
        ''' constructor switching it on for a local address.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The address is read from the application settings when the client is created. If it
        ''' names localhost on port 1024 or above, default credentials are switched on but recorded
        ''' as not set by a caller. A later move to a non-local address then switches them off
        ''' again.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' A setting value that is not an absolute URI makes construction fail through
            ' IsLocalFileSystemWebService.
            Me.Url = Global.WindowsApplication1.My.MySettings.Default.ASPSMSXdemo_com_aspsms_webservice_ASPSMS_x0020_SOAP_x0020_Web_x0020_Service
            ' Me.Url above went through the shadowed Url setter. The base Url was still Nothing at
            ' that point, so IsLocalFileSystemWebService returned False for the old value and the
            ' setter changed no credentials. The test here then decides by the configured address
            ' alone. For example, an address on host localhost at port 8080 gives True, and
            ' localhost with no port (port 80 for http) gives False.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, so the base value
                ' is switched on and useDefaultCredentialsSetExplicitly is set to true as a side
                ' effect.
                Me.UseDefaultCredentials = true
                ' This line has to follow the assignment above. That setter marks the flag true,
                ' and this line resets it so the automatic choice can still be undone by the Url
                ' setter.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the flag is marked true, so the Url setter's switch-off
                ' branch can never fire for this instance. No code here switches default
                ' credentials on for a later move to a local address; only the constructor does
                ' that.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows does not override. Code that reaches this object through a
        ''' SoapHttpClientProtocol reference sets the base Url and skips the credential check in
        ''' this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the address being replaced is local, the credential
                ' choice was automatic, and the new address is not local. With AndAlso, the new
                ' value is parsed only when the first two tests pass, so only then can a
                ' non-absolute value throw a UriFormatException here, before any assignment is
                ' made.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the explicit-set flag stays
                    ' false.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is written after the test, because the test reads MyBase.Url as the
                ' address being replaced. Writing it first would make the old and new values the
                ' same and the switch-off branch could not run.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, including False, counts as explicit, and later Url changes no longer
        ''' alter it. Like Url, this is skipped when reached through a base-class reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each of these four events is raised only from its On...OperationCompleted method, so
        ''' only calls started through the matching Async method report here. The blocking methods
        ''' return their result directly and raise no event.
        ''' </summary>
        Public Event GetASPSMSXObjCompleted As GetASPSMSXObjCompletedEventHandler
        
        Public Event PutASPSMSXObjCompleted As PutASPSMSXObjCompletedEventHandler
        
        Public Event CheckCreditsCompleted As CheckCreditsCompletedEventHandler
        
        Public Event SimpleTextSMSCompleted As SimpleTextSMSCompletedEventHandler
        
        ''' <summary>
        ''' Invoke finds this method's SOAP metadata by the name string passed to it, so that string
        ''' must match the method name exactly. The attribute supplies the SOAPAction value and the
        ''' request and response namespaces. With Wrapped style, the arguments travel inside one
        ''' element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/GetASPSMSXObj", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetASPSMSXObj() As cASPSMSX
            ' The empty array means the operation takes no arguments. results(0) holds the return
            ' value.
            Dim results() As Object = Me.Invoke("GetASPSMSXObj", New Object(-1) {})
            ' Under Option Strict Off this cast is checked at run time. A missing return element
            ' gives Nothing instead of an exception.
            Return CType(results(0),cASPSMSX)
        End Function
        
        Public Overloads Sub GetASPSMSXObjAsync()
            ' With a Nothing userState the completion event reports Nothing in UserState. Such a
            ' call cannot be told apart from other calls started without a state.
            Me.GetASPSMSXObjAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetASPSMSXObjAsync(ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused by
            ' every later one.
            If (Me.GetASPSMSXObjOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance. Storing it means later calls pass
                ' the same delegate instead of creating a new one each time.
                Me.GetASPSMSXObjOperationCompleted = AddressOf Me.OnGetASPSMSXObjOperationCompleted
            End If
            ' InvokeAsync returns immediately. userState is passed back in the completion event
            ' and is what CancelAsync uses to find the call, so calls running at the same time
            ' need distinct values to be told apart.
            Me.InvokeAsync("GetASPSMSXObj", New Object(-1) {}, Me.GetASPSMSXObjOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the call ends, whether it succeeded, failed or was cancelled. No event is
        ''' raised when no handler is attached.
        ''' </summary>
        Private Sub OnGetASPSMSXObjOperationCompleted(ByVal arg As Object)
            ' GetASPSMSXObjCompletedEvent is the backing field Visual Basic declares for the
            ' event. It is Nothing while no handler is attached.
            If (Not (Me.GetASPSMSXObjCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here. Its Results array is
                ' handed over unread, so the cast of the return value happens only when a handler
                ' reads Result, and a failed call does not throw in this method.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run through the synchronization context captured when the call started,
                ' so a call started on the UI thread reports back on the UI thread.
                RaiseEvent GetASPSMSXObjCompleted(Me, New GetASPSMSXObjCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same mapping as GetASPSMSXObj, with one argument, BoosterObj, which
        ''' XmlSerializer writes as a cASPSMSX element inside the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/PutASPSMSXObj", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PutASPSMSXObj(ByVal BoosterObj As cASPSMSX) As cResult
            ' Values in this array must follow the method's parameters in the same order, because
            ' Invoke matches them by position.
            Dim results() As Object = Me.Invoke("PutASPSMSXObj", New Object() {BoosterObj})
            ' Transport errors and SOAP faults leave Invoke as exceptions before this line is
            ' reached. A cResult that is returned carries the service's own status in ErrorCode
            ' and ErrorDescription.
            Return CType(results(0),cResult)
        End Function
        
        Public Overloads Sub PutASPSMSXObjAsync(ByVal BoosterObj As cASPSMSX)
            ' This forwards with a Nothing userState, which has the same consequences as in
            ' GetASPSMSXObjAsync.
            Me.PutASPSMSXObjAsync(BoosterObj, Nothing)
        End Sub
        
        Public Overloads Sub PutASPSMSXObjAsync(ByVal BoosterObj As cASPSMSX, ByVal userState As Object)
            ' The delegate is created lazily, as for GetASPSMSXObj, and each operation keeps its
            ' own field, so the completion of one operation never raises another operation's
            ' event.
            If (Me.PutASPSMSXObjOperationCompleted Is Nothing) Then
                Me.PutASPSMSXObjOperationCompleted = AddressOf Me.OnPutASPSMSXObjOperationCompleted
            End If
            ' The single-element array must match PutASPSMSXObj's parameter list, as in the
            ' blocking call.
            Me.InvokeAsync("PutASPSMSXObj", New Object() {BoosterObj}, Me.PutASPSMSXObjOperationCompleted, userState)
        End Sub
        
        Private Sub OnPutASPSMSXObjOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached, and then the
            ' completion is dropped silently.
            If (Not (Me.PutASPSMSXObjCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across unchanged, so a handler sees
                ' the same outcome that the base class recorded for this call.
                RaiseEvent PutASPSMSXObjCompleted(Me, New PutASPSMSXObjCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This mapping is the same as for the other operations. Userkey and Password are written
        ''' as two elements with those names, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/CheckCredits", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCredits(ByVal Userkey As String, ByVal Password As String) As String
            ' The balance comes back as text, and callers parse it themselves.
            Dim results() As Object = Me.Invoke("CheckCredits", New Object() {Userkey, Password})
            ' A missing return element gives Nothing. Callers that parse the text need to handle
            ' Nothing as well as text that is not a number.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckCreditsAsync(ByVal Userkey As String, ByVal Password As String)
            ' With no userState the call is anonymous, as in the other single-state overloads.
            Me.CheckCreditsAsync(Userkey, Password, Nothing)
        End Sub
        
        Public Overloads Sub CheckCreditsAsync(ByVal Userkey As String, ByVal Password As String, ByVal userState As Object)
            ' This uses the same lazy creation as the other operations, kept in its own field.
            If (Me.CheckCreditsOperationCompleted Is Nothing) Then
                Me.CheckCreditsOperationCompleted = AddressOf Me.OnCheckCreditsOperationCompleted
            End If
            ' The arguments must stay in the order Userkey, Password, because Invoke matches them
            ' to the parameters of CheckCredits by position.
            Me.InvokeAsync("CheckCredits", New Object() {Userkey, Password}, Me.CheckCreditsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCreditsOperationCompleted(ByVal arg As Object)
            ' With no CheckCreditsCompleted handler attached, the balance text is received and
            ' then discarded.
            If (Not (Me.CheckCreditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on these arguments returns the balance text, subject to the Error and
                ' Cancelled checks in RaiseExceptionIfNecessary.
                RaiseEvent CheckCreditsCompleted(Me, New CheckCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This one operation carries all five parameters as separate elements instead of a request
        ''' object, so none of the cASPSMSX options such as notification URLs or deferred delivery
        ''' can be sent through it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.aspsms.com/SimpleTextSMS", RequestNamespace:="http://webservice.aspsms.com/", ResponseNamespace:="http://webservice.aspsms.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SimpleTextSMS(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String) As Boolean
            ' This returns only a success flag. Unlike PutASPSMSXObj, there is no error code or
            ' description to show.
            Dim results() As Object = Me.Invoke("SimpleTextSMS", New Object() {Userkey, Password, Recipient, Originator, MessageText})
            ' Under Option Strict Off, CType of Nothing to Boolean yields False instead of
            ' throwing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SimpleTextSMSAsync(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String)
            ' This forwards with a Nothing userState. Callers who send several messages at once
            ' and need to match completions to messages should use the overload that takes a
            ' state.
            Me.SimpleTextSMSAsync(Userkey, Password, Recipient, Originator, MessageText, Nothing)
        End Sub
        
        Public Overloads Sub SimpleTextSMSAsync(ByVal Userkey As String, ByVal Password As String, ByVal Recipient As String, ByVal Originator As String, ByVal MessageText As String, ByVal userState As Object)
            ' This uses the same lazy creation as the other operations, kept in its own field.
            If (Me.SimpleTextSMSOperationCompleted Is Nothing) Then
                Me.SimpleTextSMSOperationCompleted = AddressOf Me.OnSimpleTextSMSOperationCompleted
            End If
            ' The array order Userkey, Password, Recipient, Originator, MessageText must match
            ' SimpleTextSMS's parameter list, because the values are matched by position.
            Me.InvokeAsync("SimpleTextSMS", New Object() {Userkey, Password, Recipient, Originator, MessageText}, Me.SimpleTextSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSimpleTextSMSOperationCompleted(ByVal arg As Object)
            ' If several handlers are attached, RaiseEvent calls each one in turn with the same
            ' event-args instance.
            If (Not (Me.SimpleTextSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments are built as in the other handlers. A handler should check Error
                ' and Cancelled before it reads the Boolean Result.
                RaiseEvent SimpleTextSMSCompleted(Me, New SimpleTextSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This forwards to the base class and cancels the pending call that was started with the
        ''' same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Because this only forwards to the base method, calling it through a base-class
            ' reference has the same effect, unlike the shadowed Url and UseDefaultCredentials.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing value counts as not local. This is what lets the constructor's first Url
            ' assignment test the still-unset base Url without parsing it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string throws a UriFormatException from this constructor.
            ' Nothing here catches it, so it reaches the constructor or the Url setter that called
            ' this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port gives the scheme's default when no port is written, so an address without a
            ' port fails this test for http (80) and https (443).
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' This is the request object for PutASPSMSXObj and the value that GetASPSMSXObj returns.
    ''' XmlSerializer maps each public read-write property to an element of the same name in the
    ''' service namespace. The class does no checking of its own, so every value reaches the service
    ''' exactly as it was set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cASPSMSX
        
        ''' <summary>
        ''' String fields left as Nothing are left out of the request, while an empty string is sent
        ''' as an empty element, so the two are not interchangeable.
        ''' </summary>
        Private userKeyField As String
        
        Private passwordField As String
        
        Private originatorField As String
        
        Private originatorUnlockCodeField As String
        
        ''' <summary>
        ''' This is held as plain text and sent without any format check or conversion here. The
        ''' service alone decides whether the value is acceptable.
        ''' </summary>
        Private deferredDeliveryTimeField As String
        
        Private messageDataField As String
        
        ''' <summary>
        ''' Boolean and Integer fields have no Specified companion, so they are always sent. Unset
        ''' ones go out as false or 0, and the service cannot tell "unset" from a real zero.
        ''' </summary>
        Private flashingSMSField As Boolean
        
        Private blinkingSMSField As Boolean
        
        ''' <summary>
        ''' ReplaceMessage is an Integer with no range check here, and any value is passed through
        ''' as set.
        ''' </summary>
        Private replaceMessageField As Integer
        
        Private uRLBufferedMessageNotificationField As String
        
        Private uRLDeliveryNotificationField As String
        
        Private uRLNonDeliveryNotificationField As String
        
        ''' <summary>
        ''' TimeOut and TimeZone are sent as whole numbers with no unit conversion in this class.
        ''' </summary>
        Private timeOutField As Integer
        
        Private timeZoneField As Integer
        
        ''' <summary>
        ''' All recipients travel in one String. No splitting, trimming or validation happens on
        ''' this side.
        ''' </summary>
        Private recipientsField As String
        
        ''' <summary>
        ''' Leaving this as Nothing omits the element from the request. The same applies to
        ''' MessageWaitingIndicationSettings, VCard and WAPPushSettings.
        ''' </summary>
        Private notificationInquirySettingsField As cNotificationInquirySettings
        
        Private messageWaitingIndicationSettingsField As cMessageWaitingIndicationSettings
        
        Private vCardField As cVCard
        
        Private mMCField As Integer
        
        Private mNCField As Integer
        
        ''' <summary>
        ''' XSer is sent as text unchanged, like the other string fields.
        ''' </summary>
        Private xSerField As String
        
        Private tRNsForNotificationInquiryField As String
        
        ''' <summary>
        ''' The enum default of 0 means a fresh object asks for a text message unless Operation is
        ''' set.
        ''' </summary>
        Private operationField As ASPSMSX_Operation
        
        ''' <summary>
        ''' LifeTime is another Integer that is always sent, as 0 when it is not set.
        ''' </summary>
        Private lifeTimeField As Integer
        
        Private wAPPushSettingsField As cWAPPushSettings
        
        ''' <summary>
        ''' The credentials travel inside every request object as well as in the CheckCredits and
        ''' SimpleTextSMS arguments.
        ''' </summary>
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
        
        Public Property Recipients() As String
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored instance itself, so changing its properties after
        ''' assignment changes what the next request sends.
        ''' </summary>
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
        
        Public Property TRNsForNotificationInquiry() As String
            Get
                Return Me.tRNsForNotificationInquiryField
            End Get
            Set
                Me.tRNsForNotificationInquiryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The operation is written as the member name. An object whose Operation was never
        ''' assigned carries OP_TextSMS, the first member.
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
        
        ''' <summary>
        ''' When this is Nothing, the request has no WAPPushSettings element at all, as with the
        ''' other class-typed settings.
        ''' </summary>
        Public Property WAPPushSettings() As cWAPPushSettings
            Get
                Return Me.wAPPushSettingsField
            End Get
            Set
                Me.wAPPushSettingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' These are nested settings for cASPSMSX.NotificationInquirySettings. Format is always sent
    ''' because it is an Integer, and Separator is omitted when it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cNotificationInquirySettings
        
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
    
    ''' <summary>
    ''' XmlSerializer fills this from the PutASPSMSXObj response. An element missing from the
    ''' response leaves ErrorCode at 0 and the strings at Nothing, so a caller cannot tell a missing
    ''' code from a code of 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cResult
        
        ''' <summary>
        ''' The meaning of each ErrorCode value comes from the service, and nothing in this file
        ''' maps codes to messages.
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
    
    ''' <summary>
    ''' These settings are attached through cASPSMSX.WAPPushSettings, and both strings are omitted
    ''' when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cWAPPushSettings
        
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
    
    ''' <summary>
    ''' These are attached through cASPSMSX.VCard. Name and PhoneNumber are sent as given, with no
    ''' formatting here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cVCard
        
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
    ''' Each Count value is sent even when its matching Indication flag is False. Nothing in this
    ''' class ties a count to its flag or limits its range.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Class cMessageWaitingIndicationSettings
        
        Private voiceIndicationField As Boolean
        
        Private countVoiceMessagesField As Integer
        
        Private faxIndicationField As Boolean
        
        Private countFaxMessagesField As Integer
        
        Private eMailIndicationField As Boolean
        
        Private countEmailMessagesField As Integer
        
        Private otherIndicationField As Boolean
        
        Private countOtherMessagesField As Integer
        
        ''' <summary>
        ''' StoreMessage, like the other Booleans, is always written, as false unless it is set.
        ''' </summary>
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
    ''' OnGetASPSMSXObjOperationCompleted creates these arguments, and the Friend constructor stops
    ''' code in other assemblies from creating them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetASPSMSXObjCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' These values come from InvokeCompletedEventArgs.Results, with the return value at index
        ''' 0. After a failed call the array may hold no usable value, which is why Result checks
        ''' for an error first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores the exception, the cancelled flag and userState, which
        ''' RaiseExceptionIfNecessary later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result after a failed call throws a TargetInvocationException that wraps Error.
        ''' After a cancelled call it throws an InvalidOperationException. Check Error and Cancelled
        ''' before reading it.
        ''' </summary>
        Public ReadOnly Property Result() As cASPSMSX
            Get
                ' This check runs before the array is touched, so on a failed or cancelled call
                ' the cast below is never reached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cASPSMSX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' These are the event arguments for PutASPSMSXObjCompleted, built the same way as those for
    ''' GetASPSMSXObj.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PutASPSMSXObjCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the response values for PutASPSMSXObj, with the cResult at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A cResult comes back even when the service reports a problem, so callers have to inspect
        ''' ErrorCode as well as Error.
        ''' </summary>
        Public ReadOnly Property Result() As cResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),cResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' These are the event arguments for CheckCreditsCompleted, built the same way as those for the
    ''' other operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
                ' After a successful call this can still be Nothing if the response had no return
                ' element, so callers should not assume the text is present.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' These are the event arguments for SimpleTextSMSCompleted, built the same way as those for
    ''' the other operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SimpleTextSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is False both when the service says so and when it returns no value.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed or cancelled call throws here instead of returning False, so False
                ' always comes from a call that completed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes a member's name, so renaming a member changes what is sent. The numeric
    ''' values count up from 0 in the order shown, and reordering would change which member an unset
    ''' Operation field holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservice.aspsms.com/")>  _
    Public Enum ASPSMSX_Operation
        
        ''' <summary>
        ''' This member has the value 0, so an unset cASPSMSX.Operation holds it.
        ''' </summary>
        OP_TextSMS
        
        OP_PictureMessage
        
        OP_Logo
        
        OP_GroupLogo
        
        OP_Ringtone
        
        OP_VCard
        
        OP_BinaryData
        
        OP_MessageWaitingIndication
        
        OP_RandomLogo
        
        OP_InquireDeliveryNotifications
        
        OP_CheckOriginatorAuthorization
        
        OP_SendOriginatorUnlockCode
        
        ''' <summary>
        ''' As the thirteenth member, this has the value 12.
        ''' </summary>
        OP_UnlockOriginator
    End Enum
End Namespace
