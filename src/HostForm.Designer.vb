<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HostForm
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DashboardButton = New System.Windows.Forms.Button()
        Me.ControlCentreButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.StatusPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.MenuControlStatus = New System.Windows.Forms.Label()
        Me.MenuExportStatus = New System.Windows.Forms.Label()
        Me.StatusPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'DashboardButton
        '
        Me.DashboardButton.FlatAppearance.BorderSize = 0
        Me.DashboardButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DashboardButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DashboardButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.DashboardButton.Location = New System.Drawing.Point(0, 0)
        Me.DashboardButton.Name = "DashboardButton"
        Me.DashboardButton.Size = New System.Drawing.Size(180, 40)
        Me.DashboardButton.TabIndex = 0
        Me.DashboardButton.Text = "Dashboard"
        Me.DashboardButton.UseVisualStyleBackColor = True
        '
        'ControlCentreButton
        '
        Me.ControlCentreButton.FlatAppearance.BorderSize = 0
        Me.ControlCentreButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlCentreButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlCentreButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ControlCentreButton.Location = New System.Drawing.Point(180, 0)
        Me.ControlCentreButton.Name = "ControlCentreButton"
        Me.ControlCentreButton.Size = New System.Drawing.Size(180, 40)
        Me.ControlCentreButton.TabIndex = 1
        Me.ControlCentreButton.Text = "Kontrol Merkezi"
        Me.ControlCentreButton.UseVisualStyleBackColor = True
        '
        'SettingsButton
        '
        Me.SettingsButton.FlatAppearance.BorderSize = 0
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SettingsButton.Location = New System.Drawing.Point(360, 0)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(180, 40)
        Me.SettingsButton.TabIndex = 2
        Me.SettingsButton.Text = "Settings"
        Me.SettingsButton.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.Location = New System.Drawing.Point(0, 40)
        Me.ContentPanel.Name = "ContentPanel"
        Me.ContentPanel.Size = New System.Drawing.Size(1150, 477)
        Me.ContentPanel.TabIndex = 3
        '
        'StatusPanel
        '
        Me.StatusPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusPanel.Controls.Add(Me.Label13)
        Me.StatusPanel.Controls.Add(Me.Label16)
        Me.StatusPanel.Controls.Add(Me.Label20)
        Me.StatusPanel.Controls.Add(Me.Label26)
        Me.StatusPanel.Controls.Add(Me.MenuControlStatus)
        Me.StatusPanel.Controls.Add(Me.MenuExportStatus)
        Me.StatusPanel.Location = New System.Drawing.Point(0, 517)
        Me.StatusPanel.Name = "StatusPanel"
        Me.StatusPanel.Size = New System.Drawing.Size(1150, 30)
        Me.StatusPanel.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 2
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 3
        '
        'MenuControlStatus
        '
        Me.MenuControlStatus.AutoSize = True
        Me.MenuControlStatus.ForeColor = System.Drawing.Color.White
        Me.MenuControlStatus.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.MenuControlStatus.Name = "MenuControlStatus"
        Me.MenuControlStatus.TabIndex = 4
        '
        'MenuExportStatus
        '
        Me.MenuExportStatus.AutoSize = True
        Me.MenuExportStatus.ForeColor = System.Drawing.Color.White
        Me.MenuExportStatus.Margin = New System.Windows.Forms.Padding(10, 7, 10, 0)
        Me.MenuExportStatus.Name = "MenuExportStatus"
        Me.MenuExportStatus.TabIndex = 5
        '
        'HostForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1150, 547)
        Me.Controls.Add(Me.DashboardButton)
        Me.Controls.Add(Me.ControlCentreButton)
        Me.Controls.Add(Me.SettingsButton)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.StatusPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "HostForm"
        Me.Text = "BelraFen"
        Me.StatusPanel.ResumeLayout(False)
        Me.StatusPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DashboardButton As Button
    Friend WithEvents ControlCentreButton As Button
    Friend WithEvents SettingsButton As Button
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents StatusPanel As FlowLayoutPanel
    Friend WithEvents Label13 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents MenuControlStatus As Label
    Friend WithEvents MenuExportStatus As Label
End Class
