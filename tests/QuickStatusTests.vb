Imports AmazonFireToolbox

''' <summary>
''' Each test seeds sysui_qs_tiles and opens QuickStatus. It then compares the two lists, or applies
''' them and reads back what was written to the device.
''' </summary>
Public Class QuickStatusTests
    ''' <summary>
    ''' The eight stock tiles, with no trailing comma, that the restore test expects on the device.
    ''' </summary>
    Private Const Stock As String = "wifi,bt,airplane,dnd,moonlight,lowpower,camera,rotation"

    Private Shared Function Tiles() As String
        Return AdbCommand.adb("/c adb shell settings get secure sysui_qs_tiles", False).Trim()
    End Function

    ''' <summary>
    ''' Nothing is written when no tiles are given, so the device keeps its current value. The wait
    ''' ends once the lists are filled and ReadConfiguration has finished.
    ''' </summary>
    Private Shared Function OpenTiles(Optional tilesOnDevice As String = Nothing) As QuickStatus
        If tilesOnDevice IsNot Nothing Then
            AdbCommand.adb("/c adb shell settings put secure sysui_qs_tiles " & tilesOnDevice, False)
        End If
        Dim form As New QuickStatus()
        form.Show()
        PumpUntil(Function() form.lbAdded.Items.Count + form.lbAvailable.Items.Count > 0 AndAlso Not form.ReadConfiguration.IsBusy)
        Return form
    End Function

    Private Shared Sub Apply(form As QuickStatus)
        form.Button1.PerformClick()
        PumpUntil(Function() Not form.ApplyTiles.IsBusy)
    End Sub

    ''' <summary>
    ''' Joins a list's items with commas, so a whole list is compared in one assert.
    ''' </summary>
    Private Shared Function Items(list As ListBox) As String
        Return String.Join(",", list.Items.Cast(Of String)())
    End Function

    <Fact>
    Sub OpensWithTheDeviceTilesActiveAndTheKnownRestInactive()
        MakeRoot("ToolboxTheme=Terminal")
        ' The seeded value ends with a comma and includes an Automate custom tile, which is listed
        ' as Custom Tile 1. Known tiles not on the device are listed as available.
        Using form = OpenTiles("wifi,bt,custom(com.llamalab.automate/.AutomateTileService$Tile1),")
            Assert.Equal("WIFI,Bluetooth,Custom Tile 1", Items(form.lbAdded))
            Assert.Equal("Airplane Mode,Do Not Disturb,Blue Shade,Low Power Mode,Camera,Auto-rotate,Cast,Location,Battery,Custom Tile 2", Items(form.lbAvailable))
        End Using
    End Sub

    <Fact>
    Sub OpensWithTheStockDefaultsWhenTheDeviceHasNone()
        MakeRoot("ToolboxTheme=Terminal")
        ' With nothing seeded, the active list is the eight stock tiles and the rest are
        ' available.
        Using form = OpenTiles()
            Assert.Equal("WIFI,Bluetooth,Airplane Mode,Do Not Disturb,Blue Shade,Low Power Mode,Camera,Auto-rotate", Items(form.lbAdded))
            Assert.Equal("Cast,Location,Battery,Custom Tile 1,Custom Tile 2", Items(form.lbAvailable))
        End Using
    End Sub

    <Fact>
    Sub MoveAllToActiveThenApplyWritesTheListAndReadsItBack()
        MakeRoot("ToolboxTheme=Terminal")
        ' With Automate among the packages, the written list includes both custom tiles and ends
        ' with a comma, and reopening shows every tile active.
        SetDevice("packages", "com.llamalab.automate" & vbLf)
        Using form = OpenTiles("wifi,bt,")
            form.btnRestoreDef.PerformClick()
            Apply(form)
        End Using
        Assert.Equal("wifi,bt,airplane,dnd,moonlight,lowpower,camera,rotation,cast,location,battery,custom(com.llamalab.automate/.AutomateTileService$Tile1),custom(com.llamalab.automate/.AutomateTileService$Tile2),", Tiles())
        Using form = OpenTiles()
            Assert.Equal("WIFI,Bluetooth,Airplane Mode,Do Not Disturb,Blue Shade,Low Power Mode,Camera,Auto-rotate,Cast,Location,Battery,Custom Tile 1,Custom Tile 2", Items(form.lbAdded))
            Assert.Equal(0, form.lbAvailable.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub AnEmptyActiveListWritesAnEmptyList()
        MakeRoot("ToolboxTheme=Terminal")
        SetDevice("packages", "com.llamalab.automate" & vbLf)
        Using form = OpenTiles("wifi,bt,")
            ' Button4 empties the active list, and applying that writes an empty value.
            form.Button4.PerformClick()
            Assert.Equal(0, form.lbAdded.Items.Count)
            Apply(form)
        End Using
        Assert.Equal("", Tiles())
    End Sub

    <Fact>
    Sub RestoreDefaultTilesWritesTheStockList()
        MakeRoot("ToolboxTheme=Terminal")
        Using form = OpenTiles("wifi,")
            form.btnToggleMore.PerformClick()
            Assert.True(form.gbOptions.Visible)
            ' The confirmation is answered OK before Button2 returns. Afterwards the device holds
            ' Stock, the form rereads it and the options group closes.
            Dim answer As Windows.Forms.Timer = ClickWhenShown("OK")
            form.Button2.PerformClick()
            Assert.False(answer.Enabled)
            Assert.Equal(Stock, Tiles())
            PumpUntil(Function() form.lbAdded.Items.Count = 8 AndAlso Not form.ReadConfiguration.IsBusy)
            Assert.False(form.gbOptions.Visible)
        End Using
    End Sub

    <Fact>
    Sub ApplyIgnoresClicksWhileItRuns()
        MakeRoot("ToolboxTheme=Terminal")
        Using form = OpenTiles("wifi,")
            ' The apply question is answered No. A second click on Button1 while ApplyTiles is
            ' still busy starts nothing, so the device keeps "wifi,".
            form.Button1.PerformClick()
            PumpUntil(Function() Application.OpenForms.Cast(Of Form)().Any(Function(window) window IsNot form AndAlso window.Text = form.Text))
            ClickWhenShown("No")
            ' Its question has no owner, so on Windows the button can still be clicked; Mono disables the form.
            Raise(form.Button1, "OnClick", form.ApplyTiles)
        End Using
        Assert.Equal("wifi,", Tiles())
    End Sub

    <Fact>
    Sub ApplyWithAutomateCopiesTheFlowOnce()
        Dim root As String = MakeRoot("ToolboxTheme=Terminal")
        ' The flow file is copied to the adb folder on the first apply only. Changing it and
        ' applying again leaves the first copy, and Panel1 ends hidden.
        SetDevice("packages", "com.example.other" & vbLf & "com.llamalab.automate" & vbLf)
        Dim flow As String = Path.Combine(root, "bin", "Automate", "Flows", "Custom Tile.flo")
        Dim copy As String = Path.Combine(root, "adb", "Custom Tile.flo")
        File.WriteAllText(flow, "first flow")
        Using form = OpenTiles("wifi,")
            Apply(form)
            Assert.Equal("first flow", File.ReadAllText(copy))
            File.WriteAllText(flow, "second flow")
            Apply(form)
            Assert.Equal("first flow", File.ReadAllText(copy))
            Assert.False(form.Panel1.Visible)
        End Using
    End Sub
End Class
