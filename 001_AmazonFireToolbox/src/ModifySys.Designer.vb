<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModifySys
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModifySys))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblAutoUpdates = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckAUpdates = New System.ComponentModel.BackgroundWorker()
        Me.AUpdates = New System.ComponentModel.BackgroundWorker()
        Me.lblOTA = New System.Windows.Forms.Label()
        Me.CheckOTA = New System.ComponentModel.BackgroundWorker()
        Me.ToggleOTA = New System.ComponentModel.BackgroundWorker()
        Me.Load2 = New System.Windows.Forms.PictureBox()
        Me.Load3 = New System.Windows.Forms.PictureBox()
        Me.lblTogg3 = New System.Windows.Forms.Label()
        Me.lblTogg2 = New System.Windows.Forms.Label()
        Me.lblUnknownSource = New System.Windows.Forms.Label()
        Me.lblTogg4 = New System.Windows.Forms.Label()
        Me.Load4 = New System.Windows.Forms.PictureBox()
        Me.CheckUnkownSources = New System.ComponentModel.BackgroundWorker()
        Me.ToggleUnknownSources = New System.ComponentModel.BackgroundWorker()
        Me.lblTogg5 = New System.Windows.Forms.Label()
        Me.Load5 = New System.Windows.Forms.PictureBox()
        Me.lblSearchbar = New System.Windows.Forms.Label()
        Me.ChecksearchBar = New System.ComponentModel.BackgroundWorker()
        Me.ToggleSearchbar = New System.ComponentModel.BackgroundWorker()
        Me.btnToggleMore = New System.Windows.Forms.Button()
        Me.gbOptions = New System.Windows.Forms.GroupBox()
        Me.btnRestoreDef = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbAlexa = New System.Windows.Forms.CheckBox()
        Me.RestoreDefaults = New System.ComponentModel.BackgroundWorker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Toggle2 = New System.Windows.Forms.PictureBox()
        Me.Toggle1 = New System.Windows.Forms.PictureBox()
        Me.Toggle3 = New System.Windows.Forms.PictureBox()
        Me.Toggle4 = New System.Windows.Forms.PictureBox()
        Me.lblGeneral = New System.Windows.Forms.Label()
        Me.lblSysUI = New System.Windows.Forms.Label()
        Me.CheckStatus = New System.ComponentModel.BackgroundWorker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbNavbar = New System.Windows.Forms.ComboBox()
        Me.lblNavbar = New System.Windows.Forms.Label()
        Me.Toggle7 = New System.Windows.Forms.PictureBox()
        Me.Toggle6 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblPowerNoti = New System.Windows.Forms.Label()
        Me.lblTogg1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Load1 = New System.Windows.Forms.PictureBox()
        Me.cbSysClock = New System.Windows.Forms.ComboBox()
        Me.lbldontDisturb = New System.Windows.Forms.Label()
        Me.lblSysClock = New System.Windows.Forms.Label()
        Me.pnlSysUI = New System.Windows.Forms.Panel()
        Me.lblToggNightMode = New System.Windows.Forms.Label()
        Me.ToggNightMode = New System.Windows.Forms.PictureBox()
        Me.LoadNightMode = New System.Windows.Forms.PictureBox()
        Me.lblNightMode = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbScale = New System.Windows.Forms.ComboBox()
        Me.lblAnimScale = New System.Windows.Forms.Label()
        Me.Toggle8 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.lblDashIcon = New System.Windows.Forms.Label()
        Me.lblRunModifer = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Toggle5 = New System.Windows.Forms.PictureBox()
        Me.lblStatusBar = New System.Windows.Forms.Label()
        Me.CheckPowerNoti = New System.ComponentModel.BackgroundWorker()
        Me.CheckBatteryIcon = New System.ComponentModel.BackgroundWorker()
        Me.CheckdontDisturb = New System.ComponentModel.BackgroundWorker()
        Me.CheckNaviBar = New System.ComponentModel.BackgroundWorker()
        Me.CheckSysClock = New System.ComponentModel.BackgroundWorker()
        Me.ToggleNavibar = New System.ComponentModel.BackgroundWorker()
        Me.ToggleBatteryIcon = New System.ComponentModel.BackgroundWorker()
        Me.ToggleClock = New System.ComponentModel.BackgroundWorker()
        Me.TogglePower = New System.ComponentModel.BackgroundWorker()
        Me.ToggleDoNotDisturb = New System.ComponentModel.BackgroundWorker()
        Me.gbRestore = New System.Windows.Forms.GroupBox()
        Me.lblRestore = New System.Windows.Forms.Label()
        Me.Load6 = New System.Windows.Forms.PictureBox()
        Me.CheckStatusBar = New System.ComponentModel.BackgroundWorker()
        Me.ToggleStatusBar = New System.ComponentModel.BackgroundWorker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckAndroidVer = New System.ComponentModel.BackgroundWorker()
        Me.CheckDeviceDash = New System.ComponentModel.BackgroundWorker()
        Me.ToggleDashIcon = New System.ComponentModel.BackgroundWorker()
        Me.CheckAnimScale = New System.ComponentModel.BackgroundWorker()
        Me.ToggleAnimationScale = New System.ComponentModel.BackgroundWorker()
        Me.lblNetwork = New System.Windows.Forms.Label()
        Me.pnlNetwork = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pbLoadWiFi = New System.Windows.Forms.PictureBox()
        Me.lblToggleWiFi = New System.Windows.Forms.Label()
        Me.pbWiFiToggle = New System.Windows.Forms.PictureBox()
        Me.lblWiFi = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pbLoadGps = New System.Windows.Forms.PictureBox()
        Me.lblToggleGps = New System.Windows.Forms.Label()
        Me.pbGpsToggle = New System.Windows.Forms.PictureBox()
        Me.lblGps = New System.Windows.Forms.Label()
        Me.pbLoadDns = New System.Windows.Forms.PictureBox()
        Me.lblToggleDns = New System.Windows.Forms.Label()
        Me.cbResolver = New System.Windows.Forms.ComboBox()
        Me.lblDNS = New System.Windows.Forms.Label()
        Me.CheckResolver = New System.ComponentModel.BackgroundWorker()
        Me.ToggleResolver = New System.ComponentModel.BackgroundWorker()
        Me.Toggle10 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckDisTimeout = New System.ComponentModel.BackgroundWorker()
        Me.ToggleDisTimeout = New System.ComponentModel.BackgroundWorker()
        Me.cbTimeout = New System.Windows.Forms.ComboBox()
        Me.pnlCustTimeout = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.nudSec = New System.Windows.Forms.NumericUpDown()
        Me.nudMin = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.nudHour = New System.Windows.Forms.NumericUpDown()
        Me.CheckLocation = New System.ComponentModel.BackgroundWorker()
        Me.ToggleGps = New System.ComponentModel.BackgroundWorker()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.pnlDisplay = New System.Windows.Forms.Panel()
        Me.btnReOverscan = New System.Windows.Forms.Button()
        Me.pbScanLoad = New System.Windows.Forms.PictureBox()
        Me.lblScanToggle = New System.Windows.Forms.Label()
        Me.btnSetOverscan = New System.Windows.Forms.Button()
        Me.nudLanWidth = New System.Windows.Forms.NumericUpDown()
        Me.nudLanHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.nudPorWidth = New System.Windows.Forms.NumericUpDown()
        Me.nudPorHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblDefDensity = New System.Windows.Forms.Label()
        Me.lblDensity = New System.Windows.Forms.Label()
        Me.nudDensity = New System.Windows.Forms.NumericUpDown()
        Me.pbDenLoad = New System.Windows.Forms.PictureBox()
        Me.lblDenToggle = New System.Windows.Forms.Label()
        Me.btnRestoreDen = New System.Windows.Forms.Button()
        Me.btnChangeDen = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckDensity = New System.ComponentModel.BackgroundWorker()
        Me.ToggleDensity = New System.ComponentModel.BackgroundWorker()
        Me.ToggleOverscan = New System.ComponentModel.BackgroundWorker()
        Me.CheckOverscan = New System.ComponentModel.BackgroundWorker()
        Me.CheckNightMode = New System.ComponentModel.BackgroundWorker()
        Me.ToggleNightMode = New System.ComponentModel.BackgroundWorker()
        Me.ToggleAutoWiFi = New System.ComponentModel.BackgroundWorker()
        Me.CheckWiFi = New System.ComponentModel.BackgroundWorker()
        Me.Label32 = New System.Windows.Forms.Label()
        CType(Me.Load2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOptions.SuspendLayout()
        CType(Me.Toggle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSysUI.SuspendLayout()
        CType(Me.ToggNightMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadNightMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRestore.SuspendLayout()
        CType(Me.Load6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNetwork.SuspendLayout()
        CType(Me.pbLoadWiFi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbWiFiToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLoadGps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGpsToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLoadDns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toggle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCustTimeout.SuspendLayout()
        CType(Me.nudSec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDisplay.SuspendLayout()
        CType(Me.pbScanLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLanWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLanHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPorWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPorHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDenLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(-12, -46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(651, 48)
        Me.Label6.TabIndex = 31
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.FlatAppearance.BorderSize = 0
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnBack.Location = New System.Drawing.Point(2, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(33, 40)
        Me.btnBack.TabIndex = 30
        Me.btnBack.Text = "<"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'lblAutoUpdates
        '
        Me.lblAutoUpdates.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblAutoUpdates.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAutoUpdates.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAutoUpdates.Location = New System.Drawing.Point(11, 94)
        Me.lblAutoUpdates.Name = "lblAutoUpdates"
        Me.lblAutoUpdates.Size = New System.Drawing.Size(606, 53)
        Me.lblAutoUpdates.TabIndex = 28
        Me.lblAutoUpdates.Text = "    Automatic Updates: Checking, please wait..."
        Me.lblAutoUpdates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(1, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(627, 57)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Modify System Settings"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(-1, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(629, 535)
        Me.Label3.TabIndex = 27
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(-12, 591)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(651, 10)
        Me.Label2.TabIndex = 38
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(-69, -6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 597)
        Me.Label7.TabIndex = 40
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckAUpdates
        '
        '
        'AUpdates
        '
        '
        'lblOTA
        '
        Me.lblOTA.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblOTA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOTA.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblOTA.Location = New System.Drawing.Point(11, 147)
        Me.lblOTA.Name = "lblOTA"
        Me.lblOTA.Size = New System.Drawing.Size(606, 53)
        Me.lblOTA.TabIndex = 45
        Me.lblOTA.Text = "    OTA Updates: Checking, please wait..."
        Me.lblOTA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckOTA
        '
        '
        'ToggleOTA
        '
        '
        'Load2
        '
        Me.Load2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load2.Image = CType(resources.GetObject("Load2.Image"), System.Drawing.Image)
        Me.Load2.Location = New System.Drawing.Point(487, 109)
        Me.Load2.Name = "Load2"
        Me.Load2.Size = New System.Drawing.Size(19, 19)
        Me.Load2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load2.TabIndex = 58
        Me.Load2.TabStop = False
        Me.Load2.Visible = False
        '
        'Load3
        '
        Me.Load3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load3.Image = CType(resources.GetObject("Load3.Image"), System.Drawing.Image)
        Me.Load3.Location = New System.Drawing.Point(487, 164)
        Me.Load3.Name = "Load3"
        Me.Load3.Size = New System.Drawing.Size(19, 19)
        Me.Load3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load3.TabIndex = 59
        Me.Load3.TabStop = False
        Me.Load3.Visible = False
        '
        'lblTogg3
        '
        Me.lblTogg3.AutoSize = True
        Me.lblTogg3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg3.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg3.Location = New System.Drawing.Point(507, 167)
        Me.lblTogg3.Name = "lblTogg3"
        Me.lblTogg3.Size = New System.Drawing.Size(57, 13)
        Me.lblTogg3.TabIndex = 61
        Me.lblTogg3.Text = "Toggling..."
        Me.lblTogg3.Visible = False
        '
        'lblTogg2
        '
        Me.lblTogg2.AutoSize = True
        Me.lblTogg2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg2.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg2.Location = New System.Drawing.Point(507, 111)
        Me.lblTogg2.Name = "lblTogg2"
        Me.lblTogg2.Size = New System.Drawing.Size(57, 13)
        Me.lblTogg2.TabIndex = 62
        Me.lblTogg2.Text = "Toggling..."
        Me.lblTogg2.Visible = False
        '
        'lblUnknownSource
        '
        Me.lblUnknownSource.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblUnknownSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnknownSource.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblUnknownSource.Location = New System.Drawing.Point(11, 200)
        Me.lblUnknownSource.Name = "lblUnknownSource"
        Me.lblUnknownSource.Size = New System.Drawing.Size(606, 53)
        Me.lblUnknownSource.TabIndex = 65
        Me.lblUnknownSource.Text = "    Install from Unknown Sources: Checking, please wait..."
        Me.lblUnknownSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTogg4
        '
        Me.lblTogg4.AutoSize = True
        Me.lblTogg4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg4.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg4.Location = New System.Drawing.Point(507, 220)
        Me.lblTogg4.Name = "lblTogg4"
        Me.lblTogg4.Size = New System.Drawing.Size(57, 13)
        Me.lblTogg4.TabIndex = 68
        Me.lblTogg4.Text = "Toggling..."
        Me.lblTogg4.Visible = False
        '
        'Load4
        '
        Me.Load4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load4.Image = CType(resources.GetObject("Load4.Image"), System.Drawing.Image)
        Me.Load4.Location = New System.Drawing.Point(487, 217)
        Me.Load4.Name = "Load4"
        Me.Load4.Size = New System.Drawing.Size(19, 19)
        Me.Load4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load4.TabIndex = 67
        Me.Load4.TabStop = False
        Me.Load4.Visible = False
        '
        'CheckUnkownSources
        '
        '
        'ToggleUnknownSources
        '
        '
        'lblTogg5
        '
        Me.lblTogg5.AutoSize = True
        Me.lblTogg5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg5.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg5.Location = New System.Drawing.Point(507, 270)
        Me.lblTogg5.Name = "lblTogg5"
        Me.lblTogg5.Size = New System.Drawing.Size(57, 13)
        Me.lblTogg5.TabIndex = 72
        Me.lblTogg5.Text = "Toggling..."
        Me.lblTogg5.Visible = False
        '
        'Load5
        '
        Me.Load5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load5.Image = CType(resources.GetObject("Load5.Image"), System.Drawing.Image)
        Me.Load5.Location = New System.Drawing.Point(487, 266)
        Me.Load5.Name = "Load5"
        Me.Load5.Size = New System.Drawing.Size(19, 19)
        Me.Load5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load5.TabIndex = 71
        Me.Load5.TabStop = False
        Me.Load5.Visible = False
        '
        'lblSearchbar
        '
        Me.lblSearchbar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSearchbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSearchbar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSearchbar.Location = New System.Drawing.Point(11, 253)
        Me.lblSearchbar.Name = "lblSearchbar"
        Me.lblSearchbar.Size = New System.Drawing.Size(606, 53)
        Me.lblSearchbar.TabIndex = 69
        Me.lblSearchbar.Text = "    Searchbar on the Lockscreen : Checking, please wait..."
        Me.lblSearchbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSearchbar.Visible = False
        '
        'ChecksearchBar
        '
        '
        'ToggleSearchbar
        '
        '
        'btnToggleMore
        '
        Me.btnToggleMore.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnToggleMore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToggleMore.FlatAppearance.BorderSize = 0
        Me.btnToggleMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToggleMore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnToggleMore.Location = New System.Drawing.Point(596, 17)
        Me.btnToggleMore.Name = "btnToggleMore"
        Me.btnToggleMore.Size = New System.Drawing.Size(18, 23)
        Me.btnToggleMore.TabIndex = 73
        Me.btnToggleMore.Text = ":"
        Me.btnToggleMore.UseVisualStyleBackColor = False
        '
        'gbOptions
        '
        Me.gbOptions.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gbOptions.Controls.Add(Me.btnRestoreDef)
        Me.gbOptions.Controls.Add(Me.Label19)
        Me.gbOptions.Controls.Add(Me.cbAlexa)
        Me.gbOptions.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.gbOptions.Location = New System.Drawing.Point(442, 60)
        Me.gbOptions.Name = "gbOptions"
        Me.gbOptions.Size = New System.Drawing.Size(176, 76)
        Me.gbOptions.TabIndex = 74
        Me.gbOptions.TabStop = False
        Me.gbOptions.Visible = False
        '
        'btnRestoreDef
        '
        Me.btnRestoreDef.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRestoreDef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestoreDef.Location = New System.Drawing.Point(9, 40)
        Me.btnRestoreDef.Name = "btnRestoreDef"
        Me.btnRestoreDef.Size = New System.Drawing.Size(155, 23)
        Me.btnRestoreDef.TabIndex = 53
        Me.btnRestoreDef.Text = "Restore Default Settings"
        Me.btnRestoreDef.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Tool Options:"
        '
        'cbAlexa
        '
        Me.cbAlexa.AutoSize = True
        Me.cbAlexa.Checked = True
        Me.cbAlexa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAlexa.Location = New System.Drawing.Point(9, 46)
        Me.cbAlexa.Name = "cbAlexa"
        Me.cbAlexa.Size = New System.Drawing.Size(145, 17)
        Me.cbAlexa.TabIndex = 51
        Me.cbAlexa.Text = "Disable Alexa After Install"
        Me.cbAlexa.UseVisualStyleBackColor = True
        '
        'RestoreDefaults
        '
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(464, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "* = indicates a modified setting."
        '
        'Toggle2
        '
        Me.Toggle2.BackColor = System.Drawing.Color.Transparent
        Me.Toggle2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle2.Image = CType(resources.GetObject("Toggle2.Image"), System.Drawing.Image)
        Me.Toggle2.Location = New System.Drawing.Point(570, 162)
        Me.Toggle2.Name = "Toggle2"
        Me.Toggle2.Size = New System.Drawing.Size(36, 30)
        Me.Toggle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle2.TabIndex = 76
        Me.Toggle2.TabStop = False
        Me.Toggle2.Visible = False
        '
        'Toggle1
        '
        Me.Toggle1.BackColor = System.Drawing.Color.Transparent
        Me.Toggle1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle1.Image = CType(resources.GetObject("Toggle1.Image"), System.Drawing.Image)
        Me.Toggle1.Location = New System.Drawing.Point(570, 106)
        Me.Toggle1.Name = "Toggle1"
        Me.Toggle1.Size = New System.Drawing.Size(36, 30)
        Me.Toggle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle1.TabIndex = 77
        Me.Toggle1.TabStop = False
        Me.Toggle1.Visible = False
        '
        'Toggle3
        '
        Me.Toggle3.BackColor = System.Drawing.Color.Transparent
        Me.Toggle3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle3.Image = CType(resources.GetObject("Toggle3.Image"), System.Drawing.Image)
        Me.Toggle3.Location = New System.Drawing.Point(570, 215)
        Me.Toggle3.Name = "Toggle3"
        Me.Toggle3.Size = New System.Drawing.Size(36, 30)
        Me.Toggle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle3.TabIndex = 78
        Me.Toggle3.TabStop = False
        Me.Toggle3.Visible = False
        '
        'Toggle4
        '
        Me.Toggle4.BackColor = System.Drawing.Color.Transparent
        Me.Toggle4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle4.Image = CType(resources.GetObject("Toggle4.Image"), System.Drawing.Image)
        Me.Toggle4.Location = New System.Drawing.Point(570, 265)
        Me.Toggle4.Name = "Toggle4"
        Me.Toggle4.Size = New System.Drawing.Size(36, 30)
        Me.Toggle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle4.TabIndex = 79
        Me.Toggle4.TabStop = False
        Me.Toggle4.Visible = False
        '
        'lblGeneral
        '
        Me.lblGeneral.AutoSize = True
        Me.lblGeneral.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblGeneral.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGeneral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGeneral.ForeColor = System.Drawing.Color.Lime
        Me.lblGeneral.Location = New System.Drawing.Point(12, 79)
        Me.lblGeneral.Name = "lblGeneral"
        Me.lblGeneral.Size = New System.Drawing.Size(46, 15)
        Me.lblGeneral.TabIndex = 80
        Me.lblGeneral.Text = "General"
        '
        'lblSysUI
        '
        Me.lblSysUI.AutoSize = True
        Me.lblSysUI.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSysUI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSysUI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSysUI.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblSysUI.Location = New System.Drawing.Point(164, 79)
        Me.lblSysUI.Name = "lblSysUI"
        Me.lblSysUI.Size = New System.Drawing.Size(57, 15)
        Me.lblSysUI.TabIndex = 81
        Me.lblSysUI.Text = "System UI"
        '
        'CheckStatus
        '
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(513, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "Toggling..."
        Me.Label8.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(576, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'cbNavbar
        '
        Me.cbNavbar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.cbNavbar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbNavbar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbNavbar.FormattingEnabled = True
        Me.cbNavbar.Location = New System.Drawing.Point(384, 122)
        Me.cbNavbar.Name = "cbNavbar"
        Me.cbNavbar.Size = New System.Drawing.Size(211, 21)
        Me.cbNavbar.TabIndex = 104
        Me.cbNavbar.Visible = False
        '
        'lblNavbar
        '
        Me.lblNavbar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNavbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNavbar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblNavbar.Location = New System.Drawing.Point(0, 108)
        Me.lblNavbar.Name = "lblNavbar"
        Me.lblNavbar.Size = New System.Drawing.Size(606, 53)
        Me.lblNavbar.TabIndex = 101
        Me.lblNavbar.Text = "    Navigation Bar: Checking, please wait..."
        Me.lblNavbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Toggle7
        '
        Me.Toggle7.BackColor = System.Drawing.Color.Transparent
        Me.Toggle7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle7.Image = CType(resources.GetObject("Toggle7.Image"), System.Drawing.Image)
        Me.Toggle7.Location = New System.Drawing.Point(559, 282)
        Me.Toggle7.Name = "Toggle7"
        Me.Toggle7.Size = New System.Drawing.Size(36, 30)
        Me.Toggle7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle7.TabIndex = 99
        Me.Toggle7.TabStop = False
        Me.Toggle7.Visible = False
        '
        'Toggle6
        '
        Me.Toggle6.BackColor = System.Drawing.Color.Transparent
        Me.Toggle6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle6.Image = CType(resources.GetObject("Toggle6.Image"), System.Drawing.Image)
        Me.Toggle6.Location = New System.Drawing.Point(559, 229)
        Me.Toggle6.Name = "Toggle6"
        Me.Toggle6.Size = New System.Drawing.Size(36, 30)
        Me.Toggle6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle6.TabIndex = 98
        Me.Toggle6.TabStop = False
        Me.Toggle6.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.ForeColor = System.Drawing.Color.Lime
        Me.Label10.Location = New System.Drawing.Point(496, 287)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Toggling..."
        Me.Label10.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(476, 284)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 96
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'lblPowerNoti
        '
        Me.lblPowerNoti.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblPowerNoti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPowerNoti.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblPowerNoti.Location = New System.Drawing.Point(0, 267)
        Me.lblPowerNoti.Name = "lblPowerNoti"
        Me.lblPowerNoti.Size = New System.Drawing.Size(606, 53)
        Me.lblPowerNoti.TabIndex = 95
        Me.lblPowerNoti.Text = "    Power Notification Controls: Checking, please wait..."
        Me.lblPowerNoti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTogg1
        '
        Me.lblTogg1.AutoSize = True
        Me.lblTogg1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg1.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg1.Location = New System.Drawing.Point(513, 22)
        Me.lblTogg1.Name = "lblTogg1"
        Me.lblTogg1.Size = New System.Drawing.Size(57, 13)
        Me.lblTogg1.TabIndex = 94
        Me.lblTogg1.Text = "Toggling..."
        Me.lblTogg1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.ForeColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(496, 234)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Toggling..."
        Me.Label11.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(476, 232)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 90
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Load1
        '
        Me.Load1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load1.Image = CType(resources.GetObject("Load1.Image"), System.Drawing.Image)
        Me.Load1.Location = New System.Drawing.Point(576, 19)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(19, 19)
        Me.Load1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load1.TabIndex = 89
        Me.Load1.TabStop = False
        Me.Load1.Visible = False
        '
        'cbSysClock
        '
        Me.cbSysClock.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.cbSysClock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSysClock.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbSysClock.FormattingEnabled = True
        Me.cbSysClock.Location = New System.Drawing.Point(384, 19)
        Me.cbSysClock.Name = "cbSysClock"
        Me.cbSysClock.Size = New System.Drawing.Size(211, 21)
        Me.cbSysClock.TabIndex = 87
        Me.cbSysClock.Visible = False
        '
        'lbldontDisturb
        '
        Me.lbldontDisturb.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbldontDisturb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbldontDisturb.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbldontDisturb.Location = New System.Drawing.Point(0, 214)
        Me.lbldontDisturb.Name = "lbldontDisturb"
        Me.lbldontDisturb.Size = New System.Drawing.Size(606, 53)
        Me.lbldontDisturb.TabIndex = 86
        Me.lbldontDisturb.Text = "    Do Not Disturb (Volume Panel): Checking, please wait..."
        Me.lbldontDisturb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysClock
        '
        Me.lblSysClock.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSysClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSysClock.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSysClock.Location = New System.Drawing.Point(0, 2)
        Me.lblSysClock.Name = "lblSysClock"
        Me.lblSysClock.Size = New System.Drawing.Size(606, 53)
        Me.lblSysClock.TabIndex = 85
        Me.lblSysClock.Text = "    System Clock: Checking, please wait..."
        Me.lblSysClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSysUI
        '
        Me.pnlSysUI.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlSysUI.Controls.Add(Me.lblToggNightMode)
        Me.pnlSysUI.Controls.Add(Me.ToggNightMode)
        Me.pnlSysUI.Controls.Add(Me.LoadNightMode)
        Me.pnlSysUI.Controls.Add(Me.lblNightMode)
        Me.pnlSysUI.Controls.Add(Me.PictureBox2)
        Me.pnlSysUI.Controls.Add(Me.Label14)
        Me.pnlSysUI.Controls.Add(Me.cbScale)
        Me.pnlSysUI.Controls.Add(Me.lblAnimScale)
        Me.pnlSysUI.Controls.Add(Me.Toggle8)
        Me.pnlSysUI.Controls.Add(Me.Label15)
        Me.pnlSysUI.Controls.Add(Me.PictureBox10)
        Me.pnlSysUI.Controls.Add(Me.lblDashIcon)
        Me.pnlSysUI.Controls.Add(Me.lblRunModifer)
        Me.pnlSysUI.Controls.Add(Me.Label13)
        Me.pnlSysUI.Controls.Add(Me.PictureBox8)
        Me.pnlSysUI.Controls.Add(Me.Label9)
        Me.pnlSysUI.Controls.Add(Me.Toggle5)
        Me.pnlSysUI.Controls.Add(Me.lblStatusBar)
        Me.pnlSysUI.Controls.Add(Me.Load1)
        Me.pnlSysUI.Controls.Add(Me.Label8)
        Me.pnlSysUI.Controls.Add(Me.PictureBox1)
        Me.pnlSysUI.Controls.Add(Me.cbNavbar)
        Me.pnlSysUI.Controls.Add(Me.lblTogg1)
        Me.pnlSysUI.Controls.Add(Me.cbSysClock)
        Me.pnlSysUI.Controls.Add(Me.lblNavbar)
        Me.pnlSysUI.Controls.Add(Me.Toggle7)
        Me.pnlSysUI.Controls.Add(Me.Toggle6)
        Me.pnlSysUI.Controls.Add(Me.PictureBox6)
        Me.pnlSysUI.Controls.Add(Me.Label10)
        Me.pnlSysUI.Controls.Add(Me.PictureBox4)
        Me.pnlSysUI.Controls.Add(Me.Label11)
        Me.pnlSysUI.Controls.Add(Me.lblPowerNoti)
        Me.pnlSysUI.Controls.Add(Me.lbldontDisturb)
        Me.pnlSysUI.Controls.Add(Me.lblSysClock)
        Me.pnlSysUI.Location = New System.Drawing.Point(650, 93)
        Me.pnlSysUI.Name = "pnlSysUI"
        Me.pnlSysUI.Size = New System.Drawing.Size(606, 484)
        Me.pnlSysUI.TabIndex = 105
        '
        'lblToggNightMode
        '
        Me.lblToggNightMode.AutoSize = True
        Me.lblToggNightMode.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblToggNightMode.ForeColor = System.Drawing.Color.Lime
        Me.lblToggNightMode.Location = New System.Drawing.Point(496, 393)
        Me.lblToggNightMode.Name = "lblToggNightMode"
        Me.lblToggNightMode.Size = New System.Drawing.Size(57, 13)
        Me.lblToggNightMode.TabIndex = 122
        Me.lblToggNightMode.Text = "Toggling..."
        Me.lblToggNightMode.Visible = False
        '
        'ToggNightMode
        '
        Me.ToggNightMode.BackColor = System.Drawing.Color.Transparent
        Me.ToggNightMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToggNightMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToggNightMode.Image = CType(resources.GetObject("ToggNightMode.Image"), System.Drawing.Image)
        Me.ToggNightMode.Location = New System.Drawing.Point(559, 388)
        Me.ToggNightMode.Name = "ToggNightMode"
        Me.ToggNightMode.Size = New System.Drawing.Size(36, 30)
        Me.ToggNightMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToggNightMode.TabIndex = 121
        Me.ToggNightMode.TabStop = False
        Me.ToggNightMode.Visible = False
        '
        'LoadNightMode
        '
        Me.LoadNightMode.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LoadNightMode.Image = CType(resources.GetObject("LoadNightMode.Image"), System.Drawing.Image)
        Me.LoadNightMode.Location = New System.Drawing.Point(476, 390)
        Me.LoadNightMode.Name = "LoadNightMode"
        Me.LoadNightMode.Size = New System.Drawing.Size(19, 19)
        Me.LoadNightMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LoadNightMode.TabIndex = 120
        Me.LoadNightMode.TabStop = False
        Me.LoadNightMode.Visible = False
        '
        'lblNightMode
        '
        Me.lblNightMode.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNightMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNightMode.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblNightMode.Location = New System.Drawing.Point(0, 373)
        Me.lblNightMode.Name = "lblNightMode"
        Me.lblNightMode.Size = New System.Drawing.Size(606, 53)
        Me.lblNightMode.TabIndex = 119
        Me.lblNightMode.Text = "    Night Mode (Dark Theme): Checking, please wait..."
        Me.lblNightMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(576, 69)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 116
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.ForeColor = System.Drawing.Color.Lime
        Me.Label14.Location = New System.Drawing.Point(513, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 117
        Me.Label14.Text = "Toggling..."
        Me.Label14.Visible = False
        '
        'cbScale
        '
        Me.cbScale.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.cbScale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbScale.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbScale.FormattingEnabled = True
        Me.cbScale.Location = New System.Drawing.Point(384, 69)
        Me.cbScale.Name = "cbScale"
        Me.cbScale.Size = New System.Drawing.Size(211, 21)
        Me.cbScale.TabIndex = 118
        Me.cbScale.Visible = False
        '
        'lblAnimScale
        '
        Me.lblAnimScale.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblAnimScale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnimScale.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAnimScale.Location = New System.Drawing.Point(0, 55)
        Me.lblAnimScale.Name = "lblAnimScale"
        Me.lblAnimScale.Size = New System.Drawing.Size(606, 53)
        Me.lblAnimScale.TabIndex = 115
        Me.lblAnimScale.Text = "    Animation Scales: Checking, please wait..."
        Me.lblAnimScale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Toggle8
        '
        Me.Toggle8.BackColor = System.Drawing.Color.Transparent
        Me.Toggle8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle8.Image = CType(resources.GetObject("Toggle8.Image"), System.Drawing.Image)
        Me.Toggle8.Location = New System.Drawing.Point(559, 335)
        Me.Toggle8.Name = "Toggle8"
        Me.Toggle8.Size = New System.Drawing.Size(36, 30)
        Me.Toggle8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle8.TabIndex = 114
        Me.Toggle8.TabStop = False
        Me.Toggle8.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.ForeColor = System.Drawing.Color.Lime
        Me.Label15.Location = New System.Drawing.Point(496, 340)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 13)
        Me.Label15.TabIndex = 113
        Me.Label15.Text = "Toggling..."
        Me.Label15.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(476, 337)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 112
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'lblDashIcon
        '
        Me.lblDashIcon.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDashIcon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDashIcon.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDashIcon.Location = New System.Drawing.Point(0, 320)
        Me.lblDashIcon.Name = "lblDashIcon"
        Me.lblDashIcon.Size = New System.Drawing.Size(606, 53)
        Me.lblDashIcon.TabIndex = 111
        Me.lblDashIcon.Text = "    Device Dashboard Icon: Checking, please wait..."
        Me.lblDashIcon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRunModifer
        '
        Me.lblRunModifer.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRunModifer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRunModifer.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblRunModifer.Location = New System.Drawing.Point(538, 433)
        Me.lblRunModifer.Name = "lblRunModifer"
        Me.lblRunModifer.Size = New System.Drawing.Size(57, 39)
        Me.lblRunModifer.TabIndex = 110
        Me.lblRunModifer.Text = "Execute >"
        Me.lblRunModifer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Location = New System.Drawing.Point(0, 426)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(606, 53)
        Me.Label13.TabIndex = 109
        Me.Label13.Text = "    Quicksettings Modifier: Modify the system navigation/status" & _
    " bars"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(476, 179)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 107
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.ForeColor = System.Drawing.Color.Lime
        Me.Label9.Location = New System.Drawing.Point(496, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "Toggling..."
        Me.Label9.Visible = False
        '
        'Toggle5
        '
        Me.Toggle5.BackColor = System.Drawing.Color.Transparent
        Me.Toggle5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle5.Image = CType(resources.GetObject("Toggle5.Image"), System.Drawing.Image)
        Me.Toggle5.Location = New System.Drawing.Point(559, 176)
        Me.Toggle5.Name = "Toggle5"
        Me.Toggle5.Size = New System.Drawing.Size(36, 30)
        Me.Toggle5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle5.TabIndex = 106
        Me.Toggle5.TabStop = False
        Me.Toggle5.Visible = False
        '
        'lblStatusBar
        '
        Me.lblStatusBar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStatusBar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatusBar.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblStatusBar.Location = New System.Drawing.Point(0, 161)
        Me.lblStatusBar.Name = "lblStatusBar"
        Me.lblStatusBar.Size = New System.Drawing.Size(606, 53)
        Me.lblStatusBar.TabIndex = 105
        Me.lblStatusBar.Text = "    Status Bar: Checking, please wait..."
        Me.lblStatusBar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckPowerNoti
        '
        '
        'CheckBatteryIcon
        '
        '
        'CheckdontDisturb
        '
        '
        'CheckNaviBar
        '
        '
        'CheckSysClock
        '
        '
        'ToggleNavibar
        '
        '
        'ToggleBatteryIcon
        '
        '
        'ToggleClock
        '
        '
        'TogglePower
        '
        '
        'ToggleDoNotDisturb
        '
        '
        'gbRestore
        '
        Me.gbRestore.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gbRestore.Controls.Add(Me.lblRestore)
        Me.gbRestore.Controls.Add(Me.Load6)
        Me.gbRestore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.gbRestore.Location = New System.Drawing.Point(712, 11)
        Me.gbRestore.Name = "gbRestore"
        Me.gbRestore.Size = New System.Drawing.Size(213, 43)
        Me.gbRestore.TabIndex = 106
        Me.gbRestore.TabStop = False
        '
        'lblRestore
        '
        Me.lblRestore.AutoSize = True
        Me.lblRestore.Location = New System.Drawing.Point(34, 18)
        Me.lblRestore.Name = "lblRestore"
        Me.lblRestore.Size = New System.Drawing.Size(39, 13)
        Me.lblRestore.TabIndex = 86
        Me.lblRestore.Text = "Label8"
        '
        'Load6
        '
        Me.Load6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load6.Image = CType(resources.GetObject("Load6.Image"), System.Drawing.Image)
        Me.Load6.Location = New System.Drawing.Point(12, 16)
        Me.Load6.Name = "Load6"
        Me.Load6.Size = New System.Drawing.Size(19, 19)
        Me.Load6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load6.TabIndex = 85
        Me.Load6.TabStop = False
        '
        'CheckStatusBar
        '
        '
        'ToggleStatusBar
        '
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(625, -3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 668)
        Me.Label5.TabIndex = 39
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckAndroidVer
        '
        '
        'CheckDeviceDash
        '
        '
        'ToggleDashIcon
        '
        '
        'CheckAnimScale
        '
        '
        'ToggleAnimationScale
        '
        '
        'lblNetwork
        '
        Me.lblNetwork.AutoSize = True
        Me.lblNetwork.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNetwork.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNetwork.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNetwork.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblNetwork.Location = New System.Drawing.Point(101, 79)
        Me.lblNetwork.Name = "lblNetwork"
        Me.lblNetwork.Size = New System.Drawing.Size(63, 15)
        Me.lblNetwork.TabIndex = 107
        Me.lblNetwork.Text = "Networking"
        '
        'pnlNetwork
        '
        Me.pnlNetwork.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlNetwork.Controls.Add(Me.RadioButton2)
        Me.pnlNetwork.Controls.Add(Me.RadioButton1)
        Me.pnlNetwork.Controls.Add(Me.Button2)
        Me.pnlNetwork.Controls.Add(Me.Label33)
        Me.pnlNetwork.Controls.Add(Me.pbLoadWiFi)
        Me.pnlNetwork.Controls.Add(Me.lblToggleWiFi)
        Me.pnlNetwork.Controls.Add(Me.pbWiFiToggle)
        Me.pnlNetwork.Controls.Add(Me.lblWiFi)
        Me.pnlNetwork.Controls.Add(Me.Label31)
        Me.pnlNetwork.Controls.Add(Me.pbLoadGps)
        Me.pnlNetwork.Controls.Add(Me.lblToggleGps)
        Me.pnlNetwork.Controls.Add(Me.pbGpsToggle)
        Me.pnlNetwork.Controls.Add(Me.lblGps)
        Me.pnlNetwork.Controls.Add(Me.pbLoadDns)
        Me.pnlNetwork.Controls.Add(Me.lblToggleDns)
        Me.pnlNetwork.Controls.Add(Me.cbResolver)
        Me.pnlNetwork.Controls.Add(Me.lblDNS)
        Me.pnlNetwork.Location = New System.Drawing.Point(1251, 15)
        Me.pnlNetwork.Name = "pnlNetwork"
        Me.pnlNetwork.Size = New System.Drawing.Size(606, 484)
        Me.pnlNetwork.TabIndex = 119
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RadioButton2.Location = New System.Drawing.Point(482, 177)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton2.TabIndex = 135
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Unmeter Networks"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RadioButton1.Location = New System.Drawing.Point(376, 177)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton1.TabIndex = 134
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Meter Networks"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(520, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 128
        Me.Button2.Text = "Launch"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label33.Location = New System.Drawing.Point(0, 216)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(606, 53)
        Me.Label33.TabIndex = 133
        Me.Label33.Text = "    VPN Settings:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbLoadWiFi
        '
        Me.pbLoadWiFi.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbLoadWiFi.Image = CType(resources.GetObject("pbLoadWiFi.Image"), System.Drawing.Image)
        Me.pbLoadWiFi.Location = New System.Drawing.Point(476, 122)
        Me.pbLoadWiFi.Name = "pbLoadWiFi"
        Me.pbLoadWiFi.Size = New System.Drawing.Size(19, 19)
        Me.pbLoadWiFi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLoadWiFi.TabIndex = 131
        Me.pbLoadWiFi.TabStop = False
        Me.pbLoadWiFi.Visible = False
        '
        'lblToggleWiFi
        '
        Me.lblToggleWiFi.AutoSize = True
        Me.lblToggleWiFi.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblToggleWiFi.ForeColor = System.Drawing.Color.Lime
        Me.lblToggleWiFi.Location = New System.Drawing.Point(496, 124)
        Me.lblToggleWiFi.Name = "lblToggleWiFi"
        Me.lblToggleWiFi.Size = New System.Drawing.Size(57, 13)
        Me.lblToggleWiFi.TabIndex = 132
        Me.lblToggleWiFi.Text = "Toggling..."
        Me.lblToggleWiFi.Visible = False
        '
        'pbWiFiToggle
        '
        Me.pbWiFiToggle.BackColor = System.Drawing.Color.Transparent
        Me.pbWiFiToggle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbWiFiToggle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbWiFiToggle.Image = CType(resources.GetObject("pbWiFiToggle.Image"), System.Drawing.Image)
        Me.pbWiFiToggle.Location = New System.Drawing.Point(559, 119)
        Me.pbWiFiToggle.Name = "pbWiFiToggle"
        Me.pbWiFiToggle.Size = New System.Drawing.Size(36, 30)
        Me.pbWiFiToggle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbWiFiToggle.TabIndex = 130
        Me.pbWiFiToggle.TabStop = False
        Me.pbWiFiToggle.Visible = False
        '
        'lblWiFi
        '
        Me.lblWiFi.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblWiFi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWiFi.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWiFi.Location = New System.Drawing.Point(0, 108)
        Me.lblWiFi.Name = "lblWiFi"
        Me.lblWiFi.Size = New System.Drawing.Size(606, 53)
        Me.lblWiFi.TabIndex = 129
        Me.lblWiFi.Text = "    Automatic WiFi: Checking, please wait..."
        Me.lblWiFi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label31.Location = New System.Drawing.Point(0, 159)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(606, 53)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "   Wi-Fi Metering :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbLoadGps
        '
        Me.pbLoadGps.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbLoadGps.Image = CType(resources.GetObject("pbLoadGps.Image"), System.Drawing.Image)
        Me.pbLoadGps.Location = New System.Drawing.Point(476, 69)
        Me.pbLoadGps.Name = "pbLoadGps"
        Me.pbLoadGps.Size = New System.Drawing.Size(19, 19)
        Me.pbLoadGps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLoadGps.TabIndex = 111
        Me.pbLoadGps.TabStop = False
        Me.pbLoadGps.Visible = False
        '
        'lblToggleGps
        '
        Me.lblToggleGps.AutoSize = True
        Me.lblToggleGps.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblToggleGps.ForeColor = System.Drawing.Color.Lime
        Me.lblToggleGps.Location = New System.Drawing.Point(496, 71)
        Me.lblToggleGps.Name = "lblToggleGps"
        Me.lblToggleGps.Size = New System.Drawing.Size(57, 13)
        Me.lblToggleGps.TabIndex = 112
        Me.lblToggleGps.Text = "Toggling..."
        Me.lblToggleGps.Visible = False
        '
        'pbGpsToggle
        '
        Me.pbGpsToggle.BackColor = System.Drawing.Color.Transparent
        Me.pbGpsToggle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pbGpsToggle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbGpsToggle.Image = CType(resources.GetObject("pbGpsToggle.Image"), System.Drawing.Image)
        Me.pbGpsToggle.Location = New System.Drawing.Point(559, 66)
        Me.pbGpsToggle.Name = "pbGpsToggle"
        Me.pbGpsToggle.Size = New System.Drawing.Size(36, 30)
        Me.pbGpsToggle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbGpsToggle.TabIndex = 110
        Me.pbGpsToggle.TabStop = False
        Me.pbGpsToggle.Visible = False
        '
        'lblGps
        '
        Me.lblGps.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblGps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGps.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblGps.Location = New System.Drawing.Point(0, 55)
        Me.lblGps.Name = "lblGps"
        Me.lblGps.Size = New System.Drawing.Size(606, 53)
        Me.lblGps.TabIndex = 109
        Me.lblGps.Text = "    Location Services: Checking, please wait..."
        Me.lblGps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbLoadDns
        '
        Me.pbLoadDns.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbLoadDns.Image = CType(resources.GetObject("pbLoadDns.Image"), System.Drawing.Image)
        Me.pbLoadDns.Location = New System.Drawing.Point(576, 19)
        Me.pbLoadDns.Name = "pbLoadDns"
        Me.pbLoadDns.Size = New System.Drawing.Size(19, 19)
        Me.pbLoadDns.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLoadDns.TabIndex = 89
        Me.pbLoadDns.TabStop = False
        Me.pbLoadDns.Visible = False
        '
        'lblToggleDns
        '
        Me.lblToggleDns.AutoSize = True
        Me.lblToggleDns.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblToggleDns.ForeColor = System.Drawing.Color.Lime
        Me.lblToggleDns.Location = New System.Drawing.Point(513, 22)
        Me.lblToggleDns.Name = "lblToggleDns"
        Me.lblToggleDns.Size = New System.Drawing.Size(57, 13)
        Me.lblToggleDns.TabIndex = 94
        Me.lblToggleDns.Text = "Toggling..."
        Me.lblToggleDns.Visible = False
        '
        'cbResolver
        '
        Me.cbResolver.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.cbResolver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbResolver.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbResolver.FormattingEnabled = True
        Me.cbResolver.Location = New System.Drawing.Point(384, 19)
        Me.cbResolver.Name = "cbResolver"
        Me.cbResolver.Size = New System.Drawing.Size(211, 21)
        Me.cbResolver.TabIndex = 87
        Me.cbResolver.Visible = False
        '
        'lblDNS
        '
        Me.lblDNS.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDNS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDNS.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDNS.Location = New System.Drawing.Point(0, 2)
        Me.lblDNS.Name = "lblDNS"
        Me.lblDNS.Size = New System.Drawing.Size(606, 53)
        Me.lblDNS.TabIndex = 85
        Me.lblDNS.Text = "    DNS Resolver: Checking, please wait..."
        Me.lblDNS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckResolver
        '
        '
        'ToggleResolver
        '
        '
        'Toggle10
        '
        Me.Toggle10.BackColor = System.Drawing.Color.Transparent
        Me.Toggle10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Toggle10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Toggle10.Image = CType(resources.GetObject("Toggle10.Image"), System.Drawing.Image)
        Me.Toggle10.Location = New System.Drawing.Point(560, 396)
        Me.Toggle10.Name = "Toggle10"
        Me.Toggle10.Size = New System.Drawing.Size(36, 30)
        Me.Toggle10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Toggle10.TabIndex = 123
        Me.Toggle10.TabStop = False
        Me.Toggle10.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.ForeColor = System.Drawing.Color.Lime
        Me.Label16.Location = New System.Drawing.Point(484, 410)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 13)
        Me.Label16.TabIndex = 122
        Me.Label16.Text = "Toggling..."
        Me.Label16.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(464, 406)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 121
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label17.Location = New System.Drawing.Point(0, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(606, 53)
        Me.Label17.TabIndex = 120
        Me.Label17.Text = "    Display Timeout: Checking, please wait..."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckDisTimeout
        '
        '
        'ToggleDisTimeout
        '
        '
        'cbTimeout
        '
        Me.cbTimeout.BackColor = System.Drawing.SystemColors.InfoText
        Me.cbTimeout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTimeout.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cbTimeout.FormattingEnabled = True
        Me.cbTimeout.Items.AddRange(New Object() {"15 seconds", "30 seconds", "1 minute", "2 minutes", "5 minutes", "10 minutes", "30 minutes", "Custom Timeout..."})
        Me.cbTimeout.Location = New System.Drawing.Point(393, 19)
        Me.cbTimeout.Name = "cbTimeout"
        Me.cbTimeout.Size = New System.Drawing.Size(202, 21)
        Me.cbTimeout.TabIndex = 124
        '
        'pnlCustTimeout
        '
        Me.pnlCustTimeout.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlCustTimeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCustTimeout.Controls.Add(Me.Label23)
        Me.pnlCustTimeout.Controls.Add(Me.Button1)
        Me.pnlCustTimeout.Controls.Add(Me.Label22)
        Me.pnlCustTimeout.Controls.Add(Me.nudSec)
        Me.pnlCustTimeout.Controls.Add(Me.nudMin)
        Me.pnlCustTimeout.Controls.Add(Me.Label21)
        Me.pnlCustTimeout.Controls.Add(Me.Label20)
        Me.pnlCustTimeout.Controls.Add(Me.Label18)
        Me.pnlCustTimeout.Controls.Add(Me.nudHour)
        Me.pnlCustTimeout.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlCustTimeout.Location = New System.Drawing.Point(121, 373)
        Me.pnlCustTimeout.Name = "pnlCustTimeout"
        Me.pnlCustTimeout.Size = New System.Drawing.Size(202, 123)
        Me.pnlCustTimeout.TabIndex = 125
        Me.pnlCustTimeout.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Location = New System.Drawing.Point(179, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "X"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(10, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(179, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Set Timeout"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(-2, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(204, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Custom Display Timeout"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSec
        '
        Me.nudSec.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudSec.Location = New System.Drawing.Point(143, 52)
        Me.nudSec.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSec.Name = "nudSec"
        Me.nudSec.Size = New System.Drawing.Size(41, 20)
        Me.nudSec.TabIndex = 5
        '
        'nudMin
        '
        Me.nudMin.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudMin.Location = New System.Drawing.Point(77, 52)
        Me.nudMin.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudMin.Name = "nudMin"
        Me.nudMin.Size = New System.Drawing.Size(41, 20)
        Me.nudMin.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(140, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Seconds"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(74, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Minutes"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Hours"
        '
        'nudHour
        '
        Me.nudHour.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudHour.Location = New System.Drawing.Point(10, 52)
        Me.nudHour.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudHour.Name = "nudHour"
        Me.nudHour.Size = New System.Drawing.Size(41, 20)
        Me.nudHour.TabIndex = 0
        '
        'CheckLocation
        '
        '
        'ToggleGps
        '
        '
        'lblDisplay
        '
        Me.lblDisplay.AutoSize = True
        Me.lblDisplay.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDisplay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDisplay.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblDisplay.Location = New System.Drawing.Point(58, 79)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(43, 15)
        Me.lblDisplay.TabIndex = 126
        Me.lblDisplay.Text = "Display"
        '
        'pnlDisplay
        '
        Me.pnlDisplay.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlDisplay.Controls.Add(Me.btnReOverscan)
        Me.pnlDisplay.Controls.Add(Me.pbScanLoad)
        Me.pnlDisplay.Controls.Add(Me.lblScanToggle)
        Me.pnlDisplay.Controls.Add(Me.btnSetOverscan)
        Me.pnlDisplay.Controls.Add(Me.nudLanWidth)
        Me.pnlDisplay.Controls.Add(Me.nudLanHeight)
        Me.pnlDisplay.Controls.Add(Me.Label28)
        Me.pnlDisplay.Controls.Add(Me.Label29)
        Me.pnlDisplay.Controls.Add(Me.nudPorWidth)
        Me.pnlDisplay.Controls.Add(Me.nudPorHeight)
        Me.pnlDisplay.Controls.Add(Me.Label27)
        Me.pnlDisplay.Controls.Add(Me.Label26)
        Me.pnlDisplay.Controls.Add(Me.Label25)
        Me.pnlDisplay.Controls.Add(Me.Label24)
        Me.pnlDisplay.Controls.Add(Me.lblDefDensity)
        Me.pnlDisplay.Controls.Add(Me.lblDensity)
        Me.pnlDisplay.Controls.Add(Me.nudDensity)
        Me.pnlDisplay.Controls.Add(Me.pbDenLoad)
        Me.pnlDisplay.Controls.Add(Me.lblDenToggle)
        Me.pnlDisplay.Controls.Add(Me.btnRestoreDen)
        Me.pnlDisplay.Controls.Add(Me.btnChangeDen)
        Me.pnlDisplay.Controls.Add(Me.Label12)
        Me.pnlDisplay.Controls.Add(Me.Label30)
        Me.pnlDisplay.Controls.Add(Me.cbTimeout)
        Me.pnlDisplay.Controls.Add(Me.Label17)
        Me.pnlDisplay.Location = New System.Drawing.Point(710, 93)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(606, 484)
        Me.pnlDisplay.TabIndex = 127
        '
        'btnReOverscan
        '
        Me.btnReOverscan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReOverscan.Enabled = False
        Me.btnReOverscan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReOverscan.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnReOverscan.Location = New System.Drawing.Point(387, 221)
        Me.btnReOverscan.Name = "btnReOverscan"
        Me.btnReOverscan.Size = New System.Drawing.Size(104, 23)
        Me.btnReOverscan.TabIndex = 147
        Me.btnReOverscan.Text = "Reset Overscan"
        Me.btnReOverscan.UseVisualStyleBackColor = True
        '
        'pbScanLoad
        '
        Me.pbScanLoad.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbScanLoad.Image = CType(resources.GetObject("pbScanLoad.Image"), System.Drawing.Image)
        Me.pbScanLoad.Location = New System.Drawing.Point(253, 224)
        Me.pbScanLoad.Name = "pbScanLoad"
        Me.pbScanLoad.Size = New System.Drawing.Size(19, 19)
        Me.pbScanLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbScanLoad.TabIndex = 145
        Me.pbScanLoad.TabStop = False
        Me.pbScanLoad.Visible = False
        '
        'lblScanToggle
        '
        Me.lblScanToggle.AutoSize = True
        Me.lblScanToggle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblScanToggle.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblScanToggle.Location = New System.Drawing.Point(273, 226)
        Me.lblScanToggle.Name = "lblScanToggle"
        Me.lblScanToggle.Size = New System.Drawing.Size(108, 13)
        Me.lblScanToggle.TabIndex = 146
        Me.lblScanToggle.Text = "Updating Overscan..."
        Me.lblScanToggle.Visible = False
        '
        'btnSetOverscan
        '
        Me.btnSetOverscan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetOverscan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetOverscan.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSetOverscan.Location = New System.Drawing.Point(497, 221)
        Me.btnSetOverscan.Name = "btnSetOverscan"
        Me.btnSetOverscan.Size = New System.Drawing.Size(97, 23)
        Me.btnSetOverscan.TabIndex = 144
        Me.btnSetOverscan.Text = "Set Overscan"
        Me.btnSetOverscan.UseVisualStyleBackColor = True
        '
        'nudLanWidth
        '
        Me.nudLanWidth.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.nudLanWidth.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudLanWidth.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudLanWidth.Location = New System.Drawing.Point(538, 189)
        Me.nudLanWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudLanWidth.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudLanWidth.Name = "nudLanWidth"
        Me.nudLanWidth.Size = New System.Drawing.Size(57, 20)
        Me.nudLanWidth.TabIndex = 143
        '
        'nudLanHeight
        '
        Me.nudLanHeight.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.nudLanHeight.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudLanHeight.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudLanHeight.Location = New System.Drawing.Point(428, 189)
        Me.nudLanHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudLanHeight.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudLanHeight.Name = "nudLanHeight"
        Me.nudLanHeight.Size = New System.Drawing.Size(57, 20)
        Me.nudLanHeight.TabIndex = 142
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label28.Location = New System.Drawing.Point(495, 191)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 141
        Me.Label28.Text = "Width:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label29.Location = New System.Drawing.Point(385, 191)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 140
        Me.Label29.Text = "Height:"
        '
        'nudPorWidth
        '
        Me.nudPorWidth.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.nudPorWidth.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudPorWidth.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPorWidth.Location = New System.Drawing.Point(537, 158)
        Me.nudPorWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPorWidth.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudPorWidth.Name = "nudPorWidth"
        Me.nudPorWidth.Size = New System.Drawing.Size(57, 20)
        Me.nudPorWidth.TabIndex = 139
        '
        'nudPorHeight
        '
        Me.nudPorHeight.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.nudPorHeight.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudPorHeight.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPorHeight.Location = New System.Drawing.Point(427, 158)
        Me.nudPorHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPorHeight.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudPorHeight.Name = "nudPorHeight"
        Me.nudPorHeight.Size = New System.Drawing.Size(57, 20)
        Me.nudPorHeight.TabIndex = 138
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label27.Location = New System.Drawing.Point(494, 160)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "Width:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label26.Location = New System.Drawing.Point(384, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 136
        Me.Label26.Text = "Height:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label25.Location = New System.Drawing.Point(16, 191)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 13)
        Me.Label25.TabIndex = 135
        Me.Label25.Text = "Landscape Overscan:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label24.Location = New System.Drawing.Point(16, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(92, 13)
        Me.Label24.TabIndex = 134
        Me.Label24.Text = "Portrait Overscan:"
        '
        'lblDefDensity
        '
        Me.lblDefDensity.AutoSize = True
        Me.lblDefDensity.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDefDensity.Location = New System.Drawing.Point(16, 107)
        Me.lblDefDensity.Name = "lblDefDensity"
        Me.lblDefDensity.Size = New System.Drawing.Size(198, 13)
        Me.lblDefDensity.TabIndex = 133
        Me.lblDefDensity.Text = "Default Density: Checking, please wait..."
        '
        'lblDensity
        '
        Me.lblDensity.AutoSize = True
        Me.lblDensity.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDensity.Location = New System.Drawing.Point(16, 72)
        Me.lblDensity.Name = "lblDensity"
        Me.lblDensity.Size = New System.Drawing.Size(198, 13)
        Me.lblDensity.TabIndex = 132
        Me.lblDensity.Text = "Current Density: Checking, please wait..."
        '
        'nudDensity
        '
        Me.nudDensity.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.nudDensity.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.nudDensity.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudDensity.Location = New System.Drawing.Point(457, 69)
        Me.nudDensity.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudDensity.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudDensity.Name = "nudDensity"
        Me.nudDensity.Size = New System.Drawing.Size(57, 20)
        Me.nudDensity.TabIndex = 131
        Me.nudDensity.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudDensity.Visible = False
        '
        'pbDenLoad
        '
        Me.pbDenLoad.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbDenLoad.Image = CType(resources.GetObject("pbDenLoad.Image"), System.Drawing.Image)
        Me.pbDenLoad.Location = New System.Drawing.Point(374, 69)
        Me.pbDenLoad.Name = "pbDenLoad"
        Me.pbDenLoad.Size = New System.Drawing.Size(19, 19)
        Me.pbDenLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbDenLoad.TabIndex = 129
        Me.pbDenLoad.TabStop = False
        Me.pbDenLoad.Visible = False
        '
        'lblDenToggle
        '
        Me.lblDenToggle.AutoSize = True
        Me.lblDenToggle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDenToggle.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDenToggle.Location = New System.Drawing.Point(394, 71)
        Me.lblDenToggle.Name = "lblDenToggle"
        Me.lblDenToggle.Size = New System.Drawing.Size(61, 13)
        Me.lblDenToggle.TabIndex = 130
        Me.lblDenToggle.Text = "Changing..."
        Me.lblDenToggle.Visible = False
        '
        'btnRestoreDen
        '
        Me.btnRestoreDen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestoreDen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestoreDen.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnRestoreDen.Location = New System.Drawing.Point(520, 101)
        Me.btnRestoreDen.Name = "btnRestoreDen"
        Me.btnRestoreDen.Size = New System.Drawing.Size(75, 23)
        Me.btnRestoreDen.TabIndex = 128
        Me.btnRestoreDen.Text = "Restore"
        Me.btnRestoreDen.UseVisualStyleBackColor = True
        Me.btnRestoreDen.Visible = False
        '
        'btnChangeDen
        '
        Me.btnChangeDen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeDen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeDen.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnChangeDen.Location = New System.Drawing.Point(520, 68)
        Me.btnChangeDen.Name = "btnChangeDen"
        Me.btnChangeDen.Size = New System.Drawing.Size(75, 23)
        Me.btnChangeDen.TabIndex = 127
        Me.btnChangeDen.Text = "Change"
        Me.btnChangeDen.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(0, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(606, 117)
        Me.Label12.TabIndex = 125
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label30.Location = New System.Drawing.Point(0, 54)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(606, 86)
        Me.Label30.TabIndex = 105
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckDensity
        '
        '
        'ToggleDensity
        '
        '
        'ToggleOverscan
        '
        '
        'CheckOverscan
        '
        '
        'CheckNightMode
        '
        '
        'ToggleNightMode
        '
        '
        'ToggleAutoWiFi
        '
        '
        'CheckWiFi
        '
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label32.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label32.Location = New System.Drawing.Point(221, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(136, 15)
        Me.Label32.TabIndex = 128
        Me.Label32.Text = "Settings Database Modifier"
        '
        'ModifySys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 591)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.pnlCustTimeout)
        Me.Controls.Add(Me.pnlDisplay)
        Me.Controls.Add(Me.lblDisplay)
        Me.Controls.Add(Me.Toggle10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.gbOptions)
        Me.Controls.Add(Me.pnlNetwork)
        Me.Controls.Add(Me.lblNetwork)
        Me.Controls.Add(Me.gbRestore)
        Me.Controls.Add(Me.pnlSysUI)
        Me.Controls.Add(Me.lblSysUI)
        Me.Controls.Add(Me.lblGeneral)
        Me.Controls.Add(Me.Toggle4)
        Me.Controls.Add(Me.Toggle3)
        Me.Controls.Add(Me.Toggle1)
        Me.Controls.Add(Me.Toggle2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnToggleMore)
        Me.Controls.Add(Me.lblTogg5)
        Me.Controls.Add(Me.Load5)
        Me.Controls.Add(Me.lblSearchbar)
        Me.Controls.Add(Me.lblTogg4)
        Me.Controls.Add(Me.Load4)
        Me.Controls.Add(Me.lblUnknownSource)
        Me.Controls.Add(Me.lblTogg2)
        Me.Controls.Add(Me.lblTogg3)
        Me.Controls.Add(Me.Load3)
        Me.Controls.Add(Me.Load2)
        Me.Controls.Add(Me.lblOTA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblAutoUpdates)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ModifySys"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Amazon Fire Toolbox V6.5"
        CType(Me.Load2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOptions.ResumeLayout(False)
        Me.gbOptions.PerformLayout()
        CType(Me.Toggle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSysUI.ResumeLayout(False)
        Me.pnlSysUI.PerformLayout()
        CType(Me.ToggNightMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadNightMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRestore.ResumeLayout(False)
        Me.gbRestore.PerformLayout()
        CType(Me.Load6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNetwork.ResumeLayout(False)
        Me.pnlNetwork.PerformLayout()
        CType(Me.pbLoadWiFi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbWiFiToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLoadGps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGpsToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLoadDns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toggle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCustTimeout.ResumeLayout(False)
        Me.pnlCustTimeout.PerformLayout()
        CType(Me.nudSec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDisplay.ResumeLayout(False)
        Me.pnlDisplay.PerformLayout()
        CType(Me.pbScanLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLanWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLanHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPorWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPorHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDenLoad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlSysUI As System.Windows.Forms.Panel
    Friend WithEvents CheckPowerNoti As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckBatteryIcon As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckdontDisturb As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckNaviBar As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckSysClock As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleNavibar As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleBatteryIcon As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleClock As System.ComponentModel.BackgroundWorker
    Friend WithEvents TogglePower As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleDoNotDisturb As System.ComponentModel.BackgroundWorker
    Friend WithEvents gbRestore As GroupBox
    Friend WithEvents lblRestore As Label
    Friend WithEvents Load6 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Toggle5 As PictureBox
    Friend WithEvents lblStatusBar As Label
    Friend WithEvents CheckStatusBar As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleStatusBar As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label5 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents lblRunModifer As Label
    Friend WithEvents CheckAndroidVer As System.ComponentModel.BackgroundWorker
    Friend WithEvents Toggle8 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents lblDashIcon As Label
    Friend WithEvents CheckDeviceDash As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleDashIcon As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label14 As Label
    Friend WithEvents cbScale As ComboBox
    Friend WithEvents lblAnimScale As Label
    Friend WithEvents CheckAnimScale As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleAnimationScale As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblNetwork As Label
    Friend WithEvents pnlNetwork As Panel
    Friend WithEvents pbLoadDns As PictureBox
    Friend WithEvents lblToggleDns As Label
    Friend WithEvents cbResolver As ComboBox
    Friend WithEvents lblDNS As Label
    Friend WithEvents CheckResolver As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleResolver As System.ComponentModel.BackgroundWorker
    Friend WithEvents Toggle10 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents CheckDisTimeout As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleDisTimeout As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbTimeout As ComboBox
    Friend WithEvents pnlCustTimeout As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents btnBack As Button
    Friend WithEvents lblAutoUpdates As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CheckAUpdates As System.ComponentModel.BackgroundWorker
    Friend WithEvents AUpdates As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblOTA As Label
    Friend WithEvents CheckOTA As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleOTA As System.ComponentModel.BackgroundWorker
    Friend WithEvents Load2 As PictureBox
    Friend WithEvents Load3 As PictureBox
    Friend WithEvents lblTogg3 As Label
    Friend WithEvents lblTogg2 As Label
    Friend WithEvents lblUnknownSource As Label
    Friend WithEvents lblTogg4 As Label
    Friend WithEvents Load4 As PictureBox
    Friend WithEvents CheckUnkownSources As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleUnknownSources As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblTogg5 As Label
    Friend WithEvents Load5 As PictureBox
    Friend WithEvents lblSearchbar As Label
    Friend WithEvents ChecksearchBar As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleSearchbar As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnToggleMore As Button
    Friend WithEvents gbOptions As GroupBox
    Friend WithEvents btnRestoreDef As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents cbAlexa As CheckBox
    Friend WithEvents RestoreDefaults As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label4 As Label
    Friend WithEvents Toggle2 As PictureBox
    Friend WithEvents Toggle1 As PictureBox
    Friend WithEvents Toggle3 As PictureBox
    Friend WithEvents Toggle4 As PictureBox
    Friend WithEvents lblGeneral As Label
    Friend WithEvents lblSysUI As Label
    Friend WithEvents CheckStatus As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label8 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cbNavbar As ComboBox
    Friend WithEvents lblNavbar As Label
    Friend WithEvents Toggle7 As PictureBox
    Friend WithEvents Toggle6 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents lblPowerNoti As Label
    Friend WithEvents lblTogg1 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Load1 As PictureBox
    Friend WithEvents cbSysClock As ComboBox
    Friend WithEvents lbldontDisturb As Label
    Friend WithEvents lblSysClock As Label
    Friend WithEvents lblToggNightMode As Label
    Friend WithEvents ToggNightMode As PictureBox
    Friend WithEvents LoadNightMode As PictureBox
    Friend WithEvents lblNightMode As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Button2 As Button
    Friend WithEvents Label33 As Label
    Friend WithEvents pbLoadWiFi As PictureBox
    Friend WithEvents lblToggleWiFi As Label
    Friend WithEvents pbWiFiToggle As PictureBox
    Friend WithEvents lblWiFi As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents pbLoadGps As PictureBox
    Friend WithEvents lblToggleGps As Label
    Friend WithEvents pbGpsToggle As PictureBox
    Friend WithEvents lblGps As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents nudSec As NumericUpDown
    Friend WithEvents nudMin As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents nudHour As NumericUpDown
    Friend WithEvents CheckLocation As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleGps As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblDisplay As Label
    Friend WithEvents pnlDisplay As Panel
    Friend WithEvents btnReOverscan As Button
    Friend WithEvents pbScanLoad As PictureBox
    Friend WithEvents lblScanToggle As Label
    Friend WithEvents btnSetOverscan As Button
    Friend WithEvents nudLanWidth As NumericUpDown
    Friend WithEvents nudLanHeight As NumericUpDown
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents nudPorWidth As NumericUpDown
    Friend WithEvents nudPorHeight As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lblDefDensity As Label
    Friend WithEvents lblDensity As Label
    Friend WithEvents nudDensity As NumericUpDown
    Friend WithEvents pbDenLoad As PictureBox
    Friend WithEvents lblDenToggle As Label
    Friend WithEvents btnRestoreDen As Button
    Friend WithEvents btnChangeDen As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents CheckDensity As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleDensity As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleOverscan As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckOverscan As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckNightMode As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleNightMode As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToggleAutoWiFi As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckWiFi As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label32 As Label
End Class
