' Wraps one of three ADO.NET connection kinds, ODBC through a DSN name, SqlClient with integrated
' security, or OleDb with a provider and data source, behind the IFlexiConn interface. Every
' method branches on the ConnectieTypes value fixed by the constructor. Each constructor builds a
' connection string and calls ConnectieTest, which opens and closes once and records the outcome.
' Callers then Open, run statements with DoeExecNonQuery or DoeExecQueryDataReader, and Close.
' Exceptions in these steps are caught and reported through IsGeldig and drGeldig, a -1 count or a
' Nothing reader.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Data.OleDb

'=========================================================================================
#Region "lvFlexiCon"
'==============================
Public Module lvFlexiCon

    ''' <summary>
    ''' Values run ViaDSN 0, SqlClientDirect 1, ViaOledb 2.
    ''' </summary>
    Public Enum ConnectieTypes
        ViaDSN
        SqlClientDirect
        ViaOledb
    End Enum
    Public Class Connectie
        Implements IFlexiConn
        ''' <summary>
        ''' Only the connection field matching MijnType is created, and the other two stay Nothing;
        ''' IsGeldig records the last test, open or close, and drGeldig records the last query.
        ''' </summary>
        Private MijnType As ConnectieTypes
        Private IsGeldig As Boolean = False
        Private drGeldig As Boolean = False
        Private DSNConn As Odbc.OdbcConnection
        Private SqlClientConn As System.Data.SqlClient.SqlConnection
        Private OledbConn As System.Data.OleDb.OleDbConnection

#Region "Constructors"
        Sub New(ByVal DSNNaam As String)
            MijnType = ConnectieTypes.ViaDSN
            DSNConn = New System.Data.Odbc.OdbcConnection
            ' A DSNNaam of X gives the connection string "dsn=X".
            DSNConn.ConnectionString = "dsn=" & DSNNaam
            ConnectieTest()
        End Sub

        ''' <summary>
        ''' For SqlClientDirect, Provider is used as the server name and DataSource as the database
        ''' name.
        ''' </summary>
        Sub New(ByVal ConnectieSoort As ConnectieTypes, ByVal Provider As String, ByVal DataSource As String)
            MijnType = ConnectieSoort
            Select Case MijnType
                Case ConnectieTypes.ViaOledb
                    OledbConn = New OleDb.OleDbConnection
                    ' Provider P and source S give "provider=P;Data source=S;Persist Security
                    ' Info=True".
                    OledbConn.ConnectionString = "provider=" & Provider & ";" & _
                                                 "Data source=" & DataSource & ";" & _
                                                 "Persist Security Info=True"
                    ConnectieTest()
                Case ConnectieTypes.SqlClientDirect
                    SqlClientConn = New SqlClient.SqlConnection
                    SqlClientConn.ConnectionString = "server=" & Provider & ";" & _
                                                     "Database=" & DataSource & ";" & _
                                                     "Integrated Security=True"
                    ConnectieTest()
                ' This constructor creates no ODBC connection, so DSNConn stays Nothing and later
                ' Open, Close and query calls fall into their Catch blocks.
                Case ConnectieTypes.ViaDSN
                    IsGeldig = False
            End Select
        End Sub
#End Region ' constructors


#Region "IFlexiConn interface implementation"

#Region "Properties"
        ''' <summary>
        ''' Reports the last recorded outcome, not the live connection state.
        ''' </summary>
        Private ReadOnly Property ConnectieGeldig() As Boolean Implements IFlexiConn.ConnectieGeldig
            Get
                Return IsGeldig
            End Get
        End Property
        Private ReadOnly Property ReaderGeldig() As Boolean Implements IFlexiConn.ReaderGeldig
            Get
                Return (drGeldig)
            End Get
        End Property
        Private ReadOnly Property ConnectieType() As ConnectieTypes Implements IFlexiConn.ConnectieType
            Get
                Return MijnType
            End Get
        End Property
        Private ReadOnly Property ConnectionString() As String Implements IFlexiConn.ConnectionString
            Get
                Return GetConnectionString()
            End Get
        End Property
#End Region ' properties

        Private Sub Open() Implements IFlexiConn.Open
            Try
                Select Case MijnType
                    Case ConnectieTypes.ViaDSN
                        ' Opens only from Closed, so a second Open on an open connection does
                        ' nothing but still sets IsGeldig True.
                        If DSNConn.State = ConnectionState.Closed Then DSNConn.Open()
                    Case ConnectieTypes.SqlClientDirect
                        If SqlClientConn.State = ConnectionState.Closed Then SqlClientConn.Open()
                    Case ConnectieTypes.ViaOledb
                        If OledbConn.State = ConnectionState.Closed Then OledbConn.Open()
                End Select
                IsGeldig = True
            Catch ex As Exception

                IsGeldig = False
            End Try
        End Sub
        Private Sub Close() Implements IFlexiConn.Close
            Try
                Select Case MijnType
                    Case ConnectieTypes.ViaDSN
                        DSNConn.Close()
                    Case ConnectieTypes.SqlClientDirect
                        SqlClientConn.Close()
                    Case ConnectieTypes.ViaOledb
                        OledbConn.Close()
                End Select
                ' Success also sets IsGeldig True, so the flag means the last step worked, not
                ' that the connection is open.
                IsGeldig = True
            Catch ex As System.Exception
                IsGeldig = False
            End Try
        End Sub

