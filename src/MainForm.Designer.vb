Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Me.TableSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New DiscoverDataSet()
        Me.Scanner = New ScanTableAdapter()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.FifthCount = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FourthCount = New System.Windows.Forms.Label()
        Me.CardPanel = New System.Windows.Forms.Panel()
        Me.FirstCount = New System.Windows.Forms.Label()
        Me.CardTitle = New System.Windows.Forms.Label()
        Me.SecondCardPanel = New System.Windows.Forms.Panel()
        Me.SecondCount = New System.Windows.Forms.Label()
        Me.SecondCardTitle = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.RequestLabel = New System.Windows.Forms.Label()
        Me.ChannelLabel = New System.Windows.Forms.Label()
        Me.LicenseStateLabel = New System.Windows.Forms.Label()
        Me.ThirdCardPanel = New System.Windows.Forms.Panel()
        Me.FifthCardTitle = New System.Windows.Forms.Label()
        Me.HeaderSubtitle = New System.Windows.Forms.Label()
        Me.SixthCardPanel = New System.Windows.Forms.Panel()
        Me.SixthCount = New System.Windows.Forms.Label()
        Me.SixthCardTitle = New System.Windows.Forms.Label()
        Me.FifthCardPanel = New System.Windows.Forms.Panel()
        Me.ThirdCount = New System.Windows.Forms.Label()
        Me.ThirdCardTitle = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.Logo = New System.Windows.Forms.PictureBox()
        CType(Me.TableSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.CardPanel.SuspendLayout()
        Me.SecondCardPanel.SuspendLayout()
        Me.ThirdCardPanel.SuspendLayout()
        Me.SixthCardPanel.SuspendLayout()
        Me.FifthCardPanel.SuspendLayout()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableSource
        '
        Me.TableSource.DataMember = "BindingSource1"
        Me.TableSource.DataSource = Me.DataSetSource
        '
        'DataSetSource
        '
        Me.DataSetSource.DataSource = Me.DataSet
        Me.DataSetSource.Position = 0
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DiscoverDataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Scanner
        '
        Me.Scanner.ClearBeforeFill = True
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HeaderPanel.Controls.Add(Me.FifthCount)
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(80, 250)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(250, 120)
        Me.HeaderPanel.TabIndex = 48
        '
        'FifthCount
        '
        Me.FifthCount.AutoSize = True
        Me.FifthCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FifthCount.Font = New System.Drawing.Font("", 21.0!, System.Drawing.FontStyle.Bold)
        Me.FifthCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.FifthCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FifthCount.Location = New System.Drawing.Point(125, 44)
        Me.FifthCount.Name = "FifthCount"
        Me.FifthCount.Size = New System.Drawing.Size(0, 32)
        Me.FifthCount.TabIndex = 15
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(16, 13)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(155, 25)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = ""
        '
        'FourthCount
        '
        Me.FourthCount.AutoSize = True
        Me.FourthCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FourthCount.Font = New System.Drawing.Font("", 21.0!, System.Drawing.FontStyle.Bold)
        Me.FourthCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.FourthCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FourthCount.Location = New System.Drawing.Point(102, 56)
        Me.FourthCount.Name = "FourthCount"
        Me.FourthCount.Size = New System.Drawing.Size(0, 32)
        Me.FourthCount.TabIndex = 14
        '
        'CardPanel
        '
        Me.CardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CardPanel.Controls.Add(Me.FirstCount)
        Me.CardPanel.Controls.Add(Me.CardTitle)
        Me.CardPanel.Location = New System.Drawing.Point(80, 100)
        Me.CardPanel.Name = "CardPanel"
        Me.CardPanel.Size = New System.Drawing.Size(250, 120)
        Me.CardPanel.TabIndex = 47
        '
        'FirstCount
        '
        Me.FirstCount.AutoSize = True
        Me.FirstCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FirstCount.Font = New System.Drawing.Font("", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.FirstCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FirstCount.Location = New System.Drawing.Point(129, 49)
        Me.FirstCount.Name = "FirstCount"
        Me.FirstCount.Size = New System.Drawing.Size(0, 37)
        Me.FirstCount.TabIndex = 13
        '
        'CardTitle
        '
        Me.CardTitle.AutoSize = True
        Me.CardTitle.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardTitle.ForeColor = System.Drawing.Color.White
        Me.CardTitle.Location = New System.Drawing.Point(16, 13)
        Me.CardTitle.Name = "CardTitle"
        Me.CardTitle.Size = New System.Drawing.Size(124, 25)
        Me.CardTitle.TabIndex = 0
        Me.CardTitle.Text = ""
        '
        'SecondCardPanel
        '
        Me.SecondCardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SecondCardPanel.Controls.Add(Me.SecondCount)
        Me.SecondCardPanel.Controls.Add(Me.SecondCardTitle)
        Me.SecondCardPanel.Location = New System.Drawing.Point(357, 100)
        Me.SecondCardPanel.Name = "SecondCardPanel"
        Me.SecondCardPanel.Size = New System.Drawing.Size(250, 120)
        Me.SecondCardPanel.TabIndex = 48
        '
        'SecondCount
        '
        Me.SecondCount.AutoSize = True
        Me.SecondCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SecondCount.Font = New System.Drawing.Font("", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.SecondCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SecondCount.Location = New System.Drawing.Point(129, 49)
        Me.SecondCount.Name = "SecondCount"
        Me.SecondCount.Size = New System.Drawing.Size(0, 37)
        Me.SecondCount.TabIndex = 14
        '
        'SecondCardTitle
        '
        Me.SecondCardTitle.AutoSize = True
        Me.SecondCardTitle.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCardTitle.ForeColor = System.Drawing.Color.White
        Me.SecondCardTitle.Location = New System.Drawing.Point(16, 13)
        Me.SecondCardTitle.Name = "SecondCardTitle"
        Me.SecondCardTitle.Size = New System.Drawing.Size(122, 25)
        Me.SecondCardTitle.TabIndex = 0
        Me.SecondCardTitle.Text = ""
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatusLabel.Font = New System.Drawing.Font("", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.StatusLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusLabel.Location = New System.Drawing.Point(674, 26)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 37)
        Me.StatusLabel.TabIndex = 15
        '
        'RequestLabel
        '
        Me.RequestLabel.AutoSize = True
        Me.RequestLabel.ForeColor = System.Drawing.Color.White
        Me.RequestLabel.Location = New System.Drawing.Point(80, 385)
        Me.RequestLabel.Name = "RequestLabel"
        Me.RequestLabel.Size = New System.Drawing.Size(0, 13)
        Me.RequestLabel.TabIndex = 70
        '
        'ChannelLabel
        '
        Me.ChannelLabel.AutoSize = True
        Me.ChannelLabel.ForeColor = System.Drawing.Color.White
        Me.ChannelLabel.Location = New System.Drawing.Point(80, 410)
        Me.ChannelLabel.Name = "ChannelLabel"
        Me.ChannelLabel.Size = New System.Drawing.Size(0, 13)
        Me.ChannelLabel.TabIndex = 71
        '
        'LicenseStateLabel
        '
        Me.LicenseStateLabel.AutoSize = True
        Me.LicenseStateLabel.ForeColor = System.Drawing.Color.White
        Me.LicenseStateLabel.Location = New System.Drawing.Point(80, 435)
        Me.LicenseStateLabel.Name = "LicenseStateLabel"
        Me.LicenseStateLabel.Size = New System.Drawing.Size(0, 13)
        Me.LicenseStateLabel.TabIndex = 72
        '
        'ThirdCardPanel
        '
        Me.ThirdCardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ThirdCardPanel.Controls.Add(Me.FourthCount)
        Me.ThirdCardPanel.Controls.Add(Me.FifthCardTitle)
        Me.ThirdCardPanel.Location = New System.Drawing.Point(357, 250)
        Me.ThirdCardPanel.Name = "ThirdCardPanel"
        Me.ThirdCardPanel.Size = New System.Drawing.Size(250, 120)
        Me.ThirdCardPanel.TabIndex = 49
        '
        'FifthCardTitle
        '
        Me.FifthCardTitle.AutoSize = True
        Me.FifthCardTitle.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthCardTitle.ForeColor = System.Drawing.Color.White
        Me.FifthCardTitle.Location = New System.Drawing.Point(16, 13)
        Me.FifthCardTitle.Name = "FifthCardTitle"
        Me.FifthCardTitle.Size = New System.Drawing.Size(114, 25)
        Me.FifthCardTitle.TabIndex = 0
        Me.FifthCardTitle.Text = ""
        '
        'HeaderSubtitle
        '
        Me.HeaderSubtitle.AutoSize = True
        Me.HeaderSubtitle.Font = New System.Drawing.Font("", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderSubtitle.ForeColor = System.Drawing.Color.White
        Me.HeaderSubtitle.Location = New System.Drawing.Point(100, 32)
        Me.HeaderSubtitle.Name = "HeaderSubtitle"
        Me.HeaderSubtitle.Size = New System.Drawing.Size(216, 29)
        Me.HeaderSubtitle.TabIndex = 61
        Me.HeaderSubtitle.Text = ""
        '
        'SixthCardPanel
        '
        Me.SixthCardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SixthCardPanel.Controls.Add(Me.SixthCount)
        Me.SixthCardPanel.Controls.Add(Me.SixthCardTitle)
        Me.SixthCardPanel.Location = New System.Drawing.Point(639, 250)
        Me.SixthCardPanel.Name = "SixthCardPanel"
        Me.SixthCardPanel.Size = New System.Drawing.Size(250, 120)
        Me.SixthCardPanel.TabIndex = 51
        '
        'SixthCount
        '
        Me.SixthCount.AutoSize = True
        Me.SixthCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SixthCount.Font = New System.Drawing.Font("", 21.0!, System.Drawing.FontStyle.Bold)
        Me.SixthCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.SixthCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SixthCount.Location = New System.Drawing.Point(118, 56)
        Me.SixthCount.Name = "SixthCount"
        Me.SixthCount.Size = New System.Drawing.Size(0, 32)
        Me.SixthCount.TabIndex = 14
        '
        'SixthCardTitle
        '
        Me.SixthCardTitle.AutoSize = True
        Me.SixthCardTitle.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthCardTitle.ForeColor = System.Drawing.Color.White
        Me.SixthCardTitle.Location = New System.Drawing.Point(16, 13)
        Me.SixthCardTitle.Name = "SixthCardTitle"
        Me.SixthCardTitle.Size = New System.Drawing.Size(118, 25)
        Me.SixthCardTitle.TabIndex = 0
        Me.SixthCardTitle.Text = ""
        '
        'FifthCardPanel
        '
        Me.FifthCardPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FifthCardPanel.Controls.Add(Me.ThirdCount)
        Me.FifthCardPanel.Controls.Add(Me.ThirdCardTitle)
        Me.FifthCardPanel.Location = New System.Drawing.Point(639, 100)
        Me.FifthCardPanel.Name = "FifthCardPanel"
        Me.FifthCardPanel.Size = New System.Drawing.Size(250, 120)
        Me.FifthCardPanel.TabIndex = 50
        '
        'ThirdCount
        '
        Me.ThirdCount.AutoSize = True
        Me.ThirdCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ThirdCount.Font = New System.Drawing.Font("", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.ThirdCount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ThirdCount.Location = New System.Drawing.Point(129, 49)
        Me.ThirdCount.Name = "ThirdCount"
        Me.ThirdCount.Size = New System.Drawing.Size(0, 37)
        Me.ThirdCount.TabIndex = 13
        '
        'ThirdCardTitle
        '
        Me.ThirdCardTitle.AutoSize = True
        Me.ThirdCardTitle.Font = New System.Drawing.Font("", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdCardTitle.ForeColor = System.Drawing.Color.White
        Me.ThirdCardTitle.Location = New System.Drawing.Point(16, 13)
        Me.ThirdCardTitle.Name = "ThirdCardTitle"
        Me.ThirdCardTitle.Size = New System.Drawing.Size(70, 25)
        Me.ThirdCardTitle.TabIndex = 0
        Me.ThirdCardTitle.Text = ""
        '
        'RefreshButton
        '
        Me.RefreshButton.FlatAppearance.BorderSize = 0
        Me.RefreshButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshButton.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RefreshButton.Image = ImageResources.LoadBitmapSetting()
        Me.RefreshButton.Location = New System.Drawing.Point(724, 376)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(150, 40)
        Me.RefreshButton.TabIndex = 69
        Me.RefreshButton.Text = ""
        Me.RefreshButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'Logo
        '
        Me.Logo.Image = ImageResources.LoadBitmapStop()
        Me.Logo.Location = New System.Drawing.Point(25, 25)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(511, 65)
        Me.Logo.TabIndex = 60
        Me.Logo.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1150, 477)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.RequestLabel)
        Me.Controls.Add(Me.ChannelLabel)
        Me.Controls.Add(Me.LicenseStateLabel)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.SixthCardPanel)
        Me.Controls.Add(Me.HeaderSubtitle)
        Me.Controls.Add(Me.FifthCardPanel)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.ThirdCardPanel)
        Me.Controls.Add(Me.SecondCardPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.CardPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MainForm"
        Me.Text = "MainForm"
        CType(Me.TableSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        Me.CardPanel.ResumeLayout(False)
        Me.CardPanel.PerformLayout()
        Me.SecondCardPanel.ResumeLayout(False)
        Me.SecondCardPanel.PerformLayout()
        Me.ThirdCardPanel.ResumeLayout(False)
        Me.ThirdCardPanel.PerformLayout()
        Me.SixthCardPanel.ResumeLayout(False)
        Me.SixthCardPanel.PerformLayout()
        Me.FifthCardPanel.ResumeLayout(False)
        Me.FifthCardPanel.PerformLayout()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataSetSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet As DiscoverDataSet
    Friend WithEvents TableSource As System.Windows.Forms.BindingSource
    Friend WithEvents Scanner As ScanTableAdapter
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents CardPanel As Panel
    Friend WithEvents CardTitle As Label
    Friend WithEvents FourthCount As Label
    Friend WithEvents FirstCount As Label
    Friend WithEvents SecondCardPanel As Panel
    Friend WithEvents SecondCardTitle As Label
    Friend WithEvents ThirdCardPanel As Panel
    Friend WithEvents FifthCardTitle As Label
    Friend WithEvents Logo As PictureBox
    Friend WithEvents HeaderSubtitle As Label
    Friend WithEvents SixthCardPanel As Panel
    Friend WithEvents SixthCount As Label
    Friend WithEvents SixthCardTitle As Label
    Friend WithEvents FifthCardPanel As Panel
    Friend WithEvents ThirdCount As Label
    Friend WithEvents ThirdCardTitle As Label
    Friend WithEvents RefreshButton As Button
    Friend WithEvents SecondCount As Label
    Friend WithEvents FifthCount As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents RequestLabel As Label
    Friend WithEvents ChannelLabel As Label
    Friend WithEvents LicenseStateLabel As Label
End Class
