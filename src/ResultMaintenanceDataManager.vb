Imports System.Data.OleDb
''' <summary>
''' Reads, saves and deletes rows of tblResultaatInfo and the per-type scores in tblResultaat. Each
''' lookup method narrows the designer SELECT for one call and then restores it.
''' </summary>
Public Class ResultMaintenanceDataManager
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Lets a designer surface or form container own this component, so disposing the container
    ''' also disposes it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' This runs the parameterless constructor first, so InitializeComponent runs before the
        ' container takes ownership and later disposes this component.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (Not container Is Nothing) Then
            ' Once added, the container's own disposal calls Dispose on this component.
            container.Add(Me)
        End If

    End Sub
    ''' <summary>
    ''' Builds the component on its own; until ConnectionString is set, the commands use the
    ''' designer connection string to the .mdb in |DataDirectory|.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Required for Windows.Forms Class Composition Designer support
        InitializeComponent()

    End Sub
    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' InitializeComponent never assigns components, so it may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResultMaintenanceDataManager))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaResultaat = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaResultaatInfo = New System.Data.OleDb.OleDbDataAdapter
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pers" & _
            "ist Security Info=True"
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT     ResultaatID, BosType, Score" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblResultaat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Resulta" & _
            "atID = ?)"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("@ResultaatID", System.Data.OleDb.OleDbType.WChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResultaatID", System.Data.DataRowVersion.Current, "1")})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblResultaat` (`ResultaatID`, `BosType`, `Score`) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ResultaatID", System.Data.OleDb.OleDbType.VarWChar, 0, "ResultaatID"), New System.Data.OleDb.OleDbParameter("BosType", System.Data.OleDb.OleDbType.VarWChar, 0, "BosType"), New System.Data.OleDb.OleDbParameter("Score", System.Data.OleDb.OleDbType.[Double], 0, "Score")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE `tblResultaat` SET `ResultaatID` = ?, `BosType` = ?, `Score` = ? WHERE ((`" & _
            "ResultaatID` = ?) AND (`BosType` = ?) AND ((? = 1 AND `Score` IS NULL) OR (`Scor" & _
            "e` = ?)))"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ResultaatID", System.Data.OleDb.OleDbType.VarWChar, 0, "ResultaatID"), New System.Data.OleDb.OleDbParameter("BosType", System.Data.OleDb.OleDbType.VarWChar, 0, "BosType"), New System.Data.OleDb.OleDbParameter("Score", System.Data.OleDb.OleDbType.[Double], 0, "Score"), New System.Data.OleDb.OleDbParameter("Original_ResultaatID", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResultaatID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BosType", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BosType", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Score", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Score", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Score", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Score", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM `tblResultaat` WHERE ((`ResultaatID` = ?) AND (`BosType` = ?) AND ((?" & _
            " = 1 AND `Score` IS NULL) OR (`Score` = ?)))"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ResultaatID", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ResultaatID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BosType", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BosType", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Score", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Score", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Score", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Score", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbdaResultaat
        '
        Me.OleDbdaResultaat.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbdaResultaat.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbdaResultaat.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbdaResultaat.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Resultaat", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ResultaatID", "ResultaatID"), New System.Data.Common.DataColumnMapping("BosType", "BosType"), New System.Data.Common.DataColumnMapping("Score", "Score")})})
        Me.OleDbdaResultaat.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT     ID, OpnameID, BostypologieCode, AnalyseDatum, m" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblResultaatInfo"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO `tblResultaatInfo` (`ID`, `OpnameID`, `BostypologieCode`, `AnalyseDat" & _
            "um`, `m`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.VarWChar, 0, "ID"), New System.Data.OleDb.OleDbParameter("OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, "OpnameID"), New System.Data.OleDb.OleDbParameter("BostypologieCode", System.Data.OleDb.OleDbType.VarWChar, 0, "BostypologieCode"), New System.Data.OleDb.OleDbParameter("AnalyseDatum", System.Data.OleDb.OleDbType.[Date], 0, "AnalyseDatum"), New System.Data.OleDb.OleDbParameter("m", System.Data.OleDb.OleDbType.[Double], 0, "m")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.VarWChar, 0, "ID"), New System.Data.OleDb.OleDbParameter("OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, "OpnameID"), New System.Data.OleDb.OleDbParameter("BostypologieCode", System.Data.OleDb.OleDbType.VarWChar, 0, "BostypologieCode"), New System.Data.OleDb.OleDbParameter("AnalyseDatum", System.Data.OleDb.OleDbType.[Date], 0, "AnalyseDatum"), New System.Data.OleDb.OleDbParameter("m", System.Data.OleDb.OleDbType.[Double], 0, "m"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "OpnameID", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OpnameID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_BostypologieCode", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "BostypologieCode", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_BostypologieCode", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BostypologieCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_AnalyseDatum", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AnalyseDatum", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_AnalyseDatum", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnalyseDatum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_m", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_m", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "m", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = resources.GetString("OleDbDeleteCommand4.CommandText")
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "OpnameID", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_OpnameID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OpnameID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_BostypologieCode", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "BostypologieCode", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_BostypologieCode", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BostypologieCode", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_AnalyseDatum", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AnalyseDatum", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_AnalyseDatum", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnalyseDatum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_m", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "m", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_m", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "m", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbdaResultaatInfo
        '
        Me.OleDbdaResultaatInfo.DeleteCommand = Me.OleDbDeleteCommand4
        Me.OleDbdaResultaatInfo.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbdaResultaatInfo.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbdaResultaatInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ResultaatInfo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("OpnameID", "OpnameID"), New System.Data.Common.DataColumnMapping("BostypologieCode", "BostypologieCode"), New System.Data.Common.DataColumnMapping("AnalyseDatum", "AnalyseDatum"), New System.Data.Common.DataColumnMapping("m", "m")})})
        Me.OleDbdaResultaatInfo.UpdateCommand = Me.OleDbUpdateCommand3

    End Sub
    ''' <summary>
    ''' Every command in both adapters is bound to this one connection, so changing its connection
    ''' string redirects all reads and writes.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Adapter for tblResultaat; its SELECT filters on ResultaatID through a designer parameter at
    ''' index 0, which must get a value before each Fill.
    ''' </summary>
    Friend WithEvents OleDbdaResultaat As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Adapter for tblResultaatInfo; its base SELECT has no WHERE clause and no parameters, and the
    ''' lookup methods depend on that when they append one.
    ''' </summary>
    Friend WithEvents OleDbdaResultaatInfo As System.Data.OleDb.OleDbDataAdapter

#Region " constructor en componentlistener "
    ''' <summary>
    ''' Holds only a value set through ConnectionString; it stays Nothing until then, even though
    ''' the connection already has the designer string.
    ''' </summary>
    Private _connString As String
#End Region

#Region " properties "
    Public Property ConnectionString() As String
        Get
            ' Returns the stored field rather than the connection's current string, so before any
            ' Set this is Nothing.
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' This replaces the designer default that points at the .mdb in |DataDirectory|. Set
            ' it while the connection is closed.
            OleDbConnection1.ConnectionString = _connString
        End Set
    End Property
#End Region

#Region " data access methods "
    ''' <summary>
    ''' Returns a fresh dataset with the ResultaatInfo row for one ID; the delete methods merge
    ''' these results into one dataset.
    ''' </summary>
    Public Function GetResultaatInfo_ByID(ByVal pID As String)
        Dim lResultMaintenanceDataSet As New ResultMaintenanceDataset
        Dim SelectCommand As String = OleDbdaResultaatInfo.SelectCommand.CommandText
        Try

            ' The WHERE is appended to the base query and undone in Finally. Without that restore,
            ' the next call would append a second WHERE to this one.
            OleDbdaResultaatInfo.SelectCommand.CommandText = OleDbdaResultaatInfo.SelectCommand.CommandText & " WHERE ID=?"
            OleDbdaResultaatInfo.SelectCommand.Parameters.Add(New OleDbParameter("@ID", OleDbType.LongVarChar, 10, "ID"))
            ' OleDb binds parameters by position, not by name, so this value fills the only '?'
            ' placeholder.
            OleDbdaResultaatInfo.SelectCommand.Parameters(0).Value = pID
            ' Fill is given the table itself, so the "Table" mapping is not consulted; no match
            ' leaves the table empty and raises no error.
            OleDbdaResultaatInfo.Fill(lResultMaintenanceDataSet.ResultaatInfo)
        Finally
            OleDbdaResultaatInfo.SelectCommand.CommandText = SelectCommand
            ' The base SELECT has no parameters, so index 0 is always the one added above.
            OleDbdaResultaatInfo.SelectCommand.Parameters.RemoveAt(0)
        End Try
        ' Each call builds a new dataset, so repeated calls share no rows.
        Return lResultMaintenanceDataSet
    End Function

    ''' <summary>
    ''' Same narrow-and-restore pattern as the ID lookup, but filtered on OpnameID, so it can return
    ''' several info rows.
    ''' </summary>
    Public Function GetResultaatInfo_ByOpnameID(ByVal pOpnameID As Integer)
        Dim lResultMaintenanceDataSet As New ResultMaintenanceDataset
        Dim SelectCommand As String = OleDbdaResultaatInfo.SelectCommand.CommandText
        Try

            ' For example, the base "SELECT ... FROM tblResultaatInfo" becomes "SELECT ... FROM
            ' tblResultaatInfo WHERE OpnameID=?" for this call only.
            OleDbdaResultaatInfo.SelectCommand.CommandText = OleDbdaResultaatInfo.SelectCommand.CommandText & " WHERE OpnameID=?"
            OleDbdaResultaatInfo.SelectCommand.Parameters.Add(New OleDbParameter("@ID", OleDbType.LongVarChar, 10, "OpnameID"))
            OleDbdaResultaatInfo.SelectCommand.Parameters(0).Value = pOpnameID
            OleDbdaResultaatInfo.Fill(lResultMaintenanceDataSet.ResultaatInfo)
        Finally
            OleDbdaResultaatInfo.SelectCommand.CommandText = SelectCommand
            OleDbdaResultaatInfo.SelectCommand.Parameters.RemoveAt(0)
        End Try
        Return lResultMaintenanceDataSet
    End Function
    ''' <summary>
    ''' Loads the info rows matching both OpnameID and BostypologieCode, then loads the scores for
    ''' the first of them into the same dataset.
    ''' </summary>
    Public Function GetResultaatDataSet_ByMultipleParameters(ByVal pOpnameId As Integer, ByVal pBosTypologieCode As String) As ResultMaintenanceDataset
        Dim lResultMaintenanceDataSet As New ResultMaintenanceDataset
        Dim SelectCommand As String = OleDbdaResultaatInfo.SelectCommand.CommandText
        ' This swaps in a new command object, so the parameter count is 0 and both parameters are
        ' added on every call. Finally restores the text on this new command.
        OleDbdaResultaatInfo.SelectCommand = New OleDbCommand(SelectCommand & " WHERE OpnameID=? AND BostypologieCode=?", OleDbConnection1)
        Try
            If OleDbdaResultaatInfo.SelectCommand.Parameters.Count = 0 Then
                OleDbdaResultaatInfo.SelectCommand.Parameters.Add(New OleDbParameter("@OpnameID", OleDbType.Integer, 10, "OpnameID"))
                OleDbdaResultaatInfo.SelectCommand.Parameters.Add(New OleDbParameter("@BostypologieCode", OleDbType.LongVarWChar, 10, "BostypologieCode"))
            End If
            ' Values are set by position: index 0 fills the OpnameID placeholder and index 1 fills
            ' BostypologieCode, matching the order in the WHERE text.
            OleDbdaResultaatInfo.SelectCommand.Parameters(0).Value = pOpnameId
            OleDbdaResultaatInfo.SelectCommand.Parameters(1).Value = pBosTypologieCode
            ' Filling the whole dataset uses the "Table" to "ResultaatInfo" mapping to choose the
            ' target table.
            OleDbdaResultaatInfo.Fill(lResultMaintenanceDataSet)
            If lResultMaintenanceDataSet.ResultaatInfo.Rows.Count > 0 Then
                ' Scores are loaded only for the first matching info row, and only when at least
                ' one matched.
                OleDbdaResultaat.SelectCommand.Parameters(0).Value = lResultMaintenanceDataSet.ResultaatInfo.Rows(0)("ID")
                OleDbdaResultaat.Fill(lResultMaintenanceDataSet.Resultaat)
            End If
        Finally
            ' Clear removes both added parameters, so the command text set next has no leftover
            ' placeholders bound to it.
            OleDbdaResultaatInfo.SelectCommand.Parameters.Clear()
            OleDbdaResultaatInfo.SelectCommand.CommandText = SelectCommand
        End Try
        Return lResultMaintenanceDataSet
    End Function

    ''' <summary>
    ''' Sends every pending insert, update and delete in both tables of the dataset to the database.
    ''' </summary>
    Public Sub UpdateResultaatDataSet(ByVal pDataSet As ResultMaintenanceDataset)
        ' Info rows are saved before their scores. The update and delete commands match on
        ' original column values, so a row changed in the database meanwhile affects 0 rows and
        ' Update throws DBConcurrencyException.
        OleDbdaResultaatInfo.Update(pDataSet.ResultaatInfo)
        OleDbdaResultaat.Update(pDataSet.Resultaat)
    End Sub


    Public Sub DeleteResultaatInfo_ByIDList(ByVal lArrayList As ArrayList)
        'Fill the DataSet.
        Dim ds As New ResultMaintenanceDataset()
        Dim lResultaatInfoDataRow As ResultMaintenanceDataset.ResultaatInfoRow
        ' With an empty list the loop runs 0 To -1, no rows are loaded, and the Update calls below
        ' send nothing.
        For i As Integer = 0 To lArrayList.Count - 1
            ds.Merge(GetResultaatInfo_ByID(lArrayList.Item(i).ToString))
        Next
        For Each lResultaatInfoDataRow In ds.ResultaatInfo
            ' Delete only marks each row as Deleted; the DELETE runs in Update, matched on the
            ' values read when the row was loaded.
            lResultaatInfoDataRow.Delete()
        Next
        ' Update(DataSet) picks the table through the "Table" mapping, here ResultaatInfo. Only
        ' ResultaatInfo rows were loaded and marked deleted.
        OleDbdaResultaatInfo.Update(ds)
        OleDbdaResultaat.Update(ds)
    End Sub

    ''' <summary>
    ''' Works like the ID-list delete, but each list item selects every info row with that OpnameID.
    ''' </summary>
    Public Sub DeleteResultaatInfo_ByOpnameIDList(ByVal lArrayList As ArrayList)
        'Fill the DataSet.
        Dim ds As New ResultMaintenanceDataset()
        Dim lResultaatInfoDataRow As ResultMaintenanceDataset.ResultaatInfoRow
        For i As Integer = 0 To lArrayList.Count - 1
            ' A list item that is not numeric text makes CInt throw before anything is deleted.
            ds.Merge(GetResultaatInfo_ByOpnameID(CInt(lArrayList.Item(i).ToString)))
        Next
        For Each lResultaatInfoDataRow In ds.ResultaatInfo
            lResultaatInfoDataRow.Delete()
        Next
        OleDbdaResultaatInfo.Update(ds)
        OleDbdaResultaat.Update(ds)
    End Sub

    ''' <summary>
    ''' Deletes every info row of one OpnameID by loading them first, then marking them deleted and
    ''' saving.
    ''' </summary>
    Public Sub DeleteResultaatInfo_ByOpnameID(ByVal pOpnameID As Integer)
        'Fill the DataSet.
        Dim ds As New ResultMaintenanceDataset()
        Dim lResultaatInfoDataRow As ResultMaintenanceDataset.ResultaatInfoRow
        Try
            ' If no row has this OpnameID, the dataset stays empty and both Update calls send
            ' nothing.
            ds.Merge(GetResultaatInfo_ByOpnameID(pOpnameID))
            For Each lResultaatInfoDataRow In ds.ResultaatInfo
                lResultaatInfoDataRow.Delete()
            Next
            OleDbdaResultaatInfo.Update(ds)
            OleDbdaResultaat.Update(ds)
        Catch ex As Exception
            ' Any error from the load or the save, including a concurrency failure, reaches the
            ' caller.
            Throw ex
        End Try
    End Sub

#End Region

End Class
