Imports AmazonFireToolbox

Public Class ShortcutTests
    ''' <summary>
    ''' Set by MakeHome and read by the tests after StartToolbox; xUnit builds a fresh instance of
    ''' the class for each test, so each test sees only the folders it made.
    ''' </summary>
    Private desktop As String
    Private programs As String

    ''' <summary>
    ''' A program folder holding Fire Toolbox.exe, and a home of the test's own: the Desktop, and
    ''' Start Menu\Programs under the application-data folder, each with an old shortcut of the
    ''' toolbox and an unrelated one.
    ''' </summary>
    Private Function MakeHome(flag As String) As String
        ' The flag becomes the TBShortcutMade line: "0" makes startup replace the shortcuts and
        ' "1" leaves them alone. Other=kept checks that rewriting the file keeps unrelated lines
        ' in their order.
        Dim root As String = MakeRoot("ToolboxTheme=Terminal", "TBShortcutMade=" & flag, "Other=kept")
        ' The program's own assembly is copied in under this name, so the shortcut target asserted
        ' below exists inside root.
        File.Copy(GetType(MainMenu).Assembly.Location, Path.Combine(root, "Fire Toolbox.exe"))
        desktop = Path.Combine(root, "home", "Desktop")
        Dim config As String = Path.Combine(root, "home", ".config")
        programs = Path.Combine(config, "Microsoft", "Windows", "Start Menu", "Programs")
        Directory.CreateDirectory(desktop)
        Directory.CreateDirectory(programs)
        ' The assertions on these two folders rely on the program finding them through these
        ' variables; the Start Menu path is built under config for that reason.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config)
        For Each folder In {desktop, programs}
            ' Empty files named like an older version's shortcut; on first start both are expected
            ' to give way to the V6.5 one, while Notes.lnk must survive.
            File.WriteAllText(Path.Combine(folder, "Fire Toolbox V6.4.lnk"), "")
            File.WriteAllText(Path.Combine(folder, "Notes.lnk"), "")
        Next
        ' Only Programs gets the old-named updater shortcut, yet after first start both folders
        ' hold "Toolbox Updater.lnk".
        File.WriteAllText(Path.Combine(programs, "ToolboxUpdater.lnk"), "")
        Return root
    End Function

    Private Shared Sub StartToolbox()
        Using menu As New MainMenu()
            menu.Show()
            ' Waits until every open TBShortcut form's worker is idle; with no such form open, All
            ' on an empty sequence is True and the wait ends at once.
            PumpUntil(Function() Application.OpenForms.OfType(Of TBShortcut)().All(Function(form) Not form.TBShellShortcut.IsBusy))
        End Using
    End Sub

    Private Shared Function Names(folder As String) As String
        ' Ordinal order keeps the joined list fixed, e.g. "Fire Toolbox V6.5.lnk,Notes.lnk,Toolbox
        ' Updater.lnk".
        Return String.Join(",", Directory.GetFiles(folder).Select(Function(file) Path.GetFileName(file)).OrderBy(Function(name) name, StringComparer.Ordinal))
    End Function

    <Fact>
    Sub FirstStartReplacesTheToolboxShortcutsAndRecordsIt()
        Dim root As String = MakeHome("0")
        StartToolbox()
        For Each folder In {desktop, programs}
            Assert.Equal("Fire Toolbox V6.5.lnk,Notes.lnk,Toolbox Updater.lnk", Names(folder))
        Next
        ' Each shortcut here is read back as plain text lines of target, working folder and window
        ' style.
        Assert.Equal({"TargetPath=" & root & "\ToolboxUpdater.exe", "WorkingDirectory=" & root, "WindowStyle=1"},
                     File.ReadAllLines(Path.Combine(desktop, "Toolbox Updater.lnk")))
        Assert.Equal("TargetPath=" & root & "\Fire Toolbox.exe", File.ReadAllLines(Path.Combine(programs, "Fire Toolbox V6.5.lnk"))(0))
        ' Only the flag changes, from 0 to 1, in place; the other lines keep their values and
        ' order.
        Assert.Equal({"ToolboxTheme=Terminal", "TBShortcutMade=1", "Other=kept"}, File.ReadAllLines(Path.Combine(root, "bin", "Settings", "Settings.txt")))
    End Sub

    <Fact>
    Sub LaterStartsLeaveTheShortcutsAlone()
        MakeHome("1")
        StartToolbox()
        ' With the flag already 1, nothing is renamed or added in either folder.
        Assert.Equal("Fire Toolbox V6.4.lnk,Notes.lnk", Names(desktop))
        Assert.Equal("Fire Toolbox V6.4.lnk,Notes.lnk,ToolboxUpdater.lnk", Names(programs))
    End Sub

    <Fact>
    Sub ReadSettingsReadsAnAbsentKeyAsEmptyAndAddsIt()
        Dim root As String = MakeRoot("ToolboxTheme=DeepRed", "TBShortcutMade=0")
        ' With 0 the call reads: an absent key gives "" and leaves the file as it was until the
        ' write below.
        Assert.Equal("", MainMenu.ReadSettings("settings", 0, "Missing", ""))
        MainMenu.ReadSettings("settings", 1, "Missing", "yes")
        Assert.Equal("yes", MainMenu.ReadSettings("settings", 0, "Missing", ""))
        ' A new key is appended after the existing lines.
        Assert.Equal({"ToolboxTheme=DeepRed", "TBShortcutMade=0", "Missing=yes"}, File.ReadAllLines(Path.Combine(root, "bin", "Settings", "Settings.txt")))
    End Sub
End Class
