Imports System.ComponentModel
Imports System.Reflection
Imports System.Threading
Imports AmazonFireToolbox

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A program folder and a stand-in device of each test's own, a message pump, and a click on a
''' button of whatever window is open.
''' </summary>
Module TestSupport
    ''' <summary>
    ''' Makes a program folder holding bin\Settings\Settings.txt with these lines, the Automate flow
    ''' and adb\, points both programs at it and gives the stand-in device a fresh state folder.
    ''' Windows left open by earlier tests are closed.
    ''' </summary>
    Function MakeRoot(ParamArray settings As String()) As String
        ' Earlier tests' windows go, so that the program's hidden forms load afresh.
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
        Dim root As String = Path.Combine(Path.GetTempPath(), "toolbox-" & Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(root, "bin", "Settings"))
        Directory.CreateDirectory(Path.Combine(root, "bin", "Automate", "Flows"))
        Directory.CreateDirectory(Path.Combine(root, "adb"))
        File.WriteAllLines(Path.Combine(root, "bin", "Settings", "Settings.txt"), settings)
        File.WriteAllText(Path.Combine(root, "bin", "Automate", "Flows", "Custom Tile.flo"), "")
        MainMenu.rootDirectory = root
        MainMenu.ForegroundUID = "0"
        QuickStatus.rootDirectory = root
        TBShortcut.rootDirectory = root
        AmazonFireToolbox.ApplyTheme.rootDirectory = root
        ToolboxUpdater.ApplyTheme.rootDirectory = root
        Environment.SetEnvironmentVariable("ADB_STANDIN_DIR", Path.Combine(root, "device"))
        Return root
    End Function

    ''' <summary>Writes one file of the stand-in device's state, such as "current-user".</summary>
    Sub SetDevice(name As String, content As String)
        Dim file As String = Path.Combine(Environment.GetEnvironmentVariable("ADB_STANDIN_DIR"), name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, content)
    End Sub

    ''' <summary>Raises a control's event as the user's action does, then waits for the worker.</summary>
    Sub Raise(control As Control, onEvent As String, worker As BackgroundWorker)
        control.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        PumpUntil(Function() Not worker.IsBusy)
    End Sub

    ''' <summary>Runs this thread's messages until the condition holds.</summary>
    Sub PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > deadline Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Clicks the button with this text as soon as an open window holds a visible one, also from
    ''' within a modal dialog's loop, ticking the named check box first. The timer it returns stops
    ''' once it has clicked.
    ''' </summary>
    Function ClickWhenShown(buttonText As String, Optional tickBox As String = Nothing) As Windows.Forms.Timer
        Dim timer As New Windows.Forms.Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim button As Button = FindControl(Of Button)(window, buttonText)
                    If button IsNot Nothing Then
                        timer.Stop()
                        If tickBox IsNot Nothing Then FindControl(Of CheckBox)(window, tickBox).Checked = True
                        button.PerformClick()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
        Return timer
    End Function

    Private Function FindControl(Of T As Control)(parent As Control, text As String) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T AndAlso child.Text = text AndAlso child.Visible Then Return child
            Dim found As T = FindControl(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function
End Module
