Imports System.IO

Public Class MainMenu
    Public Shared rootDirectory As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Shared, so that worker threads read the same value as the form that set it.
    ''' </summary>
    Public Shared ForegroundUID As String = "0"

    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not ApplyTheme.Settle() Then Return
        TBShortcut.Show()
        ForegroundUID = ForegroundUser()
        ApplyTheme.SetTheme(Me)
    End Sub

    ''' <summary>
    ''' Appends a dated line to the log file in the program folder.
    ''' </summary>
    Public Shared Sub Log(tool As String, message As String)
        File.AppendAllText($"{rootDirectory}\bin\Toolbox.log", $"{DateTime.Now} [{tool}] {message}{vbNewLine}")
    End Sub

    ''' <summary>
    ''' Mode 0 returns the value of key in bin\Settings\Settings.txt ("" when absent); mode 1 writes
    ''' key=value there, replacing the key's line or adding one. The callers' file is "settings".
    ''' </summary>
    Public Shared Function ReadSettings(file As String, mode As Integer, key As String, value As String) As String
        Dim settingsPath As String = $"{rootDirectory}\bin\Settings\Settings.txt"
        Dim lines As List(Of String) = IO.File.ReadAllLines(settingsPath).ToList()
        Dim index As Integer = lines.FindIndex(Function(x) x.StartsWith(key & "="))
        If mode = 0 Then
            Return If(index = -1, "", lines(index).Substring(key.Length + 1))
        End If
        If index = -1 Then
            lines.Add(key & "=" & value)
        Else
            lines(index) = key & "=" & value
        End If
        IO.File.WriteAllLines(settingsPath, lines)
        Return value
    End Function

    Private Sub btnModifySys_Click(sender As Object, e As EventArgs) Handles btnModifySys.Click
        ModifySys.Show()
    End Sub

    Private Sub btnQuickStatus_Click(sender As Object, e As EventArgs) Handles btnQuickStatus.Click
        QuickStatus.Show()
    End Sub

    Private Sub btnViewVideo_Click(sender As Object, e As EventArgs) Handles btnViewVideo.Click
        ViewVideo.VideoURL = txtURL.Text
        ViewVideo.Show()
    End Sub
End Class
