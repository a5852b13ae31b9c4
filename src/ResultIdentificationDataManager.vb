''' <summary>
''' Fills the ResultaatInfo, Resultaat and ResultsView tables of a new typed dataset, each through
''' its own adapter. The filtered and unfiltered variants use the same adapter for a table. They
''' switch between forms by rewriting that adapter's select text and parameter list, then restoring
''' both in a Finally block. Each call therefore expects the adapter to be in the state the previous
''' call left it.
''' </summary>
Public Class ResultIdentificationDataManager
    Private _connString As String
    Public Property ConnectionString() As String
        Get
            Return _connString
        End Get
        Set(ByVal Value As String)
            ' Keeps the connection in step so later fills use the new string.
            _connString = value
            OleDbConnection1.ConnectionString = _connString
        End Set
    End Property
    Public Function GetResultaatInfo_All() As ResultIdentificationDataSet
        GetResultaatInfo_All = New ResultIdentificationDataSet
        ' Applies no filter, unlike GetResultaatInfo_ByID, which uses the same adapter.
        Me.OleDbdaResultaatInfo.Fill(GetResultaatInfo_All.ResultaatInfo)
    End Function
    Public Function GetResultaat_All() As ResultIdentificationDataSet
        GetResultaat_All = New ResultIdentificationDataSet
        Dim tmpSelect As String = ""
        Try
            ' The saved text is needed so the Finally block can put back the filtered query.
            tmpSelect = Me.OleDbdaResultaat.SelectCommand.CommandText
            ' The stored query filters on ResultaatID. Cut the text just before the first
            ' uppercase WHERE (the search is case-sensitive) so all rows come back.
            If InStr(Me.OleDbdaResultaat.SelectCommand.CommandText, "WHERE", CompareMethod.Binary) > 0 Then
                ' remove parameter and WHERE clause
                Me.OleDbdaResultaat.SelectCommand.Parameters.RemoveAt(0)
                ' Left keeps the InStr minus one characters before WHERE. For example, in "SELECT
                ' * FROM t WHERE x=?" WHERE starts at 17, so the first 16 characters, "SELECT *
                ' FROM t ", remain.
                Me.OleDbdaResultaat.SelectCommand.CommandText = Left( _
                    Me.OleDbdaResultaat.SelectCommand.CommandText, InStr(Me.OleDbdaResultaat.SelectCommand.CommandText, "WHERE", _
                    CompareMethod.Binary) - 1)
            End If
            Me.OleDbdaResultaat.Fill(GetResultaat_All.Resultaat)
        Catch ex As Exception
            ' Errors still reach the caller, and the Finally block runs either way.
            Throw ex
        Finally
            Me.OleDbdaResultaat.SelectCommand.CommandText = tmpSelect
            ' Re-adds the ResultaatID parameter (Char, 50), so GetResultaat_ByResultaatID again
            ' finds it at index 0.
            Me.OleDbdaResultaat.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("@ResultaatID", OleDb.OleDbType.Char, 50, "ResultaatID"))
        End Try
    End Function
    Public Function GetResultaat_ByResultaatID(ByVal pResultaatID As String) As ResultIdentificationDataSet
        GetResultaat_ByResultaatID = New ResultIdentificationDataSet
        ' Relies on the parameter at index 0, which GetResultaat_All restores after its run.
        Me.OleDbdaResultaat.SelectCommand.Parameters(0).Value = pResultaatID
        Me.OleDbdaResultaat.Fill(GetResultaat_ByResultaatID.Resultaat)
    End Function
    Public Function GetResultsView_All() As ResultIdentificationDataSet
        GetResultsView_All = New ResultIdentificationDataSet
        Me.OleDbdaResultsView.Fill(GetResultsView_All.ResultsView)
    End Function
    Public Function GetResultsView_ByResultaatID(ByVal pResultaatID As String) As ResultIdentificationDataSet
        GetResultsView_ByResultaatID = New ResultIdentificationDataSet
        Dim tmpSelect As String = Me.OleDbdaResultsView.SelectCommand.CommandText
        Try
            If Me.OleDbdaResultsView.SelectCommand.Parameters.Count = 0 Then
                ' When there are no parameters, the stored text is treated as unfiltered. A WHERE
                ' clause on tblResultaat.ResultaatID is appended, together with its parameter.
                Me.OleDbdaResultsView.SelectCommand.CommandText = tmpSelect & " WHERE     (tblResultaat.ResultaatID = @ResultaatID)"
                Me.OleDbdaResultsView.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("@ResultaatID", OleDb.OleDbType.Char, 50, "tblResultaat.ResultaatID"))
            End If
            ' OleDb binds by position, so index 0 matches the single placeholder.
            Me.OleDbdaResultsView.SelectCommand.Parameters(0).Value = pResultaatID
            Me.OleDbdaResultsView.Fill(GetResultsView_ByResultaatID.ResultsView)
        Catch ex As Exception
            Throw ex
        Finally
            ' Removes the parameter and restores the saved text, leaving the adapter unfiltered
            ' for GetResultsView_All.
            Me.OleDbdaResultsView.SelectCommand.Parameters.RemoveAt(0)
            Me.OleDbdaResultsView.SelectCommand.CommandText = tmpSelect
        End Try
    End Function
    Public Function GetResultaatInfo_ByID(ByVal pID As String) As ResultIdentificationDataSet
        GetResultaatInfo_ByID = New ResultIdentificationDataSet
        Dim tmpSelect As String = Me.OleDbdaResultaatInfo.SelectCommand.CommandText
        Try
            If Me.OleDbdaResultaatInfo.SelectCommand.Parameters.Count = 0 Then
                ' Filters on the ID column, even though the parameter is named @ResultaatID.
                Me.OleDbdaResultaatInfo.SelectCommand.CommandText = tmpSelect & " WHERE     (tblResultaatInfo.ID = @ResultaatID)"
                Me.OleDbdaResultaatInfo.SelectCommand.Parameters.Add(New OleDb.OleDbParameter("@ResultaatID", OleDb.OleDbType.Char, 50, "tblResultaatInfo.ID"))
            End If
            Me.OleDbdaResultaatInfo.SelectCommand.Parameters(0).Value = pID
            Me.OleDbdaResultaatInfo.Fill(GetResultaatInfo_ByID.ResultaatInfo)
        Catch ex As Exception
            Throw ex
        Finally
            ' Restores the unfiltered form that GetResultaatInfo_All fills with.
            Me.OleDbdaResultaatInfo.SelectCommand.Parameters.RemoveAt(0)
            Me.OleDbdaResultaatInfo.SelectCommand.CommandText = tmpSelect
        End Try
    End Function
End Class
