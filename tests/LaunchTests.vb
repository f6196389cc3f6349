''' <summary>
''' Tests that each launch button on Form1 starts its program on a freshly laid-out PC, checked by
''' waiting for the program's line in pc.log. Each test calls LayOut before any Click so the current
''' folder is a new layout.
''' </summary>
Public Class LaunchTests
    <Theory>
    <InlineData("Button3", "WireView.exe started")>
    <InlineData("Button4", "TeamViewer.exe started")>
    <InlineData("Button10", "PIDT/Pidt/PIDT-Start_64.bat started")>
    <InlineData("Button8", "PIDT_MIG/Pidt/PIDT-Start_64.bat started")>
    <InlineData("Button9", "BravarexGFSClient.exe started")>
    Public Sub LaunchButtonStartsItsProgram(button As String, report As String)
        LayOut()
        Click(button)
        Assert.NotNull(Logged(report))
    End Sub

    <Fact>
    Public Sub PpnOffEndsTheClientThatPpnOnStarted()
        LayOut()
        Click("Button5")
        ' The pid is the last space-separated token of the logged line, so "PPNClient.NET.exe
        ' started, pid 4321" gives /proc/4321, which exists only while that process runs.
        Dim client = "/proc/" & Logged("PPNClient.NET.exe started, pid ").Split(" "c).Last()
        Assert.True(Directory.Exists(client))
        Click("Button7")
        ' Eventually polls up to 100 times at 100 ms, giving the client about ten seconds to exit.
        Assert.True(Eventually(Function() Not Directory.Exists(client)))
    End Sub

    <Fact>
    Public Sub ProgramMissingFromThePcThrowsFileNotFound()
        LayOut()
        ' Deleting the program after LayOut leaves Button9 nothing to start.
        File.Delete("D:/PiwisApps/GFS/GFS-Client/BravarexGFSClient.exe")
        Assert.Throws(Of FileNotFoundException)(Sub() Click("Button9"))
    End Sub
End Class
