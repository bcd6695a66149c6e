Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Starts the program's windows as it does, makes its stand-in databases in the program folder
''' and answers the boxes and dialogs that would stop a test.
''' </summary>
Public Module Harness
    ''' <summary>
    ''' The program folder, which My.Application.Info.DirectoryPath names.
    ''' </summary>
    Public ReadOnly Folder As String = Path.GetDirectoryName(GetType(HostForm).Assembly.Location)

    ''' <summary>
    ''' Makes an empty database from the program's schema, then runs the given statements.
    ''' </summary>
    Public Sub MakeDatabase(name As String, ParamArray statements() As String)
        RemoveDatabase(name)
        Dim schema As String = File.ReadAllText(Path.Combine(Folder, "Schema", Path.GetFileNameWithoutExtension(name) & ".sql"))
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, name))
            connection.Open()
            For Each sql As String In {schema}.Concat(statements)
                Using command As New SqliteCommand(sql, connection)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Sub RemoveDatabase(name As String)
        SqliteConnection.ClearAllPools()
        File.Delete(Path.Combine(Folder, name))
    End Sub

    Public Function Query(name As String, sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, name))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Opens the main window with fresh screens, as the start does, and lets it load.
    ''' </summary>
    Public Function StartHost() As HostForm
        CloseHost()
        Environment.CurrentDirectory = Folder
        My.Forms.HostForm.Show()
        Application.DoEvents()
        Return My.Forms.HostForm
    End Function

    Public Sub CloseHost()
        My.Forms.HostForm = Nothing
        My.Forms.MainForm = Nothing
        My.Forms.ExcelExportForm = Nothing
        My.Forms.ActivationForm = Nothing
    End Sub

    ''' <summary>
    ''' Runs an action that opens modal boxes or dialogs; each one is handed to answer, which
    ''' closes it. Returns the titles of the boxes in the order they came.
    ''' </summary>
    Public Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    titles.Add(box.Text)
                    If answer Is Nothing Then box.Close() Else answer(box)
                Next
            End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
        Return titles
    End Function
End Module
