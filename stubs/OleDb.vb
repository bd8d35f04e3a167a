' Stand-in for the OleDb provider and the Access database engine, which don't run here: Mono does
' not implement System.Data.OleDb. It holds only what the program calls, and hands that on to SQLite
' through Mono.Data.Sqlite: the connection string's Data Source names the SQLite data file, the `?`
' parameters of the SQL bind by position, and Fill and Update go through ADO.NET's DbDataAdapter.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As New SqliteConnection()

        ''' <summary>The OleDb connection string, as given.</summary>
        Public ReadOnly Property ConnectionString As String

        ''' <summary>
        ''' The connection string's Data Source, with |DataDirectory| expanded as OleDb does, names
        ''' the data file; a missing file is refused, as by the Access engine.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim dataSource As String = CStr(New DbConnectionStringBuilder() With {.ConnectionString = connectionString}("Data Source"))
            If dataSource.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                dataSource = IO.Path.Combine(dataDirectory, dataSource.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
            End If
            Sqlite.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = dataSource, .FailIfMissing = True}.ConnectionString
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub

    End Class

    Public Class OleDbCommand

        Friend ReadOnly Sqlite As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Sqlite = New SqliteCommand(cmdText, connection.Sqlite)
        End Sub

        ''' <summary>The parameters fill the command's `?` places in the order they are added; their names must differ.</summary>
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
            MyBase.SelectCommand = Me.SelectCommand.Sqlite
        End Sub

        Public Shadows ReadOnly Property SelectCommand As OleDbCommand

        Public Shadows WriteOnly Property InsertCommand As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value.Sqlite
            End Set
        End Property

        Public Shadows WriteOnly Property UpdateCommand As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value.Sqlite
            End Set
        End Property

        Public Shadows WriteOnly Property DeleteCommand As OleDbCommand
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value.Sqlite
            End Set
        End Property

    End Class

End Namespace
