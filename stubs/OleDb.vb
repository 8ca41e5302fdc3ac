' Stand-in for the OLE DB data provider (System.Data.OleDb). Mono ships that namespace as a
' shell that throws "OleDb is not implemented", and the Jet engine runs on Windows only, so
' these classes take its place and hand every call on to SQLite through Mono.Data.Sqlite: the
' connection opens the file named by "Data Source" in its connection string, and a command runs
' its SQL there with its unnamed ? parameters bound in order. DbDataAdapter does Fill and
' Update over them as it does for any provider. Only the members that Form3 uses, and those the
' base classes require, are here.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection()
        Private connectionText As String = ""

        Public Overrides Property ConnectionString As String
            Get
                Return connectionText
            End Get
            Set(ByVal value As String)
                ' Only the Data Source keyword reaches SQLite and every other keyword is ignored,
                ' while the real OleDbConnection hands the whole string, Provider included, to the
                ' OLE DB provider.
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                Sqlite.ConnectionString = "Data Source=" & CStr(builder("Data Source"))
                connectionText = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly parameterList As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbConnection As Common.DbConnection
        Protected Overrides Property DbTransaction As Common.DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return parameterList
            End Get
        End Property

        ''' <summary>
        ''' The same SQL on the SQLite connection, with each parameter's value bound to the ? at its
        ''' place. A value never set, like a null in the row, goes as NULL.
        ''' </summary>
        Private Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            ' CommandTimeout, CommandType and the Transaction property are not passed on, so they
            ' change nothing here, unlike the real OleDbCommand, which applies them.
            Dim command As New Mono.Data.Sqlite.SqliteCommand(CommandText, CType(DbConnection, OleDbConnection).Sqlite)
            For Each parameter As OleDbParameter In parameterList
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Common.DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' Does nothing in this stub; the real OleDbCommand.Prepare builds a prepared version of
        ''' the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.ParameterName = name
            Me.OleDbType = dataType
            Me.Size = size
            Me.SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = srcVersion
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Setting OleDbType leaves DbType as it was in this stub, while the real class sets each
        ''' one from the other.
        ''' </summary>
        Public Property OleDbType As OleDbType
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

    Public Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Private ReadOnly items As New List(Of OleDbParameter)()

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

        ''' <summary>
        ''' Takes null, or a parameter already in another collection, both of which the real
        ''' OleDbParameterCollection refuses with an exception.
        ''' </summary>
        Public Overrides Function Add(ByVal value As Object) As Integer
            items.Add(CType(value, OleDbParameter))
            Return items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return items.FindIndex(Function(parameter) parameter.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As Common.DbParameter
            Return items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As Common.DbParameter
            Return items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Common.DbParameter)
            items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Common.DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    ''' <summary>
    ''' Only the base adapter's members are here; the real OleDbDataAdapter also has constructors
    ''' taking a command or SELECT text, typed command properties and RowUpdating and RowUpdated
    ''' events.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter
    End Class

End Namespace
