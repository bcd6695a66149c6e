Imports System.Data.OleDb

''' <summary>
''' Fills a Scan table from the Scan table of monitorpackdb.accdb in the program folder.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class ScanTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Public Function Fill(dataTable As ScanDataTable) As Integer
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        Dim dbConnectRead As New OleDbCommand("SELECT id, IpAddress, Name, NetBIOSName, MacAddress, UpTime, CpuName, CpuCore, CpuUsage, MemoryUsage FROM Scan", dbconnect)
        If Me.ClearBeforeFill Then
            dataTable.Clear()
        End If
        Try
            dbconnect.Open()
            Return New OleDbDataAdapter(dbConnectRead).Fill(dataTable)
        Finally
            dbconnect.Dispose()
        End Try
    End Function
End Class
