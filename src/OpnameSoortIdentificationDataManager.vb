' Fills fresh OpnameSoortIdentificationDataSet instances from the class's OleDb data adapters, and
' setting ConnectionString also pushes the value onto OleDbConnection1. The unfiltered Get methods
' fill a table directly. The filtered RELIEVE_CDE lookups append a WHERE clause and a parameter to
' an adapter's select command, fill, and then restore the command in a Finally block, so the
' adapter is ready for the next unfiltered call. FindInOpnameMeta_SchaalIDByRelieveNr instead
' loads every Opname row and filters in memory. No method here writes changes back to the
' database.
Partial Public Class OpnameSoortIdentificationDataManager

    ''' <summary>
    ''' After the first call to FindInOpnameMeta_ExistingRelieveCode, OleDbdaOpname selects exactly
    ''' this text, distinct rows over these five columns, whatever text it held before, and every
    ''' later Opname fill uses it.
    ''' </summary>
    Const cOpnameSelectStatement As String = "SELECT DISTINCT RELIEVE_NR, Description, SchaalID, RELIEVE_CDE, RELIEVE_DTE  FROM tblOpname_Meta"

#Region " Properties "

    Dim _connString As String
    Friend Property ConnectionString() As String
        Get
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' The connection takes the new string at once, so every fill after this setter runs
            ' against it.
            Me.OleDbConnection1.ConnectionString = _connString
        End Set
    End Property

#End Region

#Region " Load views from dsn source "
#Region " Add Selects "

    Public Function GetOpnameView_All() As OpnameSoortIdentificationDataSet

        Dim results As New OpnameSoortIdentificationDataSet

        Me.OleDbdaOpnameView.Fill(results.OpnameView)

        Return results

    End Function

    Public Function GetOpnameView_ByRelieveCDE(ByVal pRelieveCode As String) As OpnameSoortIdentificationDataSet

        Dim results As New OpnameSoortIdentificationDataSet
        Dim vTempString As String

        ' SELECT...  +  WHERE <Condition>
        ' set the select command
        vTempString = Me.OleDbdaOpnameView.SelectCommand.CommandText
        Me.OleDbdaOpnameView.SelectCommand.CommandText &= " WHERE RELIEVE_CDE = @RELIEVE_CDE"

        ' provide a parameter for the WHERE clause
        Dim selectWhereParam As New OleDb.OleDbParameter( _
                "@RELIEVE_CDE", _
                OleDb.OleDbType.Variant, 10, _
                "RELIEVE_CDE")
        Me.OleDbdaOpnameView.SelectCommand.Parameters.Add(selectWhereParam)
        ' provide the value for the WHERE clause
        Me.OleDbdaOpnameView.SelectCommand.Parameters("@RELIEVE_CDE").Value = pRelieveCode
        Try
            ' execute the select
            Me.OleDbdaOpnameView.Fill(results.OpnameView)
        Finally
            ' reset the select command
            Me.OleDbdaOpnameView.SelectCommand.CommandText = vTempString
            ' Clearing removes the parameter added above, so the next call's Add does not leave
            ' two parameters on the command.
            Me.OleDbdaOpnameView.SelectCommand.Parameters.Clear()
        End Try

        Return results

    End Function

    Public Function GetOpname_ByRelieveNr(ByVal pRelieve_Nr As Integer) As OpnameSoortIdentificationDataSet

        Dim vResults As New OpnameSoortIdentificationDataSet

        ' Assumes the adapter's select command already carries at least one parameter; the first
        ' one receives the relieve number.
        Me.OleDbdaOpnameSoort.SelectCommand.Parameters(0).Value = pRelieve_Nr
        Me.OleDbdaOpnameSoort.Fill(vResults.OpnameSoort)

        Return vResults

    End Function

#End Region

#End Region

#Region " Manage Opname table "

    Public Function GetOpnameMeta_All() As OpnameSoortIdentificationDataSet

        Dim results As New OpnameSoortIdentificationDataSet

        Me.OleDbdaOpname.Fill(results.Opname)

        Return results

    End Function

    Public Function FindInOpnameMeta_SchaalIDByRelieveNr(ByVal pRelieve_Nr As Integer) As Integer

        Dim vResults As New OpnameSoortIdentificationDataSet
        Dim vDv As DataView

        ' Loads every Opname row and filters in memory rather than in SQL.
        Me.OleDbdaOpname.Fill(vResults.Opname)

        vDv = vResults.Opname.DefaultView
        vDv.Sort = "RELIEVE_NR"
        ' The integer is concatenated into a quoted filter, e.g. 12 gives "RELIEVE_NR='12'".
        vDv.RowFilter = "RELIEVE_NR='" & pRelieve_Nr & "'"

        ' Takes the first matching row; when no row matches, indexing entry 0 throws instead of
        ' returning a value.
        Return CType(vDv(0).Row.Item("SchaalID"), Integer)

    End Function

    Public Function FindInOpnameMeta_ExistingRelieveCode(ByVal pRelieveCode As String) As DataTable

        Dim vResults As New OpnameSoortIdentificationDataSet

        ' SELECT...  +  WHERE <Condition>
        ' set the select command
        Me.OleDbdaOpname.SelectCommand.CommandText &= " WHERE RELIEVE_CDE = @RELIEVE_CDE"

        ' provide a parameter for the WHERE clause
        Dim selectWhereParam As New OleDb.OleDbParameter( _
                "@RELIEVE_CDE", _
                OleDb.OleDbType.Variant, 10, _
                "RELIEVE_CDE")
        Me.OleDbdaOpname.SelectCommand.Parameters.Add(selectWhereParam)
        ' provide the value for the WHERE clause
        Me.OleDbdaOpname.SelectCommand.Parameters("@RELIEVE_CDE").Value = pRelieveCode

        Try
            ' execute the select
            Me.OleDbdaOpname.Fill(vResults.Opname)
        Finally
            ' reset the select command
            Me.OleDbdaOpname.SelectCommand.CommandText = cOpnameSelectStatement
            Me.OleDbdaOpname.SelectCommand.Parameters.Clear()
        End Try

        ' Returns only the Opname table, detached from the dataset's other tables in use.
        Return vResults.Opname

    End Function

#End Region

#Region " Eventhandlers "

    Private Sub OleDbdaOpnameView_RowUpdated(ByVal sender As Object, ByVal e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles OleDbdaOpnameView.RowUpdated

    End Sub

#End Region

End Class
