' Reads and writes Opname_Meta and OpnameSoort rows through two OleDb data adapters: OleDbdaOpname
' for Opname_Meta and OleDbdaOpnameSoort for OpnameSoort. Both adapters are shared state. Their
' select commands normally filter on one positional RELIEVE_NR parameter, and several methods
' rewrite the command text and parameter list for one fill, then restore them in Finally, so calls
' on one instance should not run at the same time. The delete methods load rows through the Get
' methods, mark them deleted and push them back with Update. Saving new metadata rows also
' renumbers them from the database.
Imports System.Data.OleDb
Imports MELTARA.BosTyp.Data.OpnameSoortMaintenanceDataSet

Partial Public Class OpnameSoortMaintenanceUpdateDataManager

    Private _connString As String
    ''' <summary>
    ''' Chooses which tables UpdateOpnameSoortDataSet_All writes: Opname_Meta only, OpnameSoort
    ''' only, or Beide for both, with metadata first.
    ''' </summary>
    Public Enum OpnameSoortEnum
        Opname_Meta = 0
        OpnameSoort = 1
        Beide = 2
    End Enum

#Region "Properties"
    Public Property ConnectionString() As String
        Get
            Return _connString
        End Get
        Set(ByVal value As String)
            _connString = value
            ' The setter also pushes the value to OleDbConnection1. The getter returns the stored
            ' copy, so a change made directly on the connection does not show here.
            Me.OleDbConnection1.ConnectionString = _connString
        End Set
    End Property
#End Region

