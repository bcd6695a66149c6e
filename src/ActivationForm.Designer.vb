<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationForm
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
        Me.components = New System.ComponentModel.Container()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.LicenseLabel = New System.Windows.Forms.Label()
        Me.LicenseValueLabel = New System.Windows.Forms.Label()
        Me.SerialLabel = New System.Windows.Forms.Label()
        Me.MachineIdLabel = New System.Windows.Forms.Label()
        Me.IpLabel = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.ProductVersionCaption = New System.Windows.Forms.Label()
        Me.ProductVersionLabel = New System.Windows.Forms.Label()
        Me.KeyTextBox = New System.Windows.Forms.TextBox()
        Me.HostNameLabel = New System.Windows.Forms.Label()
        Me.HostNameCaption = New System.Windows.Forms.Label()
        Me.DetailsTextBox = New System.Windows.Forms.TextBox()
        Me.MacAddressLabel = New System.Windows.Forms.Label()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.MacAddressCaption = New System.Windows.Forms.Label()
        Me.ProgramFilesStatusLabel = New System.Windows.Forms.Label()
        Me.ProgramFilesStatusLabelTwo = New System.Windows.Forms.Label()
        Me.ProgramFilesStatusLabelThree = New System.Windows.Forms.Label()
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LatestVersionLabel = New System.Windows.Forms.Label()
        Me.LatestVersionCaption = New System.Windows.Forms.Label()
        Me.OpenThirdSiteButton = New System.Windows.Forms.Button()
        Me.CopyKeyButton = New System.Windows.Forms.Button()
        Me.CopySerialButton = New System.Windows.Forms.Button()
        Me.CopyMacAddressButton = New System.Windows.Forms.Button()
        Me.CopyHostNameButton = New System.Windows.Forms.Button()
        Me.OpenSecondarySiteButton = New System.Windows.Forms.Button()
        Me.OpenPrimarySiteButton = New System.Windows.Forms.Button()
        Me.RetryButton = New System.Windows.Forms.Button()
        Me.CheckUpdateButton = New System.Windows.Forms.Button()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.OpenSupportButton = New System.Windows.Forms.Button()
        Me.RemoteVersionCaption = New System.Windows.Forms.Label()
        Me.RemoteVersionValueLabel = New System.Windows.Forms.Label()
        Me.LocalVersionValueLabel = New System.Windows.Forms.Label()
        Me.LocalVersionCaption = New System.Windows.Forms.Label()
        Me.Settings = New DiscoverDataSet()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NoticeLabel
        '
        Me.NoticeLabel.AutoSize = True
        Me.NoticeLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.NoticeLabel.ForeColor = System.Drawing.Color.White
        Me.NoticeLabel.Location = New System.Drawing.Point(537, 25)
        Me.NoticeLabel.Name = "NoticeLabel"
        Me.NoticeLabel.Size = New System.Drawing.Size(123, 21)
        Me.NoticeLabel.TabIndex = 42
        Me.NoticeLabel.Text = "Server request"
        Me.NoticeLabel.Visible = False
        '
        'KeyLabel
        '
        Me.KeyLabel.AutoSize = True
        Me.KeyLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.KeyLabel.ForeColor = System.Drawing.Color.White
        Me.KeyLabel.Location = New System.Drawing.Point(70, 228)
        Me.KeyLabel.Name = "KeyLabel"
        Me.KeyLabel.Size = New System.Drawing.Size(61, 21)
        Me.KeyLabel.TabIndex = 45
        Me.KeyLabel.Text = "License"
        '
        'LicenseLabel
        '
        Me.LicenseLabel.AutoSize = True
        Me.LicenseLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LicenseLabel.ForeColor = System.Drawing.Color.White
        Me.LicenseLabel.Location = New System.Drawing.Point(70, 140)
        Me.LicenseLabel.Name = "LicenseLabel"
        Me.LicenseLabel.Size = New System.Drawing.Size(116, 21)
        Me.LicenseLabel.TabIndex = 49
        Me.LicenseLabel.Text = "Your IP address"
        '
        'LicenseValueLabel
        '
        Me.LicenseValueLabel.AutoSize = True
        Me.LicenseValueLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LicenseValueLabel.ForeColor = System.Drawing.Color.White
        Me.LicenseValueLabel.Location = New System.Drawing.Point(230, 140)
        Me.LicenseValueLabel.Name = "LicenseValueLabel"
        Me.LicenseValueLabel.Size = New System.Drawing.Size(40, 21)
        Me.LicenseValueLabel.TabIndex = 48
        Me.LicenseValueLabel.Text = "Label4"
        '
        'SerialLabel
        '
        Me.SerialLabel.AutoSize = True
        Me.SerialLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.SerialLabel.ForeColor = System.Drawing.Color.White
        Me.SerialLabel.Location = New System.Drawing.Point(70, 305)
        Me.SerialLabel.Name = "SerialLabel"
        Me.SerialLabel.Size = New System.Drawing.Size(145, 21)
        Me.SerialLabel.TabIndex = 52
        Me.SerialLabel.Text = "Connection Health"
        '
        'MachineIdLabel
        '
        Me.MachineIdLabel.AutoSize = True
        Me.MachineIdLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.MachineIdLabel.ForeColor = System.Drawing.Color.White
        Me.MachineIdLabel.Location = New System.Drawing.Point(70, 340)
        Me.MachineIdLabel.Name = "MachineIdLabel"
        Me.MachineIdLabel.Size = New System.Drawing.Size(146, 21)
        Me.MachineIdLabel.TabIndex = 53
        Me.MachineIdLabel.Text = "Display MAC Address"
        '
        'IpLabel
        '
        Me.IpLabel.AutoSize = True
        Me.IpLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.IpLabel.ForeColor = System.Drawing.Color.White
        Me.IpLabel.Location = New System.Drawing.Point(70, 271)
        Me.IpLabel.Name = "IpLabel"
        Me.IpLabel.Size = New System.Drawing.Size(139, 21)
        Me.IpLabel.TabIndex = 54
        Me.IpLabel.Text = "Export Connection"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Bebas Neue", 18.0!)
        Me.HeaderLabel.ForeColor = System.Drawing.Color.White
        Me.HeaderLabel.Location = New System.Drawing.Point(100, 32)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(271, 29)
        Me.HeaderLabel.TabIndex = 67
        Me.HeaderLabel.Text = "SELVILOR SETTINGS"
        '
        'ProductVersionCaption
        '
        Me.ProductVersionCaption.AutoSize = True
        Me.ProductVersionCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.ProductVersionCaption.ForeColor = System.Drawing.Color.White
        Me.ProductVersionCaption.Location = New System.Drawing.Point(70, 400)
        Me.ProductVersionCaption.Name = "ProductVersionCaption"
        Me.ProductVersionCaption.Size = New System.Drawing.Size(112, 21)
        Me.ProductVersionCaption.TabIndex = 68
        Me.ProductVersionCaption.Text = "Latest Version"
        '
        'ProductVersionLabel
        '
        Me.ProductVersionLabel.AutoSize = True
        Me.ProductVersionLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.ProductVersionLabel.ForeColor = System.Drawing.Color.White
        Me.ProductVersionLabel.Location = New System.Drawing.Point(230, 400)
        Me.ProductVersionLabel.Name = "ProductVersionLabel"
        Me.ProductVersionLabel.Size = New System.Drawing.Size(40, 21)
        Me.ProductVersionLabel.TabIndex = 69
        Me.ProductVersionLabel.Text = "Label4"
        '
        'KeyTextBox
        '
        Me.KeyTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.KeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyTextBox.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyTextBox.ForeColor = System.Drawing.Color.White
        Me.KeyTextBox.Location = New System.Drawing.Point(229, 226)
        Me.KeyTextBox.Name = "KeyTextBox"
        Me.KeyTextBox.Size = New System.Drawing.Size(364, 27)
        Me.KeyTextBox.TabIndex = 70
        '
        'HostNameLabel
        '
        Me.HostNameLabel.AutoSize = True
        Me.HostNameLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.HostNameLabel.ForeColor = System.Drawing.Color.White
        Me.HostNameLabel.Location = New System.Drawing.Point(230, 107)
        Me.HostNameLabel.Name = "HostNameLabel"
        Me.HostNameLabel.Size = New System.Drawing.Size(40, 21)
        Me.HostNameLabel.TabIndex = 74
        Me.HostNameLabel.Text = "Label4"
        '
        'HostNameCaption
        '
        Me.HostNameCaption.AutoSize = True
        Me.HostNameCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.HostNameCaption.ForeColor = System.Drawing.Color.White
        Me.HostNameCaption.Location = New System.Drawing.Point(70, 107)
        Me.HostNameCaption.Name = "HostNameCaption"
        Me.HostNameCaption.Size = New System.Drawing.Size(69, 21)
        Me.HostNameCaption.TabIndex = 75
        Me.HostNameCaption.Text = "Host Name"
        '
        'DetailsTextBox
        '
        Me.DetailsTextBox.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.DetailsTextBox.Location = New System.Drawing.Point(657, 368)
        Me.DetailsTextBox.Name = "DetailsTextBox"
        Me.DetailsTextBox.Size = New System.Drawing.Size(365, 29)
        Me.DetailsTextBox.TabIndex = 77
        Me.DetailsTextBox.Visible = False
        Me.DetailsTextBox.WordWrap = False
        '
        'MacAddressLabel
        '
        Me.MacAddressLabel.AutoSize = True
        Me.MacAddressLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.MacAddressLabel.ForeColor = System.Drawing.Color.White
        Me.MacAddressLabel.Location = New System.Drawing.Point(230, 173)
        Me.MacAddressLabel.Name = "MacAddressLabel"
        Me.MacAddressLabel.Size = New System.Drawing.Size(40, 21)
        Me.MacAddressLabel.TabIndex = 81
        Me.MacAddressLabel.Text = "Label4"
        '
        'LogListBox
        '
        Me.LogListBox.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.ItemHeight = 21
        Me.LogListBox.Location = New System.Drawing.Point(657, 64)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(365, 130)
        Me.LogListBox.TabIndex = 82
        Me.LogListBox.Visible = False
        '
        'MacAddressCaption
        '
        Me.MacAddressCaption.AutoSize = True
        Me.MacAddressCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.MacAddressCaption.ForeColor = System.Drawing.Color.White
        Me.MacAddressCaption.Location = New System.Drawing.Point(70, 173)
        Me.MacAddressCaption.Name = "MacAddressCaption"
        Me.MacAddressCaption.Size = New System.Drawing.Size(104, 21)
        Me.MacAddressCaption.TabIndex = 83
        Me.MacAddressCaption.Text = "Username"
        '
        'ProgramFilesStatusLabel
        '
        Me.ProgramFilesStatusLabel.AutoSize = True
        Me.ProgramFilesStatusLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.ProgramFilesStatusLabel.ForeColor = System.Drawing.Color.White
        Me.ProgramFilesStatusLabel.Location = New System.Drawing.Point(230, 305)
        Me.ProgramFilesStatusLabel.Name = "ProgramFilesStatusLabel"
        Me.ProgramFilesStatusLabel.Size = New System.Drawing.Size(40, 21)
        Me.ProgramFilesStatusLabel.TabIndex = 108
        Me.ProgramFilesStatusLabel.Text = "Label4"
        '
        'ProgramFilesStatusLabelTwo
        '
        Me.ProgramFilesStatusLabelTwo.AutoSize = True
        Me.ProgramFilesStatusLabelTwo.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.ProgramFilesStatusLabelTwo.ForeColor = System.Drawing.Color.White
        Me.ProgramFilesStatusLabelTwo.Location = New System.Drawing.Point(230, 271)
        Me.ProgramFilesStatusLabelTwo.Name = "ProgramFilesStatusLabelTwo"
        Me.ProgramFilesStatusLabelTwo.Size = New System.Drawing.Size(40, 21)
        Me.ProgramFilesStatusLabelTwo.TabIndex = 109
        Me.ProgramFilesStatusLabelTwo.Text = "Label4"
        '
        'ProgramFilesStatusLabelThree
        '
        Me.ProgramFilesStatusLabelThree.AutoSize = True
        Me.ProgramFilesStatusLabelThree.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.ProgramFilesStatusLabelThree.ForeColor = System.Drawing.Color.White
        Me.ProgramFilesStatusLabelThree.Location = New System.Drawing.Point(230, 340)
        Me.ProgramFilesStatusLabelThree.Name = "ProgramFilesStatusLabelThree"
        Me.ProgramFilesStatusLabelThree.Size = New System.Drawing.Size(40, 21)
        Me.ProgramFilesStatusLabelThree.TabIndex = 110
        Me.ProgramFilesStatusLabelThree.Text = "Label4"
        '
        'LatestVersionLabel
        '
        Me.LatestVersionLabel.AutoSize = True
        Me.LatestVersionLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LatestVersionLabel.ForeColor = System.Drawing.Color.White
        Me.LatestVersionLabel.Location = New System.Drawing.Point(230, 433)
        Me.LatestVersionLabel.Name = "LatestVersionLabel"
        Me.LatestVersionLabel.Size = New System.Drawing.Size(40, 21)
        Me.LatestVersionLabel.TabIndex = 112
        Me.LatestVersionLabel.Text = "Label4"
        '
        'LatestVersionCaption
        '
        Me.LatestVersionCaption.AutoSize = True
        Me.LatestVersionCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LatestVersionCaption.ForeColor = System.Drawing.Color.White
        Me.LatestVersionCaption.Location = New System.Drawing.Point(70, 433)
        Me.LatestVersionCaption.Name = "LatestVersionCaption"
        Me.LatestVersionCaption.Size = New System.Drawing.Size(93, 21)
        Me.LatestVersionCaption.TabIndex = 113
        Me.LatestVersionCaption.Text = "Last update"
        '
        'OpenThirdSiteButton
        '
        Me.OpenThirdSiteButton.BackColor = System.Drawing.Color.White
        Me.OpenThirdSiteButton.FlatAppearance.BorderSize = 0
        Me.OpenThirdSiteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenThirdSiteButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenThirdSiteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OpenThirdSiteButton.Image = ImageResources.LoadBitmapInfo()
        Me.OpenThirdSiteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpenThirdSiteButton.Location = New System.Drawing.Point(393, 286)
        Me.OpenThirdSiteButton.Name = "OpenThirdSiteButton"
        Me.OpenThirdSiteButton.Size = New System.Drawing.Size(200, 40)
        Me.OpenThirdSiteButton.TabIndex = 129
        Me.OpenThirdSiteButton.Text = "See at GeoLocalization"
        Me.OpenThirdSiteButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpenThirdSiteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OpenThirdSiteButton.UseVisualStyleBackColor = False
        '
        'CopyKeyButton
        '
        Me.CopyKeyButton.FlatAppearance.BorderSize = 0
        Me.CopyKeyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopyKeyButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyKeyButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CopyKeyButton.Image = ImageResources.LoadBitmap32()
        Me.CopyKeyButton.Location = New System.Drawing.Point(25, 226)
        Me.CopyKeyButton.Name = "CopyKeyButton"
        Me.CopyKeyButton.Size = New System.Drawing.Size(40, 30)
        Me.CopyKeyButton.TabIndex = 136
        Me.CopyKeyButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CopyKeyButton.UseVisualStyleBackColor = True
        '
        'CopySerialButton
        '
        Me.CopySerialButton.FlatAppearance.BorderSize = 0
        Me.CopySerialButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopySerialButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopySerialButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CopySerialButton.Image = ImageResources.LoadBitmap32()
        Me.CopySerialButton.Location = New System.Drawing.Point(25, 140)
        Me.CopySerialButton.Name = "CopySerialButton"
        Me.CopySerialButton.Size = New System.Drawing.Size(40, 30)
        Me.CopySerialButton.TabIndex = 135
        Me.CopySerialButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CopySerialButton.UseVisualStyleBackColor = True
        '
        'CopyMacAddressButton
        '
        Me.CopyMacAddressButton.FlatAppearance.BorderSize = 0
        Me.CopyMacAddressButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopyMacAddressButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyMacAddressButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CopyMacAddressButton.Image = ImageResources.LoadBitmap32()
        Me.CopyMacAddressButton.Location = New System.Drawing.Point(25, 173)
        Me.CopyMacAddressButton.Name = "CopyMacAddressButton"
        Me.CopyMacAddressButton.Size = New System.Drawing.Size(40, 30)
        Me.CopyMacAddressButton.TabIndex = 134
        Me.CopyMacAddressButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CopyMacAddressButton.UseVisualStyleBackColor = True
        '
        'CopyHostNameButton
        '
        Me.CopyHostNameButton.FlatAppearance.BorderSize = 0
        Me.CopyHostNameButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopyHostNameButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyHostNameButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CopyHostNameButton.Image = ImageResources.LoadBitmap32()
        Me.CopyHostNameButton.Location = New System.Drawing.Point(25, 107)
        Me.CopyHostNameButton.Name = "CopyHostNameButton"
        Me.CopyHostNameButton.Size = New System.Drawing.Size(40, 30)
        Me.CopyHostNameButton.TabIndex = 133
        Me.CopyHostNameButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CopyHostNameButton.UseVisualStyleBackColor = True
        '
        'OpenSecondarySiteButton
        '
        Me.OpenSecondarySiteButton.FlatAppearance.BorderSize = 0
        Me.OpenSecondarySiteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenSecondarySiteButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSecondarySiteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OpenSecondarySiteButton.Image = ImageResources.LoadBitmap55()
        Me.OpenSecondarySiteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpenSecondarySiteButton.Location = New System.Drawing.Point(776, 262)
        Me.OpenSecondarySiteButton.Name = "OpenSecondarySiteButton"
        Me.OpenSecondarySiteButton.Size = New System.Drawing.Size(150, 40)
        Me.OpenSecondarySiteButton.TabIndex = 126
        Me.OpenSecondarySiteButton.Text = "Restore Log"
        Me.OpenSecondarySiteButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpenSecondarySiteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OpenSecondarySiteButton.UseVisualStyleBackColor = True
        '
        'OpenPrimarySiteButton
        '
        Me.OpenPrimarySiteButton.FlatAppearance.BorderSize = 0
        Me.OpenPrimarySiteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenPrimarySiteButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenPrimarySiteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OpenPrimarySiteButton.Image = ImageResources.LoadBitmap44()
        Me.OpenPrimarySiteButton.Location = New System.Drawing.Point(319, 424)
        Me.OpenPrimarySiteButton.Name = "OpenPrimarySiteButton"
        Me.OpenPrimarySiteButton.Size = New System.Drawing.Size(150, 40)
        Me.OpenPrimarySiteButton.TabIndex = 114
        Me.OpenPrimarySiteButton.Text = "Apply"
        Me.OpenPrimarySiteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OpenPrimarySiteButton.UseVisualStyleBackColor = True
        '
        'RetryButton
        '
        Me.RetryButton.FlatAppearance.BorderSize = 0
        Me.RetryButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RetryButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.RetryButton.Image = ImageResources.LoadBitmapRemove()
        Me.RetryButton.Location = New System.Drawing.Point(620, 218)
        Me.RetryButton.Name = "RetryButton"
        Me.RetryButton.Size = New System.Drawing.Size(150, 40)
        Me.RetryButton.TabIndex = 107
        Me.RetryButton.Text = "Set Licence"
        Me.RetryButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.RetryButton.UseVisualStyleBackColor = True
        '
        'CheckUpdateButton
        '
        Me.CheckUpdateButton.FlatAppearance.BorderSize = 0
        Me.CheckUpdateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckUpdateButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUpdateButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CheckUpdateButton.Image = ImageResources.LoadBitmap55()
        Me.CheckUpdateButton.Location = New System.Drawing.Point(776, 218)
        Me.CheckUpdateButton.Name = "CheckUpdateButton"
        Me.CheckUpdateButton.Size = New System.Drawing.Size(150, 40)
        Me.CheckUpdateButton.TabIndex = 106
        Me.CheckUpdateButton.Text = "Refresh licensing"
        Me.CheckUpdateButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.CheckUpdateButton.UseVisualStyleBackColor = True
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = ImageResources.LoadBitmap40()
        Me.LogoPictureBox.Location = New System.Drawing.Point(25, 25)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(490, 65)
        Me.LogoPictureBox.TabIndex = 66
        Me.LogoPictureBox.TabStop = False
        '
        'OpenSupportButton
        '
        Me.OpenSupportButton.FlatAppearance.BorderSize = 0
        Me.OpenSupportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenSupportButton.Font = New System.Drawing.Font("Bebas Neue", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSupportButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.OpenSupportButton.Image = ImageResources.LoadBitmap44()
        Me.OpenSupportButton.Location = New System.Drawing.Point(858, 424)
        Me.OpenSupportButton.Name = "OpenSupportButton"
        Me.OpenSupportButton.Size = New System.Drawing.Size(150, 40)
        Me.OpenSupportButton.TabIndex = 137
        Me.OpenSupportButton.Text = "Copy"
        Me.OpenSupportButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OpenSupportButton.UseVisualStyleBackColor = True
        '
        'RemoteVersionCaption
        '
        Me.RemoteVersionCaption.AutoSize = True
        Me.RemoteVersionCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.RemoteVersionCaption.ForeColor = System.Drawing.Color.White
        Me.RemoteVersionCaption.Location = New System.Drawing.Point(552, 433)
        Me.RemoteVersionCaption.Name = "RemoteVersionCaption"
        Me.RemoteVersionCaption.Size = New System.Drawing.Size(93, 21)
        Me.RemoteVersionCaption.TabIndex = 141
        Me.RemoteVersionCaption.Text = "Last update"
        '
        'RemoteVersionValueLabel
        '
        Me.RemoteVersionValueLabel.AutoSize = True
        Me.RemoteVersionValueLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.RemoteVersionValueLabel.ForeColor = System.Drawing.Color.White
        Me.RemoteVersionValueLabel.Location = New System.Drawing.Point(761, 433)
        Me.RemoteVersionValueLabel.Name = "RemoteVersionValueLabel"
        Me.RemoteVersionValueLabel.Size = New System.Drawing.Size(40, 21)
        Me.RemoteVersionValueLabel.TabIndex = 140
        Me.RemoteVersionValueLabel.Text = "Label4"
        '
        'LocalVersionValueLabel
        '
        Me.LocalVersionValueLabel.AutoSize = True
        Me.LocalVersionValueLabel.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LocalVersionValueLabel.ForeColor = System.Drawing.Color.White
        Me.LocalVersionValueLabel.Location = New System.Drawing.Point(761, 400)
        Me.LocalVersionValueLabel.Name = "LocalVersionValueLabel"
        Me.LocalVersionValueLabel.Size = New System.Drawing.Size(40, 21)
        Me.LocalVersionValueLabel.TabIndex = 139
        Me.LocalVersionValueLabel.Text = "Label4"
        '
        'LocalVersionCaption
        '
        Me.LocalVersionCaption.AutoSize = True
        Me.LocalVersionCaption.Font = New System.Drawing.Font("Bebas Neue", 12.0!)
        Me.LocalVersionCaption.ForeColor = System.Drawing.Color.White
        Me.LocalVersionCaption.Location = New System.Drawing.Point(552, 400)
        Me.LocalVersionCaption.Name = "LocalVersionCaption"
        Me.LocalVersionCaption.Size = New System.Drawing.Size(121, 21)
        Me.LocalVersionCaption.TabIndex = 138
        Me.LocalVersionCaption.Text = "up-to-date build"
        '
        'Settings
        '
        Me.Settings.DataSetName = "NewDataSet"
        Me.Settings.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ActivationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1150, 477)
        Me.Controls.Add(Me.RemoteVersionCaption)
        Me.Controls.Add(Me.RemoteVersionValueLabel)
        Me.Controls.Add(Me.LocalVersionValueLabel)
        Me.Controls.Add(Me.LocalVersionCaption)
        Me.Controls.Add(Me.OpenSupportButton)
        Me.Controls.Add(Me.CopyKeyButton)
        Me.Controls.Add(Me.CopySerialButton)
        Me.Controls.Add(Me.CopyMacAddressButton)
        Me.Controls.Add(Me.CopyHostNameButton)
        Me.Controls.Add(Me.OpenThirdSiteButton)
        Me.Controls.Add(Me.OpenSecondarySiteButton)
        Me.Controls.Add(Me.OpenPrimarySiteButton)
        Me.Controls.Add(Me.LatestVersionCaption)
        Me.Controls.Add(Me.LatestVersionLabel)
        Me.Controls.Add(Me.ProgramFilesStatusLabelThree)
        Me.Controls.Add(Me.ProgramFilesStatusLabelTwo)
        Me.Controls.Add(Me.ProgramFilesStatusLabel)
        Me.Controls.Add(Me.RetryButton)
        Me.Controls.Add(Me.CheckUpdateButton)
        Me.Controls.Add(Me.MacAddressCaption)
        Me.Controls.Add(Me.LogListBox)
        Me.Controls.Add(Me.MacAddressLabel)
        Me.Controls.Add(Me.DetailsTextBox)
        Me.Controls.Add(Me.HostNameCaption)
        Me.Controls.Add(Me.HostNameLabel)
        Me.Controls.Add(Me.KeyTextBox)
        Me.Controls.Add(Me.ProductVersionLabel)
        Me.Controls.Add(Me.ProductVersionCaption)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.IpLabel)
        Me.Controls.Add(Me.MachineIdLabel)
        Me.Controls.Add(Me.SerialLabel)
        Me.Controls.Add(Me.LicenseLabel)
        Me.Controls.Add(Me.LicenseValueLabel)
        Me.Controls.Add(Me.KeyLabel)
        Me.Controls.Add(Me.NoticeLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ActivationForm"
        Me.Text = "ActivationForm"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NoticeLabel As Label
    Friend WithEvents KeyLabel As Label
    Friend WithEvents LicenseLabel As Label
    Friend WithEvents LicenseValueLabel As Label
    Friend WithEvents SerialLabel As Label
    Friend WithEvents MachineIdLabel As Label
    Friend WithEvents IpLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents ProductVersionCaption As Label
    Friend WithEvents ProductVersionLabel As Label
    Friend WithEvents KeyTextBox As TextBox
    Friend WithEvents HostNameLabel As Label
    Friend WithEvents HostNameCaption As Label
    Friend WithEvents DetailsTextBox As TextBox
    Friend WithEvents MacAddressLabel As Label
    Friend WithEvents LogListBox As ListBox
    Friend WithEvents MacAddressCaption As Label
    Friend WithEvents CheckUpdateButton As Button
    Friend WithEvents RetryButton As Button
    Friend WithEvents Settings As DiscoverDataSet
    Friend WithEvents ProgramFilesStatusLabel As Label
    Friend WithEvents ProgramFilesStatusLabelTwo As Label
    Friend WithEvents ProgramFilesStatusLabelThree As Label
    Friend WithEvents HintToolTip As ToolTip
    Friend WithEvents LatestVersionLabel As Label
    Friend WithEvents LatestVersionCaption As Label
    Friend WithEvents OpenPrimarySiteButton As Button
    Friend WithEvents OpenSecondarySiteButton As Button
    Friend WithEvents OpenThirdSiteButton As Button
    Friend WithEvents CopyHostNameButton As Button
    Friend WithEvents CopyMacAddressButton As Button
    Friend WithEvents CopySerialButton As Button
    Friend WithEvents CopyKeyButton As Button
    Friend WithEvents OpenSupportButton As Button
    Friend WithEvents RemoteVersionCaption As Label
    Friend WithEvents RemoteVersionValueLabel As Label
    Friend WithEvents LocalVersionValueLabel As Label
    Friend WithEvents LocalVersionCaption As Label
End Class
