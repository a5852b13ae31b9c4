''' <summary>Reading and maintaining analysis results.</summary>
Public Class ResultTests

    ''' <summary>
    ''' Each test gets a fresh database. Analysis R1 for plot 5 scores forest types A1 at 0.75 and
    ''' B2 at 0.25. Analysis R2 for plot 6 scores A1 at 0.5. Both analyses use typology VL.
    ''' </summary>
    Public Sub New()
        TestDatabase.Create()
        AddScalesAndSpecies()
        Execute("INSERT INTO tblOpname_Meta (RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE) VALUES (?, ?, ?, ?, ?)", 5, "Zoniën", 1, "P5", #5/1/2026#)
        Execute("INSERT INTO tblOpname_Meta (RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE) VALUES (?, ?, ?, ?, ?)", 6, "Meerdaal", 1, "P6", #6/1/2026#)
        Execute("INSERT INTO cdeBostypologie (Code, Omschrijving) VALUES (?, ?)", "VL", "Vlaanderen")
        ' A1 carries the reference range 10 to 40, which the score lookup later returns as RefMax.
        Execute("INSERT INTO tblBostype (Code, Omschrijving, TypologieCode, Opmerking, RefMin, RefMax, Rompgemeenschap) VALUES (?, ?, ?, ?, ?, ?, ?)", "A1", "Eikenbos", "VL", "zuur", 10.0, 40.0, 0)
        Execute("INSERT INTO tblBostype (Code, Omschrijving, TypologieCode, Opmerking, RefMin, RefMax, Rompgemeenschap) VALUES (?, ?, ?, ?, ?, ?, ?)", "B2", "Beukenbos", "VL", "", 5.0, 30.0, 1)
        Execute("INSERT INTO tblResultaatInfo (ID, OpnameID, BostypologieCode, AnalyseDatum, m) VALUES (?, ?, ?, ?, ?)", "R1", 5, "VL", #7/1/2026#, 2.5)
        Execute("INSERT INTO tblResultaatInfo (ID, OpnameID, BostypologieCode, AnalyseDatum, m) VALUES (?, ?, ?, ?, ?)", "R2", 6, "VL", #7/2/2026#, 1.5)
        Execute("INSERT INTO tblResultaat (ResultaatID, BosType, Score) VALUES (?, ?, ?)", "R1", "A1", 0.75)
        Execute("INSERT INTO tblResultaat (ResultaatID, BosType, Score) VALUES (?, ?, ?)", "R1", "B2", 0.25)
        Execute("INSERT INTO tblResultaat (ResultaatID, BosType, Score) VALUES (?, ?, ?)", "R2", "A1", 0.5)
    End Sub

    <Fact>
    Public Sub GetResultsView_ByResultaatID_GivesOneAnalysisWithTypeAndTypologyNames()
        Dim manager As New ResultIdentificationDataManager
        Dim view As ResultIdentificationDataSet = manager.GetResultsView_ByResultaatID("R1")
        ' Sorting by BosType puts A1 before B2, which fixes the order of the names and scores
        ' checked below.
        Dim rows As DataRow() = view.ResultsView.Select("", "BosType")
        Assert.Equal({"Eikenbos", "Beukenbos"}, rows.Select(Function(r) CStr(r("Bostypenaam"))))
        Assert.Equal({0.75, 0.25}, rows.Select(Function(r) CDbl(r("Score"))))
        Assert.Equal("Vlaanderen", view.ResultsView(0).BosTypologieNaam)
        Assert.Equal("P5", view.ResultsView(0).RELIEVE_CDE)
        ' Unfiltered, the view returns all three score rows across both analyses.
        Assert.Equal(3, manager.GetResultsView_All().ResultsView.Count)
    End Sub

    <Fact>
    Public Sub ResultLookups_LeaveTheSharedAdaptersAsFound()
        Dim manager As New ResultIdentificationDataManager
        ' R2's info row carries the description of its plot, Meerdaal for plot 6.
        Assert.Equal("Meerdaal", OneRow(manager.GetResultaatInfo_ByID("R2").ResultaatInfo)(0).Description)
        ' The lookups by ID must not leave a filter behind, so these unfiltered calls still see
        ' both analyses and all three scores.
        Assert.Equal(2, manager.GetResultaatInfo_All().ResultaatInfo.Count)
        Assert.Equal(3, manager.GetResultaat_All().Resultaat.Count)
        Dim scores As ResultIdentificationDataSet = manager.GetResultaat_ByResultaatID("R2")
        ' R2 has a single score, for A1, and that row brings the name Eikenbos and RefMax 40 with
        ' it.
        Assert.Equal("Eikenbos", OneRow(scores.Resultaat)(0).BosTypeNaam)
        Assert.Equal(40.0, scores.Resultaat(0).RefMax)
    End Sub

    <Fact>
    Public Sub UpdateResultaatDataSet_SavesAnAnalysisThatComesBackByItsParameters()
        Dim manager As New ResultMaintenanceDataManager
        Dim data As New ResultMaintenanceDataset
        ' R3 is a second analysis for plot 6 under VL, alongside the existing R2.
        Dim info As ResultMaintenanceDataset.ResultaatInfoRow = data.ResultaatInfo.AddResultaatInfoRow("R3", 6, "VL", #8/1/2026#, 3.0)
        ' The score row is tied to the info row, so one update call saves both.
        data.Resultaat.AddResultaatRow("B2", 0.9, info)
        manager.UpdateResultaatDataSet(data)
        Dim found As ResultMaintenanceDataset = manager.GetResultaatDataSet_ByMultipleParameters(6, "VL")
        Assert.Equal({"R2", "R3"}, found.ResultaatInfo.Select("", "ID").Select(Function(r) CStr(r("ID"))))
        ' The Resultaat table here holds a single row: R2's 0.5 for A1.
        Assert.Equal(0.5, OneRow(found.Resultaat)(0).Score)
        ' An unknown typology code matches nothing and gives an empty score table.
        Assert.Empty(manager.GetResultaatDataSet_ByMultipleParameters(6, "XX").Resultaat)
    End Sub

    <Fact>
    Public Sub UpdateResultaatDataSet_RefusesARowChangedInTheDatabaseSinceItWasRead()
        Dim manager As New ResultMaintenanceDataManager
        Dim data As ResultMaintenanceDataset = manager.GetResultaatInfo_ByID("R1")
        ' The stored row changes after it was read, so the dataset's original m of 2.5 no longer
        ' matches the 9.0 in the database.
        Execute("UPDATE tblResultaatInfo SET m = ? WHERE ID = ?", 9.0, "R1")
        data.ResultaatInfo(0).m = 4.0
        ' The update raises DBConcurrencyException instead of overwriting the 9.0.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateResultaatDataSet(data))
        ' A fresh read, here by plot 5, picks up m as 9.0, so the same edit then saves.
        data = manager.GetResultaatInfo_ByOpnameID(5)
        data.ResultaatInfo(0).m = 4.0
        manager.UpdateResultaatDataSet(data)
        Assert.Equal(4.0, OneRow(New ResultIdentificationDataManager().GetResultaatInfo_ByID("R1").ResultaatInfo)(0).m)
    End Sub

    <Fact>
    Public Sub DeleteResultaatInfo_RemovesTheListedAnalysesOnly()
        Dim manager As New ResultMaintenanceDataManager
        ' The list holds a non-number, so the call throws, and the next line checks that no
        ' analysis was removed, not even plot 5's.
        Assert.ThrowsAny(Of Exception)(Sub() manager.DeleteResultaatInfo_ByOpnameIDList(New ArrayList From {5, "x"}))
        Assert.Equal(2, New ResultIdentificationDataManager().GetResultaatInfo_All().ResultaatInfo.Count)
        manager.DeleteResultaatInfo_ByIDList(New ArrayList From {"R1"})
        Assert.Equal("R2", OneRow(New ResultIdentificationDataManager().GetResultaatInfo_All().ResultaatInfo)(0).ID)
        ' Plot 5's only analysis, R1, is already gone, so this removes nothing and R2 stays.
        manager.DeleteResultaatInfo_ByOpnameIDList(New ArrayList From {5})
        Assert.Equal(1, New ResultIdentificationDataManager().GetResultaatInfo_All().ResultaatInfo.Count)
        ' Removing plot 6's analyses takes R2, the last one.
        manager.DeleteResultaatInfo_ByOpnameID(6)
        Assert.Empty(New ResultIdentificationDataManager().GetResultaatInfo_All().ResultaatInfo)
    End Sub

End Class
