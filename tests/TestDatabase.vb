<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Makes a Bostypologie.mdb from the shipped schema in a new folder and points |DataDirectory| at it.
''' </summary>
Module TestDatabase

    Public Const ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb"

    Public Function Create() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "bostyp-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Create(Path.Combine(folder, "Bostypologie.mdb")).Dispose()
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        For Each statement As String In File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Bostypologie.sql")).Split(";"c)
            If statement.Trim() <> "" Then Execute(statement)
        Next
        Return Path.Combine(folder, "Bostypologie.mdb")
    End Function

    ''' <summary>Two scales, where cover code 2 stands for 15% and 20%, and two species.</summary>
    Public Sub AddScalesAndSpecies()
        Execute("INSERT INTO tblSchaal (ID, Schaal) VALUES (?, ?)", 1, "Braun-Blanquet")
        Execute("INSERT INTO tblSchaal (ID, Schaal) VALUES (?, ?)", 2, "Londo")
        Execute("INSERT INTO tblSchaalWaarde (ID, Code, PctWaarde, SchaalCode) VALUES (?, ?, ?, ?)", 1, "1", 3.0, 1)
        Execute("INSERT INTO tblSchaalWaarde (ID, Code, PctWaarde, SchaalCode) VALUES (?, ?, ?, ?)", 2, "2", 15.0, 1)
        Execute("INSERT INTO tblSchaalWaarde (ID, Code, PctWaarde, SchaalCode) VALUES (?, ?, ?, ?)", 3, "2", 20.0, 2)
        Execute("INSERT INTO tblSoort (SPECIES_NR, VALID_NR, SPECIESNAME, NAME) VALUES (?, ?, ?, ?)", 10, 10, "Quercus robur", "Zomereik")
        Execute("INSERT INTO tblSoort (SPECIES_NR, VALID_NR, SPECIESNAME, NAME) VALUES (?, ?, ?, ?)", 11, 11, "Fagus sylvatica", "Beuk")
    End Sub

    ''' <summary>Runs one statement, each value bound to the next ? in the text.</summary>
    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New OleDbConnection With {.ConnectionString = ConnectionString}
            connection.Open()
            Dim command As New OleDbCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New OleDbParameter With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Asserts that the lookup fails while the database file is missing, then brings the file back.</summary>
    Public Sub FailsWithoutDatabase(ByVal lookup As Func(Of Object))
        Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
        AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(CStr(folder), "missing"))
        Try
            Assert.ThrowsAny(Of Exception)(lookup)
        Finally
            AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        End Try
    End Sub

    ''' <summary>Asserts that the typed table holds one row and hands the table on, to read row 0.</summary>
    Public Function OneRow(Of TTable As DataTable)(ByVal table As TTable) As TTable
        Assert.Equal(1, table.Rows.Count)
        Return table
    End Function

End Module
