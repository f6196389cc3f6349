<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub EntryPointOpensForm1AndExitEndsIt()
        Dim program As New Thread(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing))
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim form As Form1 = Nothing
        For i = 1 To 100
            form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
            If form IsNot Nothing Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(form)
        form.BeginInvoke(Sub() CType(form.Controls("Button1"), Button).PerformClick())
        Assert.True(program.Join(10000))
    End Sub
End Class
