<Collection("gateway")>
Public Class ExtendedTabTests
    Private ReadOnly gateway As GatewayStandIn.GatewayStandIn

    Public Sub New(ByVal fixture As GatewayFixture)
        gateway = fixture.StandIn
    End Sub

    ' Form1 on its Extended tab, with the account and the fields that Execute needs filled in.
    Private Shared Function ExtendedTab() As Form1
        Dim form As New Form1
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage3
        form.ASPSMSUserKey.Text = GatewayFixture.UserKey
        form.ASPSMSPassword.Text = GatewayFixture.Password
        form.ExtendedOriginator.Text = "Tester"
        form.txtTimeZone.Text = "1"
        form.MessageData.Text = "Hi"
        Return form
    End Function

    ' Chooses an operation, presses Execute and returns the result's MsgBox.
    Private Shared Function Execute(ByVal form As Form1, ByVal operation As String) As String
        form.cmbOperation.Text = operation
        Return Answer(AddressOf form.ExecuteOP.PerformClick)
    End Function

    Private Function Sent(ByVal count As Integer) As IEnumerable(Of String)
        Dim lines As List(Of String) = gateway.Log.Where(Function(l) l.StartsWith("sent ")).ToList()
        ' Keeps the last count send lines: with 5 of them and count 2, three are skipped. With
        ' fewer lines than count, the negative skip returns them all.
        Return lines.Skip(lines.Count - count)
    End Function

    <Fact>
    Public Sub TheListsAddRemoveCopyAndClearRowsAndExecuteSendsThem()
        Using form As Form1 = ExtendedTab()
            ' Each InputBox answer is a number with an optional TRN after a comma, as the expected
            ' send lines show: 111 goes with TRN 7 and 222 with none.
            Answer(AddressOf form.AddSubscriber.PerformClick, "111,7")
            Answer(AddressOf form.AddSubscriber.PerformClick, "222")
            Answer(AddressOf form.AddSubscriber.PerformClick, "333,9")
            Answer(AddressOf form.AddSubscriber.PerformClick, "444,5")
            form.lsvRecipients.Items(2).Selected = True
            form.lsvRecipients.Items(3).Selected = True
            ' Removing the selected 333 and 444 rows leaves 111 and 222.
            form.RemoveSubscriber.PerformClick()
            form.btnCopyTRNs.PerformClick()
            Answer(AddressOf form.Button2.PerformClick, "8")
            ' Copying gave only 7, since 222 has no TRN, and Button2 added the 8 typed into its
            ' InputBox.
            Assert.Equal({"7", "8"}, form.lsbTRNs.Items.Cast(Of String)())

            Assert.Equal("Result ErrorCode: 1, ErrorDescription: Ok, AdditionalData: ", Execute(form, "OP_TextSMS"))
            Assert.Equal({"sent OP_TextSMS to 111 (TRN 7) from Tester: Hi", "sent OP_TextSMS to 222 (TRN ) from Tester: Hi"}, Sent(2))

            form.Button1.PerformClick()
            Assert.Empty(form.lsbTRNs.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteSendsToEachRecipientAndInquiresTheirDelivery()
        Using form As Form1 = ExtendedTab()
            form.lsvRecipients.Items.Add("41790000101").SubItems.Add("101")
            form.lsvRecipients.Items.Add("41790000102").SubItems.Add("102")
            Execute(form, "OP_TextSMS")
            Assert.Equal({"sent OP_TextSMS to 41790000101 (TRN 101) from Tester: Hi", "sent OP_TextSMS to 41790000102 (TRN 102) from Tester: Hi"}, Sent(2))

            ' Fills the TRN list with 101 and 102 so the inquiry asks about both sends.
            form.btnCopyTRNs.PerformClick()
            Assert.EndsWith("AdditionalData: 101:delivered;102:delivered", Execute(form, "OP_InquireDeliveryNotifications"))
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteUnlocksTheOriginatorWithTheCodeSentToIt()
        Using form As Form1 = ExtendedTab()
            form.ExtendedOriginator.Text = "41790000200"
            Execute(form, "OP_SendOriginatorUnlockCode")
            form.txtUnlockCode.Text = gateway.Log.Last().Split(" "c)(2)
            Assert.StartsWith("Result ErrorCode: 1,", Execute(form, "OP_UnlockOriginator"))
            Assert.EndsWith("AdditionalData: authorized", Execute(form, "OP_CheckOriginatorAuthorization"))
        End Using
    End Sub

    <Fact>
    Public Sub EachComboEntryIsSentAsItsOwnOperation()
        Using form As Form1 = ExtendedTab()
            For Each entry As String In form.cmbOperation.Items
                Execute(form, entry)
                Assert.Equal("operation: " & entry, gateway.Log.Last(Function(l) l.StartsWith("operation: ")))
            Next
            ' The starting text matches no entry and goes out as the enum's first value.
            Execute(form, "OP_SimpleTextSMS")
            Assert.Equal("operation: OP_TextSMS", gateway.Log.Last(Function(l) l.StartsWith("operation: ")))
        End Using
    End Sub
End Class
