' Stand-in for SQL Server Compact (System.Data.SqlServerCe), whose engine runs on Windows only:
' the connection, command, parameter, adapter and transaction that the TableAdapters use, handing
' the work to SQLite through Mono.Data.Sqlite. The given SQL keeps SQL CE's meaning: text compares
' without case (the schema declares text columns COLLATE NOCASE) and without trailing blanks
' (string values lose them), a bit column equals 'True' / 'False', and |DataDirectory| is the
' program's folder (or the AppDomain's "DataDirectory", as in .NET).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe
    Public Class SqlCeConnection
        Inherits DbConnection
        Friend ReadOnly Inner As New SqliteConnection()

        Public Overrides Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Dim folder = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
                Inner.ConnectionString = value.Replace("|DataDirectory|", folder).Replace("\", "/")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' Unlike SQL Server Compact, which throws when a transaction is begun on a closed
            ' connection, this opens the connection first. The isolation level asked for is not
            ' passed to SQLite.
            If State <> ConnectionState.Open Then Open()
            Return New SqlCeTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction
        Private ReadOnly _connection As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        ' The SQLite command for this one: a bit column holds 1 / 0, so the literals 'True' /
        ' 'False' become those, and string values lose their trailing blanks.
        Private Function ToSqlite() As SqliteCommand
            Dim sql = CommandText.Replace("'True'", "1").Replace("'False'", "0")
            Dim command As New SqliteCommand(sql, CType(Connection, SqlCeConnection).Inner)
            If Transaction IsNot Nothing Then command.Transaction = CType(Transaction, SqlCeTransaction).Inner
            For Each parameter As DbParameter In _parameters
                Dim value = If(parameter.Value, DBNull.Value)
                If TypeOf value Is String Then value = CStr(value).TrimEnd(" "c)
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, value))
            Next
            Return command
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
            Direction = ParameterDirection.Input
            SourceVersion = DataRowVersion.Current
        End Sub

        ''' <summary>
        ''' Here dbType, precision and scale are taken but never stored, so DbType keeps its
        ''' default. SQL Server Compact's parameter keeps all three.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion
        Public Overrides Property Value As Object

        ''' <summary>
        ''' This does nothing here, while SQL Server Compact's parameter resets its type so that it
        ''' is inferred from the value again.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly items As New List(Of DbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return items
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            items.Add(CType(value, DbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return items.IndexOf(TryCast(value, DbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return items.FindIndex(Function(parameter) parameter.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            items.Insert(index, CType(value, DbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            items.Remove(CType(value, DbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            items(IndexOf(parameterName)) = value
        End Sub
    End Class

    ''' <summary>
    ''' Only the parameterless constructor exists here. SQL Server Compact's adapter also has
    ''' constructors that take a select command, or select text with a connection or a connection
    ''' string.
    ''' </summary>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter
    End Class
End Namespace
