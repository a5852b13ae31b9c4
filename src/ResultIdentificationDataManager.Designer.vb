Partial Class ResultIdentificationDataManager
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If container IsNot Nothing Then
            container.Add(Me)
        End If

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub
    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResultIdentificationDataManager))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaResultaat = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaResultaatInfo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaResultsView = New System.Data.OleDb.OleDbDataAdapter
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pe" & _
            "rsist Security Info=True"
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = resources.GetString("OleDbSelectCommand3.CommandText")
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ResultaatID", System.Data.OleDb.OleDbType.WChar, 50, "ResultaatID")})
        '
        'OleDbdaResultaat
        '
        Me.OleDbdaResultaat.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbdaResultaat.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Resultaat", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ResultaatID", "ResultaatID"), New System.Data.Common.DataColumnMapping("BosType", "BosType"), New System.Data.Common.DataColumnMapping("Score", "Score")})})
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = resources.GetString("OleDbSelectCommand4.CommandText")
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbdaResultaatInfo
        '
        Me.OleDbdaResultaatInfo.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbdaResultaatInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ResultaatInfo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("OpnameID", "OpnameID"), New System.Data.Common.DataColumnMapping("BostypologieCode", "BostypologieCode"), New System.Data.Common.DataColumnMapping("Bostypologie", "Bostypologie"), New System.Data.Common.DataColumnMapping("AnalyseDatum", "AnalyseDatum"), New System.Data.Common.DataColumnMapping("m", "m"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("Schaal", "Schaal"), New System.Data.Common.DataColumnMapping("RELIEVE_CDE", "RELIEVE_CDE"), New System.Data.Common.DataColumnMapping("RELIEVE_DTE", "RELIEVE_DTE")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbdaResultsView
        '
        Me.OleDbdaResultsView.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbdaResultsView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ResultsView", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ResultaatID", "ResultaatID"), New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("RELIEVE_CDE", "RELIEVE_CDE"), New System.Data.Common.DataColumnMapping("RELIEVE_DTE", "RELIEVE_DTE"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("AnalyseDatum", "AnalyseDatum"), New System.Data.Common.DataColumnMapping("BostypologieCode", "BostypologieCode"), New System.Data.Common.DataColumnMapping("BosTypologieNaam", "BosTypologieNaam"), New System.Data.Common.DataColumnMapping("Opmerking", "Opmerking"), New System.Data.Common.DataColumnMapping("m", "m"), New System.Data.Common.DataColumnMapping("BosType", "BosType"), New System.Data.Common.DataColumnMapping("Bostypenaam", "Bostypenaam"), New System.Data.Common.DataColumnMapping("Score", "Score"), New System.Data.Common.DataColumnMapping("RefMin", "RefMin"), New System.Data.Common.DataColumnMapping("RefMax", "RefMax"), New System.Data.Common.DataColumnMapping("Rompgemeenschap", "Rompgemeenschap")})})

    End Sub
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaResultaat As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaResultaatInfo As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaResultsView As System.Data.OleDb.OleDbDataAdapter

End Class
