Imports System.ComponentModel
Imports AmazonFireToolbox

''' <summary>
''' Each test seeds device settings, opens ModifySys and checks what a row shows after load. It then
''' drives a control and asserts both the value on the device and the row's new text.
''' </summary>
Public Class ModifySysTests
    ''' <summary>
    ''' Reads the device directly rather than through the form, so asserts see what was written, not
    ''' what a row claims.
    ''' </summary>
    Private Shared Function Setting(space As String, key As String) As String
        Return AdbCommand.adb("/c adb shell settings get " & space & " " & key, False).Trim()
    End Function

    ''' <summary>
    ''' Seeds a value before OpenSettings, because each row reads the device only when its check
    ''' runs on load.
    ''' </summary>
    Private Shared Sub Put(space As String, key As String, value As String)
        AdbCommand.adb("/c adb shell settings put " & space & " " & key & " " & value, False)
    End Sub

    ''' <summary>Opens the form and waits until every row of the table has been checked.</summary>
    Private Shared Function OpenSettings() As ModifySys
        Dim form As New ModifySys()
        form.Show()
        ' Label17 is the Display Timeout row. ShowState replaces a row's whole text, so once none
        ' of the nine contains "Checking", every check has written its row.
        Dim rows As Label() = {form.lblSysClock, form.lblAnimScale, form.lblNavbar, form.lblStatusBar, form.lbldontDisturb,
                               form.lblPowerNoti, form.lblDashIcon, form.Label17, form.lblDNS}
        PumpUntil(Function() rows.All(Function(row) Not row.Text.Contains("Checking")))
        Return form
    End Function

    ''' <summary>
    ''' Setting SelectedItem from code does not raise SelectionChangeCommitted, so the event is
    ''' raised explicitly, along with the worker its handler starts.
    ''' </summary>
    Private Shared Sub Choose(box As ComboBox, item As String, worker As BackgroundWorker)
        box.SelectedItem = item
        Raise(box, "OnSelectionChangeCommitted", worker)
    End Sub

    <Fact>
    Sub SystemClockRowHidesTheClockAndKeepsTheOtherIcons()
        MakeRoot("ToolboxTheme=Terminal")
        ' With "rotate,clock" the row reads Hidden; showing the clock must remove only "clock" and
        ' leave "rotate".
        Put("secure", "icon_blacklist", "rotate,clock")
        Using form = OpenSettings()
            Assert.Equal("    System Clock: Hidden", form.lblSysClock.Text)
            Assert.True(form.cbSysClock.Visible)
            Assert.Equal("Hidden", form.cbSysClock.Text)
            Choose(form.cbSysClock, "Shown", form.ToggleClock)
            Assert.Equal("rotate", Setting("secure", "icon_blacklist"))
            Assert.Equal("    System Clock: Shown", form.lblSysClock.Text)
            ' Toggling hides the loader only after the re-check, so a hidden loader shows that the
            ' whole toggle has finished.
            Assert.False(form.Load1.Visible)
        End Using
    End Sub

    <Fact>
    Sub AnimationScalesRowWritesAllThreeScales()
        MakeRoot("ToolboxTheme=Terminal")
        ' 0.5 is shown as "0.5x". Choosing Off must write "0" to all three scales, not just the
        ' one the row reads back.
        Put("global", "window_animation_scale", "0.5")
        Using form = OpenSettings()
            Assert.Equal("    Animation Scales: 0.5x", form.lblAnimScale.Text)
            Choose(form.cbScale, "Off", form.ToggleAnimationScale)
            For Each key In {"window_animation_scale", "transition_animation_scale", "animator_duration_scale"}
                Assert.Equal("0", Setting("global", key))
            Next
            Assert.Equal("    Animation Scales: Off", form.lblAnimScale.Text)
        End Using
    End Sub

    <Fact>
    Sub NavigationBarRowHidesTheBar()
        MakeRoot("ToolboxTheme=Terminal")
        Using form = OpenSettings()
            ' With neither bar hidden, the row starts Shown, and hiding the navigation bar alone
            ' writes only its own entry.
            Assert.Equal("    Navigation Bar: Shown", form.lblNavbar.Text)
            Choose(form.cbNavbar, "Hidden", form.ToggleNavibar)
            Assert.Equal("immersive.navigation=*", Setting("global", "policy_control"))
            Assert.Equal("    Navigation Bar: Hidden", form.lblNavbar.Text)
        End Using
    End Sub

    <Fact>
    Sub StatusBarRowFlipsTheBar()
        MakeRoot("ToolboxTheme=Terminal")
        ' Only the status bar is hidden, so flipping it calls PutPolicyControl(False, False),
        ' which writes "null".
        Put("global", "policy_control", "immersive.status=*")
        Using form = OpenSettings()
            Assert.Equal("    Status Bar: Hidden", form.lblStatusBar.Text)
            Assert.True(form.Toggle5.Visible)
            Raise(form.Toggle5, "OnClick", form.ToggleStatusBar)
            Assert.Equal("null", Setting("global", "policy_control"))
            Assert.Equal("    Status Bar: Shown", form.lblStatusBar.Text)
        End Using
    End Sub

    <Fact>
    Sub PolicyControlHoldsBothBars()
        MakeRoot("ToolboxTheme=Terminal")
        ' Hiding the navigation bar while the status bar is hidden gives immersive.full=*.
        ' Flipping the status bar from there keeps the navigation bar, leaving
        ' immersive.navigation=*.
        Put("global", "policy_control", "immersive.status=*")
        Using form = OpenSettings()
            Choose(form.cbNavbar, "Hidden", form.ToggleNavibar)
            Assert.Equal("immersive.full=*", Setting("global", "policy_control"))
            Raise(form.Toggle5, "OnClick", form.ToggleStatusBar)
            Assert.Equal("immersive.navigation=*", Setting("global", "policy_control"))
            Assert.Equal("    Status Bar: Shown", form.lblStatusBar.Text)
        End Using
    End Sub

    <Fact>
    Sub DoNotDisturbRowFlipsTheFullPanel()
        MakeRoot("ToolboxTheme=Terminal")
        Put("secure", "sysui_show_full_zen", "1")
        Using form = OpenSettings()
            Assert.Equal("    Do Not Disturb (Volume Panel): Enabled", form.lbldontDisturb.Text)
            Raise(form.Toggle6, "OnClick", form.ToggleDoNotDisturb)
            Assert.Equal("0", Setting("secure", "sysui_show_full_zen"))
            Assert.Equal("    Do Not Disturb (Volume Panel): Disabled", form.lbldontDisturb.Text)
        End Using
    End Sub

    <Fact>
    Sub PowerNotificationRowFlipsTheSlider()
        MakeRoot("ToolboxTheme=Terminal")
        ' With no value seeded, the setting does not read "1", so the row starts Disabled and a
        ' flip writes "1".
        Using form = OpenSettings()
            Assert.Equal("    Power Notification Controls: Disabled", form.lblPowerNoti.Text)
            Raise(form.Toggle7, "OnClick", form.TogglePower)
            Assert.Equal("1", Setting("secure", "show_importance_slider"))
            Assert.Equal("    Power Notification Controls: Enabled", form.lblPowerNoti.Text)
        End Using
    End Sub

    <Fact>
    Sub DashboardRowHidesTheIconAndKeepsTheOtherIcons()
        MakeRoot("ToolboxTheme=Terminal")
        ' The dashboard entry is appended after the existing "clock", and the clock row keeps its
        ' Hidden state.
        Put("secure", "icon_blacklist", "clock")
        Using form = OpenSettings()
            Assert.Equal("    Device Dashboard Icon: Shown", form.lblDashIcon.Text)
            Raise(form.Toggle8, "OnClick", form.ToggleDashIcon)
            Assert.Equal("clock,dashboard", Setting("secure", "icon_blacklist"))
            Assert.Equal("    Device Dashboard Icon: Hidden", form.lblDashIcon.Text)
            Assert.Equal("    System Clock: Hidden", form.lblSysClock.Text)
        End Using
    End Sub

    <Fact>
    Sub DisplayTimeoutRowWritesTheChoice()
        MakeRoot("ToolboxTheme=Terminal")
        ' 60000 matches the "1 minute" item; choosing "10 minutes" writes 600000.
        Put("system", "screen_off_timeout", "60000")
        Using form = OpenSettings()
            Assert.Equal("    Display Timeout: 1 minute", form.Label17.Text)
            Choose(form.cbTimeout, "10 minutes", form.ToggleDisTimeout)
            Assert.Equal("600000", Setting("system", "screen_off_timeout"))
            Assert.Equal("    Display Timeout: 10 minutes", form.Label17.Text)
        End Using
    End Sub

    <Fact>
    Sub DisplayTimeoutWithNoMatchingItemShowsSeconds()
        MakeRoot("ToolboxTheme=Terminal")
        ' 45000 matches no item, so both row and box show "45 seconds". Toggle10 parses that text
        ' back and writes 45000 unchanged.
        Put("system", "screen_off_timeout", "45000")
        Using form = OpenSettings()
            Assert.Equal("    Display Timeout: 45 seconds", form.Label17.Text)
            Assert.Equal("45 seconds", form.cbTimeout.Text)
            Raise(form.Toggle10, "OnClick", form.ToggleDisTimeout)
            Assert.Equal("45000", Setting("system", "screen_off_timeout"))
        End Using
    End Sub

    <Fact>
    Sub CustomTimeoutWritesTheSumOfItsFields()
        MakeRoot("ToolboxTheme=Terminal")
        Using form = OpenSettings()
            ' Choosing the custom item only opens the panel. The write starts from Button1, and
            ' its worker is waited on before asserting.
            Choose(form.cbTimeout, "Custom Timeout...", form.ToggleDisTimeout)
            Assert.True(form.pnlCustTimeout.Visible)
            form.nudHour.Value = 1
            form.nudMin.Value = 2
            form.nudSec.Value = 3
            form.Button1.PerformClick()
            PumpUntil(Function() Not form.ToggleDisTimeout.IsBusy)
            Assert.False(form.pnlCustTimeout.Visible)
            ' 1 h 2 min 3 s is 3723000 ms, which matches no item and so is shown in seconds.
            Assert.Equal("3723000", Setting("system", "screen_off_timeout"))
            Assert.Equal("    Display Timeout: 3723 seconds", form.Label17.Text)
        End Using
    End Sub

    <Fact>
    Sub DnsResolverRowPicksAProvider()
        MakeRoot("ToolboxTheme=Terminal")
        ' The Google host maps back to its provider name. Choosing Cloudflare writes its host, and
        ' Off writes mode "off".
        Put("global", "private_dns_mode", "hostname")
        Put("global", "private_dns_specifier", "dns.google")
        Using form = OpenSettings()
            Assert.Equal("    DNS Resolver: Google", form.lblDNS.Text)
            Choose(form.cbResolver, "Cloudflare", form.ToggleResolver)
            Assert.Equal("1dot1dot1dot1.cloudflare-dns.com", Setting("global", "private_dns_specifier"))
            Assert.Equal("    DNS Resolver: Cloudflare", form.lblDNS.Text)
            Choose(form.cbResolver, "Off", form.ToggleResolver)
            Assert.Equal("off", Setting("global", "private_dns_mode"))
            Assert.Equal("    DNS Resolver: Off", form.lblDNS.Text)
        End Using
    End Sub

    <Fact>
    Sub DnsResolverNeedsAndroid9()
        MakeRoot("ToolboxTheme=Terminal")
        ' SDK 25 is below 28, so the row explains the requirement and the resolver box is never
        ' shown.
        SetDevice(Path.Combine("props", "ro.build.version.sdk"), "25")
        Using form = OpenSettings()
            Assert.Equal("    DNS Resolver: Requires Android 9 or newer", form.lblDNS.Text)
            Assert.False(form.cbResolver.Visible)
        End Using
    End Sub

    <Fact>
    Sub SectionLabelsPlaceTheirPanelAndGeneralPutsThemBack()
        MakeRoot("ToolboxTheme=Terminal")
        Using form = OpenSettings()
            ' Keeps the network panel's starting position for comparison once lblGeneral puts it
            ' back. After the label click, the panel sits at the fixed spot as child index 0.
            Dim parked As Point = form.pnlNetwork.Location
            Raise(form.lblNetwork, "OnClick", form.CheckAndroidVer)
            Assert.Equal(New Point(11, 93), form.pnlNetwork.Location)
            Assert.Equal(0, form.Controls.GetChildIndex(form.pnlNetwork))
            Raise(form.lblGeneral, "OnClick", form.CheckAndroidVer)
            Assert.Equal(parked, form.pnlNetwork.Location)
        End Using
    End Sub
End Class
