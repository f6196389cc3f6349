''' <summary>
''' A fresh stand-in PC laid out by stubs/layout.sh as the current folder, Form1's buttons clicked there, and its log.
''' </summary>
Module StandInPc
    Sub LayOut(<System.Runtime.CompilerServices.CallerFilePath> Optional thisFile As String = "")
        Dim pc = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim script = Path.Combine(Path.GetDirectoryName(thisFile), "..", "stubs", "layout.sh")
        Process.Start("sh", $"""{script}"" ""{pc}""").WaitForExit()
        Directory.SetCurrentDirectory(pc)
    End Sub

    Sub Click(button As String)
        Using form As New Form1()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using
    End Sub

    Function Eventually(condition As Func(Of Boolean)) As Boolean
        For i = 1 To 100
            If condition() Then Return True
            Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>The first line of the stand-in PC's log that starts with <paramref name="start"/>, waited for.</summary>
    Function Logged(start As String) As String
        Dim line As String = Nothing
        Eventually(Function()
                       line = If(File.Exists("pc.log"), File.ReadAllLines("pc.log").FirstOrDefault(Function(l) l.StartsWith(start)), Nothing)
                       Return line IsNot Nothing
                   End Function)
        Return line
    End Function
End Module
