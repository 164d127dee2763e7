' Stand-in for System.Data.OleDb, which Mono does not implement, over SQLite in place of the
' Access database engine. Only the members that the table adapters call are here; each hands on
' to Mono.Data.Sqlite. The SQL of the adapters runs as written, with its ? parameters bound in
' order. The connection string's Data Source names the database file; a file that does not exist
' yet is made from the schema ElneVoZero.sql that ships beside the program.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Date] = 7
        UnsignedTinyInt = 17
        VarWChar = 202
    End Enum

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private ReadOnly m_cnnSqlite As New SqliteConnection()
        Private m_strConnectionString As String = String.Empty

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return m_cnnSqlite
            End Get
        End Property

        Public Overrides Property ConnectionString As String
            Get
                Return m_strConnectionString
            End Get
            Set(value As String)
                m_strConnectionString = value
                ' Only Data Source is read; Provider and other keys are dropped, unlike the real
                ' class. |DataDirectory| becomes the AppDomain's DataDirectory value, or the
                ' program folder when that is unset.
                Dim cbdBuilder As New DbConnectionStringBuilder With {.ConnectionString = value}
                Dim strDirectory As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
                Dim strFile As String = CStr(cbdBuilder("Data Source")).Replace("|DataDirectory|", strDirectory.TrimEnd("\"c, "/"c) & "\").Replace("\"c, Path.DirectorySeparatorChar)
                m_cnnSqlite.ConnectionString = $"Data Source={strFile}"
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return m_cnnSqlite.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return m_cnnSqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return m_cnnSqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return m_cnnSqlite.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            m_cnnSqlite.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Dim strFile As String = New SqliteConnectionStringBuilder(m_cnnSqlite.ConnectionString).DataSource
            Dim bolNew As Boolean = Not File.Exists(strFile)
            m_cnnSqlite.Open()
            If bolNew Then
                Using cmdSchema As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ElneVoZero.sql")), m_cnnSqlite)
                    cmdSchema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            m_cnnSqlite.Close()
        End Sub

        ''' <summary>
        ''' The requested isolation level is ignored and SQLite's default is used, where the real
        ''' class passes it to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, m_cnnSqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_cnnSqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly m_cnnConnection As OleDbConnection

        Friend ReadOnly Property Sqlite As SqliteTransaction

        Friend Sub New(Connection As OleDbConnection, Transaction As SqliteTransaction)
            m_cnnConnection = Connection
            Sqlite = Transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return m_cnnConnection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub

    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly m_colParameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' Stored only: the timeout is never handed to the SQLite command, unlike the real class,
        ''' which applies it.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return m_colParameters
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return m_colParameters
            End Get
        End Property

        ' A SQLite command with the same text and the parameters' values in order.
        Private Function ToSqlite() As SqliteCommand
            Dim cmdSqlite As New SqliteCommand(CommandText, Connection.Sqlite, Transaction?.Sqlite)
            For Each prmParameter As OleDbParameter In m_colParameters
                ' Only values go across, in list order: names, OleDbType, size and direction are
                ' dropped, so output parameters never get values back as in the real class;
                ' Nothing is bound as SQL NULL.
                cmdSqlite.Parameters.Add(New SqliteParameter() With {.Value = If(prmParameter.Value, DBNull.Value)})
            Next
            Return cmdSqlite
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmdSqlite As SqliteCommand = ToSqlite()
                Return cmdSqlite.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmdSqlite As SqliteCommand = ToSqlite()
                Return cmdSqlite.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing here, unlike the real class, which cancels a running
        ''' command and prepares it on the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Precision and scale are accepted but not stored, unlike the real constructor.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       srcColumn As String, srcVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.ParameterName = parameterName
            Me.OleDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = srcColumn
            Me.SourceVersion = srcVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are independent here, while in the real class setting one changes
        ''' the other; ResetDbType below does nothing.
        ''' </summary>
        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_lstParameters As New List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_lstParameters.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return m_lstParameters
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            m_lstParameters.Add(CType(value, OleDbParameter))
            Return m_lstParameters.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each objValue As Object In values
                Add(objValue)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_lstParameters.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return m_lstParameters.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(m_lstParameters, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_lstParameters.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return m_lstParameters.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return m_lstParameters.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            m_lstParameters.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            m_lstParameters.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            m_lstParameters.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            m_lstParameters.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return m_lstParameters(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return m_lstParameters(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            m_lstParameters(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            m_lstParameters(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

    ''' <summary>
    ''' Adds nothing to DbDataAdapter, so it lacks the real class's typed command properties and its
    ''' RowUpdating and RowUpdated events.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
