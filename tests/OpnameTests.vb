''' <summary>Reading and maintaining plots with their species.</summary>
Public Class OpnameTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a fresh database. Plot
    ''' 5 is on scale 1 and has species 10 and 11. Plot 6 is on scale 2 and has species 11 only.
    ''' </summary>
    Public Sub New()
        TestDatabase.Create()
        AddScalesAndSpecies()
        Execute("INSERT INTO tblOpname_Meta (RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE) VALUES (?, ?, ?, ?, ?)", 5, "Zoniën", 1, "P5", #5/1/2026#)
        Execute("INSERT INTO tblOpname_Meta (RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE) VALUES (?, ?, ?, ?, ?)", 6, "Meerdaal", 2, "P6", #6/1/2026#)
        Execute("INSERT INTO tblOpname (RELIEVE_NR, SPECIES_NR, COVER_CODE) VALUES (?, ?, ?)", 5, 10, "1")
        Execute("INSERT INTO tblOpname (RELIEVE_NR, SPECIES_NR, COVER_CODE) VALUES (?, ?, ?)", 5, 11, "2")
        Execute("INSERT INTO tblOpname (RELIEVE_NR, SPECIES_NR, COVER_CODE) VALUES (?, ?, ?)", 6, 11, "2")
    End Sub

    <Fact>
    Public Sub GetOpname_ByRelieveNr_GivesEachSpeciesItsPercentageInThePlotsScale()
        Dim manager As New OpnameSoortIdentificationDataManager
        Dim plot6 As OpnameSoortIdentificationDataSet = manager.GetOpname_ByRelieveNr(6)
        ' Plot 6's one species has cover code "2" under scale 2, which AddScalesAndSpecies maps to
        ' 20, not the 15 the same code means on scale 1.
        Assert.Equal(20.0, OneRow(plot6.OpnameSoort)(0).PctWaarde)
        Dim plot5 As OpnameSoortIdentificationDataSet = manager.GetOpname_ByRelieveNr(5)
        ' Rows are sorted by species number: species 10 has code "1" (3 on scale 1) and species 11
        ' has code "2" (15 on scale 1).
        Assert.Equal({3.0, 15.0}, plot5.OpnameSoort.Select("", "SPECIES_NR").Select(Function(r) CDbl(r("PctWaarde"))))
        Dim view As OpnameSoortIdentificationDataSet = manager.GetOpnameView_ByRelieveCDE("P6")
        Assert.Equal("Fagus sylvatica", OneRow(view.OpnameView)(0).SPECIESNAME)
        Assert.Equal("Londo", view.OpnameView(0).Schaal)
        ' There are three species rows over both plots, so the unfiltered view must return all
        ' three.
        Assert.Equal(3, manager.GetOpnameView_All().OpnameView.Count)
    End Sub

    <Fact>
    Public Sub FindInOpnameMeta_GivesTheScaleAndFailsOrFindsNothingForUnknownPlots()
        Dim manager As New OpnameSoortIdentificationDataManager
        Assert.Equal(2, manager.FindInOpnameMeta_SchaalIDByRelieveNr(6))
        ' There is no plot 7, so the scale lookup throws instead of returning a default.
        Assert.ThrowsAny(Of Exception)(Function() manager.FindInOpnameMeta_SchaalIDByRelieveNr(7))
        Assert.Equal(5, CInt(OneRow(manager.FindInOpnameMeta_ExistingRelieveCode("P5"))(0)("RELIEVE_NR")))
        ' An unknown code gives an empty table rather than an exception, unlike the lookup by
        ' number above.
        Assert.Empty(manager.FindInOpnameMeta_ExistingRelieveCode("P9").Rows)
        Assert.Equal(2, manager.GetOpnameMeta_All().Opname.Count)
    End Sub

    <Fact>
    Public Sub FilteredLookups_ThatFailWithoutTheDatabase_LeaveTheSharedAdaptersUnfiltered()
        Dim manager As New OpnameSoortIdentificationDataManager
        ' FailsWithoutDatabase points |DataDirectory| at a missing folder, so the filtered call
        ' fails after it has been asked for P6.
        FailsWithoutDatabase(Function() manager.GetOpnameView_ByRelieveCDE("P6"))
        ' If the P6 filter were still in force after the failure, this would return one row
        ' instead of three.
        Assert.Equal(3, manager.GetOpnameView_All().OpnameView.Count)
        FailsWithoutDatabase(Function() manager.FindInOpnameMeta_ExistingRelieveCode("P5"))
        Assert.Equal(2, manager.GetOpnameMeta_All().Opname.Count)
    End Sub

    <Fact>
    Public Sub UpdateOpnameSoortDataSet_All_StoresANewPlotAndItsSpeciesUnderTheNumberTheDatabaseAssigns()
        Dim data As New OpnameSoortMaintenanceDataSet
        ' No RELIEVE_NR is given here, because the database assigns it when the dataset is saved.
        Dim plot As OpnameSoortMaintenanceDataSet.Opname_MetaRow = data.Opname_Meta.AddOpname_MetaRow("Hallerbos", 1, "P7", #7/1/2026#)
        ' The species rows reference the plot row, so they are stored under whatever number the
        ' plot receives.
        data.OpnameSoort.AddOpnameSoortRow(plot, 10, "2")
        data.OpnameSoort.AddOpnameSoortRow(plot, 11, "1")
        Dim manager As New OpnameSoortMaintenanceUpdateDataManager
        manager.UpdateOpnameSoortDataSet_All(data, OpnameSoortMaintenanceUpdateDataManager.OpnameSoortEnum.Beide)
        ' Plots 5 and 6 already exist, so the number assigned is 7.
        Assert.Equal(7, plot.RELIEVE_NR)
        Dim stored As OpnameSoortIdentificationDataSet = New OpnameSoortIdentificationDataManager().GetOpname_ByRelieveNr(7)
        ' Sorted by species number, species 10 with code "2" gives 15 and species 11 with code "1"
        ' gives 3, both on scale 1.
        Assert.Equal({15.0, 3.0}, stored.OpnameSoort.Select("", "SPECIES_NR").Select(Function(r) CDbl(r("PctWaarde"))))
        Assert.Equal("Hallerbos", OneRow(manager.GetOpnameMeta_ByRelieveCode("P7").Opname_Meta)(0).Description)
    End Sub

    <Fact>
    Public Sub GetOpnameMeta_ByRelieveCode_LeavesTheLookupByNumberWorking()
        Dim manager As New OpnameSoortMaintenanceUpdateDataManager
        Assert.Equal(6, OneRow(manager.GetOpnameMeta_ByRelieveCode("P6").Opname_Meta)(0).RELIEVE_NR)
        ' The code lookup ran first, and the lookup by number must still filter by number
        ' afterwards.
        Assert.Equal("P5", OneRow(manager.GetOpnameMeta_ByRelieveNr(5).Opname_Meta)(0).RELIEVE_CDE)
        Assert.Equal(2, manager.GetOpnameMeta_All().Opname_Meta.Count)
        Assert.Equal("Meerdaal", OneRow(manager.GetOpnameMeta_ByRelieveNr(6).Opname_Meta)(0).Description)
    End Sub

    <Fact>
    Public Sub Deletes_RemoveThePlotWithItsSpeciesOneSpeciesOrThePlotByCode()
        Dim manager As New OpnameSoortMaintenanceUpdateDataManager
        ' Only species 10 of plot 5 is removed, and the next two checks confirm that species 11
        ' and the plot's meta row remain.
        manager.DeleteOpname_ByRelieveNrAndSpeciesNr(5, 10)
        Dim plot5 As OpnameSoortMaintenanceDataSet = manager.GetOpname_ByRelieveNr(New OpnameSoortMaintenanceDataSet, 5)
        Assert.Equal(11, OneRow(plot5.OpnameSoort)(0).SPECIES_NR)
        Assert.Equal(1, plot5.Opname_Meta.Count)

        ' This removes plot 5 together with its remaining species, as the checks on both tables
        ' below confirm.
        manager.DeleteDataSet_ByRelieveNr(5)
        Assert.Empty(manager.GetOpname_ByRelieveNr(New OpnameSoortMaintenanceDataSet, 5).OpnameSoort)
        Assert.Empty(manager.GetOpnameMeta_ByRelieveNr(5).Opname_Meta)

        ' Deleting P6 by code removes the last meta row.
        manager.DeleteOpnameMeta_ByRelieveCDE("P6")
        Assert.Empty(manager.GetOpnameMeta_All().Opname_Meta)
    End Sub

End Class
