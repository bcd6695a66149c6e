Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseHost()
    End Sub

    <Fact>
    Public Sub TheStartShowsTheMainWindowWithTheDashboardInIt()
        MakeDatabase("Monitoring.mdb")
        MakeDatabase("monitorpackdb.accdb")
        Dim shown As Form = Nothing
        Dim inside As Control() = Nothing
        Dim watch As New Timer With {.Interval = 200}
        AddHandler watch.Tick,
            Sub()
                watch.Stop()
                shown = Application.OpenForms(0)
                inside = DirectCast(shown, HostForm).ContentPanel.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToArray()
                shown.Close()
            End Sub
        watch.Start()
        GetType(HostForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of HostForm)(shown)
        Assert.IsType(Of MainForm)(Assert.Single(inside))
    End Sub

    <Fact>
    Public Sub EachButtonShowsItsScreen()
        MakeDatabase("Monitoring.mdb")
        MakeDatabase("monitorpackdb.accdb")
        Dim host As HostForm = StartHost()
        Dim shown As Func(Of Control()) = Function() host.ContentPanel.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToArray()
        host.ControlCentreButton.PerformClick()
        Assert.Equal({My.Forms.ExcelExportForm}, shown())
        host.SettingsButton.PerformClick()
        Assert.Equal({My.Forms.ActivationForm}, shown())
        host.DashboardButton.PerformClick()
        Assert.Equal({My.Forms.MainForm}, shown())
        host.SettingsButton.PerformClick()
        Assert.Equal({My.Forms.ActivationForm}, shown())
    End Sub
End Class
