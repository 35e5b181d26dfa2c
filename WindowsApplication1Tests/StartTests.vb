''' <summary>
''' Runs the program's own Main and, from a timer ticking inside its message loop, reads Form1's tab
''' titles and closes the form so that Main returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithForm1AndItsThreeTabs()
        Dim tabs As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim main As Form1 = CType(Application.OpenForms(0), Form1)
                tabs = String.Join(",", main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                main.Close()
            End Sub
        timer.Start()
        ' Blocks until the timer closes the form.
        Global.WindowsApplication1.My.MyApplication.Main(New String() {})
        Assert.Equal("Account,Basic,Extended", tabs)
    End Sub
End Class
