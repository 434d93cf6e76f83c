Imports System.Threading
Imports ToolboxUpdater

Public Class UpdaterTests
    ''' <summary>
    ''' FindControl compares Text exactly, so this must match the check box's text character for
    ''' character.
    ''' </summary>
    Private Const DontShow As String = "Don't show this update again."

    <Fact>
    Sub ThemeComesFromTheSettingsFile()
        MakeRoot("TBShortcutMade=1", "ToolboxTheme=DeepRed")
        ' Preset to another value, so the assertion proves that showing the form read the theme
        ' from the file.
        ApplyTheme.ToolboxTheme = "Terminal"
        Using theme As New ApplyTheme()
            theme.Show()
        End Using
        Assert.Equal("DeepRed", ApplyTheme.ToolboxTheme)
    End Sub

    <Fact>
    Sub SpacedThemeNameMatches()
        Using theme As New ApplyTheme()
            theme.SetToolboxTheme("Classic Blue")
        End Using
        ' The space is dropped: "Classic Blue" is stored as "ClassicBlue".
        Assert.Equal("ClassicBlue", ApplyTheme.ToolboxTheme)
    End Sub

    <Fact>
    Sub UnsupportedThemeShowsItsMessageAndEndsTheProgram()
        MakeRoot("ToolboxTheme=Neon")
        ' Neon in the file is unsupported; the preset Teal must survive, showing the unsupported
        ' name is never stored.
        ApplyTheme.ToolboxTheme = "Teal"
        Dim output As New StringWriter()
        Dim standardOutput As TextWriter = Console.Out
        Dim message As Windows.Forms.Timer = Nothing
        ' Its own thread, so that the program's end leaves the other tests' windows alone.
        Dim updater As New Thread(
            Sub()
                ' A Windows Forms timer ticks on the thread that made it, so it is made here to
                ' click within this thread's message loop.
                message = ClickWhenShown("OK")
                Program.Main({"An update is ready.", "Toolbox Updater"})
            End Sub)
        Console.SetOut(output)
        Try
            updater.Start()
            ' Join gives False if Main has not returned within 30 seconds, failing the test
            ' instead of hanging it.
            Assert.True(updater.Join(30000))
        Finally
            Console.SetOut(standardOutput)
        End Try
        ' The program's end posts a quit message to the first thread's windows; it is taken here.
        Dim settled As DateTime = DateTime.Now.AddSeconds(1)
        PumpUntil(Function() DateTime.Now > settled)
        ' A stopped timer means the OK button was found and clicked.
        Assert.False(message.Enabled)
        ' Nothing printed: the program ends on the message without writing an answer.
        Assert.Equal("", output.ToString())
        Assert.Equal("Teal", ApplyTheme.ToolboxTheme)
    End Sub

    <Fact>
    Sub SettingsWithoutAThemeShowTheMessage()
        MakeRoot("TBShortcutMade=1")
        ApplyTheme.ToolboxTheme = "Teal"
        Dim message As Windows.Forms.Timer = ClickWhenShown("OK")
        Using theme As New ApplyTheme()
            ' Called with no name, it reads the settings file; lacking a ToolboxTheme line, the
            ' message appears.
            theme.SetToolboxTheme()
        End Using
        ' The program's end posts a quit message to the first thread's windows; it is taken here.
        Dim settled As DateTime = DateTime.Now.AddSeconds(1)
        PumpUntil(Function() DateTime.Now > settled)
        Assert.False(message.Enabled)
        Assert.Equal("Teal", ApplyTheme.ToolboxTheme)
    End Sub

    <Fact>
    Sub SetThemePaintsEveryNestedControl()
        Using theme As New ApplyTheme(), window As New Form(), outer As New Panel(), inner As New Panel(), label As New Label()
            ' DeepRed paints controls Color.Brown, as checked below.
            theme.SetToolboxTheme("DeepRed")
            inner.Controls.Add(label)
            outer.Controls.Add(inner)
            window.Controls.Add(outer)
            ' The label is three levels below the window, so all four being Brown shows SetTheme
            ' reaches nested children.
            theme.SetTheme(window)
            For Each painted As Control In {window, outer, inner, label}
                Assert.Equal(Color.Brown, painted.BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Sub PromptAnswersYesWithTheBoxTicked()
        MakeRoot("ToolboxTheme=Terminal")
        ClickWhenShown("Yes", DontShow)
        ' The result pairs whether the box was ticked with the text of the button clicked.
        Assert.Equal((True, "Yes"), CheckBoxMsgbox.ShowDialog("An update is ready.", "Toolbox Updater"))
    End Sub

    <Fact>
    Sub PromptAnswersNo()
        MakeRoot("ToolboxTheme=Terminal")
        ClickWhenShown("No")
        Assert.Equal((False, "No"), CheckBoxMsgbox.ShowDialog("An update is ready.", "Toolbox Updater"))
    End Sub

    <Fact>
    Sub PromptClosedWithoutAnAnswerGivesNoButtonAfterAnAnsweredOne()
        MakeRoot("ToolboxTheme=Terminal")
        ClickWhenShown("Yes")
        ' This answered prompt runs first, so the next call shows whether its "Yes" carries over.
        CheckBoxMsgbox.ShowDialog("An update is ready.", "Toolbox Updater")
        Dim closer As New Windows.Forms.Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                closer.Stop()
                ' Closes the prompt by its title without any button, giving (False, Nothing)
                ' instead of the earlier "Yes".
                Application.OpenForms.Cast(Of Form)().First(Function(window) window.Text = "Toolbox Updater").Close()
            End Sub
        closer.Start()
        Assert.Equal((False, CStr(Nothing)), CheckBoxMsgbox.ShowDialog("An update is ready.", "Toolbox Updater"))
    End Sub

    <Fact>
    Sub OkPromptShowsOnlyOk()
        MakeRoot("ToolboxTheme=Terminal")
        ' This timer should never find a No button; its staying enabled proves none was shown.
        Dim no As Windows.Forms.Timer = ClickWhenShown("No")
        ClickWhenShown("OK")
        Dim answer = CheckBoxMsgbox.ShowDialog("You have the newest version.", "Toolbox Updater", OKMessage:=True)
        Assert.True(no.Enabled, "a No button was there to click")
        ' Stopped so it cannot click a No button in a later test.
        no.Stop()
        ' Clicking OK is reported as "Yes".
        Assert.Equal((False, "Yes"), answer)
    End Sub
End Class
