Partial Class OpnameSoortIdentificationDataManager
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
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
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpnameSoortIdentificationDataManager))
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbdaOpname = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaOpnameSoort = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbdaOpnameView = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT DISTINCT RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblOpname_M" & _
            "eta"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Per" & _
            "sist Security Info=True"
        '
        'OleDbdaOpname
        '
        Me.OleDbdaOpname.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbdaOpname.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Opname", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SchaalID", "SchaalID"), New System.Data.Common.DataColumnMapping("RELIEVE_CDE", "RELIEVE_CDE"), New System.Data.Common.DataColumnMapping("RELIEVE_DTE", "RELIEVE_DTE")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = resources.GetString("OleDbSelectCommand2.CommandText")
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, "RELIEVE_NR")})
        '
        'OleDbdaOpnameSoort
        '
        Me.OleDbdaOpnameSoort.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbdaOpnameSoort.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "OpnameSoort", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("SPECIES_NR", "SPECIES_NR"), New System.Data.Common.DataColumnMapping("PctWaarde", "PctWaarde")})})
        '
        'OleDbdaOpnameView
        '
        Me.OleDbdaOpnameView.SelectCommand = Me.OleDbCommand1
        Me.OleDbdaOpnameView.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "OpnameView", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SchaalID", "SchaalID"), New System.Data.Common.DataColumnMapping("RELIEVE_CDE", "RELIEVE_CDE"), New System.Data.Common.DataColumnMapping("RELIEVE_DTE", "RELIEVE_DTE")})})
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = resources.GetString("OleDbCommand1.CommandText")
        Me.OleDbCommand1.Connection = Me.OleDbConnection1

    End Sub
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbdaOpname As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaOpnameSoort As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbdaOpnameView As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand

End Class
