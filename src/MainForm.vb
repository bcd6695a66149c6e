' Reads counts from the Access file Monitoring.mdb, found next to the executable, and shows them
' on this form. It also shows a status text and the licence state. On load (only when
' HostForm.scan is True), on the refresh button and through ReloadData, the same sequence runs.
' First, the Monipermohonan row with Id 1 is loaded into a fresh DataSet through dataAdapter. Then
' six Fetch methods each open their own connection, run one count query, keep the result in a
' counter field and write it to a label. The adapter, ds and the counters are replaced on every
' reload, so they always hold the figures of the latest run.
Imports System.Data.OleDb
Partial Public NotInheritable Class MainForm
    ''' <summary>
    ''' Resolved from the local DNS host name once, when the form is created.
    ''' </summary>
    Dim ComputerName As String = System.Net.Dns.GetHostName()
    Public ReportTitle As String
    Public ReportSubtitle As String
    Public ReportNote As String
    Public ReportFooter As String
    Public ReportHeader As String
    Public ReportPrefix As String
    Public ReportSuffix As String
    ''' <summary>
    ''' Not opened by any method here; every query below builds and disposes its own connection
    ''' instead.
    ''' </summary>
    Public Connection As New System.Data.OleDb.OleDbConnection
    Public Reader As OleDbDataReader
    Private dataAdapter As OleDbDataAdapter
    Private ds As System.Data.DataSet
    ''' <summary>
    ''' Each counter starts at 0 and afterwards holds the last value its matching Fetch method read.
    ''' </summary>
    Dim totaldcf As Integer = 0
    Dim totaldmf As Integer = 0
    Dim totalpokok As Integer = 0
    Dim totalprodkopi As Integer = 0
    Dim totalpkk As Integer = 0
    Dim totalpokprodkopi As Integer = 0
    ''' <summary>
    ''' Set by the settings window's licence check; True only after the licence server accepted it.
    ''' </summary>
    Public IsLicensed As Boolean
    ''' <summary>
    ''' HostForm's status labels are cleared on every load. Data and counts are loaded only when
    ''' HostForm.scan is True; otherwise the count labels keep whatever text they had.
    ''' </summary>
    Public Sub HandleLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Forms.HostForm.Label13.Text = String.Empty
        My.Forms.HostForm.Label16.Text = String.Empty
        My.Forms.HostForm.Label20.Text = String.Empty
        My.Forms.HostForm.Label16.Text = String.Empty
        My.Forms.HostForm.Label26.Visible = False
        If My.Forms.HostForm.scan = True Then
            ' The Jet 4.0 provider and the file path are repeated in every method, so moving or
            ' renaming the database means changing each copy.
            Dim oConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
            ' The literal 1 is concatenated, so the query text ends in "Where Id =1" and always
            ' selects the same row.
            Dim oComm As New OleDbCommand("Select * From Monipermohonan Where Id =" & 1, oConn)

            ' The connection was just created, so it is closed here and must be opened before the
            ' command runs.
            If oConn.State = ConnectionState.Closed Then
                oConn.Open()
            End If

            oComm.ExecuteNonQuery()
            ' The adapter reuses the same command and its still-open connection. The command
            ' builder then derives insert, update and delete commands from that select for later
            ' updates through dataAdapter.
            dataAdapter = New OleDbDataAdapter(oComm)
            Dim oCommandBuilder As New OleDbCommandBuilder(dataAdapter)
            ds = New System.Data.DataSet
            dataAdapter.Fill(ds, "BindingSource1")

            ' Disposed before the counts run, because each Fetch method opens a separate
            ' connection of its own.
            oConn.Dispose()
            oConn = Nothing
            ' Each fetch is independent, so this order (fifth before fourth) only changes the
            ' order in which the labels update.
            FetchFirstCount()
            FetchSecondCount()
            FetchThirdCount()
            FetchFifthCount()
            FetchFourthCount()
            FetchSixthCount()
        End If


    End Sub
    ''' <summary>
    ''' Fills the Scan table of the typed DataSet through Scanner. Any exception is shown in a
    ''' message box and goes no further.
    ''' </summary>
    Private Sub FillScanTable(sender As Object, e As EventArgs)
        Try
            Scanner.Fill(Me.DataSet.Scan)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The Finally block disposes the connection even when the open or the query fails. The
    ''' exception itself still reaches the caller, so the later Fetch calls in a sequence do not
    ''' run.
    ''' </summary>
    Public Function FetchFirstCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            Dim cmd As New OleDbCommand("SELECT count(*) from Monipermohonan", conn)
            cmd.ExecuteScalar()
            totaldcf = CInt(cmd.ExecuteScalar())
            FirstCount.Text = totaldcf.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as FetchFirstCount, over every row of config_mf.
    ''' </summary>
    Public Function FetchSecondCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            Dim cmd As New OleDbCommand("SELECT count(*) from config_mf", conn)
            cmd.ExecuteScalar()
            totaldmf = CInt(cmd.ExecuteScalar())
            SecondCount.Text = totaldmf.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same pattern, over every row of Stok_pokok; this count is one of the two parts of
    ''' SixthCount.
    ''' </summary>
    Public Function FetchThirdCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            Dim cmd As New OleDbCommand("SELECT count(*) from Stok_pokok", conn)
            cmd.ExecuteScalar()
            totalpokok = CInt(cmd.ExecuteScalar())
            ThirdCount.Text = totalpokok.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same pattern, over every row of Stok_prodkopi; this count is the other part of SixthCount.
    ''' </summary>
    Public Function FetchFifthCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            Dim cmd As New OleDbCommand("SELECT count(*) from Stok_prodkopi", conn)
            cmd.ExecuteScalar()
            totalprodkopi = CInt(cmd.ExecuteScalar())
            FifthCount.Text = totalprodkopi.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function
    Public Function FetchFourthCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            ' Counts only the Monipermohonan rows whose Jenis is PKK, so it never exceeds
            ' FirstCount. For example, 10 rows with 3 of them PKK give FirstCount 10 and
            ' FourthCount 3.
            Dim cmd As New OleDbCommand("SELECT count(*) from Monipermohonan WHERE Jenis='PKK'", conn)
            cmd.ExecuteScalar()
            totalpkk = CInt(cmd.ExecuteScalar())
            FourthCount.Text = totalpkk.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function
    Public Function FetchSixthCount() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            ' The stock total: the rows of Stok_pokok and Stok_prodkopi together.
            Dim cmd As New OleDbCommand("SELECT count(*) from (SELECT Id from Stok_pokok UNION ALL SELECT Id from Stok_prodkopi) AS Stok", conn)
            cmd.ExecuteScalar()
            totalpokprodkopi = CInt(cmd.ExecuteScalar())
            SixthCount.Text = totalpokprodkopi.ToString()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Counts config_mf the same way as FetchSecondCount, but keeps the value nowhere and changes
    ''' no label.
    ''' </summary>
    Public Function RunMaintenanceQuery() As Integer
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Try

            conn.Open()
            Dim cmd As New OleDbCommand("SELECT count(*) from config_mf", conn)
            cmd.ExecuteScalar()
            conn.Close()

        Finally
            conn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Runs the same load and count sequence as HandleLoad, without checking HostForm.scan.
    ''' </summary>
    Public Sub ReloadData()
        My.Forms.HostForm.Label13.Text = String.Empty
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Dim oComm As New OleDbCommand("Select * From Monipermohonan Where Id =" & 1, conn)

        If conn.State = ConnectionState.Closed Then
            conn.Open()
        End If

        oComm.ExecuteNonQuery()
        dataAdapter = New OleDbDataAdapter(oComm)
        Dim oCommandBuilder As New OleDbCommandBuilder(dataAdapter)
        ds = New System.Data.DataSet
        dataAdapter.Fill(ds, "BindingSource1")

        conn.Dispose()
        conn = Nothing
        FetchFirstCount()
        FetchSecondCount()
        FetchThirdCount()
        FetchFifthCount()
        FetchFourthCount()
        FetchSixthCount()

        ' Reached only after all six counts succeed. If any of them throws, Label13 stays empty
        ' from the clearing at the start.
        My.Forms.HostForm.Label13.ForeColor = Color.Aqua
        My.Forms.HostForm.Label13.Text = "Data Di Kemaskini !"
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        My.Forms.HostForm.Label13.Text = String.Empty
        My.Forms.HostForm.Label16.Text = String.Empty
        My.Forms.HostForm.Label20.Text = String.Empty
        My.Forms.HostForm.Label16.Text = String.Empty
        My.Forms.HostForm.Label26.Visible = False
        ' With no file chosen, nothing is queried and Label13 shows the prompt instead.
        If My.Forms.HostForm.scan = False Then
            My.Forms.HostForm.Label13.Text = "Sila Pilih Fail !"
            Exit Sub
        End If
        Dim oConn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & My.Application.Info.DirectoryPath & "\Monitoring.mdb")
        Dim oComm As New OleDbCommand("Select * From Monipermohonan Where Id =" & 1, oConn)

        If oConn.State = ConnectionState.Closed Then
            oConn.Open()
        End If

        oComm.ExecuteNonQuery()
        dataAdapter = New OleDbDataAdapter(oComm)
        Dim oCommandBuilder As New OleDbCommandBuilder(dataAdapter)
        ds = New System.Data.DataSet
        dataAdapter.Fill(ds, "BindingSource1")

        oConn.Dispose()
        oConn = Nothing
        FetchFirstCount()
        FetchSecondCount()
        FetchThirdCount()
        FetchFifthCount()
        FetchFourthCount()

        FetchSixthCount()

        My.Forms.HostForm.Label13.ForeColor = Color.Aqua
        My.Forms.HostForm.Label13.Text = "Data Di Kemaskini !"
        ' Clearing ActiveControl takes the focus off the button once the refresh is done.
        Me.ActiveControl = Nothing
    End Sub

    ''' <summary>
    ''' Shows the licence state that the settings window last set: aqua when licensed, red otherwise.
    ''' </summary>
    Public Sub RefreshLicenseState()
        LicenseStateLabel.ForeColor = If(IsLicensed, Color.Aqua, Color.Red)
        ' Refresh repaints the label at once instead of waiting for the next paint cycle.
        LicenseStateLabel.Refresh()
    End Sub

    Private Sub CardPanel_Paint(sender As Object, e As PaintEventArgs) Handles CardPanel.Paint

    End Sub
End Class
