' Reads two lookup tables from an Access database through one shared OleDb connection and returns
' them as typed datasets. Each adapter runs its own SELECT, and its table mapping routes the
' result into a named table of TypologieIdentificationDataSet. The designer sets a default
' connection string, which ConnectionString can replace before any Get call.
Imports System.ComponentModel

Public Class TypologieIdentificationDataManager
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New runs the parameterless constructor, so InitializeComponent has built the
        ' adapters before the component joins the container.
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

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Component overrides dispose to clean up the component list.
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
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbdaTypologie = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbdaTypologieMeta = New System.Data.OleDb.OleDbDataAdapter
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     Code, Omschrijving, TypologieCode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblBostype"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Per" & _
        "sist Security Info=True"
        '
        'OleDbdaTypologie
        '
        Me.OleDbdaTypologie.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbdaTypologie.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bostype", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Omschrijving", "Omschrijving"), New System.Data.Common.DataColumnMapping("TypologieCode", "TypologieCode")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     Code, Omschrijving" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         cdeBostypologie"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbdaTypologieMeta
        '
        Me.OleDbdaTypologieMeta.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbdaTypologieMeta.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bostypologie", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Code", "Code"), New System.Data.Common.DataColumnMapping("Omschrijving", "Omschrijving")})})

    End Sub
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbdaTypologie As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbdaTypologieMeta As System.Data.OleDb.OleDbDataAdapter

#End Region

    Public Property ConnectionString() As String
        Get
            ' Until the setter runs, this returns Nothing, even though the connection already
            ' holds the designer's string.
            Return _connString
        End Get
        Set(ByVal Value As String)
            _connString = Value
            ' Both adapters share this connection, so the new value changes the source of every
            ' later Get call.
            OleDbConnection1.ConnectionString = _connString
        End Set
    End Property
    Private _connString As String

    Public Function GetBosType_All() As TypologieIdentificationDataSet
        Dim ds As New TypologieIdentificationDataSet
        ' Fill opens and closes the connection itself when it is closed, and every other table of
        ' the returned set stays empty.
        Me.OleDbdaTypologie.Fill(ds.Bostype)
        Return ds
    End Function

    Public Function GetBosTypologie_All() As TypologieIdentificationDataSet
        Dim ds As New TypologieIdentificationDataSet
        ' The mapping sends the cdeBostypologie rows into the Bostypologie table of a new dataset,
        ' so each call returns a separate copy.
        Me.OleDbdaTypologieMeta.Fill(ds.Bostypologie)
        Return ds
    End Function

End Class
