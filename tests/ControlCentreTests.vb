Imports System.IO
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

Public Class ControlCentreTests
    Implements IDisposable

    Private Const Columns As String = "INSERT INTO Scan (id, IpAddress, Name, NetBIOSName, MacAddress, UpTime, CpuName, CpuCore, CpuUsage, MemoryUsage) VALUES "
    Private Shared ReadOnly Rows As String() = {Columns &
        "(1, '10.0.0.1', 'accounting-workstation-17', 'ACC17', '00:11:22:33:44:01', '3 days', 'Xeon', '8', '12%', '40%'), " &
        "(2, '10.0.0.2', 'b', 'B', '00:11:22:33:44:02', '1 day', 'Core', '4', '5%', '20%'), " &
        "(3, '10.0.0.3', 'c', 'C', '00:11:22:33:44:03', '2 days', 'Ryzen', '16', '50%', '70%')"}

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseHost()
        RemoveDatabase("monitorpackdb.accdb")
    End Sub

    Private Shared Function OpenControlCentre() As ExcelExportForm
        MakeDatabase("monitorpackdb.accdb", Rows)
        StartHost().ControlCentreButton.PerformClick()
        Return My.Forms.ExcelExportForm
    End Function

    Private Shared Function Ids(grid As DataGridView) As Object()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value).ToArray()
    End Function

    <Fact>
    Public Sub OpeningListsTheScanRowsWithColumnsWidenedToTheirText()
        Dim grid As DataGridView = OpenControlCentre().DataGrid
        Assert.Equal({1L, 2L, 3L}, Ids(grid))
        Assert.False(grid.Columns(0).Visible)
        Assert.Equal("accounting-workstation-17", grid.Item(2, 0).Value)
        Assert.Equal(TextRenderer.MeasureText("accounting-workstation-17", grid.Font).Width + 30, grid.Columns(2).Width)
        Assert.Equal("Kontrol Bilgileri Yükleniyor...", My.Forms.HostForm.MenuControlStatus.Text)
    End Sub

    <Fact>
    Public Sub LoadReadsTheScanTableAgain()
        Dim centre As ExcelExportForm = OpenControlCentre()
        Query("monitorpackdb.accdb", Columns & "(4, '10.0.0.4', 'd', 'D', '', '', '', '', '', '')")
        centre.LoadButton.PerformClick()
        Assert.Equal({1L, 2L, 3L, 4L}, Ids(centre.DataGrid))
        Assert.Equal("Kontrol Bilgileri Yeniden Alınıyor...", My.Forms.HostForm.MenuControlStatus.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRows()
        Dim centre As ExcelExportForm = OpenControlCentre()
        centre.DataGrid.ClearSelection()
        centre.DataGrid.Rows(0).Selected = True
        centre.DataGrid.Rows(2).Selected = True
        centre.DeleteButton.PerformClick()
        Assert.Equal(2L, Query("monitorpackdb.accdb", "SELECT group_concat(id) FROM Scan") * 1L)
        Assert.Equal({2L}, Ids(centre.DataGrid))
    End Sub

    <Fact>
    Public Sub ImportEmptiesTheScanTable()
        OpenControlCentre().ImportButton.PerformClick()
        Assert.Equal(0L, Query("monitorpackdb.accdb", "SELECT count(*) FROM Scan"))
        Assert.Equal("Kontrol Bilgileri Kaldırılıyor...", My.Forms.HostForm.MenuControlStatus.Text)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridToTheChosenWorkbookAndOpensIt()
        Dim centre As ExcelExportForm = OpenControlCentre()
        Dim workbook As String = Path.Combine(Folder, "export.xlsx")
        File.Delete(workbook)
        Dim opened As String = RecordOpened()
        Dim titles As List(Of String) = Answering(
            Sub() centre.ExportButton.PerformClick(),
            Sub(dialog)
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = workbook
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
            End Sub)
        Assert.Equal({"Save As"}, titles)
        Using document As SpreadsheetDocument = SpreadsheetDocument.Open(workbook, False)
            Dim sheet As Sheet = document.WorkbookPart.Workbook.Descendants(Of Sheet)().Single()
            Assert.Equal("Monitorpack", sheet.Name.Value)
            Dim cells = DirectCast(document.WorkbookPart.GetPartById(sheet.Id), WorksheetPart).Worksheet.Descendants(Of Row)().
                Select(Function(r) r.Elements(Of Cell)().Select(Function(c) c.CellValue.Text).ToArray()).ToArray()
            Assert.Equal({"id", "IpAddress", "Name", "NetBIOSName", "MacAddress", "UpTime", "CpuName", "CpuCore", "CpuUsage", "MemoryUsage"}, cells(0))
            Assert.Equal({"2", "10.0.0.2", "b", "B", "00:11:22:33:44:02", "1 day", "Core", "4", "5%", "20%"}, cells(2))
            Assert.Equal(4, cells.Length)
        End Using
        Assert.Equal("Excel Çıktısı Alındı...", My.Forms.HostForm.MenuExportStatus.Text)
        Assert.Equal({workbook}, WaitForLines(opened, 1))
    End Sub

    <Fact>
    Public Sub WithoutTheDatabaseItOpensEmptyAndEachButtonSaysThereIsNoConnection()
        RemoveDatabase("monitorpackdb.accdb")
        StartHost().ControlCentreButton.PerformClick()
        Dim centre As ExcelExportForm = My.Forms.ExcelExportForm
        Assert.True(centre.Visible)
        Assert.Equal(0, centre.DataGrid.RowCount)
        For Each button As Button In {centre.ImportButton, centre.LoadButton, centre.DeleteButton, centre.ExportButton}
            My.Forms.HostForm.MenuControlStatus.Text = ""
            Assert.Empty(Answering(Sub() button.PerformClick()))
            Assert.Equal("Sunucu bağlantısı yok! Ayarları kontrol edin.", My.Forms.HostForm.MenuControlStatus.Text)
        Next
        Assert.False(File.Exists(Path.Combine(Folder, "monitorpackdb.accdb")))
    End Sub
End Class
