' Wraps data adapters for species records: tblSoort, an import table and tblSoortSynoniem, and
' fills a new SoortIdentificationDataSet for each request. Each lookup by number, Latin name,
' Dutch name or synonym appends a WHERE clause with one positional parameter to a shared
' SelectCommand, fills the matching table, then restores the text and removes the parameter in
' Finally. A later call sees the base command only because of that restore, so calls on one
' instance must not overlap.
Imports System.Data.OleDb

Public Class SoortIdentificationDataManager
    Private _connString As String

    Public Property ConnectionString() As String
        Get
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' Setting the property also writes the value onto OleDbConnection1, so it should be
            ' set before any Fill.
            OleDbConnection1.ConnectionString = _connString
        End Set
    End Property


    'Gets all records from the tblSoort table
    '=========================================
    Public Function GetSoort_All() As SoortIdentificationDataSet
        Dim dsSoortIdentification As SoortIdentificationDataSet = New SoortIdentificationDataSet
        Me.OleDbdaSoort.Fill(dsSoortIdentification.Soort)
        ' Besides the unfiltered Soort rows, the SoortImport table is filled too, so callers get
        ' both in one dataset.
        OleDbSoortImport.Fill(dsSoortIdentification.SoortImport)
        Return dsSoortIdentification
    End Function

    'Gets a single record from the tblSoort table
    '=============================================
    Public Function GetSoort_BySpeciesNr(ByVal pSpeciesNr As Integer) As SoortIdentificationDataSet
        Dim dsSoortIdentification As SoortIdentificationDataSet = New SoortIdentificationDataSet
        ' The base text is captured before editing so Finally can restore it after Fill, even if
        ' Fill throws.
        Dim sSelectCommand As String = Me.OleDbdaSoort.SelectCommand.CommandText
        Try
            ' This appends to the current text, so it assumes no WHERE clause is left over from an
            ' earlier call.
            Me.OleDbdaSoort.SelectCommand.CommandText = Me.OleDbdaSoort.SelectCommand.CommandText & " WHERE SPECIES_NR=?"
            ' A size of 10 and source column SPECIES_NR describe the single positional parameter
            ' bound to the ? marker.
            Me.OleDbdaSoort.SelectCommand.Parameters.Add(New OleDbParameter("@SPECIES_NR", OleDbType.Integer, 10, "SPECIES_NR"))
            Me.OleDbdaSoort.SelectCommand.Parameters(0).Value = pSpeciesNr
            Me.OleDbdaSoort.Fill(dsSoortIdentification.Soort)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSoort.SelectCommand.CommandText = sSelectCommand
            ' RemoveAt(0) removes the parameter added above; this assumes the base command has no
            ' parameters of its own.
            Me.OleDbdaSoort.SelectCommand.Parameters.RemoveAt(0)
        End Try

        Return dsSoortIdentification
    End Function

    Public Function GetSoort_BySpeciesNameLat(ByVal pSpeciesName As String) As SoortIdentificationDataSet
        Dim dsSoortIdentification As SoortIdentificationDataSet = New SoortIdentificationDataSet
        Dim sSelectCommand As String = Me.OleDbdaSoort.SelectCommand.CommandText
        Try
            ' Matches the Latin species name exactly through the SPECIESNAME column, with a
            ' 255-character text parameter.
            Me.OleDbdaSoort.SelectCommand.CommandText = Me.OleDbdaSoort.SelectCommand.CommandText & " WHERE SPECIESNAME=?"
            Me.OleDbdaSoort.SelectCommand.Parameters.Add(New OleDbParameter("@SPECIESNAME", OleDbType.LongVarChar, 255, "SPECIESNAME"))
            Me.OleDbdaSoort.SelectCommand.Parameters(0).Value = pSpeciesName
            Me.OleDbdaSoort.Fill(dsSoortIdentification.Soort)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSoort.SelectCommand.CommandText = sSelectCommand
            Me.OleDbdaSoort.SelectCommand.Parameters.RemoveAt(0)
        End Try

        Return dsSoortIdentification
    End Function
    Public Function GetSoort_BySpeciesNameNL(ByVal pSpeciesName As String) As SoortIdentificationDataSet
        Dim dsSoortIdentification As SoortIdentificationDataSet = New SoortIdentificationDataSet
        Dim sSelectCommand As String = Me.OleDbdaSoort.SelectCommand.CommandText
        Try
            ' Same pattern as the Latin lookup, but filters on the NAME column.
            Me.OleDbdaSoort.SelectCommand.CommandText = Me.OleDbdaSoort.SelectCommand.CommandText & " WHERE NAME=?"
            Me.OleDbdaSoort.SelectCommand.Parameters.Add(New OleDbParameter("@NAME", OleDbType.LongVarChar, 255, "NAME"))
            Me.OleDbdaSoort.SelectCommand.Parameters(0).Value = pSpeciesName
            Me.OleDbdaSoort.Fill(dsSoortIdentification.Soort)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSoort.SelectCommand.CommandText = sSelectCommand
            Me.OleDbdaSoort.SelectCommand.Parameters.RemoveAt(0)
        End Try

        Return dsSoortIdentification
    End Function
    Public Function GetSynoniem_BySpeciesNameLat(ByVal pSpeciesName As String) As SoortIdentificationDataSet
        Dim dsSoortIdentification As SoortIdentificationDataSet = New SoortIdentificationDataSet
        Dim sSelectCommand As String = Me.OleDbdaSoortSynoniem.SelectCommand.CommandText
        Try
            ' The column is qualified with the table name because the synonym adapter's query may
            ' reference more than one table. Matching rows go into the Synoniem table of the
            ' dataset.
            Me.OleDbdaSoortSynoniem.SelectCommand.CommandText = Me.OleDbdaSoortSynoniem.SelectCommand.CommandText & " WHERE tblSoortSynoniem.SYNONYM=?"
            Me.OleDbdaSoortSynoniem.SelectCommand.Parameters.Add(New OleDbParameter("@SYNONYM", OleDbType.LongVarChar, 255, "tblSoortSynoniem.SYNONYM"))
            Me.OleDbdaSoortSynoniem.SelectCommand.Parameters(0).Value = pSpeciesName
            Me.OleDbdaSoortSynoniem.Fill(dsSoortIdentification.Synoniem)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSoortSynoniem.SelectCommand.CommandText = sSelectCommand
            ' Restores the synonym command in the same order as the other lookups: text first,
            ' then the single added parameter.
            Me.OleDbdaSoortSynoniem.SelectCommand.Parameters.RemoveAt(0)
        End Try

        Return dsSoortIdentification
    End Function

End Class
