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

    ''' <summary>
    ''' The device's current user, from am get-current-user.
    ''' </summary>
    Function ForegroundUser() As String
        ' Empty or non-numeric output falls back to user 0. The empty check is needed because All
        ' returns True on an empty string.
        Dim currentuser As String = adb("/c adb shell am get-current-user", False)
        currentuser = currentuser.TrimEnd().TrimStart()
        If currentuser = "" OrElse Not currentuser.All(AddressOf Char.IsDigit) Then
            currentuser = "0"
        End If
        Return currentuser
    End Function
End Module
