<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class ExcelExportForm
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.KeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutoSizeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirdDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourthDataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.GridIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SecondVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThirdVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourthVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FifthVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SixthVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeventhVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EighthVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NinthVisibleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecordData = New RecordDataSet()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.LogoPicture = New System.Windows.Forms.PictureBox()
        Me.ScannerBridge = New ScanTableAdapter()
        Me.ExportDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecordData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(100, 32)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(188, 29)
        Me.TitleLabel.TabIndex = 67
        Me.TitleLabel.Text = "Kontrol Merkezi"
        '
        'KeyColumn
        '
        Me.KeyColumn.DataPropertyName = "id"
        Me.KeyColumn.HeaderText = "id"
        Me.KeyColumn.Name = "Column1"
        Me.KeyColumn.Visible = False
        '
        'FillColumn
        '
        Me.FillColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FillColumn.DataPropertyName = "IpAddress"
        Me.FillColumn.FillWeight = 40.0!
        Me.FillColumn.HeaderText = "IpAddress"
        Me.FillColumn.Name = "Column2"
        Me.FillColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'AutoSizeColumn
        '
        Me.AutoSizeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.AutoSizeColumn.DataPropertyName = "Name"
        Me.AutoSizeColumn.HeaderText = "Name"
        Me.AutoSizeColumn.Name = "Column3"
        '
        'FirstDataColumn
        '
        Me.FirstDataColumn.DataPropertyName = "IpAddress"
        Me.FirstDataColumn.HeaderText = "IpAddress"
        Me.FirstDataColumn.Name = "IpAddress"
        '
        'SecondDataColumn
        '
        Me.SecondDataColumn.DataPropertyName = "Name"
        Me.SecondDataColumn.HeaderText = "Name"
        Me.SecondDataColumn.Name = "Name"
        '
        'ThirdDataColumn
        '
        Me.ThirdDataColumn.DataPropertyName = "IpAddress"
        Me.ThirdDataColumn.HeaderText = "IpAddress"
        Me.ThirdDataColumn.Name = "Column6"
        '
        'FourthDataColumn
        '
        Me.FourthDataColumn.DataPropertyName = "Name"
        Me.FourthDataColumn.HeaderText = "Name"
        Me.FourthDataColumn.Name = "Column7"
        '
        'DataGrid
        '
        Me.DataGrid.AllowUserToAddRows = False
        Me.DataGrid.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid.AutoGenerateColumns = False
        Me.DataGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GridIdColumn, Me.FirstVisibleColumn, Me.SecondVisibleColumn, Me.ThirdVisibleColumn, Me.FourthVisibleColumn, Me.FifthVisibleColumn, Me.SixthVisibleColumn, Me.SeventhVisibleColumn, Me.EighthVisibleColumn, Me.NinthVisibleColumn})
        Me.DataGrid.DataSource = Me.DataBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGrid.EnableHeadersVisualStyles = False
        Me.DataGrid.Location = New System.Drawing.Point(76, 100)
        Me.DataGrid.Name = "DataGridView1"
        Me.DataGrid.ReadOnly = True
        Me.DataGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGrid.RowHeadersVisible = False
        Me.DataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGrid.Size = New System.Drawing.Size(900, 300)
        Me.DataGrid.TabIndex = 70
        '
        'GridIdColumn
        '
        Me.GridIdColumn.DataPropertyName = "id"
        Me.GridIdColumn.HeaderText = "id"
        Me.GridIdColumn.Name = "Column10"
        Me.GridIdColumn.ReadOnly = True
        Me.GridIdColumn.Visible = False
        '
        'FirstVisibleColumn
        '
        Me.FirstVisibleColumn.DataPropertyName = "IpAddress"
        Me.FirstVisibleColumn.HeaderText = "IpAddress"
        Me.FirstVisibleColumn.Name = "Column15"
        Me.FirstVisibleColumn.ReadOnly = True
        '
        'SecondVisibleColumn
        '
        Me.SecondVisibleColumn.DataPropertyName = "Name"
        Me.SecondVisibleColumn.HeaderText = "Name"
        Me.SecondVisibleColumn.Name = "Column20"
        Me.SecondVisibleColumn.ReadOnly = True
        '
        'ThirdVisibleColumn
        '
        Me.ThirdVisibleColumn.DataPropertyName = "NetBIOSName"
        Me.ThirdVisibleColumn.HeaderText = "NetBIOSName"
        Me.ThirdVisibleColumn.Name = "Column25"
        Me.ThirdVisibleColumn.ReadOnly = True
        '
        'FourthVisibleColumn
        '
        Me.FourthVisibleColumn.DataPropertyName = "MacAddress"
        Me.FourthVisibleColumn.HeaderText = "MacAddress"
        Me.FourthVisibleColumn.Name = "Column30"
        Me.FourthVisibleColumn.ReadOnly = True
        '
        'FifthVisibleColumn
        '
        Me.FifthVisibleColumn.DataPropertyName = "UpTime"
        Me.FifthVisibleColumn.HeaderText = "UpTime"
        Me.FifthVisibleColumn.Name = "Column35"
        Me.FifthVisibleColumn.ReadOnly = True
        '
        'SixthVisibleColumn
        '
        Me.SixthVisibleColumn.DataPropertyName = "CpuName"
        Me.SixthVisibleColumn.HeaderText = "CpuName"
        Me.SixthVisibleColumn.Name = "Column36"
        Me.SixthVisibleColumn.ReadOnly = True
        '
        'SeventhVisibleColumn
        '
        Me.SeventhVisibleColumn.DataPropertyName = "CpuCore"
        Me.SeventhVisibleColumn.HeaderText = "CpuCore"
        Me.SeventhVisibleColumn.Name = "Column37"
        Me.SeventhVisibleColumn.ReadOnly = True
        '
        'EighthVisibleColumn
        '
        Me.EighthVisibleColumn.DataPropertyName = "CpuUsage"
        Me.EighthVisibleColumn.HeaderText = "CpuUsage"
        Me.EighthVisibleColumn.Name = "Column38"
        Me.EighthVisibleColumn.ReadOnly = True
        '
        'NinthVisibleColumn
        '
        Me.NinthVisibleColumn.DataPropertyName = "MemoryUsage"
        Me.NinthVisibleColumn.HeaderText = "MemoryUsage"
        Me.NinthVisibleColumn.Name = "Column39"
        Me.NinthVisibleColumn.ReadOnly = True
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "Scan"
        Me.DataBindingSource.DataSource = Me.RecordData
        '
        'RecordData
        '
        Me.RecordData.DataSetName = "RecordDataSet"
        Me.RecordData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExportButton
        '
        Me.ExportButton.FlatAppearance.BorderSize = 0
        Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ExportButton.Image = ImageResources.LoadBitmap45()
        Me.ExportButton.Location = New System.Drawing.Point(513, 406)
        Me.ExportButton.Name = "scanbtn"
        Me.ExportButton.Size = New System.Drawing.Size(166, 42)
        Me.ExportButton.TabIndex = 72
        Me.ExportButton.Text = "Hızlı Tarama"
        Me.ExportButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.FlatAppearance.BorderSize = 0
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.DeleteButton.Image = ImageResources.LoadBitmapSaveAs16()
        Me.DeleteButton.Location = New System.Drawing.Point(247, 406)
        Me.DeleteButton.Name = "msconbtn"
        Me.DeleteButton.Size = New System.Drawing.Size(166, 42)
        Me.DeleteButton.TabIndex = 71
        Me.DeleteButton.Text = "Kontrolü Yeniden Al"
        Me.DeleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'LoadButton
        '
        Me.LoadButton.FlatAppearance.BorderSize = 0
        Me.LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.LoadButton.Image = ImageResources.LoadBitmapSetting()
        Me.LoadButton.Location = New System.Drawing.Point(685, 406)
        Me.LoadButton.Name = "CloseBrw"
        Me.LoadButton.Size = New System.Drawing.Size(165, 42)
        Me.LoadButton.TabIndex = 69
        Me.LoadButton.Text = "Excel Çıktısı Al"
        Me.LoadButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'ImportButton
        '
        Me.ImportButton.FlatAppearance.BorderSize = 0
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ImportButton.Image = ImageResources.LoadBitmapRemove()
        Me.ImportButton.Location = New System.Drawing.Point(76, 406)
        Me.ImportButton.Name = "btndnstopc"
        Me.ImportButton.Size = New System.Drawing.Size(165, 42)
        Me.ImportButton.TabIndex = 68
        Me.ImportButton.Text = "Kontrolü Kaldır"
        Me.ImportButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'LogoPicture
        '
        Me.LogoPicture.Image = ImageResources.LoadBitmapTypeTree16()
        Me.LogoPicture.Location = New System.Drawing.Point(25, 25)
        Me.LogoPicture.Name = "PictureBox1"
        Me.LogoPicture.Size = New System.Drawing.Size(490, 65)
        Me.LogoPicture.TabIndex = 66
        Me.LogoPicture.TabStop = False
        '
        'ScannerBridge
        '
        Me.ScannerBridge.ClearBeforeFill = True
        '
        'ExcelExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1150, 477)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.LoadButton)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.LogoPicture)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "denetimmerkezi"
        Me.Text = "denetimmerkezi"
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecordData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitleLabel As Label
    Friend WithEvents LogoPicture As PictureBox
    Friend WithEvents ImportButton As Button
    Friend WithEvents KeyColumn As DataGridViewTextBoxColumn
    Friend WithEvents FillColumn As DataGridViewTextBoxColumn
    Friend WithEvents AutoSizeColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents SixthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents LoadButton As Button
    Friend WithEvents GridBindingSource As BindingSource
    Friend WithEvents EighthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents NinthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents TenthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents EleventhDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents DeleteButton As Button
    Friend WithEvents ExportButton As Button
    Friend WithEvents RecordData As RecordDataSet
    Friend WithEvents DataBindingSource As BindingSource
    Friend WithEvents ScannerBridge As ScanTableAdapter
    Friend WithEvents GridIdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents SixthVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents EighthVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents NinthVisibleColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExportDialog As SaveFileDialog
End Class
