' Wraps two shared OleDb data adapters, one for tblSchaal and one for tblSchaalWaarde, and returns
' each query's rows in a new SchaalIdentificationDataSet. The filtered lookups change the
' adapter's shared SelectCommand for one Fill by appending a WHERE or AND clause and adding
' positional parameters, then restore it in a Finally block. Every method relies on the previous
' call having put the command back to its base form. Calls on one instance must not overlap, since
' they all edit the same command objects.
Imports System.Data.OleDb


Public Class SchaalIdentificationDataManager
    ''' <summary>
    ''' Base SELECT for the Schaal adapter, with a trailing space so a clause can be appended. It is
    ''' used only by GetSchaalID_BySchaal to reset the command text.
    ''' </summary>
    Private Const cSchaalSelectString As String = "SELECT ID, Schaal FROM tblSchaal "
    Private _connString As String

    Public Property ConnectionString As String
        Get
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' Setting the property also writes the value straight onto OleDbConnection1, so it
            ' must be set before any Get method is called.
            OleDbConnection1.ConnectionString = _connString
        End Set
    End Property


    'Gets all records from the tblSchaal table
    '=========================================
    Public Function GetSchaal_All() As SchaalIdentificationDataSet
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet
        ' Runs the adapter's command exactly as it currently stands, with no filter, so it depends
        ' on the other methods having restored the base text.
        Me.OleDbdaSchaal.Fill(dsSchaalIdentification.Schaal)
        Return dsSchaalIdentification
    End Function

    'Gets a single record from the tblSchaal table
    '=============================================
    Public Function GetSchaal_BySchaalID(ByVal pID As Integer) As SchaalIdentificationDataSet
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet
        ' The unfiltered text is kept so the Finally block can put it back whether or not Fill
        ' succeeds.
        Dim sSelectCommand As String = Me.OleDbdaSchaal.SelectCommand.CommandText
        Try
            Me.OleDbdaSchaal.SelectCommand.CommandText = sSelectCommand & " WHERE ID=?"
            Me.OleDbdaSchaal.SelectCommand.Parameters.Add(New OleDbParameter("@ID", OleDbType.Integer, 11, "ID"))
            Me.OleDbdaSchaal.SelectCommand.Parameters(0).Value = pID
            Me.OleDbdaSchaal.Fill(dsSchaalIdentification.Schaal)
        Catch excep As Exception
            Throw excep
        Finally
            ' Undoes both changes: the text loses the WHERE clause and the parameter added above
            ' goes. RemoveAt(0) assumes that parameter is the only one on the command.
            Me.OleDbdaSchaal.SelectCommand.CommandText = sSelectCommand
            Me.OleDbdaSchaal.SelectCommand.Parameters.RemoveAt(0)
        End Try

        Return dsSchaalIdentification
    End Function

    'Gets all records from the tblSchaalWaarde table
    '===============================================
    Public Function GetSchaalWaarde_All() As SchaalIdentificationDataSet
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet
        Dim sSelectcommand As String = Me.OleDbdaSchaalWaarde.SelectCommand.CommandText
        Try
            ' The SchaalWaarde command may carry a WHERE clause with one parameter, which
            ' GetSchaalWaarde_BySchaalCode fills in. InStr returns the 1-based position of
            ' "WHERE", so if it starts at character 40, Left$ keeps the first 39 characters, the
            ' text before the clause.
            If InStr(Me.OleDbdaSchaalWaarde.SelectCommand.CommandText, "WHERE") > 0 Then
                Me.OleDbdaSchaalWaarde.SelectCommand.Parameters.RemoveAt(0)
                Me.OleDbdaSchaalWaarde.SelectCommand.CommandText = Left$(Me.OleDbdaSchaalWaarde.SelectCommand.CommandText, InStr(Me.OleDbdaSchaalWaarde.SelectCommand.CommandText, "WHERE") - 1)
            End If
            Me.OleDbdaSchaalWaarde.Fill(dsSchaalIdentification.SchaalWaarde)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSchaalWaarde.SelectCommand.CommandText = sSelectcommand
            ' Puts the original text back and adds a single SchaalCode parameter, so
            ' GetSchaalWaarde_BySchaalCode finds Parameters(0) again.
            Me.OleDbdaSchaalWaarde.SelectCommand.Parameters.Add(New OleDbParameter("@SchaalCode", OleDbType.Integer, 11, "SchaalCode"))
        End Try

        Return dsSchaalIdentification
    End Function

    'Gets all SchaalWaardes for a particular Schaal
    '===============================================
    Public Function GetSchaalWaarde_BySchaalCode(ByVal pSchaalCode As Integer)
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet


        ' Sets only the value of the existing first parameter. This needs the base SchaalWaarde
        ' command to already have its WHERE clause and that parameter in place.
        Me.OleDbdaSchaalWaarde.SelectCommand.Parameters(0).Value = pSchaalCode
        Me.OleDbdaSchaalWaarde.Fill(dsSchaalIdentification.SchaalWaarde)


        Return dsSchaalIdentification
    End Function

    Public Function GetSchaalID_BySchaal(ByVal pSchaal As String)
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet

        Dim sSelectCommand As System.Data.OleDb.OleDbCommand = Me.OleDbdaSchaal.SelectCommand
        ' This edits the shared command object directly; the unfiltered text is not saved first.
        sSelectCommand.CommandText = sSelectCommand.CommandText & " WHERE Schaal = @Schaal"

        Me.OleDbdaSchaal.SelectCommand.Parameters.Add(New OleDbParameter("@Schaal", OleDbType.Variant, 255, "Schaal"))
        Me.OleDbdaSchaal.SelectCommand.Parameters("@Schaal").Value = pSchaal

        Try
            Me.OleDbdaSchaal.Fill(dsSchaalIdentification.Schaal)
        Finally
            ' The Count check keeps RemoveAt from failing when the parameter collection is already
            ' empty.
            If Me.OleDbdaSchaal.SelectCommand.Parameters.Count > 0 Then
                Me.OleDbdaSchaal.SelectCommand.Parameters.RemoveAt(0)
            End If
            ' Resets to the constant base SELECT rather than to the text the command had before
            ' this call.
            Me.OleDbdaSchaal.SelectCommand.CommandText = cSchaalSelectString
        End Try


        Return dsSchaalIdentification
    End Function

    'Gets SchaalWaarde By CoverCode and SchaalCode
    '=============================================
    Public Function GetSchaalWaarde_ByCoverCodeAndSchaalCode(ByVal pCoverCode As String, ByVal pSchaalCode As Integer)
        Dim dsSchaalIdentification As SchaalIdentificationDataSet = New SchaalIdentificationDataSet
        Dim sSelectCommand As String = Me.OleDbdaSchaalWaarde.SelectCommand.CommandText

        Try
            ' Extends the existing WHERE clause, so the two positional markers bind in order.
            ' Parameters(0) takes the Schaal code and the new Parameters(1) takes the cover code.
            Me.OleDbdaSchaalWaarde.SelectCommand.CommandText = sSelectCommand & " AND Code=?"
            Me.OleDbdaSchaalWaarde.SelectCommand.Parameters.Add(New OleDbParameter("@Code", OleDbType.LongVarChar, 11, "Code"))
            Me.OleDbdaSchaalWaarde.SelectCommand.Parameters(0).Value = pSchaalCode
            Me.OleDbdaSchaalWaarde.SelectCommand.Parameters(1).Value = pCoverCode
            Me.OleDbdaSchaalWaarde.Fill(dsSchaalIdentification.SchaalWaarde)
        Catch excep As Exception
            Throw excep
        Finally
            Me.OleDbdaSchaalWaarde.SelectCommand.CommandText = sSelectCommand
            ' Removes only the cover-code parameter at index 1, leaving the Schaal-code parameter
            ' for later calls.
            Me.OleDbdaSchaalWaarde.SelectCommand.Parameters.RemoveAt(1)
        End Try

        Return dsSchaalIdentification
    End Function


End Class
