Imports System.Data.OleDb

''' <summary>
''' Fills a Scan table from the Scan table of monitorpackdb.accdb in the program folder.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class ScanTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    ''' <summary>
    ''' Without monitorpackdb.accdb in the program folder (HostForm's test for acilis), the table is
    ''' only cleared and no connection is opened.
    ''' </summary>
    Public Function Fill(dataTable As ScanDataTable) As Integer
        If Me.ClearBeforeFill Then
            dataTable.Clear()
        End If
        If Not IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "monitorpackdb.accdb")) Then
            Return 0
        End If
        Dim dbconnect As New OleDbConnection("Provider=Microsoft.ACE.OleDb.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\monitorpackdb.accdb")
        Dim dbConnectRead As New OleDbCommand("SELECT id, IpAddress, Name, NetBIOSName, MacAddress, UpTime, CpuName, CpuCore, CpuUsage, MemoryUsage FROM Scan", dbconnect)
        Try
            dbconnect.Open()
            Return New OleDbDataAdapter(dbConnectRead).Fill(dataTable)
        Finally
            dbconnect.Dispose()
        End Try
    End Function
End Class
