<Collection("gateway")>
Public Class BasicTabTests
    Private ReadOnly gateway As GatewayStandIn.GatewayStandIn

    Public Sub New(ByVal fixture As GatewayFixture)
        gateway = fixture.StandIn
    End Sub

    ' Fills the Account and Basic tabs as a user would, clicks a button and returns the MsgBox.
    Private Function Click(ByVal button As Func(Of Form1, Button), ByVal password As String) As String
        Using form As New Form1
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            form.ASPSMSUserKey.Text = GatewayFixture.UserKey
            form.ASPSMSPassword.Text = password
            form.Subscriber.Text = "41790000001"
            form.Originator.Text = "Tester"
            form.MessageText.Text = "Hello"
            Return Answer(AddressOf button(form).PerformClick)
        End Using
    End Function

    <Fact>
    Public Sub CheckCreditsShowsTheAccountsCredits()
        Assert.Equal("You have " & gateway.Credits & " credits left on your ASPSMS.COM account", Click(Function(f) f.CheckAcctCredits, GatewayFixture.Password))
    End Sub

    <Fact>
    Public Sub SendSmsSendsTheMessageForOneCredit()
        Dim before As Integer = gateway.Credits
        Assert.Equal("SMS successfully sent.", Click(Function(f) f.SendMessage, GatewayFixture.Password))
        Assert.Equal(before - 1, gateway.Credits)
        ' Log.Last must be this send's line, and the expected text carries an empty TRN.
        Assert.Equal("sent SimpleTextSMS to 41790000001 (TRN ) from Tester: Hello", gateway.Log.Last())
    End Sub

    <Fact>
    Public Sub AWrongPasswordShowsTheFailuresAndSendsNothing()
        Dim before As Integer = gateway.Credits
        Assert.StartsWith("The specified account doesn't exist", Click(Function(f) f.CheckAcctCredits, "wrong"))
        Assert.StartsWith("The SMS could not be sent", Click(Function(f) f.SendMessage, "wrong"))
        Assert.Equal(before, gateway.Credits)
    End Sub
End Class
