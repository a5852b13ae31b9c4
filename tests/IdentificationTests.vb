''' <summary>Reference values, scales, species and typologies.</summary>
Public Class IdentificationTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so the constructor, and TestDatabase.Create with
    ''' it, run again before every test.
    ''' </summary>
    Private ReadOnly _database As String

    Public Sub New()
        _database = TestDatabase.Create()
        ' The asserts below expect two scales, Braun-Blanquet as 1 and Londo as 2, three scale
        ' values (codes "1" and "2" at 3% and 15% in scale 1, one at 20% in scale 2) and species
        ' 10 and 11.
        AddScalesAndSpecies()
        Execute("INSERT INTO tblSoortSynoniem (SYNONYM, SPECIES_NR) VALUES (?, ?)", "Quercus pedunculata", 10)
        Execute("INSERT INTO cdeBostypologie (Code, Omschrijving) VALUES (?, ?)", "VL", "Vlaanderen")
        Execute("INSERT INTO tblBostype (Code, Omschrijving, TypologieCode) VALUES (?, ?, ?)", "A1", "Eikenbos", "VL")
        ' Links species 10 to type A1 of typology VL, with IndVal 42.5; GetReferentie_All must
        ' give back those codes.
        Execute("INSERT INTO tblReferentie (SPECIES_NR, TypologieCode, BostypeCode, KarBed, IndVal) VALUES (?, ?, ?, ?, ?)", 10, "VL", "A1", 0.8, 42.5)
    End Sub

    <Fact>
    Public Sub GetReferentie_All_GivesTypologieAndBosTypeFromTheirCodes()
        Dim row As ReferentieIdentificationDataSet.ReferentieRow = OneRow(New ReferentieIdentificationDataManager().GetReferentie_All().Referentie)(0)
        ' SPECIES_NR is a String in this set, so the number comes back as "10".
        Assert.Equal("10", row.SPECIES_NR)
        Assert.Equal("VL", row.Typologie)
        Assert.Equal("A1", row.Bostype)
        Assert.Equal(42.5, row.IndVal)
    End Sub

    <Fact>
    Public Sub GetSchaalWaarde_ByCoverCodeAndSchaalCode_FindsTheCodeInItsOwnScaleOnly()
        Dim manager As New SchaalIdentificationDataManager
        Dim found As SchaalIdentificationDataSet = manager.GetSchaalWaarde_ByCoverCodeAndSchaalCode("2", 1)
        Assert.Equal(15.0, OneRow(found.SchaalWaarde)(0).PctWaarde)
        ' Code "1" exists in scale 1 only, so asking for it in scale 2 gives no rows.
        found = manager.GetSchaalWaarde_ByCoverCodeAndSchaalCode("1", 2)
        Assert.Empty(found.SchaalWaarde)
    End Sub

    ''' <summary>
    ''' Mixes lookups in an order where a filter or parameter left on a shared adapter by one call
    ''' would change the result of the next; the last count follows a call made through
    ''' FailsWithoutDatabase.
    ''' </summary>
    <Fact>
    Public Sub SchaalLookups_LeaveTheSharedAdaptersAsFound()
        Dim manager As New SchaalIdentificationDataManager
        Assert.Equal("Londo", OneRow(manager.GetSchaal_BySchaalID(2).Schaal)(0).Schaal)
        Dim byName As SchaalIdentificationDataSet = manager.GetSchaalID_BySchaal("Braun-Blanquet")
        Assert.Equal(1, OneRow(byName.Schaal)(0).ID)
        Assert.Equal(2, manager.GetSchaal_All().Schaal.Count)
        Assert.Equal(3, manager.GetSchaalWaarde_All().SchaalWaarde.Count)
        Dim byScale As SchaalIdentificationDataSet = manager.GetSchaalWaarde_BySchaalCode(2)
        Assert.Equal(20.0, OneRow(byScale.SchaalWaarde)(0).PctWaarde)
        Dim byCode As SchaalIdentificationDataSet = manager.GetSchaalWaarde_ByCoverCodeAndSchaalCode("1", 1)
        Assert.Equal(3.0, OneRow(byCode.SchaalWaarde)(0).PctWaarde)
        byScale = manager.GetSchaalWaarde_BySchaalCode(1)
        Assert.Equal(2, byScale.SchaalWaarde.Count)
        FailsWithoutDatabase(Function() manager.GetSchaalID_BySchaal("Londo"))
        Assert.Equal(2, manager.GetSchaal_All().Schaal.Count)
    End Sub

    <Fact>
    Public Sub GetSynoniem_BySpeciesNameLat_FindsTheValidSpecies()
        Dim manager As New SoortIdentificationDataManager
        Dim row As SoortIdentificationDataSet.SynoniemRow = OneRow(manager.GetSynoniem_BySpeciesNameLat("Quercus pedunculata").Synoniem)(0)
        Assert.Equal(10, row.SPECIES_NR)
        Assert.Equal("Quercus robur", row.SPECIESNAME)
        ' A valid name is not its own synonym, so it finds nothing in the synonym table.
        Assert.Empty(manager.GetSynoniem_BySpeciesNameLat("Quercus robur").Synoniem)
    End Sub

    <Fact>
    Public Sub GetSoort_All_AfterFilteredLookups_GivesEverySpeciesAndOneImportPlaceholder()
        Dim manager As New SoortIdentificationDataManager
        Assert.Equal("Beuk", OneRow(manager.GetSoort_BySpeciesNr(11).Soort)(0).NAME)
        Assert.Equal(10, OneRow(manager.GetSoort_BySpeciesNameLat("Quercus robur").Soort)(0).SPECIES_NR)
        Assert.Equal(11, OneRow(manager.GetSoort_BySpeciesNameNL("Beuk").Soort)(0).SPECIES_NR)
        Dim all As SoortIdentificationDataSet = manager.GetSoort_All()
        Assert.Equal(2, all.Soort.Count)
        ' SoortImport holds one row more than Soort: the extra row has SPECIES_NR -1.
        Assert.Equal(3, all.SoortImport.Count)
        Assert.Single(all.SoortImport.Select("SPECIES_NR = -1"))
    End Sub

    <Fact>
    Public Sub GetBosTypeAndGetBosTypologie_EachFillTheirOwnTableOnly_FromTheDatabaseTheCallerNames()
        ' DataDirectory points to the temp folder, away from the test database, so the rows can
        ' only come from the Data Source set on the next line.
        AppDomain.CurrentDomain.SetData("DataDirectory", Path.GetTempPath())
        Dim manager As New TypologieIdentificationDataManager
        manager.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _database & ";Persist Security Info=True"
        Dim types As TypologieIdentificationDataSet = manager.GetBosType_All()
        Assert.Equal("Eikenbos", types.Bostype.FindByCodeTypologieCode("A1", "VL").Omschrijving)
        ' Each getter fills only its own table; the other stays empty.
        Assert.Empty(types.Bostypologie)
        Dim typologies As TypologieIdentificationDataSet = manager.GetBosTypologie_All()
        Assert.Equal("Vlaanderen", typologies.Bostypologie.FindByCode("VL").Omschrijving)
        Assert.Empty(typologies.Bostype)
    End Sub

End Class
