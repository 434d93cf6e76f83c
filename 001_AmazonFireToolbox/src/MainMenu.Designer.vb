<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.btnModifySys = New System.Windows.Forms.Button()
        Me.btnQuickStatus = New System.Windows.Forms.Button()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.btnViewVideo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnModifySys
        '
        Me.btnModifySys.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModifySys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModifySys.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnModifySys.Location = New System.Drawing.Point(12, 12)
        Me.btnModifySys.Name = "btnModifySys"
        Me.btnModifySys.Size = New System.Drawing.Size(196, 40)
        Me.btnModifySys.TabIndex = 0
        Me.btnModifySys.Text = "System Settings"
        '
        'btnQuickStatus
        '
        Me.btnQuickStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQuickStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuickStatus.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnQuickStatus.Location = New System.Drawing.Point(214, 12)
        Me.btnQuickStatus.Name = "btnQuickStatus"
        Me.btnQuickStatus.Size = New System.Drawing.Size(196, 40)
        Me.btnQuickStatus.TabIndex = 1
        Me.btnQuickStatus.Text = "Quick Settings Tiles"
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(12, 66)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(290, 20)
        Me.txtURL.TabIndex = 2
        '
        'btnViewVideo
        '
        Me.btnViewVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewVideo.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnViewVideo.Location = New System.Drawing.Point(308, 64)
        Me.btnViewVideo.Name = "btnViewVideo"
        Me.btnViewVideo.Size = New System.Drawing.Size(102, 23)
        Me.btnViewVideo.TabIndex = 3
        Me.btnViewVideo.Text = "Open Web Page"
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 100)
        Me.Controls.Add(Me.btnModifySys)
        Me.Controls.Add(Me.btnQuickStatus)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.btnViewVideo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Amazon Fire Toolbox V6.5"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnModifySys As System.Windows.Forms.Button
    Friend WithEvents btnQuickStatus As System.Windows.Forms.Button
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents btnViewVideo As System.Windows.Forms.Button
End Class
