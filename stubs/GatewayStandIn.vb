' A stand-in for the SMS gateway's SOAP web service, not that service. It answers the four calls
' of the SOAP client in WindowsApplication1comaspsmswebs (document/literal, SOAP 1.1) on a
' localhost address, for one account held in memory, and prints each request and each message
' that it would have sent.
Public Class GatewayStandIn

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Ns As XNamespace = "http://webservice.aspsms.com/"

    Private ReadOnly listener As New HttpListener
    Private ReadOnly userKey As String
    Private ReadOnly password As String
    Private ReadOnly delivered As New HashSet(Of String)
    Private ReadOnly unlockCodes As New Dictionary(Of String, String)
    Private ReadOnly unlocked As New HashSet(Of String)
    Private ReadOnly random As New Random

    Public Credits As Integer
    ' Every line printed: one for each request and one for each message.
    Public ReadOnly Log As New List(Of String)

    Public Sub New(ByVal prefix As String, ByVal userKey As String, ByVal password As String, ByVal credits As Integer)
        listener.Prefixes.Add(prefix)
        Me.userKey = userKey
        Me.password = password
        Me.Credits = credits
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As XElement
            Try
                Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                Print("request: " & request.Name.LocalName)
                answer = New XElement(Ns + (request.Name.LocalName & "Response"), New XElement(Ns + (request.Name.LocalName & "Result"), Handle(request)))
            Catch ex As Exception
                context.Response.StatusCode = 500
                answer = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
            End Try
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", answer)).ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function Handle(ByVal request As XElement) As Object
        Select Case request.Name.LocalName
            Case "CheckCredits"
                Return If(Authorized(request, "Userkey"), Credits, 0)
            Case "SimpleTextSMS"
                If Not Authorized(request, "Userkey") OrElse Credits < 1 Then Return False
                Send("SimpleTextSMS", Value(request, "Recipient"), "", Value(request, "Originator"), Value(request, "MessageText"))
                Return True
            Case "PutASPSMSXObj"
                Return Put(request.Element(Ns + "BoosterObj"))
            Case "GetASPSMSXObj"
                Return Nothing
        End Select
        Throw New NotSupportedException("Unknown operation " & request.Name.LocalName)
    End Function

    ' The result of PutASPSMSXObj, by the cASPSMSX's Operation.
    Private Function Put(ByVal obj As XElement) As XElement()
        If Not Authorized(obj, "UserKey") Then Return Result(2, "Authorization failed")
        Dim operation As String = Value(obj, "Operation")
        Dim originator As String = Value(obj, "Originator")
        Print("operation: " & operation)
        Select Case operation
            Case "OP_InquireDeliveryNotifications"
                Dim statuses = From trn In Split(Value(obj, "TRNsForNotificationInquiry"), ",") Where trn <> ""
                               Select trn & ":" & If(delivered.Contains(trn), "delivered", "unknown")
                Return Result(1, "Ok", String.Join(";", statuses))
            Case "OP_SendOriginatorUnlockCode"
                ' The code goes only to the console and Log, and nothing is sent to the
                ' originator's phone, so a test that unlocks an originator has to read the code
                ' from Log.
                unlockCodes(originator) = random.Next(100000, 1000000).ToString()
                Print("unlock code " & unlockCodes(originator) & " sent to " & originator)
                Return Result(1, "Ok")
            Case "OP_UnlockOriginator"
                If Not unlockCodes.ContainsKey(originator) OrElse unlockCodes(originator) <> Value(obj, "OriginatorUnlockCode") Then Return Result(5, "Invalid unlock code")
                unlocked.Add(originator)
                Return Result(1, "Ok")
            Case "OP_CheckOriginatorAuthorization"
                Return Result(1, "Ok", If(unlocked.Contains(originator), "authorized", "not authorized"))
        End Select
        ' The sending operations: "rcpt[,trn];" for each recipient, one message and one credit each.
        Dim recipients = (From r In Split(Value(obj, "Recipients"), ";") Where r <> "" Select r.Split(New Char() {","c}, 2)).ToList()
        If recipients.Count = 0 Then Return Result(3, "No recipients")
        If recipients.Count > Credits Then Return Result(4, "Not enough credits")
        For Each recipient As String() In recipients
            Send(operation, recipient(0), If(recipient.Length > 1, recipient(1), ""), originator, Value(obj, "MessageData"))
        Next
        Return Result(1, "Ok")
    End Function

    Private Sub Send(ByVal kind As String, ByVal recipient As String, ByVal trn As String, ByVal originator As String, ByVal text As String)
        Credits -= 1
        ' A TRN counts as delivered as soon as it is recorded here, because no message leaves this
        ' process; a real gateway can report delivery only after the network confirms it, so an
        ' inquiry right after sending would not normally show every TRN delivered.
        If trn <> "" Then delivered.Add(trn)
        Print(String.Format("sent {0} to {1} (TRN {2}) from {3}: {4}", kind, recipient, trn, originator, text))
    End Sub

    Private Function Authorized(ByVal obj As XElement, ByVal keyName As String) As Boolean
        Return Value(obj, keyName) = userKey AndAlso Value(obj, "Password") = password
    End Function

    Private Shared Function Value(ByVal obj As XElement, ByVal name As String) As String
        Return If(obj.Element(Ns + name)?.Value, "")
    End Function

    Private Shared Function Result(ByVal code As Integer, ByVal description As String, Optional ByVal data As String = "") As XElement()
        Return {New XElement(Ns + "ErrorCode", code), New XElement(Ns + "ErrorDescription", description), New XElement(Ns + "AdditionalData", data)}
    End Function

    Private Sub Print(ByVal line As String)
        Console.WriteLine(line)
        Log.Add(line)
    End Sub
End Class

Module Program
    ' Arguments: URL prefix (such as http://localhost:8089/), user key, password, starting credits.
    Sub Main(ByVal args As String())
        Dim standIn As New GatewayStandIn(args(0), args(1), args(2), CInt(args(3)))
        standIn.Start()
        Console.WriteLine("Gateway stand-in listening on " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
