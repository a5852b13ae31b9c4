
''' <summary>
''' Holds two related in-memory tables, Resultaat and ResultaatInfo, as a typed DataSet whose table,
''' row and event classes expose each column as a typed member. InitClass builds the fixed schema
''' and caches the tables and relation in fields. InitVars rebinds those fields by name whenever the
''' underlying objects may have changed: after cloning, binary or XML deserialization, reading XML,
''' or removing a table or relation. The FK_ResultaatInfo_Resultaat relation matches
''' ResultaatInfo.ID to Resultaat.ResultaatID without a foreign-key constraint, and the rows use it
''' to navigate in both directions. Static schema providers add the dataset schema to an
''' XmlSchemaSet unless a byte-identical copy is already there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("ResultMaintenanceDataset"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ResultMaintenanceDataset
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached Resultaat table, set by InitClass and rebound by InitVars; it is Nothing whenever
    ''' Tables holds no table with that name.
    ''' </summary>
    Private tableResultaat As ResultaatDataTable
    
    ''' <summary>
    ''' Cached ResultaatInfo table, kept in step with Tables the same way as the Resultaat field.
    ''' </summary>
    Private tableResultaatInfo As ResultaatInfoDataTable
    
    ''' <summary>
    ''' Cached relation with ResultaatInfo.ID as parent key and Resultaat.ResultaatID as child key;
    ''' InitVars finds it by name, so a relation under any other name leaves this Nothing.
    ''' </summary>
    Private relationFK_ResultaatInfo_Resultaat As System.Data.DataRelation
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode; because the value lives in this
    ''' class and not in the base, Clone has to copy it explicitly.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema between BeginInit and EndInit, then subscribes SchemaChanged to both
    ''' the table and relation collections; subscribing after InitClass means the fields already
    ''' point at the new tables and relation when listening starts.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization path. The base call with false restores state without building the schema,
    ''' so this constructor decides how the schema is formed: a binary stream already carries typed
    ''' tables that only need rebinding, while other streams supply schema text under "XmlSchema"
    ''' that is read first, and the rows are loaded afterwards by GetSerializationData.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing false rebinds only the table and relation fields, because each typed table's
            ' own serialization constructor has already rebound its column fields.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the stored schema defines the tables, not InitClass. Each known table
        ' name is wrapped in a typed table that starts with no columns, and the Merge with
        ' MissingSchemaAction.Add then copies the columns, constraints and relations into those
        ' wrappers.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Resultaat")) Is Nothing) Then
                ' A table name missing from the stored schema is skipped, so its field is Nothing
                ' after InitVars.
                MyBase.Tables.Add(New ResultaatDataTable(ds.Tables("Resultaat")))
            End If
            If (Not (ds.Tables("ResultaatInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatInfoDataTable(ds.Tables("ResultaatInfo")))
            End If
            ' Dataset-level settings come from the stored schema before merging; the wrapper
            ' tables inherit whichever of them their copy constructor did not set explicitly.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Points the cached table, column and relation fields at the objects the merge
            ' produced.
            Me.InitVars
        Else
            ' ExcludeSchema: the stored schema text is read straight into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after one of the branches above has put the schema in place.
        Me.GetSerializationData(info, context)
        ' Attached last, as in the default constructor, so that removals of tables or relations
        ' after loading rebind the cached fields.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the Resultaat table. It is hidden from property browsing, and the designer
    ''' serializes its content instead of replacing the object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Resultaat() As ResultaatDataTable
        Get
            Return Me.tableResultaat
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to ResultaatInfo; it returns Nothing once that table has been removed, because
    ''' SchemaChanged then reruns InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResultaatInfo() As ResultaatInfoDataTable
        Get
            Return Me.tableResultaatInfo
        End Get
    End Property
    
    ''' <summary>
    ''' Browsable and visible at design time so the mode can be chosen there; the value is kept only
    ''' in this class's own field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization; it returns the same
    ''' collection object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: the same Relations collection, hidden from designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook that builds the fixed schema into an instance created without one; it
    ''' repeats the default constructor's steps except the event subscription.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies the schema into a new instance, but this class's cached fields still
    ''' point nowhere on the copy, so InitVars rebinds them to the copy's own tables and relation,
    ''' and the serialization mode field is copied by hand.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ResultMaintenanceDataset = CType(MyBase.Clone,ResultMaintenanceDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false here and in ShouldSerializeRelations keeps designers from writing out tables
    ''' and relations, which InitClass recreates on construction anyway.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Loads this dataset from an XML reader during XML serialization. With an included schema the
    ''' instance is emptied by Reset and rebuilt from whatever the XML defines, using the same
    ''' wrap-and-merge steps as the deserialization constructor; otherwise the XML is read into the
    ''' existing fixed schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            ' The whole document, schema and data, is read into a plain DataSet first, so the
            ' typed wrappers receive both through the Merge below.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Resultaat")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatDataTable(ds.Tables("Resultaat")))
            End If
            If (Not (ds.Tables("ResultaatInfo")) Is Nothing) Then
                MyBase.Tables.Add(New ResultaatInfoDataTable(ds.Tables("ResultaatInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' InitVars runs afterwards so the cached fields match the tables the reader left in
            ' place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's schema as an XmlSchema object by writing it to a memory stream and
    ''' parsing it back; both schema providers use it to register the schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds after writing; otherwise the reader would start at the end of the stream and
        ' find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(true), which also rebinds every present table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Reads the cached fields again by name from the current collections. A missing table or
    ''' relation yields Nothing, and a table with the right name but another type makes the CType
    ''' cast throw. When initTable is true, each present table also rebinds its own column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        Me.relationFK_ResultaatInfo_Resultaat = Me.Relations("FK_ResultaatInfo_Resultaat")
    End Sub
    
    ''' <summary>
    ''' Defines the fixed schema: dataset name and namespace, both tables with their columns, and
    ''' the relation. The relation is created with createConstraints false, so no foreign-key
    ''' constraint exists: a Resultaat row may carry a ResultaatID that matches no ResultaatInfo.ID,
    ''' and its parent lookup then returns Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ResultMaintenanceDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ResultMaintenanceDataset.xsd"
        ' With constraints enforced, the primary keys of both tables are checked as rows are added
        ' or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableResultaat = New ResultaatDataTable()
        MyBase.Tables.Add(Me.tableResultaat)
        Me.tableResultaatInfo = New ResultaatInfoDataTable()
        MyBase.Tables.Add(Me.tableResultaatInfo)
        ' Parent columns come first. ResultaatInfo.ID is the parent key and Resultaat.ResultaatID
        ' the child key, so one ResultaatInfo row can have many Resultaat rows, each with a
        ' different BosType, because the child's primary key is BosType plus ResultaatID.
        Me.relationFK_ResultaatInfo_Resultaat = New System.Data.DataRelation("FK_ResultaatInfo_Resultaat", New System.Data.DataColumn() {Me.tableResultaatInfo.IDColumn}, New System.Data.DataColumn() {Me.tableResultaat.ResultaatIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ResultaatInfo_Resultaat)
    End Sub
    
    ''' <summary>
    ''' Designer hooks found by name; returning false here and for ResultaatInfo means neither typed
    ''' table property is written out by designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeResultaat() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeResultaatInfo() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Listens to both the table and relation collections. Only removals trigger InitVars, which
    ''' then sets the removed object's field to Nothing; additions and refreshes leave the cached
    ''' fields as they are.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in this class's XmlSchemaProviderAttribute. It describes the type as a
    ''' sequence holding any element from the dataset's namespace. It also makes sure the dataset
    ''' schema is in xs: if a schema with the same target namespace and identical serialized bytes
    ''' is already there, it returns at once; otherwise it adds the schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and schema; because it is built with the
        ' default constructor, it always reflects InitClass and never loaded data.
        Dim ds As ResultMaintenanceDataset = New ResultMaintenanceDataset()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison runs only when the namespace is already present; an unknown namespace
        ' goes straight to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds the bytes of this dataset's schema once and is compared against each
                ' candidate in turn.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is reused for each candidate, so it is truncated before the next schema
                    ' is written into it.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths mean the schemas differ, so the byte scan is skipped for
                    ' this candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while their bytes match. Example: two 10-byte
                        ' schemas that differ at the fifth byte stop with s1.Position at 5, which
                        ' is not 10, so there is no match; identical streams run on until Position
                        ' equals Length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on both the early return and the normal exit, so both streams are closed
                ' either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no byte-identical schema exists under this namespace; the schema is added
        ' alongside any others already registered there.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed row events of ResultaatDataTable; the argument carries the row
    ''' already cast to ResultaatRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ResultaatRowChangeEventHandler(ByVal sender As Object, ByVal e As ResultaatRowChangeEvent)
    
    ''' <summary>
    ''' Signature for the four typed row events of ResultaatInfoDataTable, with the row already cast
    ''' to ResultaatInfoRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ResultaatInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As ResultaatInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ResultaatDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are created by InitClass and rebound by name in InitVars; ResultaatRow
        ''' reaches its values through them.
        ''' </summary>
        Private columnBosType As System.Data.DataColumn
        
        Private columnScore As System.Data.DataColumn
        
        ''' <summary>
        ''' ResultaatID is the child key of FK_ResultaatInfo_Resultaat and, together with BosType,
        ''' the primary key.
        ''' </summary>
        Private columnResultaatID As System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before InitClass runs; the dataset looks the table up by this name in
        ''' InitVars and in its schema-reading branches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Resultaat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a stored schema. It copies table-level settings only and adds no
        ''' columns; the dataset's later Merge supplies those. The source must belong to a DataSet,
        ''' because its settings are compared with that dataset's. Case sensitivity, locale and
        ''' namespace are set only when they differ from the source dataset's values, so otherwise
        ''' the new table inherits them from the dataset it joins; for example, a source locale of
        ''' nl-NL under a dataset locale of en-US is copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        ''' <summary>
        ''' Binary deserialization restores the columns through the base, so only the column fields
        ''' need rebinding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BosTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBosType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreColumn() As System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultaatIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnResultaatID
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, so it includes rows marked deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result; an out-of-range index throws from the row
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResultaatRow
            Get
                Return CType(Me.Rows(index),ResultaatRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On-overrides below after the
        ''' base events have fired.
        ''' </summary>
        Public Event ResultaatRowChanging As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowChanged As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowDeleting As ResultaatRowChangeEventHandler
        
        Public Event ResultaatRowDeleted As ResultaatRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewResultaatRow; Rows.Add rejects a row that already belongs to a
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResultaatRow(ByVal row As ResultaatRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the row from an ItemArray in column order BosType, Score, ResultaatID.
        ''' ResultaatID is taken from the parent's first column, which InitClass makes ID, so a
        ''' parent with ID "A7" yields ResultaatID "A7". With no parent the slot stays Nothing and
        ''' ResultaatID gets no value; because that column disallows null, Rows.Add then fails. A
        ''' BosType longer than 5 characters is rejected by the column's MaxLength.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResultaatRow(ByVal BosType As String, ByVal Score As Double, ByVal parentResultaatInfoRowByFK_ResultaatInfo_Resultaat As ResultaatInfoRow) As ResultaatRow
            Dim rowResultaatRow As ResultaatRow = CType(Me.NewRow,ResultaatRow)
            Dim columnValuesArray() As Object = New Object() {BosType, Score, Nothing}
            If (Not (parentResultaatInfoRowByFK_ResultaatInfo_Resultaat) Is Nothing) Then
                columnValuesArray(2) = parentResultaatInfoRowByFK_ResultaatInfo_Resultaat(0)
            End If
            rowResultaatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResultaatRow)
            Return rowResultaatRow
        End Function
        
        ''' <summary>
        ''' Looks the row up by the primary key from InitClass, with values in key order BosType
        ''' then ResultaatID; it returns Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBosTypeResultaatID(ByVal BosType As String, ByVal ResultaatID As String) As ResultaatRow
            Return CType(Me.Rows.Find(New Object() {BosType, ResultaatID}),ResultaatRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so callers get items typed as DataRow and must
        ''' cast them to ResultaatRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy has new column objects, so InitVars points the column fields at them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As ResultaatDataTable = CType(MyBase.Clone,ResultaatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base when it needs a fresh table of this type, for example in Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New ResultaatDataTable()
        End Function
        
        ''' <summary>
        ''' Finds the columns by name; a missing name leaves that field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBosType = MyBase.Columns("BosType")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnResultaatID = MyBase.Columns("ResultaatID")
        End Sub
        
        ''' <summary>
        ''' Creates the three columns and makes BosType plus ResultaatID the primary key, which is
        ''' what the true flag on the constraint means. Both key columns disallow null and have
        ''' length limits of 5 and 50 characters. Score stays nullable, which is why ResultaatRow
        ''' offers IsScoreNull and SetScoreNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBosType = New System.Data.DataColumn("BosType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosType)
            Me.columnScore = New System.Data.DataColumn("Score", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnResultaatID = New System.Data.DataColumn("ResultaatID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultaatID)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnBosType, Me.columnResultaatID}, true))
            Me.columnBosType.AllowDBNull = false
            Me.columnBosType.MaxLength = 5
            Me.columnResultaatID.AllowDBNull = false
            Me.columnResultaatID.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; it belongs to Rows only after it is filled in and passed to
        ''' AddResultaatRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResultaatRow() As ResultaatRow
            Return CType(Me.NewRow,ResultaatRow)
        End Function
        
        ''' <summary>
        ''' Makes every row this table creates a ResultaatRow, which is what lets the CType casts
        ''' elsewhere succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ResultaatRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to use when it allocates typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ResultaatRow)
        End Function
        
        ''' <summary>
        ''' Raises the base event first, then the typed event only if a handler is attached;
        ''' ResultaatRowChangedEvent is the hidden delegate field behind the event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResultaatRowChangedEvent) Is Nothing) Then
                RaiseEvent ResultaatRowChanged(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the notification sent before a change is applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResultaatRowChangingEvent) Is Nothing) Then
                RaiseEvent ResultaatRowChanging(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after deletion; the row passed along is in the Deleted state, so reading
        ''' its current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResultaatRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResultaatRowDeleted(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before deletion, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResultaatRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResultaatRowDeleting(Me, New ResultaatRowChangeEvent(CType(e.Row,ResultaatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows outright instead of marking it deleted, so no pending deletion
        ''' is left for change tracking.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResultaatRow(ByVal row As ResultaatRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. The type it returns allows any number of schema
        ''' elements followed by at least one diffgram element, both validated laxly, and it fixes
        ''' the namespace and tableTypeName attributes. The dataset schema is registered in xs by
        ''' the same byte-comparison routine as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ResultMaintenanceDataset = New ResultMaintenanceDataset()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace that the throwaway dataset's InitClass set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResultaatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as in GetTypedDataSetSchema: return early if an identical schema is
            ' present, otherwise add it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Byte-by-byte scan; reaching the end of s1 means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the loop returned early or ran out.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema found, so this one joins the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ResultaatInfoDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' ID is the primary key and the parent key of FK_ResultaatInfo_Resultaat.
        ''' </summary>
        Private columnID As System.Data.DataColumn
        
        Private columnOpnameID As System.Data.DataColumn
        
        Private columnBostypologieCode As System.Data.DataColumn
        
        Private columnAnalyseDatum As System.Data.DataColumn
        
        ''' <summary>
        ''' Field for column m, a required Double column.
        ''' </summary>
        Private columnm As System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table ResultaatInfo, the name the dataset's InitVars and schema-reading
        ''' branches look for.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResultaatInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same table-level copy as ResultaatDataTable's wrapper constructor; the columns come from
        ''' the dataset's later Merge, and the source must belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        ''' <summary>
        ''' The base restores the columns from the binary stream; only the column fields are rebound
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpnameIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnOpnameID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BostypologieCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBostypologieCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnalyseDatumColumn() As System.Data.DataColumn
            Get
                Return Me.columnAnalyseDatum
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mColumn() As System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including deleted rows that have not yet been accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access with a cast; an out-of-range index throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResultaatInfoRow
            Get
                Return CType(Me.Rows(index),ResultaatInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On-overrides below.
        ''' </summary>
        Public Event ResultaatInfoRowChanging As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowChanged As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowDeleting As ResultaatInfoRowChangeEventHandler
        
        Public Event ResultaatInfoRowDeleted As ResultaatInfoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResultaatInfoRow(ByVal row As ResultaatInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills all five columns in schema order. OpnameID and m are value types, so they cannot
        ''' be passed as null, and AnalyseDatum is always given a value here; SetAnalyseDatumNull is
        ''' the only way to clear it. An ID that already exists, is Nothing, or is longer than 50
        ''' characters makes the call throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResultaatInfoRow(ByVal ID As String, ByVal OpnameID As Integer, ByVal BostypologieCode As String, ByVal AnalyseDatum As Date, ByVal m As Double) As ResultaatInfoRow
            Dim rowResultaatInfoRow As ResultaatInfoRow = CType(Me.NewRow,ResultaatInfoRow)
            Dim columnValuesArray() As Object = New Object() {ID, OpnameID, BostypologieCode, AnalyseDatum, m}
            rowResultaatInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResultaatInfoRow)
            Return rowResultaatInfoRow
        End Function
        
        ''' <summary>
        ''' Uses the single-column primary key on ID; returns Nothing if no row has that ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As String) As ResultaatInfoRow
            Return CType(Me.Rows.Find(New Object() {ID}),ResultaatInfoRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration over Rows; callers cast each item to ResultaatInfoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the column fields to the copy's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As ResultaatInfoDataTable = CType(MyBase.Clone,ResultaatInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base a fresh ResultaatInfoDataTable when it needs one, as in Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New ResultaatInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Finds the columns by name; a missing name leaves that field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOpnameID = MyBase.Columns("OpnameID")
            Me.columnBostypologieCode = MyBase.Columns("BostypologieCode")
            Me.columnAnalyseDatum = MyBase.Columns("AnalyseDatum")
            Me.columnm = MyBase.Columns("m")
        End Sub
        
        ''' <summary>
        ''' Builds five columns with ID as the primary key; ID is also marked Unique, which the
        ''' primary-key constraint already implies. ID, OpnameID, BostypologieCode and m refuse
        ''' null. AnalyseDatum is the only nullable column, hence the IsAnalyseDatumNull and
        ''' SetAnalyseDatumNull pair on the row. Text limits are 50 characters for ID and 5 for
        ''' BostypologieCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New System.Data.DataColumn("ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOpnameID = New System.Data.DataColumn("OpnameID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpnameID)
            Me.columnBostypologieCode = New System.Data.DataColumn("BostypologieCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBostypologieCode)
            Me.columnAnalyseDatum = New System.Data.DataColumn("AnalyseDatum", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnalyseDatum)
            Me.columnm = New System.Data.DataColumn("m", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnID.MaxLength = 50
            Me.columnOpnameID.AllowDBNull = false
            Me.columnBostypologieCode.AllowDBNull = false
            Me.columnBostypologieCode.MaxLength = 5
            Me.columnm.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that has to be filled and added before it is part of Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResultaatInfoRow() As ResultaatInfoRow
            Return CType(Me.NewRow,ResultaatInfoRow)
        End Function
        
        ''' <summary>
        ''' Ensures every row this table creates is a ResultaatInfoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New ResultaatInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base uses for typed row arrays, such as those GetChildRows returns on the
        ''' parent side.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(ResultaatInfoRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed event if any handler is attached to it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ResultaatInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowChanged(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the notification sent before a change is applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ResultaatInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowChanging(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after deletion; the deleted row's current values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ResultaatInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowDeleted(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before deletion, while values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ResultaatInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent ResultaatInfoRowDeleting(Me, New ResultaatInfoRowChangeEvent(CType(e.Row,ResultaatInfoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row entirely; Resultaat rows that refer to its ID stay, because the relation
        ''' has no constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResultaatInfoRow(ByVal row As ResultaatInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider matching ResultaatDataTable's, with tableTypeName fixed to
        ''' this table's class name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ResultMaintenanceDataset = New ResultMaintenanceDataset()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResultaatInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Returns early when a byte-identical schema already exists under this namespace;
            ' otherwise it falls through to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte; only a full pass to the end of s1
                            ' counts as a match.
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
            ' No identical schema found, so this one joins the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table cached at construction, so the property accessors reach its column fields
        ''' without a cast on each call.
        ''' </summary>
        Private tableResultaat As ResultaatDataTable
        
        ''' <summary>
        ''' Rows are created through the builder by the table's NewRowFromBuilder; the cast relies
        ''' on that owner being a ResultaatDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResultaat = CType(Me.Table,ResultaatDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads through the cached column object with no DBNull handling, because the column
        ''' disallows null. A fresh row from NewResultaatRow holds DBNull here until it is set, and
        ''' reading it then throws an InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BosType() As String
            Get
                Return CType(Me(Me.tableResultaat.BosTypeColumn),String)
            End Get
            Set
                Me(Me.tableResultaat.BosTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Score may be DBNull, and casting that to Double throws an InvalidCastException, which is
        ''' rethrown as StrongTypingException with the original as inner exception; check
        ''' IsScoreNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResultaat.ScoreColumn),Double)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Score' in table 'Resultaat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaat.ScoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this changes which ResultaatInfo row the ResultaatInfoRow property resolves to,
        ''' since the relation matches on this value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultaatID() As String
            Get
                Return CType(Me(Me.tableResultaat.ResultaatIDColumn),String)
            End Get
            Set
                Me(Me.tableResultaat.ResultaatIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates the relation by name through the table's ParentRelations. The getter finds the
        ''' ResultaatInfo row whose ID equals ResultaatID, or returns Nothing; the setter copies the
        ''' given parent's ID into ResultaatID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultaatInfoRow() As ResultaatInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ResultaatInfo_Resultaat")),ResultaatInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ResultaatInfo_Resultaat"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when Score holds DBNull; call it before reading Score to avoid the
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tableResultaat.ScoreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Score by storing DBNull, which the nullable column accepts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tableResultaat.ScoreColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatInfoRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table cached at construction for column access.
        ''' </summary>
        Private tableResultaatInfo As ResultaatInfoDataTable
        
        ''' <summary>
        ''' Created only through the table's builder; the cast assumes the owner is a
        ''' ResultaatInfoDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResultaatInfo = CType(Me.Table,ResultaatInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Changing ID changes which Resultaat rows GetResultaatRows returns; with no foreign-key
        ''' constraint, existing children keep their old ResultaatID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tableResultaatInfo.IDColumn),String)
            End Get
            Set
                Me(Me.tableResultaatInfo.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer column, read with a direct cast because the column disallows null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpnameID() As Integer
            Get
                Return CType(Me(Me.tableResultaatInfo.OpnameIDColumn),Integer)
            End Get
            Set
                Me(Me.tableResultaatInfo.OpnameIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BostypologieCode() As String
            Get
                Return CType(Me(Me.tableResultaatInfo.BostypologieCodeColumn),String)
            End Get
            Set
                Me(Me.tableResultaatInfo.BostypologieCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AnalyseDatum is nullable; a DBNull value turns the cast's InvalidCastException into a
        ''' StrongTypingException, so check IsAnalyseDatumNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnalyseDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResultaatInfo.AnalyseDatumColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AnalyseDatum' in table 'ResultaatInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResultaatInfo.AnalyseDatumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required Double column; the cast has no DBNull handling because the column refuses null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m() As Double
            Get
                Return CType(Me(Me.tableResultaatInfo.mColumn),Double)
            End Get
            Set
                Me(Me.tableResultaatInfo.mColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when AnalyseDatum holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnalyseDatumNull() As Boolean
            Return Me.IsNull(Me.tableResultaatInfo.AnalyseDatumColumn)
        End Function
        
        ''' <summary>
        ''' Clears AnalyseDatum by storing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnalyseDatumNull()
            Me(Me.tableResultaatInfo.AnalyseDatumColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the Resultaat rows whose ResultaatID equals this row's ID. If the table has no
        ''' child relation by that name, for example when it is not inside this dataset, a
        ''' zero-length array is returned instead of Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetResultaatRows() As ResultaatRow()
            If (Me.Table.ChildRelations("FK_ResultaatInfo_Resultaat") Is Nothing) Then
                ' An upper bound of -1 declares an empty array.
                Return New ResultaatRow(-1) {}
            Else
                ' GetChildRows allocates its result with the child table's row type, so the cast
                ' to ResultaatRow() holds.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ResultaatInfo_Resultaat")),ResultaatRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row the event concerns, already typed as ResultaatRow.
        ''' </summary>
        Private eventRow As ResultaatRow
        
        ''' <summary>
        ''' The base DataRowAction passed on unchanged, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action when the event is raised; neither can be changed afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResultaatRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResultaatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResultaatInfoRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row the event concerns, already typed as ResultaatInfoRow.
        ''' </summary>
        Private eventRow As ResultaatInfoRow
        
        ''' <summary>
        ''' The base DataRowAction passed on unchanged.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action when the event is raised; both are read-only afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResultaatInfoRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResultaatInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
