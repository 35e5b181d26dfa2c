<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the gateway stand-in once for the tests that call the gateway, on the address that the
' SOAP client takes from this project's config, with the test account.
Public Class GatewayFixture
    Public Const UserKey As String = "tester"
    Public Const Password As String = "secret"
    Public ReadOnly StandIn As GatewayStandIn.GatewayStandIn

    Public Sub New()
        ' Under Mono the settings come from the config beside the domain's entry assembly, which a
        ' test domain has only once a Main has run in it: running this project's own makes the
        ' client read this project's config, as the program reads its own.
        AppDomain.CurrentDomain.ExecuteAssembly(GetType(GatewayFixture).Assembly.Location)
        Dim url As New Uri(New ASPSMSSOAPWebService().Url)
        StandIn = New GatewayStandIn.GatewayStandIn(url.GetLeftPart(UriPartial.Authority) & "/", UserKey, Password, 1000)
        StandIn.Start()
    End Sub
End Class

<CollectionDefinition("gateway")>
Public Class GatewayCollection
    Implements ICollectionFixture(Of GatewayFixture)
End Class

' The test project is a program so that GatewayFixture can run this Main.
Module Program
    Sub Main()
    End Sub
End Module

Friend Module Dialogs
    ' Runs an action that opens one modal dialog, a MsgBox or an InputBox, and answers it from a
    ' timer inside the dialog's own loop: an InputBox gets the given text and OK. Returns the
    ' MsgBox's message.
    Function Answer(ByVal action As Action, Optional ByVal input As String = Nothing) As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If message IsNot Nothing Then shown = CStr(message.GetValue(dialog))
                For Each box As TextBox In dialog.Controls.OfType(Of TextBox)()
                    box.Text = input
                Next
                dialog.DialogResult = DialogResult.OK
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function
End Module
