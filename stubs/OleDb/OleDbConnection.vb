' Stands in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0 through System.Data.OleDb), which
' Mono does not implement. The database file keeps its .mdb name but is an SQLite file, opened
' through Mono.Data.Sqlite. Only the members the program calls are here.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Opens the file named by a Jet connection string as an SQLite database. Keys are read without
    ''' regard to case or spaces, Provider is ignored, "\" is read as a path separator and a relative
    ''' path is taken from the program folder. The file must exist.
    ''' </summary>
    Public Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Friend Inner As Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>The full path of the database file named by Data Source.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim path As String = ""
                For Each part As String In _connectionString.Split(";"c)
                    Dim i As Integer = part.IndexOf("="c)
                    If i > 0 AndAlso String.Equals(part.Substring(0, i).Replace(" ", ""), "DataSource", StringComparison.OrdinalIgnoreCase) Then
                        path = part.Substring(i + 1).Trim().Replace("\"c, "/"c)
                    End If
                Next
                If path = "" Then Return ""
                Return Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Mono.Data.Sqlite.SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            If DataSource = "" Then Throw New InvalidOperationException("The connection string names no Data Source.")
            Inner = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            Try
                Inner.Open()
                ' A rollback journal rather than WAL keeps the database in one file, which the
                ' program copies, zips and restores.
                Using pragma As New Mono.Data.Sqlite.SqliteCommand("PRAGMA journal_mode=DELETE", Inner)
                    pragma.ExecuteNonQuery()
                End Using
            Catch ex As Mono.Data.Sqlite.SqliteException
                Close()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            If Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Try
                Return New OleDbTransaction(Me, Inner.BeginTransaction())
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>
        ''' Lists the tables and views (TABLE_NAME, TABLE_TYPE "TABLE" or "VIEW") from sqlite_master.
        ''' Restriction 2 is the table name, compared without case, and restriction 3 the type.
        ''' </summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            If schema <> OleDbSchemaGuid.Tables Then Throw New NotSupportedException()
            Dim result As New DataTable("Tables")
            result.Columns.Add("TABLE_NAME", GetType(String))
            result.Columns.Add("TABLE_TYPE", GetType(String))
            Using cmd As New OleDbCommand("SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite%'", Me)
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        If Restricts(restrictions, 2, reader.GetString(0)) OrElse Restricts(restrictions, 3, reader.GetString(1)) Then Continue While
                        result.Rows.Add(reader.GetString(0), reader.GetString(1))
                    End While
                End Using
            End Using
            Return result
        End Function

        Private Shared Function Restricts(ByVal restrictions As Object(), ByVal index As Integer, ByVal value As String) As Boolean
            If restrictions Is Nothing OrElse restrictions.Length <= index OrElse restrictions(index) Is Nothing Then Return False
            Return Not String.Equals(CStr(restrictions(index)), value, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    ''' <summary>The schema GetOleDbSchemaTable answers. Tables is a value of its own.</summary>
    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = Guid.NewGuid()
    End Class

    ''' <summary>An SQLite transaction on an OleDbConnection.</summary>
    Public NotInheritable Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Try
                Inner.Commit()
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Rollback()
            Try
                Inner.Rollback()
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>An SQLite error, with its message, as the program catches it from Jet.</summary>
    Public NotInheritable Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Friend Sub New(ByVal message As String, ByVal innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