#Region "Get"
    'haalt alle opname informatie op voor een lijst
    Public Function GetOpname_All() As OpnameSoortIdentificationDataSet

        Dim locOpnameSoort As New OpnameSoortIdentificationDataSet
        Dim locCommand As String


        ' The original text is saved so that Finally can restore it whether or not the fill
        ' succeeds.
        locCommand = OleDbdaOpnameSoort.SelectCommand.CommandText
        Try
            ' When the query has a WHERE filter, its RELIEVE_NR parameter and everything from
            ' WHERE onward are dropped so the fill returns every row. For example, if WHERE starts
            ' at character 20, Left keeps the first 19 characters.
            If InStr(OleDbdaOpnameSoort.SelectCommand.CommandText, "WHERE") > 0 Then
                OleDbdaOpnameSoort.SelectCommand.Parameters.RemoveAt(0)
                OleDbdaOpnameSoort.SelectCommand.CommandText = Microsoft.VisualBasic.Left(OleDbdaOpnameSoort.SelectCommand.CommandText, InStr(OleDbdaOpnameSoort.SelectCommand.CommandText, "WHERE") - 1)
            End If
            OleDbdaOpnameSoort.Fill(locOpnameSoort.OpnameSoort)
        Catch ex As Exception
            Throw ex
        Finally
            OleDbdaOpnameSoort.SelectCommand.CommandText = locCommand
            ' Restoring the text brings back the WHERE clause, and a fresh RELIEVE_NR parameter
            ' makes Parameters(0) exist again for the filtered lookups.
            OleDbdaOpnameSoort.SelectCommand.Parameters.Add(New OleDbParameter("@RELIEVE_NR", _
                            OleDbType.Integer, 10, _
                            "RELIEVE_NR"))
        End Try


        Return locOpnameSoort

    End Function
    'haalt alle opname informatie op voor een opname
    Public Function GetOpname_ByRelieveNr(ByVal pDataSet As OpnameSoortMaintenanceDataSet, ByVal pOpnameID As Integer) As OpnameSoortMaintenanceDataSet

        ' Metadata is loaded only when the caller's dataset has none, so a dataset that already
        ' holds it, as in DeleteDataSet_ByRelieveNr, is not fetched twice.
        If pDataSet.Opname_Meta.Rows.Count = 0 Then
            pDataSet.Merge(GetOpnameMeta_ByRelieveNr(pOpnameID))
        End If

        ' This depends on the unmodified query with its single RELIEVE_NR parameter. Rows are
        ' filled into the caller's own dataset, and that same dataset is returned.
        OleDbdaOpnameSoort.SelectCommand.Parameters(0).Value = pOpnameID
        OleDbdaOpnameSoort.Fill(pDataSet.OpnameSoort)

        Return pDataSet

    End Function

    'haalt de opname gegevens op voor een specifieke soort
    Public Function GetOpname_ByRelieveNrAndSpeciesNr(ByVal pRelieveNr As Integer, ByVal pSpeciesNr As Integer) As OpnameSoortMaintenanceDataSet

        Dim locOpnameDataSet As New OpnameSoortMaintenanceDataSet
        Dim locCommand As String
        locCommand = OleDbdaOpnameSoort.SelectCommand.CommandText

        Try
            ' Appending AND assumes the saved query already has a WHERE on RELIEVE_NR. OleDb binds
            ' ? markers by position, so the relieve number must be Parameters(0) and the species
            ' number Parameters(1).
            OleDbdaOpnameSoort.SelectCommand.CommandText = OleDbdaOpnameSoort.SelectCommand.CommandText & " AND SPECIES_NR=?"
            OleDbdaOpnameSoort.SelectCommand.Parameters.Add(New OleDbParameter("@SPECIES_NR", _
                            OleDbType.Integer, 10, _
                            "SPECIES_NR"))

            OleDbdaOpnameSoort.SelectCommand.Parameters(0).Value = pRelieveNr
            OleDbdaOpnameSoort.SelectCommand.Parameters(1).Value = pSpeciesNr

            ' OleDbdaOpname keeps its default RELIEVE_NR filter, so the metadata for the same
            ' record is loaded alongside the species row.
            OleDbdaOpname.SelectCommand.Parameters(0).Value = pRelieveNr
            OleDbdaOpname.Fill(locOpnameDataSet.Opname_Meta)

            ' The OpnameSoort table of this new dataset has no rows yet, so the lookup on the
            ' RELIEVE_NR and SPECIES_NR key returns Nothing and the filtered fill runs.
            If locOpnameDataSet.OpnameSoort.FindByRELIEVE_NRSPECIES_NR(pRelieveNr, pSpeciesNr) Is Nothing Then
                OleDbdaOpnameSoort.Fill(locOpnameDataSet.OpnameSoort)
            End If

        Catch ex As Exception
            Throw ex
        Finally
            ' Restoring the text and removing the SPECIES_NR parameter leaves the adapter with its
            ' single RELIEVE_NR parameter again.
            OleDbdaOpnameSoort.SelectCommand.CommandText = locCommand
            OleDbdaOpnameSoort.SelectCommand.Parameters.RemoveAt(1)
        End Try


        Return locOpnameDataSet
    End Function

    'haalt alle opnames op 
    Public Function GetOpnameMeta_All() As OpnameSoortMaintenanceDataSet

        Dim locDataset As New OpnameSoortMaintenanceDataSet
        Dim locCommand As String

        locCommand = OleDbdaOpname.SelectCommand.CommandText

        Try
            ' This applies the same WHERE stripping as GetOpname_All, but to the metadata adapter.
            If InStr(OleDbdaOpname.SelectCommand.CommandText, "WHERE") > 0 Then
                OleDbdaOpname.SelectCommand.Parameters.RemoveAt(0)
                ' InStr is 1-based, so Left keeps the query up to the filter.
                OleDbdaOpname.SelectCommand.CommandText = Microsoft.VisualBasic.Left(OleDbdaOpname.SelectCommand.CommandText, InStr(OleDbdaOpname.SelectCommand.CommandText, "WHERE") - 1)
            End If

            OleDbdaOpname.Fill(locDataset.Opname_Meta)
        Catch ex As Exception
            Throw ex
        Finally
            OleDbdaOpname.SelectCommand.CommandText = locCommand
            OleDbdaOpname.SelectCommand.Parameters.Add(New OleDbParameter("@RELIEVE_NR", _
                            OleDbType.Integer, 10, _
                            "RELIEVE_NR"))
        End Try

        Return locDataset

    End Function

    'haalt de opname informatie op voor een opname volgens ID
    Public Function GetOpnameMeta_ByRelieveCode(ByVal pRelieveCode As Object) As OpnameSoortMaintenanceDataSet


        Dim locDataSet As New OpnameSoortMaintenanceDataSet
        Dim locOriginalCommand As String = ""

        Try
            locOriginalCommand = OleDbdaOpname.SelectCommand.CommandText
            ' The RELIEVE_NR filter is removed first so that the RELIEVE_CDE condition becomes the
            ' only WHERE and its parameter lands at index 0.
            If InStr(OleDbdaOpname.SelectCommand.CommandText, "WHERE") > 0 Then
                OleDbdaOpname.SelectCommand.Parameters.RemoveAt(0)
                OleDbdaOpname.SelectCommand.CommandText = Microsoft.VisualBasic.Left(OleDbdaOpname.SelectCommand.CommandText, InStr(OleDbdaOpname.SelectCommand.CommandText, "WHERE") - 1)
            End If


            OleDbdaOpname.SelectCommand.CommandText = OleDbdaOpname.SelectCommand.CommandText & " WHERE RELIEVE_CDE=?"
            OleDbdaOpname.SelectCommand.Parameters.Add(New OleDbParameter("@RELIEVE_CDE", _
                            OleDbType.LongVarChar, 10, _
                            "RELIEVE_CDE"))

            ' The fill returns every metadata row carrying this code, which may be none.
            OleDbdaOpname.SelectCommand.Parameters(0).Value = pRelieveCode
            OleDbdaOpname.Fill(locDataSet.Opname_Meta)

            ' The code parameter goes here; Finally also clears it when the fill fails, then puts back
            ' the one RELIEVE_NR parameter.
            OleDbdaOpname.SelectCommand.Parameters.RemoveAt(0)

        Catch ex As Exception
            Throw ex
        Finally
            OleDbdaOpname.SelectCommand.CommandText = locOriginalCommand
            OleDbdaOpname.SelectCommand.Parameters.Clear()
            OleDbdaOpname.SelectCommand.Parameters.Add(New OleDbParameter("@RELIEVE_NR", _
                            OleDbType.Integer, 10, _
                            "RELIEVE_NR"))
        End Try

        Return locDataSet

    End Function

    'haalt de opname metainfo op voor een opname
    Public Function GetOpnameMeta_ByRelieveNr(ByVal pRelieveNr As Integer) As OpnameSoortMaintenanceDataSet

        Dim locDataSet As New OpnameSoortMaintenanceDataSet
        ' This uses the adapter's default filtered query, so it depends on every other method
        ' having restored the single RELIEVE_NR parameter.
        OleDbdaOpname.SelectCommand.Parameters(0).Value = pRelieveNr
        OleDbdaOpname.Fill(locDataSet.Opname_Meta)

        Return locDataSet

    End Function
