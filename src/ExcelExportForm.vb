Imports System.Data.OleDb
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

Public Class ExcelExportForm
    Dim ComputerName As String = System.Net.Dns.GetHostName()
    Public TitleText As String
    Public SubtitleText As String
    Public FooterText As String
    Public PathText As String
    Public SheetName As String
    Public FileTag As String
    Public LastMessage As String
    Public Connection As New OleDbConnection
    Public Reader As OleDbDataReader
    Dim dataAdapter As OleDbDataAdapter
    Dim DS As DataSet

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    Public Sub CheckRows()
        For row As Integer = 0 To DataGrid.RowCount - 1
            Dim index As Integer = row Mod 2
        Next
    End Sub


    Private Sub ExcelExportForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ScannerBridge.Fill(RecordData.Scan)
        HostForm.MenuControlStatus.Text = ""
        If HostForm.acilis Then
            ReloadData()
            DataGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            For Each column As DataGridViewColumn In DataGrid.Columns

                Dim w As Integer = TextRenderer.MeasureText(column.HeaderText, DataGrid.Font).Width

                For Each row As DataGridViewRow In DataGrid.Rows
                    If row.Cells.Count > column.Index Then
                        Dim value = row.Cells(column.Index).Value
                        If value IsNot Nothing Then
                            Dim valueWidth = TextRenderer.MeasureText(value.ToString(), DataGrid.Font).Width
                            w = System.Math.Max(w, valueWidth)
                        End If
                    End If
                Next

                column.Width = w + 30

            Next
        End If
    End Sub
    Private Sub ResizeColumns(dgv As DataGridView)
        For Each column As DataGridViewColumn In dgv.Columns

            Dim w As Integer = TextRenderer.MeasureText(column.HeaderText, dgv.Font).Width

            For Each row As DataGridViewRow In dgv.Rows
                If row.Cells.Count > column.Index Then
                    Dim value = row.Cells(column.Index).Value
                    If value IsNot Nothing Then
                        Dim valueWidth = TextRenderer.MeasureText(value.ToString(), dgv.Font).Width
                        w = System.Math.Max(w, valueWidth)
                    End If
                End If
            Next

            column.Width = w + 10
        Next
    End Sub

    Private Sub RunCheckRows(sender As Object, e As EventArgs)
        CheckRows()
    End Sub

    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        HostForm.MenuControlStatus.Text = ""

        If HostForm.acilis = False Then
            HostForm.MenuControlStatus.Text = "Sunucu bağlantısı yok! Ayarları kontrol edin."
            Exit Sub
        End If
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        Dim deleteAll As New OleDb.OleDbCommand("DELETE FROM Scan", dbconnect)
        dbconnect.Open()
        deleteAll.ExecuteNonQuery()
        Dim commandBuilder As New OleDbCommandBuilder(dataAdapter)
        deleteAll.Connection.Close()
        dbconnect.Close()
        dbconnect = Nothing
        HostForm.MenuControlStatus.Text = "Kontrol Bilgileri Kaldırılıyor..."
        HostForm.MenuControlStatus.Update()

    End Sub
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        HostForm.MenuControlStatus.Text = ""
        If HostForm.acilis = False Then
            HostForm.MenuControlStatus.Text = "Sunucu bağlantısı yok! Ayarları kontrol edin."
            Exit Sub
        End If
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        Dim dbConnectRead As New OleDbCommand("SELECT * FROM Scan", dbconnect)
        dbconnect.Open()
        dbConnectRead.ExecuteNonQuery()
        dataAdapter = New OleDbDataAdapter(dbConnectRead)
        Dim commandBuilder As New OleDbCommandBuilder(dataAdapter)
        DS = New DataSet
        dataAdapter.Fill(DS, "Scan")
        DataGrid.DataSource = DS.Tables("Scan").DefaultView
        dbConnectRead.Connection.Close()
        dbConnectRead = Nothing
        dbconnect.Close()
        dbconnect = Nothing
        HostForm.MenuControlStatus.Text = "Kontrol Bilgileri Yeniden Alınıyor..."
        HostForm.MenuControlStatus.Update()
    End Sub

    Public Sub ReloadData()
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        Dim dbConnectRead As New OleDbCommand("SELECT * FROM Scan", dbconnect)
        dbconnect.Open()
        dbConnectRead.ExecuteNonQuery()
        dataAdapter = New OleDbDataAdapter(dbConnectRead)
        Dim commandBuilder As New OleDbCommandBuilder(dataAdapter)
        DS = New DataSet
        dataAdapter.Fill(DS, "Scan")
        DataGrid.DataSource = DS.Tables("Scan").DefaultView
        DataGrid.MultiSelect = True
        dbConnectRead.Connection.Close()
        dbConnectRead = Nothing
        dbconnect.Close()
        dbconnect = Nothing
        HostForm.MenuControlStatus.Text = "Kontrol Bilgileri Yükleniyor..."
        HostForm.MenuControlStatus.Update()
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        HostForm.MenuControlStatus.Text = ""
        If HostForm.acilis = False Then
            HostForm.MenuControlStatus.Text = "Sunucu bağlantısı yok! Ayarları kontrol edin."
            Exit Sub
        End If
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        For row As Integer = 0 To DataGrid.SelectedRows.Count - 1

            Dim delete As New OleDb.OleDbCommand("DELETE FROM Scan WHERE id=@id", dbconnect)

            delete.Parameters.AddWithValue("@id", DataGrid.SelectedRows(row).Cells(0).Value.ToString)
            dbconnect.Open()
            delete.ExecuteNonQuery()
            delete.Connection.Close()
            dbconnect.Close()

        Next
        dbconnect = Nothing
        ReloadData()
    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        If HostForm.acilis = False Then
            HostForm.MenuControlStatus.Text = "Sunucu bağlantısı yok! Ayarları kontrol edin."
            Exit Sub
        End If
        ExportDialog.FileName = "MonitorPack"
        Try
            Dim savefiledialog1 As New SaveFileDialog
            savefiledialog1.Filter = "Excel Çalışma Kitabı(*.xlsx)|*.xlsx|Excel Çalışma Kitabı(*.xls)|*.xls|Tüm Dosyalar(*.*)|*.*"
            savefiledialog1.FilterIndex = 2
            savefiledialog1.RestoreDirectory = True
            If savefiledialog1.ShowDialog = DialogResult.OK Then

                Using document As SpreadsheetDocument = SpreadsheetDocument.Create(savefiledialog1.FileName, SpreadsheetDocumentType.Workbook)

                    Dim workbookPart As WorkbookPart = document.AddWorkbookPart()
                    workbookPart.Workbook = New Workbook()

                    Dim workSheetPart As WorksheetPart = workbookPart.AddNewPart(Of WorksheetPart)
                    workSheetPart.Worksheet = New Worksheet(New SheetData())

                    Dim sheetData As SheetData = workSheetPart.Worksheet.Elements(Of SheetData).FirstOrDefault()
                    Dim row As New Row()

                    For t As Integer = 0 To DataGrid.ColumnCount - 1
                        Dim celldata As New CellValue()
                        celldata.Text = DataGrid.Columns(t).HeaderText
                        Dim cell As New Cell(celldata)
                        cell.DataType = CellValues.String
                        row.AppendChild(Of Cell)(cell)

                    Next

                    sheetData.AppendChild(Of Row)(row)

                    Dim rowdata As Row

                    For r As Integer = 0 To DataGrid.RowCount - 1
                        rowdata = New Row()
                        For c As Integer = 0 To DataGrid.ColumnCount - 1
                            Dim celldata As New CellValue()
                            celldata.Text = DataGrid.Item(c, r).Value.ToString()
                            Dim cell As New Cell(celldata)
                            cell.DataType = CellValues.String
                            rowdata.AppendChild(Of Cell)(cell)
                        Next
                        sheetData.AppendChild(Of Row)(rowdata)
                    Next

                    Dim appendSheet = document.WorkbookPart.Workbook.AppendChild(Of Sheets)(New Sheets())
                    Dim sheet As New Sheet() With {.Id = document.WorkbookPart.GetIdOfPart(workSheetPart), .SheetId = 1, .Name = "Monitorpack"}
                    appendSheet.Append(sheet)
                    workbookPart.Workbook.Save()

                    document.Dispose()
                    System.Diagnostics.Process.Start(savefiledialog1.FileName)
                    HostForm.MenuExportStatus.Text = "Excel Çıktısı Alındı..."

                End Using

            End If

        Catch ex As Exception
            MessageBox.Show("Hata Oluştu! / ERROR : " & ex.Message)
        End Try

    End Sub

    Private Sub releaseobject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
End Class
