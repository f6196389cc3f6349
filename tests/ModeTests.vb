''' <summary>
''' Checks that Button6 and Button2 rewrite the properties files of both workspaces for the "eng"
''' and "nor" modes. The Pidt and PidtMig constants are the two workspace roots, and AssertMode
''' reads every expected file under them.
''' </summary>
Public Class ModeTests
    Const Pidt = "D:/PiwisApps/PIDT/PIDT/Pidt/workspace/"
    Const PidtMig = "D:/PiwisApps/PIDT/PIDT_MIG/Pidt/workspace/"

    <Fact>
    Public Sub EngineerThenNormalModeSwitchBothWorkspaces()
        LayOut()
        Click("Button6")
        AssertMode("eng")
        Click("Button2")
        AssertMode("nor")
    End Sub

    <Fact>
    Public Sub MissingSourceThrowsAndSkipsTheCopiesAfterIt()
        LayOut()
        ' Removing the PIDT_MIG source folder for "eng" makes the Button6 click throw partway
        ' through.
        Directory.Delete("E:/Temp/sw/eng/PIDT_MIG", True)
        Assert.Throws(Of DirectoryNotFoundException)(Sub() Click("Button6"))
        ' The PIDT copy, made before the failure, is expected to remain, while the PIDT_MIG copy
        ' never happens, so copies run in order and stop at the first error.
        Assert.Equal("mode=eng folder=PIDT", Read(Pidt & "vehicle-platform/platform.properties"))
        Assert.False(File.Exists(PidtMig & "vehicle-platform/platform.properties"))
    End Sub

    ''' <summary>
    ''' user.properties reads folder=PIDT in both workspaces, platform.properties names each
    ''' workspace's own folder, and workspace-only.properties must survive the switch unchanged.
    ''' </summary>
    Private Shared Sub AssertMode(mode As String)
        Assert.Equal($"mode={mode} folder=PIDT", Read(Pidt & "user.properties"))
        Assert.Equal($"mode={mode} folder=PIDT", Read(PidtMig & "user.properties"))
        Assert.Equal($"mode={mode} folder=PIDT", Read(Pidt & "vehicle-platform/platform.properties"))
        Assert.Equal($"mode={mode} folder=PIDT_MIG", Read(PidtMig & "vehicle-platform/platform.properties"))
        Assert.Equal("kept folder=PIDT", Read(Pidt & "vehicle-platform/workspace-only.properties"))
        Assert.Equal("kept folder=PIDT_MIG", Read(PidtMig & "vehicle-platform/workspace-only.properties"))
    End Sub

    Private Shared Function Read(name As String) As String
        ' Trim drops surrounding whitespace and newlines, so comparisons ignore how each file
        ' ends.
        Return File.ReadAllText(name).Trim()
    End Function
End Class
