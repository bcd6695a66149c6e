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

    ''' <summary>
    ''' Counts the handles that this process holds open on the named file in the program folder.
    ''' </summary>
    Public Function OpenHandles(name As String) As Integer
        Dim file As String = Path.Combine(Folder, name)
        Return Directory.GetFiles("/proc/self/fd").Count(Function(fd) Mono.Unix.UnixPath.TryReadLink(fd) = file)
    End Function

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
    ''' Points $BROWSER, which xdg-open honours, at a script that writes each address or file it is
    ''' asked to open as a line of the returned file.
    ''' </summary>
    Public Function RecordOpened() As String
        Dim opened As String = Path.Combine(Folder, "opened.txt")
        Dim browser As String = Path.Combine(Folder, "browser.sh")
        File.WriteAllText(opened, "")
        File.WriteAllText(browser, "echo ""$1"" >> '" & opened & "'" & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & browser & " %s")
        Return opened
    End Function

    ''' <summary>
    ''' Waits up to ten seconds for the file to hold the given number of lines, and returns them.
    ''' </summary>
    Public Function WaitForLines(file As String, count As Integer) As String()
        For wait As Integer = 1 To 100
            If IO.File.ReadAllLines(file).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllLines(file)
    End Function

    ''' <summary>
    ''' Runs an action that opens modal boxes or dialogs; each one is handed to answer, which
    ''' closes it. Returns what each box said (a dialog's title) in the order they came.
    ''' </summary>
    Public Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    Dim message As Reflection.FieldInfo = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    titles.Add(If(message Is Nothing, box.Text, CStr(message.GetValue(box))))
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
