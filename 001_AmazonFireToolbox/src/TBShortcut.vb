' Hides the form on load and starts a background worker that replaces the toolbox's desktop and
' Start Menu shortcuts once. The worker checks the TBShortcutMade setting, deletes matching .lnk
' files, then creates four new shortcuts through WScript.Shell. Afterwards it calls
' MainMenu.ReadSettings with mode 1 and value "1" for that setting.
Imports System.Environment
Imports System.IO

Public Class TBShortcut
  Public Shared rootDirectory As String = My.Application.Info.DirectoryPath

  Private Sub TBShortcut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Hide()
    TBShellShortcut.RunWorkerAsync()
  End Sub
  Private Function CreateShortCut(ByVal TargetName As String, ByVal ShortCutPath As String, ByVal ShortCutName As String, ByVal WorkingDir As String) As Boolean
        Try
            ' The shortcut is built at ShortCutPath\ShortCutName.lnk, and WindowStyle 1 opens the
            ' target in a normal window; any error is swallowed.
            Dim objSh As Object = CreateObject("WScript.Shell").CreateShortcut(ShortCutPath & "\" & ShortCutName & ".lnk")
            With objSh
                .TargetPath = TargetName
                .WorkingDirectory = WorkingDir
                .WindowStyle = 1
                .Save()
            End With
        Catch ex As Exception

        End Try
    End Function

  Private Sub CreateShortcut_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles TBShellShortcut.DoWork
    Dim folderPath As String = GetFolderPath(SpecialFolder.ApplicationData)
    If MainMenu.ReadSettings("settings", 0, "TBShortcutMade", "") = "0" Then
      Dim toolboxVersion As String = FileVersionInfo.GetVersionInfo(rootDirectory + "\Fire Toolbox.exe").FileVersion
      toolboxVersion = toolboxVersion.Replace(".0.0", "")
      Try
        Dim shorcutFiles = IO.Directory.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, "*.lnk*", SearchOption.TopDirectoryOnly)
        For Each File In shorcutFiles
          ' The match is a substring test on the full path, so old versioned toolbox shortcuts are
          ' deleted as well as updater ones.
          If File.Contains("Fire Toolbox") Or File.Contains("ToolboxUpdater") Then
            IO.File.Delete(File)
          End If
        Next
        Dim startFiles = IO.Directory.GetFiles(folderPath + "\Microsoft\Windows\Start Menu\Programs\", "*.lnk*", SearchOption.TopDirectoryOnly)
        For Each File In startFiles
          If File.Contains("Fire Toolbox") Or File.Contains("ToolboxUpdater") Then
            IO.File.Delete(File)
          End If
        Next
        CreateShortCut(String.Format("{0}\ToolboxUpdater.exe", rootDirectory), folderPath + "\Microsoft\Windows\Start Menu\Programs\", "Toolbox Updater", rootDirectory)
        CreateShortCut(String.Format("{0}\ToolboxUpdater.exe", rootDirectory), My.Computer.FileSystem.SpecialDirectories.Desktop + "\", "Toolbox Updater", rootDirectory)
        CreateShortCut(rootDirectory + "\Fire Toolbox.exe", folderPath + "\Microsoft\Windows\Start Menu\Programs\", "Fire Toolbox V" + toolboxVersion, rootDirectory)
        CreateShortCut(rootDirectory + "\Fire Toolbox.exe", My.Computer.FileSystem.SpecialDirectories.Desktop + "\", "Fire Toolbox V" + toolboxVersion, rootDirectory)
      Catch ex As Exception

      End Try
      ' This sits outside the Try, so it runs even if deleting or creating shortcuts failed.
      MainMenu.ReadSettings("settings", 1, "TBShortcutMade", "1")
    End If

  End Sub
End Class
