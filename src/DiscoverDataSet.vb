''' <summary>
''' The Scan table of monitorpackdb.accdb: one row per scanned machine, keyed by id.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class ScanDataTable
    Inherits DataTable

    Public Sub New()
        MyBase.New("Scan")
        Me.PrimaryKey = {Me.Columns.Add("id", GetType(Integer))}
        For Each name As String In {"IpAddress", "Name", "NetBIOSName", "MacAddress", "UpTime", "CpuName", "CpuCore", "CpuUsage", "MemoryUsage"}
            Me.Columns.Add(name, GetType(String))
        Next
    End Sub
End Class

''' <summary>
''' The control centre's data: the Scan table that its grid binds.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class RecordDataSet
    Inherits DataSet

    Public ReadOnly Property Scan As New ScanDataTable

    Public Sub New()
        Me.Tables.Add(Me.Scan)
    End Sub
End Class

''' <summary>
''' The dashboard's data: the Scan table, and BindingSource1, the table that MainForm's TableSource
''' binds.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class DiscoverDataSet
    Inherits RecordDataSet

    Public Sub New()
        Me.Tables.Add("BindingSource1")
    End Sub
End Class
