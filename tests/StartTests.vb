<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub EntryPointOpensForm1AndExitEndsIt()
        ' Runs the program's entry point on its own thread, set to STA before Start because
        ' Windows Forms needs a single-threaded apartment.
        Dim program As New Thread(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing))
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim form As Form1 = Nothing
        Assert.True(Eventually(Function()
                                   form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
                                   Return form IsNot Nothing
                               End Function))
        ' BeginInvoke clicks Button1 on the form's own thread; Join then allows ten seconds for
        ' the program to end.
        form.BeginInvoke(Sub() CType(form.Controls("Button1"), Button).PerformClick())
        Assert.True(program.Join(10000))
    End Sub
End Class
