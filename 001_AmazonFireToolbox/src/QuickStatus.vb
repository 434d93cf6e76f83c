' A Windows form for viewing and editing the device's quick-settings tile list over adb.
' ReadConfiguration runs when the form is shown. It reads the secure sysui_qs_tiles setting, maps
' each device tile id to a display name in lbAdded, and puts every known name not found there into
' lbAvailable. The user rearranges the two lists. ApplyTiles then maps lbAdded back to device ids
' in list order and writes them with one settings put. The two BackgroundWorkers touch controls
' only through Invoke, and IsBusy checks keep each worker from being started twice.
Partial Public Class QuickStatus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Application folder, used as the base for the bin and adb paths of the flow file copied in
    ''' ApplyTiles_DoWork.
    ''' </summary>
    Public Shared rootDirectory As String = My.Application.Info.DirectoryPath

    Friend WithEvents lblTogg1 As Label
    Friend WithEvents Load1 As PictureBox
    Friend WithEvents btnToggleMore As Button
    ''' <summary>
    ''' Fills both lists from the device; started on Shown and again after the defaults are
    ''' restored.
    ''' </summary>
    Friend WithEvents ReadConfiguration As System.ComponentModel.BackgroundWorker
    Friend WithEvents lbAvailable As ListBox
    Friend WithEvents lbAdded As ListBox
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' Builds the tile string from lbAdded and writes it to the device; started only from
    ''' Button1_Click.
    ''' </summary>
    Friend WithEvents ApplyTiles As System.ComponentModel.BackgroundWorker
    Friend WithEvents gbOptions As GroupBox
    Friend WithEvents Panel1 As Panel

    Private Sub ReadConfiguration_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ReadConfiguration.DoWork
        ' Each name ends with a comma so Replace("Name,", "") removes exactly one whole entry;
        ' whatever survives becomes the available list.
        Dim availableTiles As String = "WIFI,Bluetooth,Airplane Mode,Do Not Disturb,Blue Shade,Low Power Mode,Camera,Auto-rotate,Cast,Location,Battery,Custom Tile 1,Custom Tile 2,Custom Tile 3,Custom Tile 4,Custom Tile 5,Custom Tile 6,"
        ' The command output is taken as the current comma-separated tile list, e.g.
        ' "wifi,bt,custom(pkg/.Svc$Tile1)".
        Dim deviceTiles As String = adb("/c adb shell settings --user " & MainMenu.ForegroundUID & " get secure sysui_qs_tiles", False)
        deviceTiles = deviceTiles.Trim()
        ' RemoveEmptyEntries drops the empty item a trailing comma would give; an empty setting
        ' yields zero entries and both loops below are skipped.
        Dim deviceEntries() = deviceTiles.Split(",".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
        Dim qty = deviceEntries.Count
        Dim xx As Integer = 0

        While xx <> qty
            Dim x As String = deviceEntries(xx)
            ' Known built-in ids get a display name and are struck from availableTiles; unknown
            ' ids match no case and are silently left out of both lists.
            Select Case x
                Case "wifi"
                    Invoke(Sub() lbAdded.Items.Add("WIFI"))
                    availableTiles = availableTiles.Replace("WIFI,", "")
                Case "bt"
                    Invoke(Sub() lbAdded.Items.Add("Bluetooth"))
                    availableTiles = availableTiles.Replace("Bluetooth,", "")
                Case "airplane"
                    Invoke(Sub() lbAdded.Items.Add("Airplane Mode"))
                    availableTiles = availableTiles.Replace("Airplane Mode,", "")
                Case "dnd"
                    Invoke(Sub() lbAdded.Items.Add("Do Not Disturb"))
                    availableTiles = availableTiles.Replace("Do Not Disturb,", "")
                Case "moonlight"
                    Invoke(Sub() lbAdded.Items.Add("Blue Shade"))
                    availableTiles = availableTiles.Replace("Blue Shade,", "")
                Case "lowpower"
                    Invoke(Sub() lbAdded.Items.Add("Low Power Mode"))
                    availableTiles = availableTiles.Replace("Low Power Mode,", "")
                Case "camera"
                    Invoke(Sub() lbAdded.Items.Add("Camera"))
                    availableTiles = availableTiles.Replace("Camera,", "")
                Case "rotation"
                    Invoke(Sub() lbAdded.Items.Add("Auto-rotate"))
                    availableTiles = availableTiles.Replace("Auto-rotate,", "")
                Case "cast"
                    Invoke(Sub() lbAdded.Items.Add("Cast"))
                    availableTiles = availableTiles.Replace("Cast,", "")
                Case "location"
                    Invoke(Sub() lbAdded.Items.Add("Location"))
                    availableTiles = availableTiles.Replace("Location,", "")
                Case "battery"
                    Invoke(Sub() lbAdded.Items.Add("Battery"))
                    availableTiles = availableTiles.Replace("Battery,", "")

            End Select
            ' Checked separately from the Select above, since custom entries carry a package and
            ' service name and never equal a plain id.
            If x.Contains("custom") Then
                If x.Contains("$") Then
                    'get the part that follows the $ delimiter
                    Dim tileId As String = x.Split("$".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)(1)
                    ' Strips the closing parenthesis, so "Tile1)" becomes "Tile1" for the cases
                    ' below.
                    tileId = tileId.Replace(")", "").Trim()
                    Select Case tileId
                        Case "Tile1"
                            Invoke(Sub() lbAdded.Items.Add("Custom Tile 1"))
                            availableTiles = availableTiles.Replace("Custom Tile 1,", "")
                        Case "Tile2"
                            Invoke(Sub() lbAdded.Items.Add("Custom Tile 2"))
                            availableTiles = availableTiles.Replace("Custom Tile 2,", "")
                    End Select
                End If
            End If
            xx += 1
        End While
        '-----------------available tiles being found here--------------------
        Dim availableEntries() = availableTiles.Split(",".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
        qty = availableEntries.Count
        xx = 0

        ' Only names with a case here reach lbAvailable, in the order they stand in
        ' availableTiles.
        While xx <> qty
            Dim x As String = availableEntries(xx)
            Select Case x
                Case "Airplane Mode"
                    Invoke(Sub() lbAvailable.Items.Add("Airplane Mode"))
                Case "Auto-rotate"
                    Invoke(Sub() lbAvailable.Items.Add("Auto-rotate"))
                Case "Battery"
                    Invoke(Sub() lbAvailable.Items.Add("Battery"))
                Case "Blue Shade"
                    Invoke(Sub() lbAvailable.Items.Add("Blue Shade"))
                Case "Bluetooth"
                    Invoke(Sub() lbAvailable.Items.Add("Bluetooth"))
                Case "Camera"
                    Invoke(Sub() lbAvailable.Items.Add("Camera"))
                Case "Cast"
                    Invoke(Sub() lbAvailable.Items.Add("Cast"))
                Case "Do Not Disturb"
                    Invoke(Sub() lbAvailable.Items.Add("Do Not Disturb"))
                Case "Location"
                    Invoke(Sub() lbAvailable.Items.Add("Location"))
                Case "Low Power Mode"
                    Invoke(Sub() lbAvailable.Items.Add("Low Power Mode"))
                Case "WIFI"
                    Invoke(Sub() lbAvailable.Items.Add("WIFI"))
                Case "Custom Tile 1"
                    Invoke(Sub() lbAvailable.Items.Add("Custom Tile 1"))
                Case "Custom Tile 2"
                    Invoke(Sub() lbAvailable.Items.Add("Custom Tile 2"))
            End Select
            xx += 1
        End While
        'if null present then read the defaults and apply
        If deviceTiles.Contains("null") Then
            'remove all the controls from the board and reset them to the defaults.
            Invoke(Sub() lbAvailable.Items.Clear())
            Invoke(Sub() lbAdded.Items.Clear())
            Invoke(Sub() lbAdded.Items.Add("WIFI"))
            Invoke(Sub() lbAdded.Items.Add("Bluetooth"))
            Invoke(Sub() lbAdded.Items.Add("Airplane Mode"))
            Invoke(Sub() lbAdded.Items.Add("Do Not Disturb"))
            Invoke(Sub() lbAdded.Items.Add("Blue Shade"))
            Invoke(Sub() lbAdded.Items.Add("Low Power Mode"))
            Invoke(Sub() lbAdded.Items.Add("Camera"))
            Invoke(Sub() lbAdded.Items.Add("Auto-rotate"))
            Invoke(Sub() lbAvailable.Items.Add("Cast"))
            Invoke(Sub() lbAvailable.Items.Add("Location"))
            Invoke(Sub() lbAvailable.Items.Add("Battery"))
            Invoke(Sub() lbAvailable.Items.Add("Custom Tile 1"))
            Invoke(Sub() lbAvailable.Items.Add("Custom Tile 2"))
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The worker grays the button only while it runs, so IsBusy covers that and also the
        ' moments before it grays it and after it restores the colour.
        If Not ApplyTiles.IsBusy Then
            ' Runs only when no apply is in progress; a second RunWorkerAsync on a busy worker
            ' would throw.
            ApplyTiles.RunWorkerAsync()
        Else
            Return
        End If
    End Sub

    Private Sub ApplyTiles_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles ApplyTiles.DoWork
        'first get and save all the background worker values prior to calling the background threads. 
        'each thread can only edit whats created or called by its own thread and not that of another from a different function.
        Dim addedCount
        ' Gray text and the visible label and loader mark the apply as running; all three are
        ' reset once the settings put returns.
        Invoke(Sub() Button1.ForeColor = Color.Gray)
        Invoke(Sub() lblTogg1.Visible = True)
        Invoke(Sub() Load1.Visible = True)
        Dim currentuser As String = ForegroundUser()
        Dim final As String = ""

        Dim x As Integer
        ' Invoke waits for the UI thread to finish, so addedCount is set before the loop reads it.
        Invoke(Sub() addedCount = lbAdded.Items.Count)
        ' x starts at 0, so every item is read in list order; with an empty list final stays ""
        ' and an empty tile list is written.
        Do Until x = addedCount
            Dim item As String = lbAdded.Items.Item(x).ToString()
            Select Case item
                Case "WIFI"
                    ' Each case reverses a mapping from ReadConfiguration_DoWork, e.g. WIFI then
                    ' Camera gives "wifi,camera,". The trailing comma is left in, and the reader's
                    ' RemoveEmptyEntries ignores it.
                    final = final & "wifi,"
                Case "Bluetooth"
                    final = final & "bt,"
                Case "Airplane Mode"
                    final = final & "airplane,"
                Case "Do Not Disturb"
                    final = final & "dnd,"
                Case "Blue Shade"
                    final = final & "moonlight,"
                Case "Low Power Mode"
                    final = final & "lowpower,"
                Case "Camera"
                    final = final & "camera,"
                Case "Auto-rotate"
                    final = final & "rotation,"
                Case "Cast"
                    final = final & "cast,"
                Case "Location"
                    final = final & "location,"
                Case "Battery"
                    final = final & "battery,"
                Case "Custom Tile 1"
                    final = final & "custom(com.llamalab.automate/.AutomateTileService$Tile1),"
                Case "Custom Tile 2"
                    final = final & "custom(com.llamalab.automate/.AutomateTileService$Tile2),"
            End Select
            x += 1
        Loop
        ' The single quotes pass the value as one argument to the device shell, keeping the $ and
        ' parentheses of custom entries from being expanded there.
        adb("/c adb shell settings --user " & currentuser & " put secure sysui_qs_tiles '" & final & "'", False)
        Invoke(Sub() lblTogg1.Visible = False)
        Invoke(Sub() Load1.Visible = False)
        Invoke(Sub() Button1.ForeColor = SystemColors.HighlightText)
        ' The doubled quotes send the whole pipe to the device shell, so grep filters the package
        ' list on the device and only a matching line comes back.
        Dim automatePackage = adb("/c adb shell ""pm list packages --user " & MainMenu.ForegroundUID & " | grep com.llamalab.automate""", False)
        automatePackage.TrimEnd().TrimStart()
        ' If the tile-service app is installed, its flow file is copied into the adb folder.
        ' Otherwise the user is told that a reboot restores the default tiles and is offered the
        ' install.
        If automatePackage.Contains("package:com.llamalab.automate") Then
            Try
                ' CopyFile without overwrite throws when the target already exists; that and any
                ' other copy failure are swallowed.
                My.Computer.FileSystem.CopyFile(rootDirectory & "\bin\Automate\Flows\Custom Tile.flo", rootDirectory & "\adb\Custom Tile.flo")
            Catch ex As Exception
                'ignore failed writes
            End Try
        Else
            ' The message box is shown straight from the worker thread, which waits here until the
            ' user answers. ServiceNotification puts it on the active desktop and does not tie it
            ' to this form.
            Dim result As DialogResult = MessageBox.Show("Your custom tiles have been applied successfully!" & vbNewLine & vbNewLine & "Please note that the default tiles will be restored upon reboot and your custom configuration will be discarded by the system." & vbNewLine & vbNewLine & "However, with the help of Automate and a custom designed flow your configuration can be retained even if the system tries to restore the defaults." & vbNewLine & vbNewLine & "Would you like to install Automate and the Custom Quicksettings Tile flow?",
                               Text,
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button1,
                               MessageBoxOptions.ServiceNotification)
            ' Brings the form back to the front after the separate message box closes.
            Invoke(Sub() Activate())
            If result = DialogResult.Yes Then
                Invoke(Sub() Panel1.Visible = True)
            End If
        End If
    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub btnToggleMore_Click(sender As Object, e As EventArgs) Handles btnToggleMore.Click
        ' The button text holds the toggle state: ":" means the options group is hidden, "X" means
        ' it is shown.
        If btnToggleMore.Text = ":" Then
            gbOptions.Visible = True
            gbOptions.BringToFront()
            ' Brought forward again so the close button stays above the group that was just
            ' raised.
            btnToggleMore.BringToFront()
            btnToggleMore.Text = "X"
        Else
            gbOptions.Visible = False
            btnToggleMore.Text = ":"
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'moves every added tile back to the available list
        lbAvailable.Items.AddRange(lbAdded.Items)
        lbAdded.Items.Clear()
    End Sub

    Private Sub btnRestoreDef_Click(sender As Object, e As EventArgs) Handles btnRestoreDef.Click
        ' Moves every available tile into the added list; nothing reaches the device until Button1
        ' starts ApplyTiles.
        lbAdded.Items.AddRange(lbAvailable.Items)
        lbAvailable.Items.Clear()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Writes the default tile list directly; the lists are then refilled from the device
        ' instead of being set by hand.
        adb("/c adb shell settings --user " & MainMenu.ForegroundUID & " put secure sysui_qs_tiles wifi,bt,airplane,dnd,moonlight,lowpower,camera,rotation", False)
        ' A read still running is let finish first, as RunWorkerAsync throws while it is busy.
        Do While ReadConfiguration.IsBusy
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' Cleared before the reread because ReadConfiguration only adds items and never clears
        ' them, except in the null branch.
        lbAvailable.Items.Clear()
        lbAdded.Items.Clear()
        ReadConfiguration.RunWorkerAsync()
        ' Flips the options toggle, which hides the group when it was open.
        btnToggleMore.PerformClick()
        ' TopMost is turned off while the message box shows so the form cannot cover it, then
        ' restored.
        If TopMost = True Then
            TopMost = False
            MsgBox("The default tiles have been restored successfully!")
            TopMost = True
        Else
            MsgBox("The default tiles have been restored successfully!")
        End If
    End Sub

    Private Sub QuickStatus_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ApplyTheme.SetTheme(Me)
        ' Theme first, then the device read, so the lists fill in on a form that already has its
        ' colours.
        ReadConfiguration.RunWorkerAsync()
    End Sub

    Private Sub btnBack_ForeColorChanged(sender As Object, e As EventArgs) Handles btnBack.ForeColorChanged

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