#End Region ' IFlexiConn itf implementation


        ''' <summary>
        ''' Leaves the connection closed on success, so Open must be called before any query.
        ''' </summary>
        Private Sub ConnectieTest()
            Try
                Select Case MijnType
                    Case ConnectieTypes.ViaDSN
                        DSNConn.Open()
                        Dim strVoidElement As String = DSNConn.Driver
                        DSNConn.Close()
                    Case ConnectieTypes.SqlClientDirect
                        SqlClientConn.Open()
                        SqlClientConn.Close()
                    Case ConnectieTypes.ViaOledb
                        OledbConn.Open()
                        OledbConn.Close()
                End Select
                IsGeldig = True
            Catch ex As Exception
                IsGeldig = False
            End Try
        End Sub

        ''' <summary>
        ''' Returns an empty string if MijnType matches no branch.
        ''' </summary>
        Private Function GetConnectionString() As String
            Dim strConnectionString As String = String.Empty
            Select Case MijnType
                Case ConnectieTypes.ViaDSN
                    strConnectionString = DSNConn.ConnectionString
                Case ConnectieTypes.SqlClientDirect
                    strConnectionString = SqlClientConn.ConnectionString
                Case ConnectieTypes.ViaOledb
                    strConnectionString = OledbConn.ConnectionString
            End Select
            Return strConnectionString
        End Function


        ''' <summary>
        ''' Runs on the stored connection, which must already be open; otherwise ExecuteNonQuery
        ''' throws and the method returns -1. ExecuteNonQuery also returns -1 for statements other
        ''' than INSERT, UPDATE and DELETE, so ReaderGeldig tells success from failure.
        ''' </summary>
        Private Function DoeExecNonQuery(ByVal QueryString As String) As Integer Implements IFlexiConn.DoeExecNonQuery
            Dim cmd As IDbCommand = Nothing
            Dim iNumAffected As Integer

            Try
                Select Case MijnType
                    Case ConnectieTypes.ViaDSN
                        cmd = New OdbcCommand
                        cmd.CommandText = QueryString
                        cmd.Connection = DSNConn
                        iNumAffected = cmd.ExecuteNonQuery()
                        drGeldig = True
                    Case ConnectieTypes.SqlClientDirect
                        cmd = New SqlCommand
                        cmd.CommandText = QueryString
                        cmd.Connection = SqlClientConn
                        iNumAffected = cmd.ExecuteNonQuery()
                        drGeldig = True
                    Case ConnectieTypes.ViaOledb
                        cmd = New OleDbCommand
                        cmd.CommandText = QueryString
                        cmd.Connection = OledbConn
                        iNumAffected = cmd.ExecuteNonQuery()
                        drGeldig = True
                End Select
                Return iNumAffected
            Catch ex As Exception
                drGeldig = False
                Return -1
            Finally
                ' The command is disposed on both paths, and the connection stays open.
                If cmd IsNot Nothing Then cmd.Dispose()
            End Try

        End Function

        ''' <summary>
        ''' The returned reader keeps the connection busy until the caller closes it; its command is
        ''' not disposed here.
        ''' </summary>
        Private Function DoeExecQueryDataReader(ByVal QueryString As String) As DbDataReader Implements IFlexiConn.DoeExecQueryDataReader
            Dim drRdr As DbDataReader
            Try
                Select Case MijnType
                    Case ConnectieTypes.ViaDSN
                        Dim cmd As New OdbcCommand
                        cmd.CommandText = QueryString
                        cmd.Connection = DSNConn
                        drRdr = cmd.ExecuteReader
                        drGeldig = True
                        Return drRdr
                    Case ConnectieTypes.SqlClientDirect
                        Dim cmd As New SqlCommand
                        Dim dataReader As SqlDataReader
                        cmd.CommandText = QueryString
                        cmd.Connection = SqlClientConn
                        dataReader = cmd.ExecuteReader
                        drGeldig = True
                        Return dataReader
                    Case ConnectieTypes.ViaOledb
                        Dim cmd As New OleDbCommand
                        Dim dataReader As OleDbDataReader
                        cmd.CommandText = QueryString
                        cmd.Connection = OledbConn
                        dataReader = cmd.ExecuteReader
                        drGeldig = True
                        Return dataReader
                End Select
            Catch ex As Odbc.OdbcException
                drGeldig = False
            Catch ex As InvalidOperationException
                drGeldig = False
                IsGeldig = False
            Catch ex As Exception
                drGeldig = False
            End Try
            ' Reached after any caught exception, or when MijnType matches no branch.
            Return Nothing
        End Function

    End Class

#Region "IFlexiConn"
    '==============================
    Public Interface IFlexiConn
        ''' <summary>
        ''' Implemented privately by Connectie, so these members are reachable only through an
        ''' IFlexiConn reference.
        ''' </summary>
        Function DoeExecNonQuery(ByVal QueryString As String) As Integer
        ReadOnly Property ConnectieGeldig() As Boolean
        ReadOnly Property ConnectieType() As ConnectieTypes
        Function DoeExecQueryDataReader(ByVal QueryString As String) As DbDataReader
        ReadOnly Property ReaderGeldig() As Boolean
        ReadOnly Property ConnectionString() As String
        Sub Open()
        Sub Close()
    End Interface
    '==============================
#End Region ' IFlexiConn

End Module
'==============================
#End Region ' lvFlexiCon
'=========================================================================================