#End Region

#Region "Update"

    'Updatet de data uit de opnamegegevens
    Public Sub UpdateOpnameSoortDataSet_All(ByVal locDataSet As OpnameSoortMaintenanceDataSet, Optional ByVal pType As OpnameSoortEnum = OpnameSoortEnum.Beide)

        Try

            ' Beide writes Opname_Meta first, so new metadata rows are stored and renumbered
            ' before the species rows are sent.
            Select Case pType

                Case OpnameSoortEnum.Opname_Meta
                    UpdateAndRefreshOpnameMeta(locDataSet)
                Case OpnameSoortEnum.OpnameSoort
                    OleDbdaOpnameSoort.Update(locDataSet.OpnameSoort)
                Case OpnameSoortEnum.Beide
                    UpdateAndRefreshOpnameMeta(locDataSet)
                    OleDbdaOpnameSoort.Update(locDataSet)
            End Select
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Saves Opname_Meta changes, then replaces the RELIEVE_NR of each newly added row with the
    ''' number stored in the database, found by RELIEVE_CDE. For example, a row added locally as 5
    ''' whose code is stored under 42 is found by 5, set to 42 and accepted, so it ends Unchanged.
    ''' </summary>
    Private Sub UpdateAndRefreshOpnameMeta(ByVal pMaintenanceDataSet As OpnameSoortMaintenanceDataSet)
        Dim locNewRows As New Hashtable

        'eerst verzamelen welke rijen dienen geupdate te worden
        'dit zijn enkel deze welke een ACCEPTCHANGES nodig hebben na de update

        For Each locRow As Opname_MetaRow In pMaintenanceDataSet.Opname_Meta
            ' Added rows must be recorded before Update, because a successful Update accepts the
            ' changes and the rows no longer show Added. Keys are the local numbers, and values
            ' are the codes used to find the rows again.
            If locRow.RowState = DataRowState.Added Then
                locNewRows(locRow.RELIEVE_NR) = locRow.RELIEVE_CDE
            End If
        Next

        'update alles
        OleDbdaOpname.Update(pMaintenanceDataSet.Opname_Meta)

        'refresh nodige rijen
        If locNewRows.Count > 0 Then
            'refreshen van nodige rijen
            Dim locOldId As Integer
            Dim locNewId As Integer
            Dim locDestinDataRow As Opname_MetaRow
            Dim locSourceDataRow As Opname_MetaRow
            Dim locRelieveCode As String

            For Each locOldId In locNewRows.Keys
                locRelieveCode = locNewRows(locOldId)
                ' Only the first row returned for the code is used, so the code is expected to
                ' match one stored row. If nothing matches, Item(0) throws.
                locSourceDataRow = GetOpnameMeta_ByRelieveCode(locRelieveCode).Opname_Meta.Item(0)
                locNewId = locSourceDataRow.RELIEVE_NR

                ' The local row still carries its old number, so it is found by that key before
                ' the key changes.
                locDestinDataRow = pMaintenanceDataSet.Opname_Meta.FindByRELIEVE_NR(locOldId)
                locDestinDataRow.RELIEVE_NR = locNewId
                ' AcceptChanges keeps the renumbering local, so a later Update does not send it to
                ' the database as an edit.
                locDestinDataRow.AcceptChanges()
            Next

        End If

    End Sub

#End Region

#Region "Delete"

    Public Sub DeleteDataSet_ByRelieveNr(ByVal pRelieve_Nr As Integer)

        Dim locOpnameDataSet As New OpnameSoortMaintenanceDataSet

        Try
            ' GetOpname_ByRelieveNr receives a dataset that already holds the metadata, so it only
            ' adds the OpnameSoort rows.
            locOpnameDataSet.Merge(GetOpnameMeta_ByRelieveNr(pRelieve_Nr))
            locOpnameDataSet.Merge(GetOpname_ByRelieveNr(locOpnameDataSet, pRelieve_Nr))

            'alles ''delete'' statustoewijzen
            locOpnameDataSet.Opname_Meta.Rows(0).Delete()
            'backupdatering
            OleDbdaOpnameSoort.Update(locOpnameDataSet.OpnameSoort)
            ' Only the first Opname_Meta row is marked deleted, and Rows(0) throws if no metadata
            ' exists. OpnameSoort is sent before Opname_Meta, so species rows are written before
            ' their parent record is removed.
            OleDbdaOpname.Update(locOpnameDataSet.Opname_Meta)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub DeleteOpname_ByRelieveNrAndSpeciesNr(ByVal pRelieve_Nr As Integer, ByVal pSpecies_Nr As Integer)


        Dim locOpnameDataSet As New OpnameSoortMaintenanceDataSet
        Dim locSoortRow As OpnameSoortMaintenanceDataSet.OpnameSoortRow

        Try
            ' The fetched dataset holds the OpnameSoort rows for this number and species. It also
            ' holds metadata, which is loaded here but left untouched.
            locOpnameDataSet.Merge(GetOpname_ByRelieveNrAndSpeciesNr(pRelieve_Nr, pSpecies_Nr))

            For Each locSoortRow In locOpnameDataSet.OpnameSoort
                ' Delete on loaded rows only marks them, so the For Each enumeration stays valid,
                ' and Update then issues the deletes.
                locSoortRow.Delete()
            Next

            OleDbdaOpnameSoort.Update(locOpnameDataSet.OpnameSoort)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Public Sub DeleteOpnameMeta_ByRelieveCDE(ByVal pRelieve_CDE As String)

        Dim locOpnameDataSet As New OpnameSoortMaintenanceDataSet
        Dim locSoortRow As OpnameSoortMaintenanceDataSet.Opname_MetaRow

        Try
            locOpnameDataSet.Merge(GetOpnameMeta_ByRelieveCode(pRelieve_CDE))

            ' Every metadata row with this code is marked deleted. An unknown code loads nothing,
            ' so Update has nothing to send.
            For Each locSoortRow In locOpnameDataSet.Opname_Meta
                locSoortRow.Delete()
            Next

            OleDbdaOpname.Update(locOpnameDataSet.Opname_Meta)

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

#End Region


End Class
