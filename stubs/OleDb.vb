' Stand-in for System.Data.OleDb (the Access database engine, Jet 4.0 and ACE 12.0), which Mono
' lacks. Only the members the program calls are here; each hands on to SQLite through Mono's
' Mono.Data.Sqlite. The connection string's Data Source names the database file, which is a SQLite
' file here.
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Inner As New SqliteConnection()
        Private ReadOnly dataSource As String

        Public Sub New()
            Me.New(String.Empty)
        End Sub

        Public Sub New(connectionString As String)
            Dim settings As New Common.DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            If settings.ContainsKey("Data Source") Then
                dataSource = CStr(settings("Data Source")).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
            End If
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' Like Jet, fails when the database file is missing instead of making a new one.
        ''' </summary>
        Public Sub Open()
            Inner.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = dataSource, .FailIfMissing = True}.ConnectionString
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Holds the text, connection and parameters. Each run is on a copy that is disposed after it,
    ''' so that, as with Jet, closing the connection releases the database file.
    ''' </summary>
    Public Class OleDbCommand
        Private ReadOnly Inner As SqliteCommand

        Public Sub New(sql As String, connection As OleDbConnection)
            Inner = New SqliteCommand(sql, connection.Inner)
            Me.Connection = connection
        End Sub

        Public ReadOnly Property Connection As OleDbConnection

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Friend Function Copy() As SqliteCommand
            Return DirectCast(Inner.Clone(), SqliteCommand)
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Copy()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using command As SqliteCommand = Copy()
                Return command.ExecuteScalar()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New(command As OleDbCommand)
            Me.command = command
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Using copy As SqliteCommand = command.Copy()
                Return New SqliteDataAdapter(copy).Fill(dataSet, srcTable)
            End Using
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Using copy As SqliteCommand = command.Copy()
                Return New SqliteDataAdapter(copy).Fill(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' The program makes one beside each adapter but never asks it for commands.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
        End Sub
    End Class

    ''' <summary>
    ''' Only declared by the program, never read.
    ''' </summary>
    Public Class OleDbDataReader
    End Class
End Namespace
