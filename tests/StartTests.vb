Imports AmazonFireToolbox

Public Class StartTests
    <Fact>
    Sub MainMenuTakesForegroundUidFromTheDevice()
        MakeRoot("ToolboxTheme=Terminal", "TBShortcutMade=1")
        ' The device's current-user answer, here "10", becomes the menu's ForegroundUID.
        SetDevice("current-user", "10")
        Using menu As New MainMenu()
            menu.Show()
            Assert.Equal("10", MainMenu.ForegroundUID)
        End Using
        ' An answer beginning "Exception" gives "0" rather than keeping the "10" from the first
        ' menu.
        SetDevice("current-user", "Exception: no current user")
        Using menu As New MainMenu()
            menu.Show()
            Assert.Equal("0", MainMenu.ForegroundUID)
        End Using
    End Sub

    <Fact>
    Sub ToolboxUpdaterPrintsTheAnswer()
        MakeRoot("ToolboxTheme=Terminal")
        Dim output As New StringWriter()
        Dim standardOutput As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            ' The timer is started before Main so that its ticks run inside the dialog's modal
            ' loop and click OK.
            ClickWhenShown("OK")
            ToolboxUpdater.Program.Main({"An update is ready.", "Toolbox Updater", "ok"})
        Finally
            Console.SetOut(standardOutput)
        End Try
        ' Clicking OK is printed as "Yes False": the answer, then the unticked box.
        Assert.Equal("Yes False", output.ToString().Trim())
    End Sub
End Class
