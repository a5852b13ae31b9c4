Partial Class ReferentieIdentificationDataManager
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If container IsNot Nothing Then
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
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbdaReferentie = New System.Data.OleDb.OleDbDataAdapter
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     SPECIES_NR, TypologieCode AS Typologie, BostypeCode AS BosType, K" & _
            "arBed, IndVal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblReferentie"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Bostypologie.mdb;Pe" & _
            "rsist Security Info=True"
        '
        'OleDbdaReferentie
        '
        Me.OleDbdaReferentie.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbdaReferentie.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Referentie", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SPECIES_NR", "SPECIES_NR"), New System.Data.Common.DataColumnMapping("Typologie", "Typologie"), New System.Data.Common.DataColumnMapping("BosType", "BosType"), New System.Data.Common.DataColumnMapping("KarBed", "KarBed"), New System.Data.Common.DataColumnMapping("IndVal", "IndVal")})})

    End Sub
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbdaReferentie As System.Data.OleDb.OleDbDataAdapter

End Class
