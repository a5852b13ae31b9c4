Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoortIdentificationDataManager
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SoortIdentificationDataManager))
		Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
		Me.OleDbdaSoort = New System.Data.OleDb.OleDbDataAdapter()
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbdaSoortSynoniem = New System.Data.OleDb.OleDbDataAdapter()
		Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbSoortImport = New System.Data.OleDb.OleDbDataAdapter()
		Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
		'
		'OleDbConnection1
		'
		Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pe" & _
	"rsist Security Info=True"
		'
		'OleDbdaSoort
		'
		Me.OleDbdaSoort.SelectCommand = Me.OleDbSelectCommand1
		Me.OleDbdaSoort.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Soort", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Omschrijving", "Omschrijving"), New System.Data.Common.DataColumnMapping("TypologieCode", "TypologieCode")})})
		'
		'OleDbSelectCommand1
		'
		Me.OleDbSelectCommand1.CommandText = "SELECT     SPECIES_NR, VALID_NR, SPECIESNAME, NAME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSoort"
		Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
		'
		'OleDbdaSoortSynoniem
		'
		Me.OleDbdaSoortSynoniem.SelectCommand = Me.OleDbCommand1
		Me.OleDbdaSoortSynoniem.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Synoniem", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Omschrijving", "Omschrijving"), New System.Data.Common.DataColumnMapping("TypologieCode", "TypologieCode")})})
		'
		'OleDbCommand1
		'
		Me.OleDbCommand1.CommandText = resources.GetString("OleDbCommand1.CommandText")
		Me.OleDbCommand1.Connection = Me.OleDbConnection1
		'
		'OleDbSoortImport
		'
		Me.OleDbSoortImport.SelectCommand = Me.OleDbCommand2
		Me.OleDbSoortImport.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SoortImport", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Omschrijving", "Omschrijving"), New System.Data.Common.DataColumnMapping("TypologieCode", "TypologieCode")})})
		'
		'OleDbCommand2
		'
		Me.OleDbCommand2.CommandText = "SELECT     SPECIES_NR, SPECIESNAME, NAME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSoort" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UNION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & _
	"ELECT     - 1 AS species_nr, ' ' AS Speciesname, ' ' AS name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSoort tblSoort_1"
		Me.OleDbCommand2.Connection = Me.OleDbConnection1

	End Sub
	Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
	Friend WithEvents OleDbdaSoort As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbdaSoortSynoniem As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbSoortImport As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
End Class
