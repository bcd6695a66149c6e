''' <summary>
''' The program's main window. It shows one screen at a time inside ContentPanel: the dashboard,
''' the control centre or the settings window, and starts on the dashboard.
''' </summary>
Public NotInheritable Class HostForm
    ''' <summary>
    ''' Set at load when Monitoring.mdb is in the program folder; the dashboard counts only then.
    ''' </summary>
    Public scan As Boolean
    ''' <summary>
    ''' Set at load when monitorpackdb.accdb is in the program folder; the control centre's buttons
    ''' work only then.
    ''' </summary>
    Public acilis As Boolean

    Private Sub HostForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.scan = IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "Monitoring.mdb"))
        Me.acilis = IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "monitorpackdb.accdb"))
        Me.ShowScreen(My.Forms.MainForm)
    End Sub

    ''' <summary>
    ''' Each screen is added once and stays; the others are hidden behind the one shown.
    ''' </summary>
    Private Sub ShowScreen(screen As Form)
        For Each shown As Control In Me.ContentPanel.Controls
            shown.Hide()
        Next
        If screen.Parent IsNot Me.ContentPanel Then
            screen.TopLevel = False
            Me.ContentPanel.Controls.Add(screen)
        End If
        screen.Show()
    End Sub

    Private Sub DashboardButton_Click(sender As Object, e As EventArgs) Handles DashboardButton.Click
        Me.ShowScreen(My.Forms.MainForm)
    End Sub

    Private Sub ControlCentreButton_Click(sender As Object, e As EventArgs) Handles ControlCentreButton.Click
        Me.ShowScreen(My.Forms.ExcelExportForm)
    End Sub

    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click
        Me.ShowScreen(My.Forms.ActivationForm)
    End Sub
End Class
