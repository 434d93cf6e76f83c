Imports System.ComponentModel

Partial Public Class ModifySys

    ''' <summary>
    ''' The device's SDK level, kept by CheckAndroidVer before the other checks start.
    ''' </summary>
    Private androidSdk As Integer
    ''' <summary>
    ''' Where the designer parks the section panels; lblGeneral puts them back there.
    ''' </summary>
    Private panelPlaces As Dictionary(Of Panel, Point)

    ''' <summary>
    ''' TimeoutItems and TimeoutValues are parallel: the item at an index names the milliseconds at
    ''' the same index, so 60000 at index 2 pairs with "1 minute". TimeoutText and
    ''' TimeoutMilliseconds both translate through that shared index, so the two arrays must keep
    ''' the same length and order.
    ''' </summary>
    Private ReadOnly TimeoutItems As String() = {"15 seconds", "30 seconds", "1 minute", "2 minutes", "5 minutes", "10 minutes", "30 minutes"}
    Private ReadOnly TimeoutValues As Integer() = {15000, 30000, 60000, 120000, 300000, 600000, 1800000}
    ''' <summary>
    ''' DnsProviders and DnsHosts are parallel in the same way: a provider's name and its private
    ''' DNS hostname share an index. CheckResolver uses them host to name, ToggleResolver name to
    ''' host.
    ''' </summary>
    Private ReadOnly DnsProviders As String() = {"AdGuard", "Cloudflare", "Google"}
    Private ReadOnly DnsHosts As String() = {"dns.adguard.com", "1dot1dot1dot1.cloudflare-dns.com", "dns.google"}

#Region "Device"
    ''' <summary>
    ''' Reads one Android setting for the user in MainMenu.ForegroundUID. Trim drops the line break
    ''' adb prints, so callers can compare the result directly with "1", "off" or "null"; the checks
    ''' treat "null" as the unset value.
    ''' </summary>
    Private Function GetSetting(space As String, key As String) As String
        Return adb("/c adb shell settings --user " & MainMenu.ForegroundUID & " get " & space & " " & key, False).Trim()
    End Function

    ''' <summary>
    ''' Writes with the same user as GetSetting. The value goes onto the command line unquoted, so a
    ''' caller whose value may be empty quotes it itself.
    ''' </summary>
    Private Sub PutSetting(space As String, key As String, value As String)
        adb("/c adb shell settings --user " & MainMenu.ForegroundUID & " put " & space & " " & key & " " & value, False)
    End Sub

    ''' <summary>
    ''' Matches whole comma-separated entries: with icon_blacklist "rotate,clock", the icon "clock"
    ''' is found and "lock" is not.
    ''' </summary>
    Private Function Blacklisted(icon As String) As Boolean
        Return GetSetting("secure", "icon_blacklist").Split(","c).Contains(icon)
    End Function

    ''' <summary>
    ''' Adds the icon to icon_blacklist or removes it, keeping the other entries.
    ''' </summary>
    Private Sub SetBlacklisted(icon As String, hidden As Boolean)
        ' Drops empty parts, the literal "null" an unset setting reads as, and the icon itself.
        ' Hiding twice therefore never duplicates the icon, and showing removes it: "rotate,clock"
        ' shown gives ["rotate"].
        Dim entries As List(Of String) = GetSetting("secure", "icon_blacklist").Split(","c).Where(Function(x) x <> "" AndAlso x <> "null" AndAlso x <> icon).ToList()
        If hidden Then entries.Add(icon)
        ' Single quotes let the device shell take the joined list as one argument, even when it is
        ' empty.
        PutSetting("secure", "icon_blacklist", "'" & String.Join(",", entries) & "'")
    End Sub

    ''' <summary>
    ''' Uses a substring match on the whole policy. Because immersive.full counts as hiding either
    ''' bar, each row reads Hidden when both bars are hidden.
    ''' </summary>
    Private Function BarHidden(entry As String) As Boolean
        Dim policy As String = GetSetting("global", "policy_control")
        Return policy.Contains(entry) OrElse policy.Contains("immersive.full")
    End Function

    ''' <summary>
    ''' policy_control holds both bars: both hidden is immersive.full, one of them its own entry.
    ''' </summary>
    Private Sub PutPolicyControl(navigationHidden As Boolean, statusHidden As Boolean)
        ' "null" stands for neither bar hidden; with both flags False, no branch replaces it.
        Dim policy As String = "null"
        If navigationHidden AndAlso statusHidden Then
            policy = "immersive.full=*"
        ElseIf navigationHidden Then
            policy = "immersive.navigation=*"
        ElseIf statusHidden Then
            policy = "immersive.status=*"
        End If
        PutSetting("global", "policy_control", policy)
    End Sub
