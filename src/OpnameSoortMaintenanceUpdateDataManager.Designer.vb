Imports System.Data
Imports System.Data.OleDb

Partial Public Class OpnameSoortMaintenanceUpdateDataManager
    Inherits System.ComponentModel.Component

    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaOpnameSoort As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaOpname As System.Data.OleDb.OleDbDataAdapter
#Region " Component Designer generated code "

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpnameSoortMaintenanceUpdateDataManager))
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbdaOpnameSoort = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbdaOpname = New System.Data.OleDb.OleDbDataAdapter()
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pe" & _
            "rsist Security Info=True"
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     RELIEVE_NR, SPECIES_NR, COVER_CODE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       " & _
            "  tblOpname" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (RELIEVE_NR = ?)"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("@RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Current, "1")})
        '
        'OleDbdaOpnameSoort
        '
        Me.OleDbdaOpnameSoort.DeleteCommand = Me.OleDbDeleteCommand
        Me.OleDbdaOpnameSoort.InsertCommand = Me.OleDbInsertCommand
        Me.OleDbdaOpnameSoort.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbdaOpnameSoort.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "OpnameSoort", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("SPECIES_NR", "SPECIES_NR"), New System.Data.Common.DataColumnMapping("COVER_CODE", "COVER_CODE")})})
        Me.OleDbdaOpnameSoort.UpdateCommand = Me.OleDbUpdateCommand
        '
        'OleDbDeleteCommand
        '
        Me.OleDbDeleteCommand.CommandText = "DELETE FROM `tblOpname` WHERE ((`RELIEVE_NR` = ?) AND (`SPECIES_NR` = ?) AND ((?" & _
            " = 1 AND `COVER_CODE` IS NULL) OR (`COVER_CODE` = ?)))"
        Me.OleDbDeleteCommand.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SPECIES_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SPECIES_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COVER_CODE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COVER_CODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand
        '
        Me.OleDbInsertCommand.CommandText = "INSERT INTO `tblOpname` (`RELIEVE_NR`, `SPECIES_NR`, `COVER_CODE`) VALUES (?, ?, " & _
            "?)"
        Me.OleDbInsertCommand.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, "RELIEVE_NR"), New System.Data.OleDb.OleDbParameter("SPECIES_NR", System.Data.OleDb.OleDbType.[Integer], 0, "SPECIES_NR"), New System.Data.OleDb.OleDbParameter("COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, "COVER_CODE")})
        '
        'OleDbUpdateCommand
        '
        Me.OleDbUpdateCommand.CommandText = "UPDATE `tblOpname` SET `RELIEVE_NR` = ?, `SPECIES_NR` = ?, `COVER_CODE` = ? WHERE" & _
            " ((`RELIEVE_NR` = ?) AND (`SPECIES_NR` = ?) AND ((? = 1 AND `COVER_CODE` IS NULL" & _
            ") OR (`COVER_CODE` = ?)))"
        Me.OleDbUpdateCommand.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, "RELIEVE_NR"), New System.Data.OleDb.OleDbParameter("SPECIES_NR", System.Data.OleDb.OleDbType.[Integer], 0, "SPECIES_NR"), New System.Data.OleDb.OleDbParameter("COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, "COVER_CODE"), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SPECIES_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SPECIES_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COVER_CODE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_COVER_CODE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "COVER_CODE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM       " & _
            "  tblOpname_Meta" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (RELIEVE_NR = ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("@RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Current, "1")})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblOpname_Meta` (`Description`, `SchaalID`, `RELIEVE_CDE`, `RELIEVE_" & _
            "DTE`) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, "Description"), New System.Data.OleDb.OleDbParameter("SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, "SchaalID"), New System.Data.OleDb.OleDbParameter("RELIEVE_CDE", System.Data.OleDb.OleDbType.VarWChar, 0, "RELIEVE_CDE"), New System.Data.OleDb.OleDbParameter("RELIEVE_DTE", System.Data.OleDb.OleDbType.[Date], 0, "RELIEVE_DTE")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Description", System.Data.OleDb.OleDbType.VarWChar, 0, "Description"), New System.Data.OleDb.OleDbParameter("SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, "SchaalID"), New System.Data.OleDb.OleDbParameter("RELIEVE_CDE", System.Data.OleDb.OleDbType.VarWChar, 0, "RELIEVE_CDE"), New System.Data.OleDb.OleDbParameter("RELIEVE_DTE", System.Data.OleDb.OleDbType.[Date], 0, "RELIEVE_DTE"), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SchaalID", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SchaalID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RELIEVE_CDE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RELIEVE_CDE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_CDE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_CDE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RELIEVE_DTE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RELIEVE_DTE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_DTE", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_DTE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_RELIEVE_NR", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_NR", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SchaalID", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_SchaalID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SchaalID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RELIEVE_CDE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RELIEVE_CDE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_CDE", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_CDE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_RELIEVE_DTE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "RELIEVE_DTE", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_RELIEVE_DTE", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RELIEVE_DTE", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbdaOpname
        '
        Me.OleDbdaOpname.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbdaOpname.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbdaOpname.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbdaOpname.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Opname_Meta", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RELIEVE_NR", "RELIEVE_NR"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("SchaalID", "SchaalID"), New System.Data.Common.DataColumnMapping("RELIEVE_CDE", "RELIEVE_CDE"), New System.Data.Common.DataColumnMapping("RELIEVE_DTE", "RELIEVE_DTE")})})
        Me.OleDbdaOpname.UpdateCommand = Me.OleDbUpdateCommand1

    End Sub

#End Region

End Class
