' Stand-in for System.Data.SqlClient (the SQL Server client), compiled into Rubrica.
' The table adapters keep their SqlConnection, SqlCommand, SqlParameter, SqlDataAdapter and SqlTransaction;
' each class here carries only the members they call, on System.Data.Common's base classes, and hands the
' work to MySqlConnector, which talks to the MariaDB server that stands in for SQL Server
' (see start-db.sh beside this file). MariaDB runs in sql_mode MSSQL, so the adapters' SQL goes unchanged.
Imports MySqlConnector

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlConnection
        Inherits Common.DbConnection

        Friend ReadOnly Inner As New MySqlConnection()

        ''' <summary>
        ''' The string is handed to MySqlConnection unchanged, so it is read with MySqlConnector's
        ''' keywords, not SQL Server's.
        ''' </summary>
        Public Overrides Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Inner.ConnectionString = value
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

        Public Shadows Function BeginTransaction() As SqlTransaction
            Return New SqlTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            Return New SqlTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New SqlCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class SqlTransaction
        Inherits Common.DbTransaction

        Private ReadOnly _connection As SqlConnection
        Friend ReadOnly Inner As MySqlTransaction

        Friend Sub New(connection As SqlConnection, inner As MySqlTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        ''' <summary>
        ''' Keeps returning the connection after Commit or Rollback, where the SqlClient class
        ''' returns Nothing once the transaction is no longer valid.
        ''' </summary>
        Public Shadows ReadOnly Property Connection As SqlConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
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

    Public NotInheritable Class SqlParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        ' The constructor the generated table adapters call. The SQL Server type and the XML schema
        ' arguments have no use here: MySqlConnector types each value by itself.
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion,
                       sourceColumnNullMapping As Boolean, value As Object, xmlSchemaCollectionDatabase As String,
                       xmlSchemaCollectionOwningSchema As String, xmlSchemaCollectionName As String)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public NotInheritable Class SqlParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly _items As New List(Of SqlParameter)

        ''' <summary>
        ''' Takes Nothing, and a parameter already held by another collection, without a check; the
        ''' SqlClient collection throws on both.
        ''' </summary>
        Public Overloads Function Add(value As SqlParameter) As SqlParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlParameter
            Get
                Return _items(index)
            End Get
            Set(value As SqlParameter)
                _items(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlParameter))
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, SqlParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(TryCast(value, SqlParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            ' A name not in the list makes IndexOf give -1, so this throws
            ' ArgumentOutOfRangeException, where the SqlClient collection throws
            ' IndexOutOfRangeException.
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            _items(index) = CType(value, SqlParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlParameter)
        End Sub
    End Class

    Public NotInheritable Class SqlCommand
        Inherits Common.DbCommand

        Private ReadOnly _inner As New MySqlCommand()
        Private ReadOnly _parameters As New SqlParameterCollection()
        Private _connection As SqlConnection
        Private _transaction As SqlTransaction

        Public Overrides Property CommandText As String
            Get
                Return _inner.CommandText
            End Get
            Set(value As String)
                _inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _inner.CommandTimeout
            End Get
            Set(value As Integer)
                _inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _inner.CommandType
            End Get
            Set(value As CommandType)
                _inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlConnection
            Get
                Return _connection
            End Get
            Set(value As SqlConnection)
                _connection = value
                _inner.Connection = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
            Set(value As Common.DbConnection)
                Connection = CType(value, SqlConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlTransaction)
                _transaction = value
                _inner.Transaction = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As Common.DbTransaction)
                Transaction = CType(value, SqlTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' Copies the parameters, whose values the caller or the data adapter has just set, onto the inner command.
        Private Function Prepared() As MySqlCommand
            _inner.Parameters.Clear()
            For Each p As SqlParameter In _parameters
                ' A Value of Nothing goes out as DBNull, where SqlClient reports the parameter as
                ' not supplied. Only name, value and direction pass on, so Size, Precision, Scale
                ' and DbType are dropped. Output values stay on these inner parameters and never
                ' come back to the SqlParameter, as they do in SqlClient.
                _inner.Parameters.Add(New MySqlParameter(p.ParameterName, If(p.Value, DBNull.Value)) With {.Direction = p.Direction})
            Next
            Return _inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New SqlParameter()
        End Function

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, where SqlClient prepares the statement on the server.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public NotInheritable Class SqlDataAdapter
        Inherits Common.DbDataAdapter

        Public Shadows Property SelectCommand As SqlCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