#End Region

#Region "Rows"
    ''' <summary>
    ''' Writes a row's state into its label, in the designer's "    Title: State" form.
    ''' </summary>
    Private Sub ShowState(row As Label, title As String, state As String)
        ' Checks and toggles run on BackgroundWorker threads, so label changes are marshalled to
        ' the UI thread with Invoke, which waits until the change is done.
        Invoke(Sub() row.Text = "    " & title & ": " & state)
    End Sub

    Private Sub ShowChoice(row As Label, title As String, choices As ComboBox, items As String(), state As String)
        ShowState(row, title, state)
        Invoke(Sub()
                   ' Checks run again after every toggle, so items are added only while the box is
                   ' empty; otherwise each re-check would append the list again. An empty items
                   ' array adds nothing.
                   If choices.Items.Count = 0 Then choices.Items.AddRange(items)
                   ' Setting Text rather than SelectedItem also shows a state that is not among
                   ' the items, such as "45 seconds".
                   choices.Text = state
                   choices.Visible = True
               End Sub)
    End Sub

    Private Sub ShowToggle(row As Label, title As String, toggle As PictureBox, state As String)
        ShowState(row, title, state)
        Invoke(Sub() toggle.Visible = True)
    End Sub

    ''' <summary>
    ''' What every Toggle worker does: shows the row's loader picture and "Toggling..." label,
    ''' writes the change, reads the row back as its Check does and hides them again.
    ''' </summary>
    Private Sub Toggling(loader As PictureBox, busy As Label, change As Action, check As Action)
        ' Order matters. The loader shows before the change, and check runs on this same worker
        ' thread after change returns, so the row shows the value read back from the device before
        ' the loader hides.
        Invoke(Sub()
                   loader.Visible = True
                   busy.Visible = True
               End Sub)
        change()
        check()
        Invoke(Sub()
                   loader.Visible = False
                   busy.Visible = False
               End Sub)
    End Sub

    Private Shared Function ShownOrHidden(hidden As Boolean) As String
        Return If(hidden, "Hidden", "Shown")
    End Function

    Private Shared Function EnabledOrDisabled(value As String) As String
        ' Only exactly "1" counts as enabled; "0", "null" or any other output shows Disabled.
        Return If(value = "1", "Enabled", "Disabled")
    End Function

    Private Function TimeoutText(milliseconds As Integer) As String
        ' Known values map to their item text: 600000 finds index 5 and gives "10 minutes". Other
        ' values are shown in whole seconds by integer division, so 45000 gives "45 seconds" and
        ' 1500 gives "1 seconds".
        Dim index As Integer = Array.IndexOf(TimeoutValues, milliseconds)
        Return If(index = -1, milliseconds \ 1000 & " seconds", TimeoutItems(index))
    End Function

    Private Function TimeoutMilliseconds(text As String) As Integer
        ' Inverse of TimeoutText: "1 minute" gives 60000. Text not in TimeoutItems is read by Val
        ' from its leading number, so "45 seconds" gives 45000, and text with no leading number
        ' gives 0.
        Dim index As Integer = Array.IndexOf(TimeoutItems, text)
        Return If(index = -1, CInt(Val(text)) * 1000, TimeoutValues(index))
    End Function
#End Region

#Region "Load and sections"
    Private Sub ModifySys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captured on load, before any section label has moved a panel, so lblGeneral can restore
        ' these positions.
        panelPlaces = New Dictionary(Of Panel, Point) From {{pnlSysUI, pnlSysUI.Location}, {pnlDisplay, pnlDisplay.Location}, {pnlNetwork, pnlNetwork.Location}}
        ApplyTheme.SetTheme(Me)
        ' Every device read starts from this worker, so the form shows before any adb call
        ' returns.
        CheckAndroidVer.RunWorkerAsync()
    End Sub

    Private Sub lblNetwork_Click(sender As Object, e As EventArgs) Handles lblNetwork.Click, lblSysUI.Click, lblDisplay.Click
        ' One handler serves three labels; any sender other than lblSysUI or lblDisplay selects
        ' pnlNetwork.
        Dim section As Panel = If(sender Is lblSysUI, pnlSysUI, If(sender Is lblDisplay, pnlDisplay, pnlNetwork))
        ' Every section goes to the same spot. BringToFront makes it child index 0, so it covers
        ' the panel shown before it.
        section.Location = New Point(11, 93)
        section.BringToFront()
    End Sub

    Private Sub lblGeneral_Click(sender As Object, e As EventArgs) Handles lblGeneral.Click
        ' Restores all three panels, whichever of them was moved.
        For Each place In panelPlaces
            place.Key.Location = place.Value
        Next
    End Sub

    Private Sub pnlSysUI_Paint(sender As Object, e As PaintEventArgs) Handles pnlSysUI.Paint

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Dispose()
    End Sub

    Private Sub lblRunModifer_Click(sender As Object, e As EventArgs) Handles lblRunModifer.Click
        QuickStatus.Show()
    End Sub
#End Region

#Region "Checks"
    Private Sub CheckAndroidVer_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckAndroidVer.DoWork
        ' Val reads the leading number and ignores the trailing line break. Empty output gives 0,
        ' which CheckResolver treats as below Android 9.
        androidSdk = CInt(Val(adb("/c adb shell getprop ro.build.version.sdk", False)))
        ' androidSdk is set before any check starts, which CheckResolver depends on. The nine
        ' checks then run in parallel, each on its own worker, and each writes only its own row.
        For Each check In {CheckSysClock, CheckAnimScale, CheckNaviBar, CheckStatusBar, CheckdontDisturb, CheckPowerNoti, CheckDeviceDash, CheckDisTimeout, CheckResolver}
            check.RunWorkerAsync()
        Next
    End Sub

    Private Sub CheckSysClock_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckSysClock.DoWork
        ShowChoice(lblSysClock, "System Clock", cbSysClock, {"Shown", "Hidden"}, ShownOrHidden(Blacklisted("clock")))
    End Sub

    Private Sub CheckAnimScale_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckAnimScale.DoWork
        ' An unset scale reads "null" and is shown as the 1x default. Otherwise 0 shows "Off", and
        ' other values are formatted with the invariant culture, so "0.5" gives "0.5x" with a
        ' point on every machine, matching the items.
        Dim scale As String = GetSetting("global", "window_animation_scale")
        Dim state As String = "1x"
        If scale <> "null" Then
            state = If(Val(scale) = 0, "Off", Val(scale).ToString(Globalization.CultureInfo.InvariantCulture) & "x")
        End If
        ShowChoice(lblAnimScale, "Animation Scales", cbScale, {"Off", "0.5x", "1x", "1.5x", "2x", "5x", "10x"}, state)
    End Sub

    Private Sub CheckNaviBar_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckNaviBar.DoWork
        ShowChoice(lblNavbar, "Navigation Bar", cbNavbar, {"Shown", "Hidden"}, ShownOrHidden(BarHidden("immersive.navigation")))
    End Sub

    Private Sub CheckStatusBar_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckStatusBar.DoWork
        ShowToggle(lblStatusBar, "Status Bar", Toggle5, ShownOrHidden(BarHidden("immersive.status")))
    End Sub

    Private Sub CheckdontDisturb_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckdontDisturb.DoWork
        ShowToggle(lbldontDisturb, "Do Not Disturb (Volume Panel)", Toggle6, EnabledOrDisabled(GetSetting("secure", "sysui_show_full_zen")))
    End Sub

    Private Sub CheckPowerNoti_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckPowerNoti.DoWork
        ShowToggle(lblPowerNoti, "Power Notification Controls", Toggle7, EnabledOrDisabled(GetSetting("secure", "show_importance_slider")))
    End Sub

    Private Sub CheckDeviceDash_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckDeviceDash.DoWork
        ShowToggle(lblDashIcon, "Device Dashboard Icon", Toggle8, ShownOrHidden(Blacklisted("dashboard")))
    End Sub

    Private Sub CheckDisTimeout_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckDisTimeout.DoWork
        Dim state As String = TimeoutText(CInt(Val(GetSetting("system", "screen_off_timeout"))))
        ' No items are passed, so the box keeps whatever items it already holds. Toggle10, which
        ' rewrites the shown value, becomes visible only after the timeout has been read.
        ShowChoice(Label17, "Display Timeout", cbTimeout, {}, state)
        Invoke(Sub() Toggle10.Visible = True)
    End Sub

    Private Sub CheckResolver_DoWork(sender As Object, e As DoWorkEventArgs) Handles CheckResolver.DoWork
        ' SDK 28 is Android 9. Returning before ShowChoice leaves cbResolver hidden, with the row
        ' saying why.
        If androidSdk < 28 Then
            ShowState(lblDNS, "DNS Resolver", "Requires Android 9 or newer")
            Return
        End If
        Dim mode As String = GetSetting("global", "private_dns_mode")
        Dim state As String = "Automatic"
        ' Mode "off" shows Off. "hostname" shows the provider whose host is set, or the host
        ' itself when it is not in DnsHosts. Any other mode, "null" and "opportunistic" included,
        ' shows Automatic.
        If mode = "off" Then
            state = "Off"
        ElseIf mode = "hostname" Then
            Dim host As String = GetSetting("global", "private_dns_specifier")
            Dim index As Integer = Array.IndexOf(DnsHosts, host)
            state = If(index = -1, host, DnsProviders(index))
        End If
        ShowChoice(lblDNS, "DNS Resolver", cbResolver, {"Off", "Automatic", "AdGuard", "Cloudflare", "Google"}, state)
    End Sub
#End Region

#Region "Toggles"
    Private Sub FlipSetting(key As String)
        ' Flips between "1" and "0". An unset value reads "null", which is not "1", so it becomes
        ' "1".
        PutSetting("secure", key, If(GetSetting("secure", key) = "1", "0", "1"))
    End Sub

    Private Sub cbSysClock_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbSysClock.SelectionChangeCommitted
        ' The chosen item is passed as the worker's argument, so DoWork need not read the control
        ' off the UI thread. The IsBusy guard drops a choice made while a change is still running,
        ' since RunWorkerAsync throws on a busy worker.
        If Not ToggleClock.IsBusy Then ToggleClock.RunWorkerAsync(cbSysClock.SelectedItem)
    End Sub

    Private Sub ToggleClock_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleClock.DoWork
        ' The check is called directly, not through its own worker, so it runs inside Toggling on
        ' this thread; it does not use the sender and e it is passed.
        Toggling(Load1, lblTogg1, Sub() SetBlacklisted("clock", e.Argument = "Hidden"), Sub() CheckSysClock_DoWork(sender, e))
    End Sub

    Private Sub cbScale_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbScale.SelectionChangeCommitted
        If Not ToggleAnimationScale.IsBusy Then ToggleAnimationScale.RunWorkerAsync(cbScale.SelectedItem)
    End Sub

    Private Sub ToggleAnimationScale_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleAnimationScale.DoWork
        ' "Off" is written as 0, and the other items lose their x, so "1.5x" writes 1.5.
        Dim scale As String = If(e.Argument = "Off", "0", e.Argument.Replace("x", ""))
        Toggling(PictureBox2, Label14,
                 Sub()
                     ' All three scales get the same value, though the row reads back only
                     ' window_animation_scale.
                     For Each key In {"window_animation_scale", "transition_animation_scale", "animator_duration_scale"}
                         PutSetting("global", key, scale)
                     Next
                 End Sub,
                 Sub() CheckAnimScale_DoWork(sender, e))
    End Sub

    Private Sub cbNavbar_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbNavbar.SelectionChangeCommitted
        If Not ToggleNavibar.IsBusy Then ToggleNavibar.RunWorkerAsync(cbNavbar.SelectedItem)
    End Sub

    Private Sub ToggleNavibar_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleNavibar.DoWork
        ' policy_control holds both bars in one value, so the status bar's current state is read
        ' from the device and passed along. Hiding the navigation bar while the status bar is
        ' hidden writes immersive.full=*.
        Toggling(PictureBox1, Label8, Sub() PutPolicyControl(e.Argument = "Hidden", BarHidden("immersive.status")), Sub() CheckNaviBar_DoWork(sender, e))
    End Sub

    Private Sub Toggle5_Click(sender As Object, e As EventArgs) Handles Toggle5.Click
        If Not ToggleStatusBar.IsBusy Then ToggleStatusBar.RunWorkerAsync()
    End Sub

    Private Sub ToggleStatusBar_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleStatusBar.DoWork
        ' Inverts the status bar and keeps the navigation bar. From immersive.full=* both reads
        ' are True, so the call is PutPolicyControl(True, False), which writes
        ' immersive.navigation=*.
        Toggling(PictureBox8, Label9, Sub() PutPolicyControl(BarHidden("immersive.navigation"), Not BarHidden("immersive.status")), Sub() CheckStatusBar_DoWork(sender, e))
    End Sub

    Private Sub Toggle6_Click(sender As Object, e As EventArgs) Handles Toggle6.Click
        If Not ToggleDoNotDisturb.IsBusy Then ToggleDoNotDisturb.RunWorkerAsync()
    End Sub

    Private Sub ToggleDoNotDisturb_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleDoNotDisturb.DoWork
        Toggling(PictureBox6, Label11, Sub() FlipSetting("sysui_show_full_zen"), Sub() CheckdontDisturb_DoWork(sender, e))
    End Sub

    Private Sub Toggle7_Click(sender As Object, e As EventArgs) Handles Toggle7.Click
        If Not TogglePower.IsBusy Then TogglePower.RunWorkerAsync()
    End Sub

    Private Sub TogglePower_DoWork(sender As Object, e As DoWorkEventArgs) Handles TogglePower.DoWork
        Toggling(PictureBox4, Label10, Sub() FlipSetting("show_importance_slider"), Sub() CheckPowerNoti_DoWork(sender, e))
    End Sub

    Private Sub Toggle8_Click(sender As Object, e As EventArgs) Handles Toggle8.Click
        If Not ToggleDashIcon.IsBusy Then ToggleDashIcon.RunWorkerAsync()
    End Sub

    Private Sub ToggleDashIcon_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleDashIcon.DoWork
        ' Reads the current entry and writes the opposite, keeping the other icons in the list.
        Toggling(PictureBox10, Label15, Sub() SetBlacklisted("dashboard", Not Blacklisted("dashboard")), Sub() CheckDeviceDash_DoWork(sender, e))
    End Sub

    Private Sub cbTimeout_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbTimeout.SelectionChangeCommitted
        ' The custom item writes nothing; it opens the panel, whose Button1 starts the worker with
        ' the summed duration. Any other item is converted to milliseconds here, on the UI thread.
        If cbTimeout.SelectedItem = "Custom Timeout..." Then
            pnlCustTimeout.Visible = True
            pnlCustTimeout.BringToFront()
        ElseIf Not ToggleDisTimeout.IsBusy Then
            ToggleDisTimeout.RunWorkerAsync(TimeoutMilliseconds(cbTimeout.SelectedItem))
        End If
    End Sub

    Private Sub Toggle10_Click(sender As Object, e As EventArgs) Handles Toggle10.Click
        ' Rewrites whatever the box shows, so a device value that is not an item, like "45
        ' seconds", is parsed back to 45000.
        If Not ToggleDisTimeout.IsBusy Then ToggleDisTimeout.RunWorkerAsync(TimeoutMilliseconds(cbTimeout.Text))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not ToggleDisTimeout.IsBusy Then
            ' Hours, minutes and seconds are summed and scaled to milliseconds: 1, 2 and 3 give
            ' (3600 + 120 + 3) × 1000 = 3723000, which the row then shows as "3723 seconds". The
            ' panel closes only when the worker was free to start.
            ToggleDisTimeout.RunWorkerAsync(CInt((nudHour.Value * 3600 + nudMin.Value * 60 + nudSec.Value) * 1000))
            pnlCustTimeout.Visible = False
        End If
    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click
        ' Closes the custom panel without writing anything.
        pnlCustTimeout.Visible = False
    End Sub

    Private Sub ToggleDisTimeout_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleDisTimeout.DoWork
        Toggling(PictureBox7, Label16, Sub() PutSetting("system", "screen_off_timeout", e.Argument), Sub() CheckDisTimeout_DoWork(sender, e))
    End Sub

    Private Sub cbResolver_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbResolver.SelectionChangeCommitted
        If Not ToggleResolver.IsBusy Then ToggleResolver.RunWorkerAsync(cbResolver.SelectedItem)
    End Sub

    Private Sub ToggleResolver_DoWork(sender As Object, e As DoWorkEventArgs) Handles ToggleResolver.DoWork
        ' Only the three named providers are found; "Off" and "Automatic" give -1.
        Dim index As Integer = Array.IndexOf(DnsProviders, e.Argument)
        Toggling(pbLoadDns, lblToggleDns,
                 Sub()
                     If index <> -1 Then
                         PutSetting("global", "private_dns_specifier", DnsHosts(index))
                         PutSetting("global", "private_dns_mode", "hostname")
                     Else
                         ' Anything other than "Off" here is "Automatic". It is written as
                         ' opportunistic, which CheckResolver shows as Automatic again.
                         PutSetting("global", "private_dns_mode", If(e.Argument = "Off", "off", "opportunistic"))
                     End If
                 End Sub,
                 Sub() CheckResolver_DoWork(sender, e))
    End Sub
#End Region
End Class
