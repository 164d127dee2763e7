Imports Mono.Data.Sqlite

''' <summary>
''' Gives each test a database of its own, made by the program from its schema, and reads and
''' writes it directly as a person checking the database would.
''' </summary>
Public Module Db

    ''' <summary>Points the program's connection string at a new, empty database file.</summary>
    Public Function NewDatabase() As String
        Dim strFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        AppDomain.CurrentDomain.SetData("DataDirectory", strFolder)
        Dim strFile As String = Path.Combine(strFolder, "ElneVoZero.accdb")
        Using daOrders As New AppTableAdapters.tblOrdersTableAdapter()
            daOrders.GetData()
        End Using
        Return strFile
    End Function

    ''' <summary>Runs SQL against the current test database and returns its rows.</summary>
    Public Function Query(Sql As String) As DataTable
        Dim strFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "ElneVoZero.accdb")
        Using cnnSqlite As New SqliteConnection($"Data Source={strFile}")
            cnnSqlite.Open()
            Using cmdSql As New SqliteCommand(Sql, cnnSqlite)
                Dim tblRows As New DataTable()
                tblRows.Load(cmdSql.ExecuteReader())
                Return tblRows
            End Using
        End Using
    End Function

End Module
