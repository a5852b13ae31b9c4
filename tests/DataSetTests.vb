''' <summary>The typed sets for import errors and the log.</summary>
Public Class DataSetTests

    <Fact>
    Public Sub ImportErrorsAndLog_KeepTheirRowsThroughXml()
        Dim errors As New DataSet_ImportErrors
        errors.ImportErrors.AddImportErrorsRow(3, "Quercus robur", "P5", 5, 10, "x")
        Dim log As New DataSet_Log
        log.Log.AddLogRow("Import", "onbekende code", 3)
        ' Both sets are written to XML in memory and read into new, empty instances, so the
        ' asserts see only what survived the round trip.
        Dim errorsXml As New StringWriter, logXml As New StringWriter
        errors.WriteXml(errorsXml)
        log.WriteXml(logXml)

        Dim errorsRead As New DataSet_ImportErrors
        errorsRead.ReadXml(New StringReader(errorsXml.ToString()))
        Assert.Equal("x", errorsRead.ImportErrors.FindByLine(3).COVER_CODE)
        Dim logRead As New DataSet_Log
        logRead.ReadXml(New StringReader(logXml.ToString()))
        Assert.Equal("onbekende code", OneRow(logRead.Log)(0).Description)
        Assert.Equal(3, logRead.Log(0).Line)
    End Sub

    <Fact>
    Public Sub ImportErrors_RefuseASecondRowForTheSameLine()
        Dim errors As New DataSet_ImportErrors
        errors.ImportErrors.AddImportErrorsRow(3, "Quercus robur", "P5", 5, 10, "x")
        Assert.Throws(Of ConstraintException)(Sub() errors.ImportErrors.AddImportErrorsRow(3, "Fagus sylvatica", "P5", 5, 11, "y"))
        Assert.Equal(10, errors.ImportErrors.FindByLine(3).SPECIES_NR)
    End Sub

End Class
