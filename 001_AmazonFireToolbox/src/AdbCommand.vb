Module AdbCommand
    ''' <summary>
    ''' Runs cmd with the given arguments, which start with "/c", and returns what it prints.
    ''' </summary>
    Function adb(command As String, showWindow As Boolean) As String
        Dim startInfo As New ProcessStartInfo("cmd", command) With {
            .UseShellExecute = False,
            .RedirectStandardOutput = True,
            .CreateNoWindow = Not showWindow
        }
        Using process As Process = Process.Start(startInfo)
            Dim output As String = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            Return output
        End Using
    End Function
End Module
