<Collection("gateway")>
Public Class ClientTests
    Private ReadOnly gateway As GatewayStandIn.GatewayStandIn

    Public Sub New(ByVal fixture As GatewayFixture)
        gateway = fixture.StandIn
    End Sub

    ' Lets the completion reach its handler, as the program's message loop would.
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        ' On timeout the args stay Nothing, and the caller's next line fails on them.
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub GetASPSMSXObjReturnsAnUnfilledObject()
        Using client As New ASPSMSSOAPWebService
            Dim obj As cASPSMSX = client.GetASPSMSXObj()
            Assert.Null(obj.UserKey)
            Assert.Equal(ASPSMSX_Operation.OP_TextSMS, obj.Operation)
        End Using
    End Sub

    <Fact>
    Public Sub TheAsyncCallsRaiseTheirCompletedEventsWithTheResult()
        Using client As New ASPSMSSOAPWebService
            Dim credits As CheckCreditsCompletedEventArgs = Nothing
            Dim put As PutASPSMSXObjCompletedEventArgs = Nothing
            AddHandler client.CheckCreditsCompleted, Sub(sender, e) credits = e
            AddHandler client.PutASPSMSXObjCompleted, Sub(sender, e) put = e

            client.CheckCreditsAsync(GatewayFixture.UserKey, GatewayFixture.Password)
            WaitFor(Function() credits IsNot Nothing)
            Assert.Equal(CStr(gateway.Credits), credits.Result)

            client.PutASPSMSXObjAsync(New cASPSMSX With {.UserKey = GatewayFixture.UserKey, .Password = GatewayFixture.Password, .Originator = "41790000300", .Operation = ASPSMSX_Operation.OP_CheckOriginatorAuthorization})
            WaitFor(Function() put IsNot Nothing)
            ' This originator differs from the one the Extended tab test unlocks, so the answer
            ' does not depend on test order.
            Assert.Equal("not authorized", put.Result.AdditionalData)
        End Using
    End Sub

    <Fact>
    Public Sub AnAsyncCallToAPortWhereNothingListensCompletesWithAnError()
        Using client As New ASPSMSSOAPWebService With {.Url = "http://localhost:1/aspsmsx.asmx"}
            Dim credits As CheckCreditsCompletedEventArgs = Nothing
            AddHandler client.CheckCreditsCompleted, Sub(sender, e) credits = e
            client.CheckCreditsAsync(GatewayFixture.UserKey, GatewayFixture.Password)
            WaitFor(Function() credits IsNot Nothing)
            ' The failure arrives in Error instead of being thrown; reading Result here would
            ' throw it.
            Assert.IsType(Of Net.WebException)(credits.Error)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultCredentialsFollowTheAddressUntilACallerSetsThem()
        Using client As New ASPSMSSOAPWebService
            ' This is True because the configured address is localhost on a port of 1024 or more,
            ' which the constructor treats as local. Moving to a non-local host then clears it,
            ' while in the second client the explicit assignment blocks that.
            Assert.True(client.UseDefaultCredentials)
            client.Url = "http://gateway.example/aspsmsx.asmx"
            Assert.False(client.UseDefaultCredentials)
        End Using
        Using client As New ASPSMSSOAPWebService
            client.UseDefaultCredentials = True
            client.Url = "http://gateway.example/aspsmsx.asmx"
            Assert.True(client.UseDefaultCredentials)
        End Using
    End Sub
End Class
