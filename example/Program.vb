''' <summary>
''' Does the calling application's part: makes a database, saves one plot with two species through
''' the library and reads it back.
''' </summary>
Module Program

    Sub Main()
        Dim folder As String = Path.Combine(AppContext.BaseDirectory, "data")
        Directory.CreateDirectory(folder)
        ' Points |DataDirectory| at this folder, so a Data Source written with it finds the new
        ' database; the data managers below are given no connection string of their own.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim database As String = Path.Combine(folder, "Bostypologie.mdb")
        ' An empty file must exist before any connection opens, because the connection opens an
        ' existing file read-write and does not create one.
        File.Create(database).Dispose()

        ' The tables, from the schema that ships beside the library.
        Dim connectie As IFlexiConn = New Connectie(ConnectieTypes.ViaOledb, "Microsoft.Jet.OLEDB.4.0", database)
        connectie.Open()
        ' Splits the schema text on each semicolon and skips pieces that are only whitespace, such
        ' as the one after the final semicolon.
        For Each statement As String In File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Bostypologie.sql")).Split(";"c)
            If statement.Trim() <> "" Then connectie.DoeExecNonQuery(statement)
        Next
        connectie.Close()

        ' One scale with its cover codes and two species.
        Using connection As New OleDbConnection With {.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & database}
            connection.Open()
            Insert(connection, "INSERT INTO tblSchaal (ID, Schaal) VALUES (?, ?)", 1, "Braun-Blanquet")
            ' In scale 1, cover code "1" stands for 3% and code "2" for 15%.
            Insert(connection, "INSERT INTO tblSchaalWaarde (ID, Code, PctWaarde, SchaalCode) VALUES (?, ?, ?, ?)", 1, "1", 3.0, 1)
            Insert(connection, "INSERT INTO tblSchaalWaarde (ID, Code, PctWaarde, SchaalCode) VALUES (?, ?, ?, ?)", 2, "2", 15.0, 1)
            Insert(connection, "INSERT INTO tblSoort (SPECIES_NR, VALID_NR, SPECIESNAME, NAME) VALUES (?, ?, ?, ?)", 10, 10, "Quercus robur", "Zomereik")
            Insert(connection, "INSERT INTO tblSoort (SPECIES_NR, VALID_NR, SPECIESNAME, NAME) VALUES (?, ?, ?, ?)", 11, 11, "Fagus sylvatica", "Beuk")
        End Using

        ' A new plot with both species; the database assigns its number.
        Dim opnamen As New OpnameSoortMaintenanceDataSet
        Dim plot As OpnameSoortMaintenanceDataSet.Opname_MetaRow = opnamen.Opname_Meta.AddOpname_MetaRow("Zoniënwoud", 1, "ZON-01", Date.Today)
        ' Codes "2" and "1" are the two codes inserted above for scale 1, at 15% and 3%; the last
        ' loop prints the percentage each species row reads back.
        opnamen.OpnameSoort.AddOpnameSoortRow(plot, 10, "2")
        opnamen.OpnameSoort.AddOpnameSoortRow(plot, 11, "1")
        Dim maintenance As New OpnameSoortMaintenanceUpdateDataManager
        maintenance.UpdateOpnameSoortDataSet_All(opnamen, OpnameSoortMaintenanceUpdateDataManager.OpnameSoortEnum.Beide)
        ' RELIEVE_NR is read only after the save, because only then does the row hold the number
        ' from the database.
        Console.WriteLine("Saved plot number {0}", plot.RELIEVE_NR)

        Dim identification As New OpnameSoortIdentificationDataManager
        For Each row As OpnameSoortIdentificationDataSet.OpnameViewRow In identification.GetOpnameView_All().OpnameView
            Console.WriteLine("{0}  {1}  cover code {2}", row.RELIEVE_CDE, row.SPECIESNAME, row.Code)
        Next
        For Each row As OpnameSoortIdentificationDataSet.OpnameSoortRow In identification.GetOpname_ByRelieveNr(plot.RELIEVE_NR).OpnameSoort
            Console.WriteLine("plot {0}  species {1}  {2}%", row.RELIEVE_NR, row.SPECIES_NR, row.PctWaarde)
        Next
    End Sub

    ''' <summary>
    ''' Binds the values in the order given, one per ? placeholder, without names; there must be at
    ''' least as many values as placeholders in sql.
    ''' </summary>
    Private Sub Insert(ByVal connection As OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Dim command As New OleDbCommand(sql, connection)
        For Each value As Object In values
            command.Parameters.Add(New OleDbParameter With {.Value = value})
        Next
        command.ExecuteNonQuery()
    End Sub

End Module
