''' <summary>
''' Invokes the assembly's entry point, which shows the startup form and blocks in its message loop;
''' a 100 ms timer closes the first open form so the call returns and the form can be checked.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensForm1AndEndsWhenItCloses()
        Dim mainForm As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first keeps further ticks from closing a form again.
                                   timer.Stop()
                                   mainForm = Application.OpenForms(0)
                                   mainForm.Close()
                               End Sub
        timer.Start()
        ' The compiler's Sub Main, which runs My.Application.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of Form1)(mainForm)
    End Sub
End Class
