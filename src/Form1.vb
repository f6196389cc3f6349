''' <summary>
''' Acts as a launcher panel in which each button handler either starts an external program with
''' Shell, force-closes one by image name, or copies a set of settings from one fixed source folder
''' into two workspaces. The handlers share no state, and each one is a single fire-and-forget
''' action on hard-coded paths. Shell returns as soon as the process has started, so the form never
''' waits for or checks the launched program.
''' </summary>
Public Class Form1
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Shell is called without a style argument, so the program opens minimized with focus.
        Shell("D:\BravarexApps\PPNClient.NET\PPNClient.NET.exe")
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' The steps run in order and handle no errors, so a missing source file or folder throws
        ' here and the copies after it never run. Passing True overwrites any existing target
        ' file.
        My.Computer.FileSystem.CopyFile("E:\Temp\sw\eng\PIDT\user.properties", "D:\PiwisApps\PIDT\PIDT\Pidt\workspace\user.properties", True)

        My.Computer.FileSystem.CopyFile("E:\Temp\sw\eng\PIDT\user.properties", "D:\PiwisApps\PIDT\PIDT_MIG\Pidt\workspace\user.properties", True)


        ' With overwrite True, CopyDirectory merges the source into the target: it replaces
        ' same-named files and leaves other files in the target untouched.
        My.Computer.FileSystem.CopyDirectory("E:\Temp\sw\eng\PIDT", "D:\PiwisApps\PIDT\PIDT\Pidt\workspace\vehicle-platform", True)

        My.Computer.FileSystem.CopyDirectory("E:\Temp\sw\eng\PIDT_MIG", "D:\PiwisApps\PIDT\PIDT_MIG\Pidt\workspace\vehicle-platform", True)

    End Sub

    ''' <summary>
    ''' Makes the same four copies as Button6_Click, but takes its sources from the nor folder
    ''' instead of eng.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        My.Computer.FileSystem.CopyFile("E:\Temp\sw\nor\PIDT\user.properties", "D:\PiwisApps\PIDT\PIDT\Pidt\workspace\user.properties", True)

        My.Computer.FileSystem.CopyFile("E:\Temp\sw\nor\PIDT\user.properties", "D:\PiwisApps\PIDT\PIDT_MIG\Pidt\workspace\user.properties", True)


        My.Computer.FileSystem.CopyDirectory("E:\Temp\sw\nor\PIDT", "D:\PiwisApps\PIDT\PIDT\Pidt\workspace\vehicle-platform", True)

        My.Computer.FileSystem.CopyDirectory("E:\Temp\sw\nor\PIDT_MIG", "D:\PiwisApps\PIDT\PIDT_MIG\Pidt\workspace\vehicle-platform", True)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Shell("D:\PiwisApps\SchaltplanViewer\WireView.exe")

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Shell("C:\Program Files (x86)\TeamViewer\TeamViewer.exe")

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' /f forces the close, /t also ends the child processes, and /im matches the process by
        ' its image name.
        Shell("taskkill /f /t /im PPNClient.NET.exe")

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' cmd /c runs the batch file and then closes that command window.
        Shell("C:\Windows\System32\cmd.exe /c D:\PiwisApps\PIDT250\PIDT\Pidt\PIDT-Start_64.bat")

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Shell("C:\Windows\System32\cmd.exe /c D:\PiwisApps\PIDT250\PIDT_MIG\Pidt\PIDT-Start_64.bat")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Shell("D:\PiwisApps\GFS\GFS-Client\BravarexGFSClient.exe")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

    End Sub
End Class
