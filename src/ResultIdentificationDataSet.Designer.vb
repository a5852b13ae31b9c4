Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ResultIdentificationDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ResultIdentificationDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableResultaat As ResultaatDataTable
    
    Private tableResultaatInfo As ResultaatInfoDataTable
    
    Private tableResultsView As ResultsViewDataTable
    
    Private relationResultaatInfo_Resultaat As Global.System.Data.DataRelation
    
    Private relationResultsView_ResultaatInfo As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Resultaat")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatDataTable(ds.Tables("Resultaat")))
            End If
            If (Not (ds.Tables("ResultaatInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatInfoDataTable(ds.Tables("ResultaatInfo")))
            End If
            If (Not (ds.Tables("ResultsView")) Is Nothing) Then
                MyBase.Tables.Add(New ResultsViewDataTable(ds.Tables("ResultsView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Resultaat() As ResultaatDataTable
        Get
            Return Me.tableResultaat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResultaatInfo() As ResultaatInfoDataTable
        Get
            Return Me.tableResultaatInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResultsView() As ResultsViewDataTable
        Get
            Return Me.tableResultsView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ResultIdentificationDataSet = CType(MyBase.Clone,ResultIdentificationDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Resultaat")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatDataTable(ds.Tables("Resultaat")))
            End If
            If (Not (ds.Tables("ResultaatInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatInfoDataTable(ds.Tables("ResultaatInfo")))
            End If
            If (Not (ds.Tables("ResultsView")) Is Nothing) Then
                MyBase.Tables.Add(New ResultsViewDataTable(ds.Tables("ResultsView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableResultaat = CType(MyBase.Tables("Resultaat"),ResultaatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResultaat) Is Nothing) Then
                Me.tableResultaat.InitVars
            End If
        End If
        Me.tableResultaatInfo = CType(MyBase.Tables("ResultaatInfo"),ResultaatInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResultaatInfo) Is Nothing) Then
                Me.tableResultaatInfo.InitVars
            End If
        End If
        Me.tableResultsView = CType(MyBase.Tables("ResultsView"),ResultsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResultsView) Is Nothing) Then
                Me.tableResultsView.InitVars
            End If
        End If
        Me.relationResultaatInfo_Resultaat = Me.Relations("ResultaatInfo_Resultaat")
        Me.relationResultsView_ResultaatInfo = Me.Relations("ResultsView_ResultaatInfo")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ResultIdentificationDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ResultIdentificationDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableResultaat = New ResultaatDataTable()
        MyBase.Tables.Add(Me.tableResultaat)
        Me.tableResultaatInfo = New ResultaatInfoDataTable()
        MyBase.Tables.Add(Me.tableResultaatInfo)
        Me.tableResultsView = New ResultsViewDataTable()
        MyBase.Tables.Add(Me.tableResultsView)
        Me.relationResultaatInfo_Resultaat = New Global.System.Data.DataRelation("ResultaatInfo_Resultaat", New Global.System.Data.DataColumn() {Me.tableResultaatInfo.IDColumn}, New Global.System.Data.DataColumn() {Me.tableResultaat.ResultaatIDColumn}, false)
        Me.Relations.Add(Me.relationResultaatInfo_Resultaat)
        Me.relationResultsView_ResultaatInfo = New Global.System.Data.DataRelation("ResultsView_ResultaatInfo", New Global.System.Data.DataColumn() {Me.tableResultsView.ResultaatIDColumn}, New Global.System.Data.DataColumn() {Me.tableResultaatInfo.IDColumn}, false)
        Me.Relations.Add(Me.relationResultsView_ResultaatInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeResultaat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeResultaatInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeResultsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ResultIdentificationDataSet = New ResultIdentificationDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub ResultaatRowChangeEventHandler(ByVal sender As Object, ByVal e As ResultaatRowChangeEvent)
    
    Public Delegate Sub ResultaatInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ResultaatInfoRowChangeEvent)
    
    Public Delegate Sub ResultsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As ResultsViewRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ResultaatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBosType As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnResultaatID As Global.System.Data.DataColumn
        
        Private columnBosTypeNaam As Global.System.Data.DataColumn
        
        Private columnOpmerking As Global.System.Data.DataColumn
        
        Private columnRefMin As Global.System.Data.DataColumn
        
        Private columnRefMax As Global.System.Data.DataColumn
        
        Private columnRompgemeenschap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Resultaat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BosTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultaatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultaatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BosTypeNaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosTypeNaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpmerkingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpmerking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RompgemeenschapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRompgemeenschap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResultaatRow
            Get
                Return CType(Me.Rows(index),ResultaatRow)
            End Get
        End Property
        
        Public Event ResultaatRowChanging As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowChanged As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowDeleting As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowDeleted As ResultaatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResultaatRow(ByVal row As ResultaatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResultaatRow( _
                    ByVal BosType As String,  _
                    ByVal Score As Double,  _
                    ByVal parentResultaatInfoRowByResultaatInfo_Resultaat As ResultaatInfoRow,  _
                    ByVal BosTypeNaam As String,  _
                    ByVal Opmerking As String,  _
                    ByVal RefMin As Double,  _
                    ByVal RefMax As Double,  _
                    ByVal Rompgemeenschap As Boolean) As ResultaatRow
            Dim rowResultaatRow As ResultaatRow = CType(Me.NewRow,ResultaatRow)
            Dim columnValuesArray() As Object = New Object() {BosType, Score, Nothing, BosTypeNaam, Opmerking, RefMin, RefMax, Rompgemeenschap}
            If (Not (parentResultaatInfoRowByResultaatInfo_Resultaat) Is Nothing) Then
                columnValuesArray(2) = parentResultaatInfoRowByResultaatInfo_Resultaat(0)
            End If
            rowResultaatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResultaatRow)
            Return rowResultaatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBosTypeResultaatID(ByVal BosType As String, ByVal ResultaatID As String) As ResultaatRow
            Return CType(Me.Rows.Find(New Object() {BosType, ResultaatID}),ResultaatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResultaatDataTable = CType(MyBase.Clone,ResultaatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResultaatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBosType = MyBase.Columns("BosType")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnResultaatID = MyBase.Columns("ResultaatID")
            Me.columnBosTypeNaam = MyBase.Columns("BosTypeNaam")
            Me.columnOpmerking = MyBase.Columns("Opmerking")
            Me.columnRefMin = MyBase.Columns("RefMin")
            Me.columnRefMax = MyBase.Columns("RefMax")
            Me.columnRompgemeenschap = MyBase.Columns("Rompgemeenschap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBosType = New Global.System.Data.DataColumn("BosType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosType)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnResultaatID = New Global.System.Data.DataColumn("ResultaatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultaatID)
            Me.columnBosTypeNaam = New Global.System.Data.DataColumn("BosTypeNaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosTypeNaam)
            Me.columnOpmerking = New Global.System.Data.DataColumn("Opmerking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpmerking)
            Me.columnRefMin = New Global.System.Data.DataColumn("RefMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMin)
            Me.columnRefMax = New Global.System.Data.DataColumn("RefMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMax)
            Me.columnRompgemeenschap = New Global.System.Data.DataColumn("Rompgemeenschap", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRompgemeenschap)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBosType, Me.columnResultaatID}, true))
            Me.columnBosType.AllowDBNull = false
            Me.columnBosType.MaxLength = 5
            Me.columnResultaatID.AllowDBNull = false
            Me.columnResultaatID.MaxLength = 50
            Me.columnBosTypeNaam.MaxLength = 255
            Me.columnOpmerking.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResultaatRow() As ResultaatRow
            Return CType(Me.NewRow,ResultaatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResultaatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResultaatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResultaatRowChangedEvent) Is Nothing) Then
                RaiseEvent ResultaatRowChanged(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResultaatRowChangingEvent) Is Nothing) Then
                RaiseEvent ResultaatRowChanging(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResultaatRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResultaatRowDeleted(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResultaatRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResultaatRowDeleting(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResultaatRow(ByVal row As ResultaatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ResultIdentificationDataSet = New ResultIdentificationDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResultaatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ResultaatInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOpnameID As Global.System.Data.DataColumn
        
        Private columnBostypologieCode As Global.System.Data.DataColumn
        
        Private columnAnalyseDatum As Global.System.Data.DataColumn
        
        Private columnm As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSchaal As Global.System.Data.DataColumn
        
        Private columnBostypologie As Global.System.Data.DataColumn
        
        Private columnRELIEVE_CDE As Global.System.Data.DataColumn
        
        Private columnRELIEVE_DTE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResultaatInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpnameIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpnameID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BostypologieCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBostypologieCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalyseDatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalyseDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SchaalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchaal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BostypologieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBostypologie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RELIEVE_CDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELIEVE_CDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RELIEVE_DTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELIEVE_DTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResultaatInfoRow
            Get
                Return CType(Me.Rows(index),ResultaatInfoRow)
            End Get
        End Property
        
        Public Event ResultaatInfoRowChanging As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowChanged As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowDeleting As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowDeleted As ResultaatInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResultaatInfoRow(ByVal row As ResultaatInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResultaatInfoRow( _
                    ByVal parentResultsViewRowByResultsView_ResultaatInfo As ResultsViewRow,  _
                    ByVal OpnameID As Integer,  _
                    ByVal BostypologieCode As String,  _
                    ByVal AnalyseDatum As Date,  _
                    ByVal m As Double,  _
                    ByVal Description As String,  _
                    ByVal Schaal As String,  _
                    ByVal Bostypologie As String,  _
                    ByVal RELIEVE_CDE As String,  _
                    ByVal RELIEVE_DTE As Date) As ResultaatInfoRow
            Dim rowResultaatInfoRow As ResultaatInfoRow = CType(Me.NewRow,ResultaatInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OpnameID, BostypologieCode, AnalyseDatum, m, Description, Schaal, Bostypologie, RELIEVE_CDE, RELIEVE_DTE}
            If (Not (parentResultsViewRowByResultsView_ResultaatInfo) Is Nothing) Then
                columnValuesArray(0) = parentResultsViewRowByResultsView_ResultaatInfo(0)
            End If
            rowResultaatInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResultaatInfoRow)
            Return rowResultaatInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As ResultaatInfoRow
            Return CType(Me.Rows.Find(New Object() {ID}),ResultaatInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResultaatInfoDataTable = CType(MyBase.Clone,ResultaatInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResultaatInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOpnameID = MyBase.Columns("OpnameID")
            Me.columnBostypologieCode = MyBase.Columns("BostypologieCode")
            Me.columnAnalyseDatum = MyBase.Columns("AnalyseDatum")
            Me.columnm = MyBase.Columns("m")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSchaal = MyBase.Columns("Schaal")
            Me.columnBostypologie = MyBase.Columns("Bostypologie")
            Me.columnRELIEVE_CDE = MyBase.Columns("RELIEVE_CDE")
            Me.columnRELIEVE_DTE = MyBase.Columns("RELIEVE_DTE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOpnameID = New Global.System.Data.DataColumn("OpnameID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpnameID)
            Me.columnBostypologieCode = New Global.System.Data.DataColumn("BostypologieCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBostypologieCode)
            Me.columnAnalyseDatum = New Global.System.Data.DataColumn("AnalyseDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalyseDatum)
            Me.columnm = New Global.System.Data.DataColumn("m", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSchaal = New Global.System.Data.DataColumn("Schaal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchaal)
            Me.columnBostypologie = New Global.System.Data.DataColumn("Bostypologie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBostypologie)
            Me.columnRELIEVE_CDE = New Global.System.Data.DataColumn("RELIEVE_CDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELIEVE_CDE)
            Me.columnRELIEVE_DTE = New Global.System.Data.DataColumn("RELIEVE_DTE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELIEVE_DTE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
            Me.columnOpnameID.AllowDBNull = false
            Me.columnBostypologieCode.AllowDBNull = false
            Me.columnBostypologieCode.MaxLength = 5
            Me.columnm.AllowDBNull = false
            Me.columnDescription.MaxLength = 255
            Me.columnSchaal.MaxLength = 255
            Me.columnBostypologie.MaxLength = 250
            Me.columnRELIEVE_CDE.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResultaatInfoRow() As ResultaatInfoRow
            Return CType(Me.NewRow,ResultaatInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResultaatInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResultaatInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResultaatInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowChanged(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResultaatInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowChanging(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResultaatInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowDeleted(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResultaatInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowDeleting(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResultaatInfoRow(ByVal row As ResultaatInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ResultIdentificationDataSet = New ResultIdentificationDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResultaatInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ResultsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnResultaatID As Global.System.Data.DataColumn
        
        Private columnRELIEVE_NR As Global.System.Data.DataColumn
        
        Private columnRELIEVE_CDE As Global.System.Data.DataColumn
        
        Private columnRELIEVE_DTE As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnAnalyseDatum As Global.System.Data.DataColumn
        
        Private columnBostypologieCode As Global.System.Data.DataColumn
        
        Private columnBosTypologieNaam As Global.System.Data.DataColumn
        
        Private columnOpmerking As Global.System.Data.DataColumn
        
        Private columnm As Global.System.Data.DataColumn
        
        Private columnBosType As Global.System.Data.DataColumn
        
        Private columnBostypenaam As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnRefMin As Global.System.Data.DataColumn
        
        Private columnRefMax As Global.System.Data.DataColumn
        
        Private columnRompgemeenschap As Global.System.Data.DataColumn
        
        Private columnChart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResultsView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultaatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultaatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RELIEVE_NRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELIEVE_NR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RELIEVE_CDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELIEVE_CDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RELIEVE_DTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELIEVE_DTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalyseDatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnalyseDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BostypologieCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBostypologieCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BosTypologieNaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosTypologieNaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpmerkingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpmerking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BosTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BostypenaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBostypenaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RompgemeenschapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRompgemeenschap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResultsViewRow
            Get
                Return CType(Me.Rows(index),ResultsViewRow)
            End Get
        End Property
        
        Public Event ResultsViewRowChanging As ResultsViewRowChangeEventHandler
        
        Public Event ResultsViewRowChanged As ResultsViewRowChangeEventHandler
        
        Public Event ResultsViewRowDeleting As ResultsViewRowChangeEventHandler
        
        Public Event ResultsViewRowDeleted As ResultsViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResultsViewRow(ByVal row As ResultsViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResultsViewRow( _
                    ByVal ResultaatID As String,  _
                    ByVal RELIEVE_CDE As String,  _
                    ByVal RELIEVE_DTE As Date,  _
                    ByVal Description As String,  _
                    ByVal AnalyseDatum As Date,  _
                    ByVal BostypologieCode As String,  _
                    ByVal BosTypologieNaam As String,  _
                    ByVal Opmerking As String,  _
                    ByVal m As Double,  _
                    ByVal BosType As String,  _
                    ByVal Bostypenaam As String,  _
                    ByVal Score As Double,  _
                    ByVal RefMin As Double,  _
                    ByVal RefMax As Double,  _
                    ByVal Rompgemeenschap As Short,  _
                    ByVal Chart() As Byte) As ResultsViewRow
            Dim rowResultsViewRow As ResultsViewRow = CType(Me.NewRow,ResultsViewRow)
            Dim columnValuesArray() As Object = New Object() {ResultaatID, Nothing, RELIEVE_CDE, RELIEVE_DTE, Description, AnalyseDatum, BostypologieCode, BosTypologieNaam, Opmerking, m, BosType, Bostypenaam, Score, RefMin, RefMax, Rompgemeenschap, Chart}
            rowResultsViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResultsViewRow)
            Return rowResultsViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResultsViewDataTable = CType(MyBase.Clone,ResultsViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResultsViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnResultaatID = MyBase.Columns("ResultaatID")
            Me.columnRELIEVE_NR = MyBase.Columns("RELIEVE_NR")
            Me.columnRELIEVE_CDE = MyBase.Columns("RELIEVE_CDE")
            Me.columnRELIEVE_DTE = MyBase.Columns("RELIEVE_DTE")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAnalyseDatum = MyBase.Columns("AnalyseDatum")
            Me.columnBostypologieCode = MyBase.Columns("BostypologieCode")
            Me.columnBosTypologieNaam = MyBase.Columns("BosTypologieNaam")
            Me.columnOpmerking = MyBase.Columns("Opmerking")
            Me.columnm = MyBase.Columns("m")
            Me.columnBosType = MyBase.Columns("BosType")
            Me.columnBostypenaam = MyBase.Columns("Bostypenaam")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnRefMin = MyBase.Columns("RefMin")
            Me.columnRefMax = MyBase.Columns("RefMax")
            Me.columnRompgemeenschap = MyBase.Columns("Rompgemeenschap")
            Me.columnChart = MyBase.Columns("Chart")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnResultaatID = New Global.System.Data.DataColumn("ResultaatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultaatID)
            Me.columnRELIEVE_NR = New Global.System.Data.DataColumn("RELIEVE_NR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELIEVE_NR)
            Me.columnRELIEVE_CDE = New Global.System.Data.DataColumn("RELIEVE_CDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELIEVE_CDE)
            Me.columnRELIEVE_DTE = New Global.System.Data.DataColumn("RELIEVE_DTE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRELIEVE_DTE)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAnalyseDatum = New Global.System.Data.DataColumn("AnalyseDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalyseDatum)
            Me.columnBostypologieCode = New Global.System.Data.DataColumn("BostypologieCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBostypologieCode)
            Me.columnBosTypologieNaam = New Global.System.Data.DataColumn("BosTypologieNaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosTypologieNaam)
            Me.columnOpmerking = New Global.System.Data.DataColumn("Opmerking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpmerking)
            Me.columnm = New Global.System.Data.DataColumn("m", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.columnBosType = New Global.System.Data.DataColumn("BosType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosType)
            Me.columnBostypenaam = New Global.System.Data.DataColumn("Bostypenaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBostypenaam)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnRefMin = New Global.System.Data.DataColumn("RefMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMin)
            Me.columnRefMax = New Global.System.Data.DataColumn("RefMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMax)
            Me.columnRompgemeenschap = New Global.System.Data.DataColumn("Rompgemeenschap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRompgemeenschap)
            Me.columnChart = New Global.System.Data.DataColumn("Chart", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChart)
            Me.columnResultaatID.MaxLength = 50
            Me.columnRELIEVE_NR.AutoIncrement = true
            Me.columnRELIEVE_CDE.MaxLength = 50
            Me.columnDescription.MaxLength = 250
            Me.columnBostypologieCode.MaxLength = 50
            Me.columnBosTypologieNaam.MaxLength = 250
            Me.columnOpmerking.MaxLength = 250
            Me.columnBosType.MaxLength = 50
            Me.columnBostypenaam.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResultsViewRow() As ResultsViewRow
            Return CType(Me.NewRow,ResultsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResultsViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResultsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResultsViewRowChangedEvent) Is Nothing) Then
                RaiseEvent ResultsViewRowChanged(Me, New ResultsViewRowChangeEvent(CType(e.Row,ResultsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResultsViewRowChangingEvent) Is Nothing) Then
                RaiseEvent ResultsViewRowChanging(Me, New ResultsViewRowChangeEvent(CType(e.Row,ResultsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResultsViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResultsViewRowDeleted(Me, New ResultsViewRowChangeEvent(CType(e.Row,ResultsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResultsViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResultsViewRowDeleting(Me, New ResultsViewRowChangeEvent(CType(e.Row,ResultsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResultsViewRow(ByVal row As ResultsViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ResultIdentificationDataSet = New ResultIdentificationDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResultsViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResultaatRow
        Inherits Global.System.Data.DataRow
        
        Private tableResultaat As ResultaatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResultaat = CType(Me.Table,ResultaatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BosType() As String
            Get
                Return CType(Me(Me.tableResultaat.BosTypeColumn),String)
            End Get
            Set
                Me(Me.tableResultaat.BosTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.ScoreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Score' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultaatID() As String
            Get
                Return CType(Me(Me.tableResultaat.ResultaatIDColumn),String)
            End Get
            Set
                Me(Me.tableResultaat.ResultaatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BosTypeNaam() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.BosTypeNaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BosTypeNaam' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.BosTypeNaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opmerking() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.OpmerkingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opmerking' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.OpmerkingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefMin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.RefMinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMin' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.RefMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.RefMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMax' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.RefMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rompgemeenschap() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.RompgemeenschapColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rompgemeenschap' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.RompgemeenschapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultaatInfoRow() As ResultaatInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResultaatInfo_Resultaat")),ResultaatInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResultaatInfo_Resultaat"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.ScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tableResultaat.ScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBosTypeNaamNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.BosTypeNaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBosTypeNaamNull()
            Me(Me.tableResultaat.BosTypeNaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpmerkingNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.OpmerkingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpmerkingNull()
            Me(Me.tableResultaat.OpmerkingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefMinNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.RefMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefMinNull()
            Me(Me.tableResultaat.RefMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefMaxNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.RefMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefMaxNull()
            Me(Me.tableResultaat.RefMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRompgemeenschapNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.RompgemeenschapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRompgemeenschapNull()
            Me(Me.tableResultaat.RompgemeenschapColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResultaatInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableResultaatInfo As ResultaatInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResultaatInfo = CType(Me.Table,ResultaatInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableResultaatInfo.IDColumn),String)
            End Get
            Set
                Me(Me.tableResultaatInfo.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpnameID() As Integer
            Get
                Return CType(Me(Me.tableResultaatInfo.OpnameIDColumn),Integer)
            End Get
            Set
                Me(Me.tableResultaatInfo.OpnameIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BostypologieCode() As String
            Get
                Return CType(Me(Me.tableResultaatInfo.BostypologieCodeColumn),String)
            End Get
            Set
                Me(Me.tableResultaatInfo.BostypologieCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalyseDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.AnalyseDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalyseDatum' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.AnalyseDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m() As Double
            Get
                Return CType(Me(Me.tableResultaatInfo.mColumn),Double)
            End Get
            Set
                Me(Me.tableResultaatInfo.mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schaal() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.SchaalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schaal' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.SchaalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bostypologie() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.BostypologieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bostypologie' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.BostypologieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RELIEVE_CDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.RELIEVE_CDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELIEVE_CDE' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.RELIEVE_CDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RELIEVE_DTE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.RELIEVE_DTEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELIEVE_DTE' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.RELIEVE_DTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultsViewRow() As ResultsViewRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResultsView_ResultaatInfo")),ResultsViewRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResultsView_ResultaatInfo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseDatumNull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.AnalyseDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseDatumNull()
            Me(Me.tableResultaatInfo.AnalyseDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableResultaatInfo.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchaalNull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.SchaalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchaalNull()
            Me(Me.tableResultaatInfo.SchaalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBostypologieNull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.BostypologieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBostypologieNull()
            Me(Me.tableResultaatInfo.BostypologieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRELIEVE_CDENull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.RELIEVE_CDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRELIEVE_CDENull()
            Me(Me.tableResultaatInfo.RELIEVE_CDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRELIEVE_DTENull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.RELIEVE_DTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRELIEVE_DTENull()
            Me(Me.tableResultaatInfo.RELIEVE_DTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResultaatRows() As ResultaatRow()
            If (Me.Table.ChildRelations("ResultaatInfo_Resultaat") Is Nothing) Then
                Return New ResultaatRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResultaatInfo_Resultaat")),ResultaatRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResultsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableResultsView As ResultsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResultsView = CType(Me.Table,ResultsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultaatID() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.ResultaatIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultaatID' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.ResultaatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RELIEVE_NR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RELIEVE_NRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELIEVE_NR' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RELIEVE_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RELIEVE_CDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RELIEVE_CDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELIEVE_CDE' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RELIEVE_CDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RELIEVE_DTE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RELIEVE_DTEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELIEVE_DTE' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RELIEVE_DTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalyseDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.AnalyseDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnalyseDatum' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.AnalyseDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BostypologieCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.BostypologieCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BostypologieCode' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.BostypologieCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BosTypologieNaam() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.BosTypologieNaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BosTypologieNaam' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.BosTypologieNaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opmerking() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.OpmerkingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opmerking' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.OpmerkingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.mColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BosType() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.BosTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BosType' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.BosTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bostypenaam() As String
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.BostypenaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bostypenaam' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.BostypenaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.ScoreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Score' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefMin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RefMinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMin' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RefMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RefMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMax' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RefMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rompgemeenschap() As Short
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.RompgemeenschapColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rompgemeenschap' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.RompgemeenschapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chart() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableResultsView.ChartColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chart' in table 'ResultsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultsView.ChartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultaatIDNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.ResultaatIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultaatIDNull()
            Me(Me.tableResultsView.ResultaatIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRELIEVE_NRNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RELIEVE_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRELIEVE_NRNull()
            Me(Me.tableResultsView.RELIEVE_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRELIEVE_CDENull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RELIEVE_CDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRELIEVE_CDENull()
            Me(Me.tableResultsView.RELIEVE_CDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRELIEVE_DTENull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RELIEVE_DTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRELIEVE_DTENull()
            Me(Me.tableResultsView.RELIEVE_DTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableResultsView.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseDatumNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.AnalyseDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseDatumNull()
            Me(Me.tableResultsView.AnalyseDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBostypologieCodeNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.BostypologieCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBostypologieCodeNull()
            Me(Me.tableResultsView.BostypologieCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBosTypologieNaamNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.BosTypologieNaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBosTypologieNaamNull()
            Me(Me.tableResultsView.BosTypologieNaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpmerkingNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.OpmerkingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpmerkingNull()
            Me(Me.tableResultsView.OpmerkingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.mColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmNull()
            Me(Me.tableResultsView.mColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBosTypeNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.BosTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBosTypeNull()
            Me(Me.tableResultsView.BosTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBostypenaamNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.BostypenaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBostypenaamNull()
            Me(Me.tableResultsView.BostypenaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.ScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tableResultsView.ScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefMinNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RefMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefMinNull()
            Me(Me.tableResultsView.RefMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefMaxNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RefMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefMaxNull()
            Me(Me.tableResultsView.RefMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRompgemeenschapNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.RompgemeenschapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRompgemeenschapNull()
            Me(Me.tableResultsView.RompgemeenschapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChartNull() As Boolean
            Return Me.IsNull(Me.tableResultsView.ChartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChartNull()
            Me(Me.tableResultsView.ChartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResultaatInfoRows() As ResultaatInfoRow()
            If (Me.Table.ChildRelations("ResultsView_ResultaatInfo") Is Nothing) Then
                Return New ResultaatInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ResultsView_ResultaatInfo")),ResultaatInfoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResultaatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResultaatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResultaatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResultaatInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResultaatInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResultaatInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResultsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResultsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResultsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
