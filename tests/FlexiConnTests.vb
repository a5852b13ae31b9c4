''' <summary>lvFlexiCon's Connectie of each kind, used through IFlexiConn.</summary>
Public Class FlexiConnTests

    ''' <summary>Creates a table, inserts two rows and reads them back.</summary>
    Private Shared Sub CreateInsertAndReadBack(ByVal connection As IFlexiConn)
        ' The connection must already report itself valid before Open is called.
        Assert.True(connection.ConnectieGeldig)
        connection.Open()
        ' Dropping the table first lets the helper rerun on a database that already has it, as the
        ' DSN test's fixed data source may.
        connection.DoeExecNonQuery("DROP TABLE IF EXISTS tblProef")
        ' A CREATE reports 0 rows, and the one INSERT with two value tuples reports 2.
        Assert.Equal(0, connection.DoeExecNonQuery("CREATE TABLE tblProef (ID INTEGER, Naam VARCHAR(50))"))
        Assert.Equal(2, connection.DoeExecNonQuery("INSERT INTO tblProef (ID, Naam) VALUES (1, 'eik'), (2, 'beuk')"))
        Dim names As New List(Of String)
        Using reader As Common.DbDataReader = connection.DoeExecQueryDataReader("SELECT Naam FROM tblProef ORDER BY ID")
            While reader.Read()
                names.Add(CStr(reader("Naam")))
            End While
        End Using
        connection.Close()
        Assert.Equal({"eik", "beuk"}, names)
    End Sub

    <Fact>
    Public Sub OleDbConnectie_RunsStatementsAndReadsRowsBack()
        Dim connection As IFlexiConn = New Connectie(ConnectieTypes.ViaOledb, "Microsoft.Jet.OLEDB.4.0", TestDatabase.Create())
        Assert.Equal(ConnectieTypes.ViaOledb, connection.ConnectieType)
        CreateInsertAndReadBack(connection)
    End Sub

    <Fact>
    Public Sub DsnConnectie_RunsStatementsAndReadsRowsBack()
        Dim connection As IFlexiConn = New Connectie("BosTypTest")
        ' The DSN constructor builds the connection string as dsn= followed by the given name.
        Assert.Equal("dsn=BosTypTest", connection.ConnectionString)
        CreateInsertAndReadBack(connection)
    End Sub

    ''' <summary>No SQL Server runs here; the local named pipe fails at once where a TCP port would retry.</summary>
    <Fact>
    Public Sub SqlClientConnectie_WithoutAServer_IsNotValid()
        Dim connection As IFlexiConn = New Connectie(ConnectieTypes.SqlClientDirect, "np:\\.\pipe\sql\query", "Bostypologie")
        Assert.False(connection.ConnectieGeldig)
        ' On a connection that is not valid, a statement gives -1 rather than throwing, and
        ' ReaderGeldig stays False.
        Assert.Equal(-1, connection.DoeExecNonQuery("SELECT 1"))
        Assert.False(connection.ReaderGeldig)
    End Sub

    <Fact>
    Public Sub OleDbConnectie_ToAMissingFile_IsNotValid()
        Dim connection As IFlexiConn = New Connectie(ConnectieTypes.ViaOledb, "Microsoft.Jet.OLEDB.4.0", Path.Combine(Path.GetTempPath(), "missing", "Bostypologie.mdb"))
        Assert.False(connection.ConnectieGeldig)
        ' Open on a file that does not exist does not throw; the connection just stays not valid,
        ' since the SQLite-backed connection never creates the file.
        connection.Open()
        Assert.False(connection.ConnectieGeldig)
    End Sub

    <Fact>
    Public Sub FaultyStatement_GivesMinusOneAndAnInvalidReader_ThenAGoodOneWorksAgain()
        Dim connection As IFlexiConn = New Connectie(ConnectieTypes.ViaOledb, "Microsoft.Jet.OLEDB.4.0", TestDatabase.Create())
        connection.Open()
        Assert.Equal(-1, connection.DoeExecNonQuery("INSERT INTO tblGeenTabel VALUES (1)"))
        Assert.False(connection.ReaderGeldig)
        Assert.Null(connection.DoeExecQueryDataReader("SELECT * FROM tblGeenTabel"))
        Assert.False(connection.ReaderGeldig)
        ' After two failures, one good statement returns 1 and sets ReaderGeldig back to True, so
        ' a failure does not stick to the connection.
        Assert.Equal(1, connection.DoeExecNonQuery("INSERT INTO tblSchaal (ID, Schaal) VALUES (1, 'Londo')"))
        Assert.True(connection.ReaderGeldig)
        connection.Close()
    End Sub

End Class
