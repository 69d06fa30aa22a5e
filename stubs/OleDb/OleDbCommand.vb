' Stands in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0 through System.Data.OleDb), which
' Mono does not implement. Commands run on SQLite through Mono.Data.Sqlite; the program's Jet SQL
' (? markers, [names]) runs there as written.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' A statement on an OleDbConnection. Each run builds an SQLite command whose ? markers take the
    ''' parameters by position, as Jet does; SQLite errors come back as OleDbException.
    ''' </summary>
    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As Global.System.Data.CommandType = Global.System.Data.CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean = True
        ' No statement here hands back rows after an INSERT or UPDATE, so the adapter only counts rows.
        Public Overrides Property UpdatedRowSource() As Global.System.Data.UpdateRowSource = Global.System.Data.UpdateRowSource.None
        Public Shadows Property Connection() As OleDbConnection
        Public Shadows Property Transaction() As OleDbTransaction

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        ' SQLite runs each statement at once, so there is nothing to prepare or cancel.
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As Mono.Data.Sqlite.SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand()
                Try
                    Return cmd.ExecuteScalar()
                Catch ex As Mono.Data.Sqlite.SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Dim cmd As Mono.Data.Sqlite.SqliteCommand = MakeCommand()
            Try
                Return New OleDbDataReader(cmd.ExecuteReader(behavior), cmd)
            Catch ex As Mono.Data.Sqlite.SqliteException
                cmd.Dispose()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Private Function MakeCommand() As Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.Inner Is Nothing Then Throw New InvalidOperationException("The command needs an open connection.")
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Inner)
            cmd.CommandTimeout = CommandTimeout
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            For Each p As OleDbParameter In _parameters
                ' Unnamed, so that SQLite binds them to the ? markers in order.
                Dim sp As New Mono.Data.Sqlite.SqliteParameter()
                sp.Value = If(p.Value Is Nothing, DBNull.Value, p.Value)
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function
    End Class

End Namespace
