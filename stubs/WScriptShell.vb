Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Stand-in for the Windows Script Host's WScript.Shell, which has no COM to come from here:
''' CreateObject("WScript.Shell") finds this class by its ProgId. CreateShortcut gives a shortcut
''' whose Save writes the .lnk file as text lines TargetPath=…, WorkingDirectory=… and WindowStyle=….
''' </summary>
<ProgId("WScript.Shell")>
Public Class WScriptShell
    Public Function CreateShortcut(path As String) As Shortcut
        Return New Shortcut(path)
    End Function

    Public Class Shortcut
        Private ReadOnly path As String
        Public Property TargetPath As String
        Public Property WorkingDirectory As String
        Public Property WindowStyle As Integer

        Public Sub New(path As String)
            Me.path = path
        End Sub

        Public Sub Save()
            File.WriteAllLines(path, {"TargetPath=" & TargetPath, "WorkingDirectory=" & WorkingDirectory, "WindowStyle=" & WindowStyle})
        End Sub
    End Class
End Class
