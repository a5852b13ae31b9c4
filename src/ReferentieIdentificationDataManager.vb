''' <summary>
''' Loads the rows selected by the Referentie adapter into a new typed dataset, using the connection
''' string set through ConnectionString.
''' </summary>
Public Class ReferentieIdentificationDataManager
    Private _connString As String
    Public Property ConnectionString() As String
        Get
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' Pushes the value to the connection so later fills use it.
            Me.OleDbConnection1.ConnectionString = _connString
        End Set
    End Property
    Public Function GetReferentie_All() As ReferentieIdentificationDataSet
        Dim tmpResult As New ReferentieIdentificationDataSet
        Me.OleDbdaReferentie.Fill(tmpResult.Referentie)
        Return tmpResult
    End Function
End Class
