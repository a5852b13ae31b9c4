Option Strict Off
Option Explicit On 

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchaalIdentificationDataManager
	Inherits System.ComponentModel.Component

	'Required by the Component Designer
	Private components As System.ComponentModel.IContainer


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

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
		Me.OleDbdaSchaal = New System.Data.OleDb.OleDbDataAdapter()
		Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbdaSchaalWaarde = New System.Data.OleDb.OleDbDataAdapter()
		'
		'OleDbSelectCommand1
		'
		Me.OleDbSelectCommand1.CommandText = "SELECT     ID, Schaal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSchaal"
		Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
		'
		'OleDbConnection1
		'
		Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pe" & _
	"rsist Security Info=True"
		'
		'OleDbdaSchaal
		'
		Me.OleDbdaSchaal.SelectCommand = Me.OleDbSelectCommand1
		Me.OleDbdaSchaal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Schaal", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR")})})
		'
		'OleDbSelectCommand2
		'
		Me.OleDbSelectCommand2.CommandText = "SELECT     ID, Code, PctWaarde, SchaalCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSchaalWaarde" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (SchaalCode = ?)"
		Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
		Me.OleDbSelectCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("SchaalCode", System.Data.OleDb.OleDbType.[Integer], 0, "SchaalCode")})
		'
		'OleDbdaSchaalWaarde
		'
		Me.OleDbdaSchaalWaarde.SelectCommand = Me.OleDbSelectCommand2
		Me.OleDbdaSchaalWaarde.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SchaalWaarde", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("PctWaarde", "PctWaarde"), New System.Data.Common.DataColumnMapping("SchaalCode", "SchaalCode")})})

	End Sub
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
	Friend WithEvents OleDbdaSchaal As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaSchaalWaarde As System.Data.OleDb.OleDbDataAdapter
End Class
