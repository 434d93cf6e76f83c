<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewVideo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViewVideo))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.pnlTools = New System.Windows.Forms.Panel()
        Me.btnForwardPage = New System.Windows.Forms.Button()
        Me.btnBackPage = New System.Windows.Forms.Button()
        Me.Load1 = New System.Windows.Forms.PictureBox()
        Me.lblLoad = New System.Windows.Forms.Label()
        Me.pnlLoading = New System.Windows.Forms.Panel()
        Me.pnlTools.SuspendLayout()
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLoading.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 2)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(927, 516)
        Me.WebBrowser1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Return to Home"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(120, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Load Page In Default Browser"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(12, 466)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 29)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "+"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'pnlTools
        '
        Me.pnlTools.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.pnlTools.Controls.Add(Me.btnForwardPage)
        Me.pnlTools.Controls.Add(Me.btnBackPage)
        Me.pnlTools.Controls.Add(Me.Button2)
        Me.pnlTools.Controls.Add(Me.Button1)
        Me.pnlTools.Location = New System.Drawing.Point(50, 466)
        Me.pnlTools.Name = "pnlTools"
        Me.pnlTools.Size = New System.Drawing.Size(378, 29)
        Me.pnlTools.TabIndex = 4
        Me.pnlTools.Visible = False
        '
        'btnForwardPage
        '
        Me.btnForwardPage.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnForwardPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnForwardPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForwardPage.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnForwardPage.Location = New System.Drawing.Point(339, 3)
        Me.btnForwardPage.Name = "btnForwardPage"
        Me.btnForwardPage.Size = New System.Drawing.Size(36, 23)
        Me.btnForwardPage.TabIndex = 4
        Me.btnForwardPage.Text = "→"
        Me.btnForwardPage.UseVisualStyleBackColor = False
        '
        'btnBackPage
        '
        Me.btnBackPage.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnBackPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackPage.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnBackPage.Location = New System.Drawing.Point(297, 3)
        Me.btnBackPage.Name = "btnBackPage"
        Me.btnBackPage.Size = New System.Drawing.Size(36, 23)
        Me.btnBackPage.TabIndex = 3
        Me.btnBackPage.Text = "←"
        Me.btnBackPage.UseVisualStyleBackColor = False
        '
        'Load1
        '
        Me.Load1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Load1.Image = CType(resources.GetObject("Load1.Image"), System.Drawing.Image)
        Me.Load1.Location = New System.Drawing.Point(8, 5)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(19, 26)
        Me.Load1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load1.TabIndex = 57
        Me.Load1.TabStop = False
        '
        'lblLoad
        '
        Me.lblLoad.AutoSize = True
        Me.lblLoad.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblLoad.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblLoad.Location = New System.Drawing.Point(28, 12)
        Me.lblLoad.Name = "lblLoad"
        Me.lblLoad.Size = New System.Drawing.Size(104, 13)
        Me.lblLoad.TabIndex = 58
        Me.lblLoad.Text = "Loading Webpage..."
        '
        'pnlLoading
        '
        Me.pnlLoading.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pnlLoading.Controls.Add(Me.lblLoad)
        Me.pnlLoading.Controls.Add(Me.Load1)
        Me.pnlLoading.Location = New System.Drawing.Point(762, 457)
        Me.pnlLoading.Name = "pnlLoading"
        Me.pnlLoading.Size = New System.Drawing.Size(135, 36)
        Me.pnlLoading.TabIndex = 59
        '
        'ViewVideo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 518)
        Me.Controls.Add(Me.pnlLoading)
        Me.Controls.Add(Me.pnlTools)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ViewVideo"
        Me.Text = "ViewVideo"
        Me.pnlTools.ResumeLayout(False)
        CType(Me.Load1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLoading.ResumeLayout(False)
        Me.pnlLoading.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents pnlTools As System.Windows.Forms.Panel
    Friend WithEvents Load1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoad As System.Windows.Forms.Label
    Friend WithEvents pnlLoading As System.Windows.Forms.Panel
    Friend WithEvents btnForwardPage As System.Windows.Forms.Button
    Friend WithEvents btnBackPage As System.Windows.Forms.Button
End Class
