Public Class DashboardTests
    Implements IDisposable

    Private Shared ReadOnly Rows As String() = {
        "INSERT INTO Monipermohonan (Jenis) VALUES ('PKK'), ('PKK'), ('ABC')",
        "INSERT INTO config_mf (Id) VALUES (1), (2)",
        "INSERT INTO Stok_pokok (Id) VALUES (1), (2), (3), (4)",
        "INSERT INTO Stok_prodkopi (Id) VALUES (1)"}

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseHost()
        RemoveDatabase("Monitoring.mdb")
    End Sub

    Private Shared Function Cards() As String()
        Dim dashboard As MainForm = My.Forms.MainForm
        Return {dashboard.FirstCount.Text, dashboard.SecondCount.Text, dashboard.ThirdCount.Text, dashboard.FourthCount.Text, dashboard.FifthCount.Text, dashboard.SixthCount.Text}
    End Function

    <Fact>
    Public Sub OpeningShowsTheCountOfEachCardsQuery()
        MakeDatabase("Monitoring.mdb", Rows)
        Assert.True(StartHost().scan)
        Assert.Equal({"3", "2", "4", "2", "1", "5"}, Cards())
    End Sub

    <Fact>
    Public Sub WithoutMonitoringTheCardsStayBlank()
        RemoveDatabase("Monitoring.mdb")
        Assert.False(StartHost().scan)
        Assert.Equal({"", "", "", "", "", ""}, Cards())
    End Sub

    <Fact>
    Public Sub RefreshRecountsAfterRowsChanged()
        MakeDatabase("Monitoring.mdb", Rows)
        Dim host As HostForm = StartHost()
        Query("Monitoring.mdb", "INSERT INTO Monipermohonan (Jenis) VALUES ('PKK')")
        Query("Monitoring.mdb", "DELETE FROM Stok_pokok WHERE Id = 1")
        My.Forms.MainForm.RefreshButton.PerformClick()
        Assert.Equal({"4", "2", "3", "3", "1", "4"}, Cards())
        Assert.Equal("Data Di Kemaskini !", host.Label13.Text)
        Assert.Equal(0, OpenHandles("Monitoring.mdb"))
    End Sub

    <Fact>
    Public Sub RefreshWithoutAChosenFileAsksForOneAndKeepsTheCounts()
        MakeDatabase("Monitoring.mdb", Rows)
        Dim host As HostForm = StartHost()
        host.scan = False
        Query("Monitoring.mdb", "INSERT INTO Monipermohonan (Jenis) VALUES ('PKK')")
        My.Forms.MainForm.RefreshButton.PerformClick()
        Assert.Equal({"3", "2", "4", "2", "1", "5"}, Cards())
        Assert.Equal("Sila Pilih Fail !", host.Label13.Text)
    End Sub
End Class
