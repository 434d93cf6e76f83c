<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuickStatus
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuickStatus))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTogg1 = New System.Windows.Forms.Label()
        Me.Load1 = New System.Windows.Forms.PictureBox()
        Me.btnToggleMore = New System.Windows.Forms.Button()
        Me.ADBStream = New System.ComponentModel.BackgroundWorker()
        Me.ReadConfiguration = New System.ComponentModel.BackgroundWorker()
        Me.lbAvailable = New System.Windows.Forms.ListBox()
        Me.lbAdded = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ApplyTiles = New System.ComponentModel.BackgroundWorker()
        Me.gbOptions = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnRestoreDef = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.InstallAutomate = New System.ComponentModel.BackgroundWorker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlTileMgr = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTask = New System.Windows.Forms.Label()
        Me.rbOutput = New System.Windows.Forms.RichTextBox()
        Me.AnimatePanel = New System.ComponentModel.BackgroundWorker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblNavbar = New System.Windows.Forms.Label()
        Me.pnlSysUI = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Load2 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblTogg2 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ReadnavConfiguration = New System.ComponentModel.BackgroundWorker()
        Me.ApplyNavbar = New System.ComponentModel.BackgroundWorker()
        Me.pnlIndIcons = New System.Windows.Forms.Panel()
        Me.lblRecentPath = New System.Windows.Forms.Label()
        Me.lblHomePath = New System.Windows.Forms.Label()
        Me.lblBackPath = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnindBack = New System.Windows.Forms.Label()
        Me.pbRight = New System.Windows.Forms.PictureBox()
        Me.pbLeft = New System.Windows.Forms.PictureBox()
        Me.pbMiddle = New System.Windows.Forms.PictureBox()
        Me.btnindHome = New System.Windows.Forms.Label()
        Me.btnIndRecents = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.btnBrowsePack = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOptions.SuspendLayout()
        Me.pnlTileMgr.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSysUI.SuspendLayout()
        CType(Me.Load2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlIndIcons.SuspendLayout()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(-12, -46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(730, 48)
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(1, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(682, 57)
        Me.Label1.TabIndex = 25
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(-10, 428)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(700, 10)
        Me.Label2.TabIndex = 38
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(681, -6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 699)
        Me.Label5.TabIndex = 39
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(-69, -6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 714)
        Me.Label7.TabIndex = 40
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTogg1
        '
        Me.lblTogg1.AutoSize = True
        Me.lblTogg1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg1.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg1.Location = New System.Drawing.Point(525, 255)
        Me.lblTogg1.Name = "lblTogg1"
        Me.lblTogg1.Size = New System.Drawing.Size(56, 13)
        Me.lblTogg1.TabIndex = 72
        Me.lblTogg1.Text = "Applying..."
        Me.lblTogg1.Visible = False
        '
        'Load1
        '
        Me.Load1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load1.Image = CType(resources.GetObject("Load1.Image"), System.Drawing.Image)
        Me.Load1.Location = New System.Drawing.Point(504, 254)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(19, 19)
        Me.Load1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load1.TabIndex = 71
        Me.Load1.TabStop = False
        Me.Load1.Visible = False
        '
        'btnToggleMore
        '
        Me.btnToggleMore.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnToggleMore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToggleMore.FlatAppearance.BorderSize = 0
        Me.btnToggleMore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToggleMore.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnToggleMore.Location = New System.Drawing.Point(650, 17)
        Me.btnToggleMore.Name = "btnToggleMore"
        Me.btnToggleMore.Size = New System.Drawing.Size(18, 23)
        Me.btnToggleMore.TabIndex = 73
        Me.btnToggleMore.Text = ":"
        Me.btnToggleMore.UseVisualStyleBackColor = False
        '
        'lbAvailable
        '
        Me.lbAvailable.AllowDrop = True
        Me.lbAvailable.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lbAvailable.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbAvailable.FormattingEnabled = True
        Me.lbAvailable.Location = New System.Drawing.Point(3, 21)
        Me.lbAvailable.Name = "lbAvailable"
        Me.lbAvailable.Size = New System.Drawing.Size(290, 199)
        Me.lbAvailable.TabIndex = 81
        '
        'lbAdded
        '
        Me.lbAdded.AllowDrop = True
        Me.lbAdded.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lbAdded.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lbAdded.FormattingEnabled = True
        Me.lbAdded.Location = New System.Drawing.Point(356, 21)
        Me.lbAdded.Name = "lbAdded"
        Me.lbAdded.Size = New System.Drawing.Size(308, 199)
        Me.lbAdded.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(353, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Active Toggles:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(0, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Inactive Toggles:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(588, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 89
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gbOptions
        '
        Me.gbOptions.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gbOptions.Controls.Add(Me.Button6)
        Me.gbOptions.Controls.Add(Me.Button2)
        Me.gbOptions.Controls.Add(Me.Label3)
        Me.gbOptions.Controls.Add(Me.Label19)
        Me.gbOptions.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.gbOptions.Location = New System.Drawing.Point(501, 6)
        Me.gbOptions.Name = "gbOptions"
        Me.gbOptions.Size = New System.Drawing.Size(176, 120)
        Me.gbOptions.TabIndex = 90
        Me.gbOptions.TabStop = False
        Me.gbOptions.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(9, 83)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 23)
        Me.Button6.TabIndex = 57
        Me.Button6.Text = "Restore Default Icons"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(9, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 23)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = "Restore Default Tiles"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "__________________________"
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
        'btnRestoreDef
        '
        Me.btnRestoreDef.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRestoreDef.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRestoreDef.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnRestoreDef.Location = New System.Drawing.Point(3, 221)
        Me.btnRestoreDef.Name = "btnRestoreDef"
        Me.btnRestoreDef.Size = New System.Drawing.Size(290, 23)
        Me.btnRestoreDef.TabIndex = 53
        Me.btnRestoreDef.Text = "Move All to Active ↔"
        Me.btnRestoreDef.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Location = New System.Drawing.Point(356, 221)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(308, 23)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "↔ Move All to Inactive"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.ForeColor = System.Drawing.Color.Lime
        Me.Label9.Location = New System.Drawing.Point(5, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 13)
        Me.Label9.TabIndex = 92
        Me.Label9.Visible = False
        '
        'pnlTileMgr
        '
        Me.pnlTileMgr.Controls.Add(Me.Button15)
        Me.pnlTileMgr.Controls.Add(Me.Button14)
        Me.pnlTileMgr.Controls.Add(Me.Button13)
        Me.pnlTileMgr.Controls.Add(Me.Button12)
        Me.pnlTileMgr.Controls.Add(Me.lbAdded)
        Me.pnlTileMgr.Controls.Add(Me.lbAvailable)
        Me.pnlTileMgr.Controls.Add(Me.Load1)
        Me.pnlTileMgr.Controls.Add(Me.Label9)
        Me.pnlTileMgr.Controls.Add(Me.lblTogg1)
        Me.pnlTileMgr.Controls.Add(Me.Button4)
        Me.pnlTileMgr.Controls.Add(Me.Label4)
        Me.pnlTileMgr.Controls.Add(Me.btnRestoreDef)
        Me.pnlTileMgr.Controls.Add(Me.Label8)
        Me.pnlTileMgr.Controls.Add(Me.Button1)
        Me.pnlTileMgr.Location = New System.Drawing.Point(8, 70)
        Me.pnlTileMgr.Name = "pnlTileMgr"
        Me.pnlTileMgr.Size = New System.Drawing.Size(667, 283)
        Me.pnlTileMgr.TabIndex = 0
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button15.Location = New System.Drawing.Point(303, 169)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(44, 26)
        Me.Button15.TabIndex = 96
        Me.Button15.Text = "↓"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button14.Location = New System.Drawing.Point(303, 135)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(44, 26)
        Me.Button14.TabIndex = 95
        Me.Button14.Text = "↑"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button13.Location = New System.Drawing.Point(303, 92)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(44, 26)
        Me.Button13.TabIndex = 94
        Me.Button13.Text = "←"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button12.Location = New System.Drawing.Point(303, 60)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(44, 26)
        Me.Button12.TabIndex = 93
        Me.Button12.Text = "→"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblTask)
        Me.Panel1.Controls.Add(Me.rbOutput)
        Me.Panel1.Location = New System.Drawing.Point(11, 360)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 55)
        Me.Panel1.TabIndex = 94
        Me.Panel1.Visible = False
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(633, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 23)
        Me.Button3.TabIndex = 73
        Me.Button3.Text = "+"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(27, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'lblTask
        '
        Me.lblTask.AutoSize = True
        Me.lblTask.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblTask.Location = New System.Drawing.Point(45, 20)
        Me.lblTask.Name = "lblTask"
        Me.lblTask.Size = New System.Drawing.Size(105, 13)
        Me.lblTask.TabIndex = 1
        Me.lblTask.Text = "Installing Automate..."
        '
        'rbOutput
        '
        Me.rbOutput.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.rbOutput.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.rbOutput.Location = New System.Drawing.Point(23, 48)
        Me.rbOutput.Name = "rbOutput"
        Me.rbOutput.ReadOnly = True
        Me.rbOutput.Size = New System.Drawing.Size(613, 209)
        Me.rbOutput.TabIndex = 0
        Me.rbOutput.Text = ""
        Me.rbOutput.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(256, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 13)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Quick Settings Modifier"
        '
        'lblNavbar
        '
        Me.lblNavbar.AutoSize = True
        Me.lblNavbar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNavbar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNavbar.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblNavbar.Location = New System.Drawing.Point(378, 26)
        Me.lblNavbar.Name = "lblNavbar"
        Me.lblNavbar.Size = New System.Drawing.Size(117, 13)
        Me.lblNavbar.TabIndex = 96
        Me.lblNavbar.Text = "Navigation Bar Modifier"
        '
        'pnlSysUI
        '
        Me.pnlSysUI.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlSysUI.Controls.Add(Me.Button16)
        Me.pnlSysUI.Controls.Add(Me.Button17)
        Me.pnlSysUI.Controls.Add(Me.Button18)
        Me.pnlSysUI.Controls.Add(Me.Button19)
        Me.pnlSysUI.Controls.Add(Me.Button7)
        Me.pnlSysUI.Controls.Add(Me.Label13)
        Me.pnlSysUI.Controls.Add(Me.ComboBox1)
        Me.pnlSysUI.Controls.Add(Me.ListBox3)
        Me.pnlSysUI.Controls.Add(Me.ListBox4)
        Me.pnlSysUI.Controls.Add(Me.Load2)
        Me.pnlSysUI.Controls.Add(Me.Button11)
        Me.pnlSysUI.Controls.Add(Me.Label21)
        Me.pnlSysUI.Controls.Add(Me.lblTogg2)
        Me.pnlSysUI.Controls.Add(Me.Button10)
        Me.pnlSysUI.Controls.Add(Me.Label20)
        Me.pnlSysUI.Controls.Add(Me.Button9)
        Me.pnlSysUI.Location = New System.Drawing.Point(775, 6)
        Me.pnlSysUI.Name = "pnlSysUI"
        Me.pnlSysUI.Size = New System.Drawing.Size(667, 327)
        Me.pnlSysUI.TabIndex = 106
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(284, 252)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(159, 23)
        Me.Button7.TabIndex = 92
        Me.Button7.Text = "Customize Navbar Icons ▼"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Location = New System.Drawing.Point(0, 257)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 91
        Me.Label13.Text = "Preset:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Android Default", "Android Default (Swap Back and Recents)", "Amazon Layout (Device Dashboard)", "Left Justified", "Right Justified"})
        Me.ComboBox1.Location = New System.Drawing.Point(46, 254)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(232, 21)
        Me.ComboBox1.TabIndex = 90
        '
        'ListBox3
        '
        Me.ListBox3.AllowDrop = True
        Me.ListBox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"Home", "Recents", "Back", "Space", "Device Dashboard", "Padding", "Custom Navbar Key"})
        Me.ListBox3.Location = New System.Drawing.Point(0, 23)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(290, 199)
        Me.ListBox3.TabIndex = 81
        '
        'ListBox4
        '
        Me.ListBox4.AllowDrop = True
        Me.ListBox4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(354, 23)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(306, 199)
        Me.ListBox4.TabIndex = 84
        '
        'Load2
        '
        Me.Load2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load2.Image = CType(resources.GetObject("Load2.Image"), System.Drawing.Image)
        Me.Load2.Location = New System.Drawing.Point(502, 256)
        Me.Load2.Name = "Load2"
        Me.Load2.Size = New System.Drawing.Size(19, 19)
        Me.Load2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load2.TabIndex = 71
        Me.Load2.TabStop = False
        Me.Load2.Visible = False
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button11.Location = New System.Drawing.Point(586, 252)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 89
        Me.Button11.Text = "Apply"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label21.Location = New System.Drawing.Point(-3, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(76, 13)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Inactive Items:"
        '
        'lblTogg2
        '
        Me.lblTogg2.AutoSize = True
        Me.lblTogg2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTogg2.ForeColor = System.Drawing.Color.Lime
        Me.lblTogg2.Location = New System.Drawing.Point(523, 257)
        Me.lblTogg2.Name = "lblTogg2"
        Me.lblTogg2.Size = New System.Drawing.Size(56, 13)
        Me.lblTogg2.TabIndex = 72
        Me.lblTogg2.Text = "Applying..."
        Me.lblTogg2.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button10.Location = New System.Drawing.Point(0, 223)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(290, 23)
        Me.Button10.TabIndex = 53
        Me.Button10.Text = "↔ Move All to Active"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(351, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 13)
        Me.Label20.TabIndex = 87
        Me.Label20.Text = "Active Items:"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button9.Location = New System.Drawing.Point(354, 223)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(307, 23)
        Me.Button9.TabIndex = 53
        Me.Button9.Text = "↔ Move All to Inactive"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(766, 336)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 94)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(9, 54)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 23)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "Restore Default Tiles"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "__________________________"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Tool Options:"
        '
        'pnlIndIcons
        '
        Me.pnlIndIcons.Controls.Add(Me.lblRecentPath)
        Me.pnlIndIcons.Controls.Add(Me.lblHomePath)
        Me.pnlIndIcons.Controls.Add(Me.lblBackPath)
        Me.pnlIndIcons.Controls.Add(Me.Label17)
        Me.pnlIndIcons.Controls.Add(Me.Label16)
        Me.pnlIndIcons.Controls.Add(Me.Label15)
        Me.pnlIndIcons.Controls.Add(Me.btnindBack)
        Me.pnlIndIcons.Controls.Add(Me.pbRight)
        Me.pnlIndIcons.Controls.Add(Me.pbLeft)
        Me.pnlIndIcons.Controls.Add(Me.pbMiddle)
        Me.pnlIndIcons.Controls.Add(Me.btnindHome)
        Me.pnlIndIcons.Controls.Add(Me.btnIndRecents)
        Me.pnlIndIcons.Location = New System.Drawing.Point(-1, 69)
        Me.pnlIndIcons.Name = "pnlIndIcons"
        Me.pnlIndIcons.Size = New System.Drawing.Size(674, 161)
        Me.pnlIndIcons.TabIndex = 27
        '
        'lblRecentPath
        '
        Me.lblRecentPath.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblRecentPath.Location = New System.Drawing.Point(79, 148)
        Me.lblRecentPath.Name = "lblRecentPath"
        Me.lblRecentPath.Size = New System.Drawing.Size(588, 13)
        Me.lblRecentPath.TabIndex = 33
        Me.lblRecentPath.Text = "icon_path"
        Me.lblRecentPath.Visible = False
        '
        'lblHomePath
        '
        Me.lblHomePath.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblHomePath.Location = New System.Drawing.Point(79, 91)
        Me.lblHomePath.Name = "lblHomePath"
        Me.lblHomePath.Size = New System.Drawing.Size(588, 13)
        Me.lblHomePath.TabIndex = 32
        Me.lblHomePath.Text = "icon_path"
        Me.lblHomePath.Visible = False
        '
        'lblBackPath
        '
        Me.lblBackPath.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBackPath.Location = New System.Drawing.Point(79, 35)
        Me.lblBackPath.Name = "lblBackPath"
        Me.lblBackPath.Size = New System.Drawing.Size(588, 13)
        Me.lblBackPath.TabIndex = 31
        Me.lblBackPath.Text = "icon_path"
        Me.lblBackPath.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label17.Location = New System.Drawing.Point(79, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Recents Icon:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label16.Location = New System.Drawing.Point(79, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Home Icon:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Location = New System.Drawing.Point(79, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Back Icon:"
        '
        'btnindBack
        '
        Me.btnindBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnindBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnindBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnindBack.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnindBack.Location = New System.Drawing.Point(564, 15)
        Me.btnindBack.Name = "btnindBack"
        Me.btnindBack.Size = New System.Drawing.Size(103, 20)
        Me.btnindBack.TabIndex = 8
        Me.btnindBack.Text = "Browse..."
        Me.btnindBack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnindBack.Visible = False
        '
        'pbRight
        '
        Me.pbRight.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbRight.Location = New System.Drawing.Point(17, 121)
        Me.pbRight.Name = "pbRight"
        Me.pbRight.Size = New System.Drawing.Size(56, 40)
        Me.pbRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRight.TabIndex = 1
        Me.pbRight.TabStop = False
        '
        'pbLeft
        '
        Me.pbLeft.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbLeft.Location = New System.Drawing.Point(17, 10)
        Me.pbLeft.Name = "pbLeft"
        Me.pbLeft.Size = New System.Drawing.Size(56, 38)
        Me.pbLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLeft.TabIndex = 0
        Me.pbLeft.TabStop = False
        '
        'pbMiddle
        '
        Me.pbMiddle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbMiddle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbMiddle.Location = New System.Drawing.Point(17, 66)
        Me.pbMiddle.Name = "pbMiddle"
        Me.pbMiddle.Size = New System.Drawing.Size(56, 38)
        Me.pbMiddle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbMiddle.TabIndex = 2
        Me.pbMiddle.TabStop = False
        '
        'btnindHome
        '
        Me.btnindHome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnindHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnindHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnindHome.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnindHome.Location = New System.Drawing.Point(565, 71)
        Me.btnindHome.Name = "btnindHome"
        Me.btnindHome.Size = New System.Drawing.Size(102, 20)
        Me.btnindHome.TabIndex = 11
        Me.btnindHome.Text = "Browse..."
        Me.btnindHome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnindHome.Visible = False
        '
        'btnIndRecents
        '
        Me.btnIndRecents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnIndRecents.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIndRecents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndRecents.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnIndRecents.Location = New System.Drawing.Point(565, 128)
        Me.btnIndRecents.Name = "btnIndRecents"
        Me.btnIndRecents.Size = New System.Drawing.Size(102, 20)
        Me.btnIndRecents.TabIndex = 14
        Me.btnIndRecents.Text = "Browse..."
        Me.btnIndRecents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnIndRecents.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox4.Location = New System.Drawing.Point(85, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(475, 20)
        Me.TextBox4.TabIndex = 24
        '
        'btnBrowsePack
        '
        Me.btnBrowsePack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnBrowsePack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBrowsePack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowsePack.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnBrowsePack.Location = New System.Drawing.Point(566, 19)
        Me.btnBrowsePack.Name = "btnBrowsePack"
        Me.btnBrowsePack.Size = New System.Drawing.Size(100, 20)
        Me.btnBrowsePack.TabIndex = 25
        Me.btnBrowsePack.Text = "Browse..."
        Me.btnBrowsePack.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label14.Location = New System.Drawing.Point(13, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Icon Pack:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.btnBrowsePack)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.pnlIndIcons)
        Me.Panel2.Location = New System.Drawing.Point(804, 437)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(683, 256)
        Me.Panel2.TabIndex = 107
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBox2.Location = New System.Drawing.Point(459, 46)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(216, 17)
        Me.CheckBox2.TabIndex = 23
        Me.CheckBox2.Text = "Specify location for each individual icon."
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(92, 23)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 108
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button16.Location = New System.Drawing.Point(301, 171)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(44, 26)
        Me.Button16.TabIndex = 100
        Me.Button16.Text = "↓"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button17.Location = New System.Drawing.Point(301, 137)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(44, 26)
        Me.Button17.TabIndex = 99
        Me.Button17.Text = "↑"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button18.Location = New System.Drawing.Point(301, 94)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(44, 26)
        Me.Button18.TabIndex = 98
        Me.Button18.Text = "←"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button19.Location = New System.Drawing.Point(301, 62)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(44, 26)
        Me.Button19.TabIndex = 97
        Me.Button19.Text = "→"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'QuickStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(683, 430)
        Me.Controls.Add(Me.btnToggleMore)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlSysUI)
        Me.Controls.Add(Me.lblNavbar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.gbOptions)
        Me.Controls.Add(Me.pnlTileMgr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "QuickStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Amazon Fire Toolbox V6.5"
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOptions.ResumeLayout(False)
        Me.gbOptions.PerformLayout()
        Me.pnlTileMgr.ResumeLayout(False)
        Me.pnlTileMgr.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSysUI.ResumeLayout(False)
        Me.pnlSysUI.PerformLayout()
        CType(Me.Load2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlIndIcons.ResumeLayout(False)
        Me.pnlIndIcons.PerformLayout()
        CType(Me.pbRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMiddle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As Label
    Friend WithEvents btnBack As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ADBStream As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents btnRestoreDef As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents InstallAutomate As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label9 As Label
    Friend WithEvents pnlTileMgr As Panel
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblTask As Label
    Friend WithEvents rbOutput As RichTextBox
    Friend WithEvents AnimatePanel As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label10 As Label
    Friend WithEvents lblNavbar As Label
    Friend WithEvents pnlSysUI As Panel
    Friend WithEvents Button7 As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents ListBox4 As ListBox
    Friend WithEvents Load2 As PictureBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Label21 As Label
    Friend WithEvents lblTogg2 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ReadnavConfiguration As System.ComponentModel.BackgroundWorker
    Friend WithEvents ApplyNavbar As System.ComponentModel.BackgroundWorker
    Friend WithEvents pnlIndIcons As Panel
    Friend WithEvents lblRecentPath As Label
    Friend WithEvents lblHomePath As Label
    Friend WithEvents lblBackPath As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents btnindBack As Label
    Friend WithEvents pbRight As PictureBox
    Friend WithEvents pbLeft As PictureBox
    Friend WithEvents pbMiddle As PictureBox
    Friend WithEvents btnindHome As Label
    Friend WithEvents btnIndRecents As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents btnBrowsePack As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
End Class
