''' <summary>
''' Windows Forms front end that calls an SMS web service through the com.aspsms.webservice SOAP
''' proxy, using the ASPSMSUserKey and ASPSMSPassword boxes as credentials for every network call.
''' Three handlers reach the service: a credit check, a plain text send, and an extended request
''' built as a cASPSMSX object. The extended request reads two lists the user fills first:
''' lsvRecipients, which holds a number with an optional TRN column, and lsbTRNs, which can be typed
''' in or copied from the recipients. Helper functions flatten those lists into strings and turn the
''' combo box text into an operation value just before PutASPSMSXObj is called. Each handler creates
''' its own proxy inside Using, so it is disposed after one call.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Any result of zero or less is reported as one combined failure, because a missing account, a
    ''' bad password and an empty balance all reach this branch. CSng throws if the returned value
    ''' cannot be converted.
    ''' </summary>
    Private Sub CheckAcctCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAcctCredits.Click
        Dim nCredits As Single
        Using objASPSMS As com.aspsms.webservice.ASPSMSSOAPWebService = New com.aspsms.webservice.ASPSMSSOAPWebService
            nCredits = CSng(objASPSMS.CheckCredits(ASPSMSUserKey.Text, ASPSMSPassword.Text))
            If nCredits > 0 Then
                MsgBox("You have " & nCredits & " credits left on your ASPSMS.COM account", MsgBoxStyle.Information)
            Else
                MsgBox("The specified account doesn't exist, the password is invalid, or the account doesn't have any credits left.", MsgBoxStyle.Exclamation)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The five text boxes go to SimpleTextSMS unchanged, and its return value alone picks which
    ''' message is shown.
    ''' </summary>
    Private Sub SendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMessage.Click
        Using objASPSMS As com.aspsms.webservice.ASPSMSSOAPWebService = New com.aspsms.webservice.ASPSMSSOAPWebService
            If objASPSMS.SimpleTextSMS(ASPSMSUserKey.Text, ASPSMSPassword.Text, Subscriber.Text, Originator.Text, MessageText.Text) Then
                MsgBox("SMS successfully sent.", MsgBoxStyle.Information)
            Else
                MsgBox("The SMS could not be sent. Make sure the supplied credentials are valid.", MsgBoxStyle.Exclamation)
            End If
        End Using
    End Sub

    Private Sub cmbOperation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbOperation.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Copies every extended field from the form into one cASPSMSX object, sends it in a single
    ''' PutASPSMSXObj call and shows the returned code, description and additional data.
    ''' </summary>
    Private Sub ExecuteOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecuteOP.Click
        Using objASPSMS As com.aspsms.webservice.ASPSMSSOAPWebService = New com.aspsms.webservice.ASPSMSSOAPWebService
            Dim WSResult As com.aspsms.webservice.cResult
            Dim objASPSMSX As com.aspsms.webservice.cASPSMSX = New com.aspsms.webservice.cASPSMSX

            With objASPSMSX
                .UserKey = ASPSMSUserKey.Text
                .Password = ASPSMSPassword.Text
                .Originator = ExtendedOriginator.Text
                .DeferredDeliveryTime = DeferredDeliveryTime.Text
                ' CInt on the raw text throws if the box is blank or not numeric. MMC and MNC
                ' below go through Val first, so "228abc" becomes 228 and an empty box becomes 0.
                .TimeZone = CInt(txtTimeZone.Text)

                .FlashingSMS = FlashingSMS.Checked
                .BlinkingSMS = BlinkingSMS.Checked
                .MessageData = MessageData.Text
                .MMC = CInt(Val(MMC.Text))
                .MNC = CInt(Val(MNC.Text))
                .XSer = XSer.Text
                ' Recipients use the semicolon-terminated "number[,trn];" format, while the TRN
                ' inquiry list is plain comma separated.
                .Recipients = GetSubscriberListString()
                .TRNsForNotificationInquiry = GetTRNListString()
                .OriginatorUnlockCode = txtUnlockCode.Text
                .Operation = GetSelectedOperation()
            End With

            ' The same three result fields are also written to the debug output after the message
            ' box closes.
            WSResult = objASPSMS.PutASPSMSXObj(objASPSMSX)

            MsgBox("Result ErrorCode: " & WSResult.ErrorCode & ", ErrorDescription: " & WSResult.ErrorDescription & ", AdditionalData: " & WSResult.AdditionalData)

            Debug.Print("ErrorCode: " & WSResult.ErrorCode)
            Debug.Print("ErrorDescription: " & WSResult.ErrorDescription)
            Debug.Print("Additional Data:" & WSResult.AdditionalData)
        End Using
    End Sub

    Private Sub AddSubscriber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSubscriber.Click
        Dim vSubscriberData As String
        Dim nPos As Integer
        Dim vRcpt As String, vTrn As String
        Dim oLV As ListViewItem

        ' InputBox returns an empty string on Cancel, so cancelling adds nothing.
        vSubscriberData = InputBox("Enter recipient number (rcptnr[,trn])?", "ASPSMSXDemo")

        If vSubscriberData <> "" Then

            ' Only the first comma splits the input. "4179123,abc,def" gives the number "4179123"
            ' and the TRN "abc,def".
            nPos = InStr(vSubscriberData, ",")
            If nPos > 0 Then

                vRcpt = Microsoft.VisualBasic.Left(vSubscriberData, nPos - 1)
                vTrn = Mid(vSubscriberData, nPos + 1)

                oLV = lsvRecipients.Items.Add(vRcpt)
                oLV.SubItems.Add(vTrn)

            Else

                lsvRecipients.Items.Add(vSubscriberData)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Produces "number[,trn];" for every row and keeps the trailing semicolon. A row "111" with
    ''' TRN "A" followed by a row "222" gives "111,A;222;". An empty list gives "".
    ''' </summary>
    Private Function GetSubscriberListString() As String
        Dim item As ListViewItem
        Dim oItemString As String

        oItemString = ""

        For Each item In lsvRecipients.Items

            oItemString = oItemString + item.Text

            ' A row always counts its own text as the first subitem, so a count of 2 means a TRN
            ' column was added. Rows without a TRN have a count of 1.
            If item.SubItems.Count = 2 Then
                oItemString = oItemString + "," + item.SubItems(1).Text  'TRN
            End If

            oItemString = oItemString + ";"

        Next

        GetSubscriberListString = oItemString

    End Function

    ''' <summary>
    ''' Joins the lsbTRNs entries with commas and then removes the last comma: "T1" and "T2" build
    ''' "T1,T2," and return "T1,T2". Each entry is converted to String by the loop variable.
    ''' </summary>
    Private Function GetTRNListString() As String
        Dim item As String
        Dim oItemString As String

        oItemString = ""

        For Each item In lsbTRNs.Items

            oItemString = oItemString + item + ","

        Next

        ' Without this guard an empty list would call Left with a length of -1, which throws.
        If Len(oItemString) > 0 Then
            oItemString = Microsoft.VisualBasic.Left(oItemString, Len(oItemString) - 1)
        End If

        GetTRNListString = oItemString

    End Function

    ''' <summary>
    ''' Matches the combo box text exactly and case-sensitively. Text that matches none of the
    ''' branches leaves the function returning the enum's default value.
    ''' </summary>
    Private Function GetSelectedOperation() As com.aspsms.webservice.ASPSMSX_Operation
        Dim vSelectedOperation As String

        vSelectedOperation = cmbOperation.Text

        If vSelectedOperation = "OP_TextSMS" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_TextSMS
        ElseIf vSelectedOperation = "OP_PictureMessage" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_PictureMessage
        ElseIf vSelectedOperation = "OP_Logo" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_Logo
        ElseIf vSelectedOperation = "OP_GroupLogo" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_GroupLogo
        ElseIf vSelectedOperation = "OP_Ringtone" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_Ringtone
        ElseIf vSelectedOperation = "OP_VCard" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_VCard
        ElseIf vSelectedOperation = "OP_BinaryData" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_BinaryData
        ElseIf vSelectedOperation = "OP_MessageWaitingIndication" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_MessageWaitingIndication
        ElseIf vSelectedOperation = "OP_RandomLogo" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_RandomLogo
        ElseIf vSelectedOperation = "OP_InquireDeliveryNotifications" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_InquireDeliveryNotifications
        ElseIf vSelectedOperation = "OP_CheckOriginatorAuthorization" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_CheckOriginatorAuthorization
        ElseIf vSelectedOperation = "OP_SendOriginatorUnlockCode" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_SendOriginatorUnlockCode
        ElseIf vSelectedOperation = "OP_UnlockOriginator" Then
            GetSelectedOperation = com.aspsms.webservice.ASPSMSX_Operation.OP_UnlockOriginator
        End If

    End Function

    Private Sub RemoveSubscriber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSubscriber.Click
        Dim item As ListViewItem
        For Each item In lsvRecipients.SelectedItems
            lsvRecipients.Items.Remove(item)
        Next
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        lsbTRNs.Items.Clear()
    End Sub

    ''' <summary>
    ''' Copies every non-empty TRN from the recipients list into lsbTRNs. Duplicates are not
    ''' filtered, so pressing the button twice adds each TRN twice.
    ''' </summary>
    Private Sub btnCopyTRNs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyTRNs.Click
        Dim item As ListViewItem

        For Each item In lsvRecipients.Items
            If item.SubItems.Count > 1 AndAlso item.SubItems(1).Text <> "" Then
                lsbTRNs.Items.Add(item.SubItems(1).Text) 'TRN
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds one TRN typed by hand. An empty entry or Cancel is ignored.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim vNewTransactionReferenceNumber As String
        vNewTransactionReferenceNumber = InputBox("Enter transaction reference number ?", "ASPSMSXDemo")
        If vNewTransactionReferenceNumber <> "" Then
            lsbTRNs.Items.Add(vNewTransactionReferenceNumber)
        End If
    End Sub
End Class
