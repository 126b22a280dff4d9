' Keeps two related in-memory tables, Con13 and DgCon13, with typed columns, typed rows and typed
' row events, joined by the relation Con13_DgCon13, which matches a DgCon13 row's ID to a Con13
' row's ID. The outer DataSet builds both tables and the relation in InitClass. It keeps its
' private table and relation fields pointing at the live objects through InitVars, which runs
' again after deserialization, cloning, XML reading and any table or relation removal. Each table
' creates its columns in a fixed order that its AddXxxRow method must follow, and each row class
' reads and writes cells through the column references its table caches.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsCh1308CorteCuentaAux"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsCh1308CorteCuentaAux
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the table named Con13 in MyBase.Tables. InitClass sets it and InitVars
    ''' refreshes it. It becomes Nothing when no table of that name is present at the time of a
    ''' rebind, so callers of the Con13 property must allow for Nothing after a removal.
    ''' </summary>
    Private tableCon13 As Con13DataTable
    
    ''' <summary>
    ''' Typed reference to the table named DgCon13, the child side of the relation. It is kept in
    ''' step with MyBase.Tables the same way as tableCon13: set in InitClass and re-read by name in
    ''' InitVars.
    ''' </summary>
    Private tableDgCon13 As DgCon13DataTable
    
    ''' <summary>
    ''' Cached relation from Con13.ID to DgCon13.ID. InitVars finds it by the name Con13_DgCon13,
    ''' and both row classes look it up by that same name. Renaming the relation in InitClass
    ''' without changing those lookups would leave this field and the parent and child navigation
    ''' empty.
    ''' </summary>
    Private relationCon13_DgCon13 As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' serialized instances carry their schema text unless a caller changes this before
    ''' serializing.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty schema inside BeginInit/EndInit, so the tables and the relation are added
    ''' as one initialization. The CollectionChanged handlers are attached only after InitClass has
    ''' run, so building the first tables does not call SchemaChanged, while any later removal does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from SerializationInfo. Passing False to the base constructor leaves
    ''' schema reconstruction to this code, which takes one of two paths. For binary data the tables
    ''' already came back as typed tables. For XML, the schema text stored under the key XmlSchema
    ''' is rebuilt first, and the row data is then loaded by GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Binary path: only the dataset's own fields are rebound. False skips each table's
            ' InitVars because each typed table's deserialization constructor already bound its
            ' column fields.
            Me.InitVars(false)
            ' The handlers are attached here and the method returns early, so binary data never
            ' reaches the XML steps or the GetSerializationData call below.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text must be present under this key; GetValue throws if the entry is missing,
        ' before any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, the text is parsed into a throwaway untyped DataSet, so the
        ' known tables can be swapped for typed ones before any data arrives.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Con13")) Is Nothing) Then
                ' Friend New(table) copies only table-level settings and creates no columns. The
                ' columns arrive later through Merge, so the typed class does not define them
                ' twice.
                MyBase.Tables.Add(New Con13DataTable(ds.Tables("Con13")))
            End If
            If (Not (ds.Tables("DgCon13")) Is Nothing) Then
                MyBase.Tables.Add(New DgCon13DataTable(ds.Tables("DgCon13")))
            End If
            ' Dataset-level settings are copied before merging, so that the tables merged in next
            ' line up with the source schema's name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds to these typed tables every column, and to
            ' this DataSet every table and relation, found in the schema copy. A table other than
            ' Con13 or DgCon13 arrives as a plain DataTable. The copy was filled only by
            ' ReadXmlSchema, so it holds no rows yet.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars with its default True binds the dataset fields and makes each typed table
            ' bind its column fields, now that Merge has created the columns.
            Me.InitVars
        Else
            ' Without an included schema, the text is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema and the fields are in place, because the data
        ' needs the tables and columns to exist.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the tables added above did not trigger SchemaChanged
        ' while the instance was still being rebuilt.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching MyBase.Tables, so the result reflects the
    ''' last InitVars. After Con13 is removed, SchemaChanged reruns InitVars and this returns
    ''' Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Con13() As Con13DataTable
        Get
            Return Me.tableCon13
        End Get
    End Property
    
    ''' <summary>
    ''' Same caching as Con13. This table holds the child rows reached through Con13_DgCon13.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DgCon13() As DgCon13DataTable
        Get
            Return Me.tableDgCon13
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in a private field. Clone copies it explicitly, and InitClass
    ''' sets it to IncludeSchema on every fresh build.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
    
    ''' <summary>
    ''' Shadowed only to change its designer serialization visibility. It returns the base
    ''' collection itself, so adding or removing through it still raises CollectionChanged and
    ''' reaches SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same as Tables: a shadow over the base relations collection with hidden designer
    ''' serialization. Removing a relation through it triggers SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base DataSet can call to rebuild the typed structure. It runs the same
    ''' InitClass as the public constructor inside BeginInit/EndInit, but it does not attach the
    ''' SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. InitVars is then needed
    ''' because the copy's fields would otherwise not point at its own cloned tables and relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsCh1308CorteCuentaAux = CType(MyBase.Clone,dsCh1308CorteCuentaAux)
        cln.InitVars
        ' The mode sits in a private field that the base Clone cannot see. Without this line the
        ' clone would keep the IncludeSchema value its own construction set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the Tables collection, since
    ''' InitClass recreates the tables whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps the Relations collection from being persisted, for the same reason:
    ''' InitClass adds Con13_DgCon13 on construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Loads schema and data from an XML reader. When the XML includes its schema, the instance is
    ''' reset and rebuilt the same way as the schema-included deserialization path. The difference
    ''' is that the plain DataSet reads schema and rows together, so the Merge brings in the rows as
    ''' well as the columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations first, so the tables read from the XML go
            ' into a clean instance rather than beside the ones InitClass made.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Con13")) Is Nothing) Then
                MyBase.Tables.Add(New Con13DataTable(ds.Tables("Con13")))
            End If
            If (Not (ds.Tables("DgCon13")) Is Nothing) Then
                MyBase.Tables.Add(New DgCon13DataTable(ds.Tables("DgCon13")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here ds holds the rows read from the XML, so this Merge copies the data into the
            ' typed tables along with any columns, tables or relations they lack.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' XML without a schema is read into the existing typed tables. InitVars then rebinds
            ' the fields in case the read changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's schema as an XmlSchema object by writing it to a memory stream and
    ''' parsing it back. The schema providers below use it to learn the target namespace and to
    ''' compare serialized bytes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream sits at its end, and the reader would
        ' find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default rebind, which also refreshes each typed table's column fields. It is used wherever
    ''' columns may have been created or replaced since the fields were last set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each table and the relation by name and stores the typed references. CType succeeds
    ''' for a typed table and for Nothing. A plain DataTable under either name would make the cast
    ''' throw InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCon13 = CType(MyBase.Tables("Con13"),Con13DataTable)
        ' initTable is False only on the binary deserialization path, where the typed tables
        ' already bound their own columns.
        If (initTable = true) Then
            ' The Nothing check covers a table that is absent under this name, for example after
            ' Con13 was removed from Tables.
            If (Not (Me.tableCon13) Is Nothing) Then
                Me.tableCon13.InitVars
            End If
        End If
        Me.tableDgCon13 = CType(MyBase.Tables("DgCon13"),DgCon13DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDgCon13) Is Nothing) Then
                Me.tableDgCon13.InitVars
            End If
        End If
        ' The relation lookup runs whatever initTable is. When no relation of this name exists,
        ' the field is left Nothing.
        Me.relationCon13_DgCon13 = Me.Relations("Con13_DgCon13")
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: dataset name, namespace, constraint enforcement, both tables and
    ''' the relation. The tables are added before the relation because the relation's columns must
    ''' belong to tables in this DataSet when it is added to Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCh1308CorteCuentaAux"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCh1308CorteCuentaAux.xsd"
        ' EnforceConstraints is on, but the relation below is created without constraints, so no
        ' unique or foreign-key rule on the ID columns comes from it.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCon13 = New Con13DataTable()
        MyBase.Tables.Add(Me.tableCon13)
        Me.tableDgCon13 = New DgCon13DataTable()
        MyBase.Tables.Add(Me.tableDgCon13)
        ' The parent column is Con13.ID and the child column is DgCon13.ID. False for
        ' createConstraints adds no UniqueConstraint on the parent and no ForeignKeyConstraint on
        ' the child, so duplicate parent IDs and orphan child IDs are both accepted. Example: a
        ' Con13 row with ID 3 and two DgCon13 rows with ID 3 make those two rows its children.
        Me.relationCon13_DgCon13 = New Global.System.Data.DataRelation("Con13_DgCon13", New Global.System.Data.DataColumn() {Me.tableCon13.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDgCon13.IDColumn}, false)
        Me.Relations.Add(Me.relationCon13_DgCon13)
    End Sub
    
    ''' <summary>
    ''' Found by name through the component model's ShouldSerialize convention. False keeps the
    ''' Con13 property from being persisted at design time, since the table is rebuilt on
    ''' construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCon13() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The same ShouldSerialize convention for the DgCon13 property, also returning False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDgCon13() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged for both Tables and Relations. Only Remove triggers a rebind,
    ''' which stops a removed table or relation from staying reachable through the typed fields.
    ''' Adds do not rebind, so a table added later under the name Con13 is not picked up until
    ''' InitVars runs again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProviderAttribute. It describes the dataset
    ''' element as a sequence holding one wildcard in the dataset's namespace, and it puts the
    ''' dataset's full schema into the set xs. A new instance is built only to read its namespace
    ''' and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsCh1308CorteCuentaAux = New dsCh1308CorteCuentaAux()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is compared with the
        ' dataset schema by its serialized bytes, so the same schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 is written once with the dataset schema; s2 is cleared with SetLength(0) and
                ' refilled for each candidate schema.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A candidate of a different length is ruled out without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step while the bytes agree, stopping at the end of
                        ' s1 or just after the first differing pair. Example: two 500-byte schemas
                        ' that agree throughout leave s1.Position at 500, equal to s1.Length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The stored schema is kept and
                        ' the type is returned without adding anything to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed on every exit, including the early return on a
                ' match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Either no schema for this namespace was present or none matched, so the dataset schema
        ' is added. The returned type is the same either way.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed Con13 row events. The handler receives the table as sender, and
    ''' a Con13RowChangeEvent carrying the typed row and the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Con13RowChangeEventHandler(ByVal sender As Object, ByVal e As Con13RowChangeEvent)
    
    ''' <summary>
    ''' Signature for the four typed DgCon13 row events, built the same way with
    ''' DgCon13RowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DgCon13RowChangeEventHandler(ByVal sender As Object, ByVal e As DgCon13RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Con13DataTable
        Inherits Global.System.Data.TypedTableBase(Of Con13Row)
        
        ''' <summary>
        ''' Column references cached by InitClass and refreshed by InitVars. Every Con13Row property
        ''' reads its cell through these, so they must point at the columns currently in this table.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLblCiaNam As Global.System.Data.DataColumn
        
        Private columnTxtEjr As Global.System.Data.DataColumn
        
        Private columnTxtPdoD As Global.System.Data.DataColumn
        
        Private columnTxtPdoH As Global.System.Data.DataColumn
        
        Private columnTxtC13Ide As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four Decimal columns start here and follow the Short ID and the five String columns.
        ''' </summary>
        Private columnTxtSalAnter As Global.System.Data.DataColumn
        
        Private columnTxtTotDebe As Global.System.Data.DataColumn
        
        Private columnTxtTotHaber As Global.System.Data.DataColumn
        
        Private columnTxtSalActual As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Normal construction: names the table Con13 and creates its ten columns inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Con13"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Called when a typed table replaces a table read from a schema. It copies table-level
        ''' settings but no columns or rows. CaseSensitive, Locale and Namespace are copied only
        ''' where they differ from the source table's DataSet, so matching values are left to come
        ''' from the owning DataSet. The source table must belong to a DataSet, since its DataSet's
        ''' properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization of the table: the base restores the columns, and InitVars then
        ''' binds the fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Short ID column, parent side of Con13_DgCon13. It is also column index 0, which
        ''' AddDgCon13Row relies on when it reads a parent's ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LblCiaNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLblCiaNam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtEjrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtEjr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtPdoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtPdoD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtPdoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtPdoH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtC13IdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtC13Ide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtSalAnterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtSalAnter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtTotDebeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtTotDebe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtTotHaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtTotHaber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TxtSalActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxtSalActual
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Rows directly, so rows marked deleted but not yet accepted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to Con13Row. An index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Con13Row
            Get
                Return CType(Me.Rows(index),Con13Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change to a Con13 row is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Con13RowChanging As Con13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Con13RowChanged As Con13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Con13RowDeleting As Con13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Con13RowDeleted As Con13RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewCon13Row. Rows.Add throws if the row already belongs to a
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCon13Row(ByVal row As Con13Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row from values given in column order. ItemArray assigns by position,
        ''' so the array must match the order InitClass creates. Example: AddCon13Row(4, …, 100, 30,
        ''' 10, 120) puts 4 in ID and the four amounts in TxtSalAnter, TxtTotDebe, TxtTotHaber and
        ''' TxtSalActual in that order. Nothing here derives one amount from the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCon13Row(ByVal ID As Short, ByVal LblCiaNam As String, ByVal TxtEjr As String, ByVal TxtPdoD As String, ByVal TxtPdoH As String, ByVal TxtC13Ide As String, ByVal TxtSalAnter As Decimal, ByVal TxtTotDebe As Decimal, ByVal TxtTotHaber As Decimal, ByVal TxtSalActual As Decimal) As Con13Row
            Dim rowCon13Row As Con13Row = CType(Me.NewRow,Con13Row)
            ' ID is typed Short, so a caller value outside -32768 to 32767 fails when the argument
            ' is converted, before any row is created.
            Dim columnValuesArray() As Object = New Object() {ID, LblCiaNam, TxtEjr, TxtPdoD, TxtPdoH, TxtC13Ide, TxtSalAnter, TxtTotDebe, TxtTotHaber, TxtSalActual}
            rowCon13Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowCon13Row)
            Return rowCon13Row
        End Function
        
        ''' <summary>
        ''' After the base copies the structure, InitVars binds the clone's column fields to its own
        ''' columns; otherwise they would be unset in the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Con13DataTable = CType(MyBase.Clone,Con13DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base-class copying create a Con13DataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Con13DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A column absent from Columns leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLblCiaNam = MyBase.Columns("LblCiaNam")
            Me.columnTxtEjr = MyBase.Columns("TxtEjr")
            Me.columnTxtPdoD = MyBase.Columns("TxtPdoD")
            Me.columnTxtPdoH = MyBase.Columns("TxtPdoH")
            Me.columnTxtC13Ide = MyBase.Columns("TxtC13Ide")
            Me.columnTxtSalAnter = MyBase.Columns("TxtSalAnter")
            Me.columnTxtTotDebe = MyBase.Columns("TxtTotDebe")
            Me.columnTxtTotHaber = MyBase.Columns("TxtTotHaber")
            Me.columnTxtSalActual = MyBase.Columns("TxtSalActual")
        End Sub
        
        ''' <summary>
        ''' Creates the ten columns in the order ID, LblCiaNam, TxtEjr, TxtPdoD, TxtPdoH, TxtC13Ide,
        ''' TxtSalAnter, TxtTotDebe, TxtTotHaber, TxtSalActual. ID is Short, the next five are
        ''' String and the last four Decimal. All map to XML elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLblCiaNam = New Global.System.Data.DataColumn("LblCiaNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLblCiaNam)
            Me.columnTxtEjr = New Global.System.Data.DataColumn("TxtEjr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtEjr)
            Me.columnTxtPdoD = New Global.System.Data.DataColumn("TxtPdoD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtPdoD)
            Me.columnTxtPdoH = New Global.System.Data.DataColumn("TxtPdoH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtPdoH)
            Me.columnTxtC13Ide = New Global.System.Data.DataColumn("TxtC13Ide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtC13Ide)
            Me.columnTxtSalAnter = New Global.System.Data.DataColumn("TxtSalAnter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtSalAnter)
            Me.columnTxtTotDebe = New Global.System.Data.DataColumn("TxtTotDebe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtTotDebe)
            Me.columnTxtTotHaber = New Global.System.Data.DataColumn("TxtTotHaber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtTotHaber)
            Me.columnTxtSalActual = New Global.System.Data.DataColumn("TxtSalActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxtSalActual)
            ' Only the caption changes. The column is still found by the name TxtC13Ide, so code
            ' and XML use that name while its caption reads TxtC03Aux.
            Me.columnTxtC13Ide.Caption = "TxtC03Aux"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It is not in Rows until it is passed
        ''' to AddCon13Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCon13Row() As Con13Row
            Return CType(Me.NewRow,Con13Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is why NewRow's result can be cast to Con13Row
        ''' throughout this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Con13Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Con13Row)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so subscribers of the untyped RowChanged event are called
        ''' before Con13RowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Con13RowChanged(Me, New Con13RowChangeEvent(CType(e.Row,Con13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, after the base RowChanging subscribers, and passes
        ''' the same action typed to Con13Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Con13RowChanging(Me, New Con13RowChangeEvent(CType(e.Row,Con13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a Con13 row has been deleted, following the base RowDeleted subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Con13RowDeleted(Me, New Con13RowChangeEvent(CType(e.Row,Con13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while a Con13 row is being deleted, following the base RowDeleting subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Con13RowDeleting(Me, New Con13RowChangeEvent(CType(e.Row,Con13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than marking it deleted. Its
        ''' DgCon13 children stay in place, since the relation has no constraint to cascade.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCon13Row(ByVal row As Con13Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. It allows any number of XML Schema elements
        ''' followed by exactly one diffgram element, both processed laxly, plus two fixed
        ''' attributes naming the dataset namespace and this class. Like the dataset provider, it
        ''' adds the whole dataset schema to xs unless a copy with equal serialized bytes is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCh1308CorteCuentaAux = New dsCh1308CorteCuentaAux()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the first wildcard optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed values tie the content to this dataset's namespace and to the class name
            ' Con13DataTable.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Con13DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-by-byte check as GetTypedDataSetSchema, so the dataset schema is not added
            ' to xs twice.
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DgCon13DataTable
        Inherits Global.System.Data.TypedTableBase(Of DgCon13Row)
        
        ''' <summary>
        ''' Thirteen column references, bound by InitClass and InitVars. ID is the child side of
        ''' Con13_DgCon13 and decides which Con13 row a DgCon13 row belongs to.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnC03CtaE As Global.System.Data.DataColumn
        
        Private columnC13CdcL As Global.System.Data.DataColumn
        
        Private columnC13Eyp As Global.System.Data.DataColumn
        
        Private columnC13CpbX As Global.System.Data.DataColumn
        
        Private columnC13NroX As Global.System.Data.DataColumn
        
        Private columnC13MonD As Global.System.Data.DataColumn
        
        Private columnC13MonH As Global.System.Data.DataColumn
        
        Private columnC13Ref As Global.System.Data.DataColumn
        
        Private columnC13FehR As Global.System.Data.DataColumn
        
        Private columnC07Nom As Global.System.Data.DataColumn
        
        Private columnC13Sys As Global.System.Data.DataColumn
        
        Private columnC13DoH As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Normal construction: names the table DgCon13 and creates its thirteen columns inside
        ''' BeginInit/EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DgCon13"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same table-level copy as Con13DataTable's: settings are copied only where they differ
        ''' from the source DataSet, and no columns are made here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        ''' <summary>
        ''' Binary deserialization of the table: the base restores the columns, and InitVars binds
        ''' the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Short ID column that joins each row to its Con13 parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C03CtaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC03CtaE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13CdcLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13CdcL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13EypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13Eyp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13CpbXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13CpbX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13NroXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13NroX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13MonDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13MonD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13MonHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13MonH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13RefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13Ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13FehRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13FehR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C07NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC07Nom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13SysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13Sys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C13DoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC13DoH
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Rows directly, so rows marked deleted but not yet accepted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access cast to DgCon13Row. An out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DgCon13Row
            Get
                Return CType(Me.Rows(index),DgCon13Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change to a DgCon13 row is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DgCon13RowChanging As DgCon13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DgCon13RowChanged As DgCon13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DgCon13RowDeleting As DgCon13RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DgCon13RowDeleted As DgCon13RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row from NewDgCon13Row. Its ID should already hold the parent's ID for the row to
        ''' appear under that parent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDgCon13Row(ByVal row As DgCon13Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row whose ID comes from the parent rather than from an argument: slot 0 starts
        ''' as Nothing and is replaced by the parent's first column. Example: a parent with ID 7
        ''' gives a child with ID 7, which the parent's GetDgCon13Rows then returns. With no parent,
        ''' slot 0 stays Nothing, which ItemArray treats as no value given, leaving ID at its
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDgCon13Row(ByVal parentCon13RowByCon13_DgCon13 As Con13Row, ByVal C03CtaE As String, ByVal C13CdcL As String, ByVal C13Eyp As String, ByVal C13CpbX As String, ByVal C13NroX As String, ByVal C13MonD As Decimal, ByVal C13MonH As Decimal, ByVal C13Ref As String, ByVal C13FehR As String, ByVal C07Nom As String, ByVal C13Sys As String, ByVal C13DoH As String) As DgCon13Row
            Dim rowDgCon13Row As DgCon13Row = CType(Me.NewRow,DgCon13Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, C03CtaE, C13CdcL, C13Eyp, C13CpbX, C13NroX, C13MonD, C13MonH, C13Ref, C13FehR, C07Nom, C13Sys, C13DoH}
            If (Not (parentCon13RowByCon13_DgCon13) Is Nothing) Then
                ' parent(0) reads by column index, so this depends on ID staying the first column
                ' of Con13.
                columnValuesArray(0) = parentCon13RowByCon13_DgCon13(0)
            End If
            rowDgCon13Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDgCon13Row)
            Return rowDgCon13Row
        End Function
        
        ''' <summary>
        ''' The base copies the structure; InitVars binds the clone's column fields to its own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DgCon13DataTable = CType(MyBase.Clone,DgCon13DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base-class copying create a DgCon13DataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DgCon13DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all thirteen column fields by name. Any column absent from Columns leaves its
        ''' field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnC03CtaE = MyBase.Columns("C03CtaE")
            Me.columnC13CdcL = MyBase.Columns("C13CdcL")
            Me.columnC13Eyp = MyBase.Columns("C13Eyp")
            Me.columnC13CpbX = MyBase.Columns("C13CpbX")
            Me.columnC13NroX = MyBase.Columns("C13NroX")
            Me.columnC13MonD = MyBase.Columns("C13MonD")
            Me.columnC13MonH = MyBase.Columns("C13MonH")
            Me.columnC13Ref = MyBase.Columns("C13Ref")
            Me.columnC13FehR = MyBase.Columns("C13FehR")
            Me.columnC07Nom = MyBase.Columns("C07Nom")
            Me.columnC13Sys = MyBase.Columns("C13Sys")
            Me.columnC13DoH = MyBase.Columns("C13DoH")
        End Sub
        
        ''' <summary>
        ''' Creates thirteen columns: Short ID first, then String columns, with the Decimal C13MonD
        ''' and C13MonH in the seventh and eighth places. The value array in AddDgCon13Row follows
        ''' this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnC03CtaE = New Global.System.Data.DataColumn("C03CtaE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC03CtaE)
            Me.columnC13CdcL = New Global.System.Data.DataColumn("C13CdcL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13CdcL)
            Me.columnC13Eyp = New Global.System.Data.DataColumn("C13Eyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13Eyp)
            Me.columnC13CpbX = New Global.System.Data.DataColumn("C13CpbX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13CpbX)
            Me.columnC13NroX = New Global.System.Data.DataColumn("C13NroX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13NroX)
            Me.columnC13MonD = New Global.System.Data.DataColumn("C13MonD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13MonD)
            Me.columnC13MonH = New Global.System.Data.DataColumn("C13MonH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13MonH)
            Me.columnC13Ref = New Global.System.Data.DataColumn("C13Ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13Ref)
            Me.columnC13FehR = New Global.System.Data.DataColumn("C13FehR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13FehR)
            Me.columnC07Nom = New Global.System.Data.DataColumn("C07Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC07Nom)
            Me.columnC13Sys = New Global.System.Data.DataColumn("C13Sys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13Sys)
            Me.columnC13DoH = New Global.System.Data.DataColumn("C13DoH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC13DoH)
            ' The captions differ from the column names; lookups, properties and XML still use
            ' C13MonD and C13MonH.
            Me.columnC13MonD.Caption = "C13MonDeb"
            Me.columnC13MonH.Caption = "C13MonHab"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. It is not in Rows until it is passed to AddDgCon13Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDgCon13Row() As DgCon13Row
            Return CType(Me.NewRow,DgCon13Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so NewRow's result can be cast to DgCon13Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DgCon13Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DgCon13Row)
        End Function
        
        ''' <summary>
        ''' Base RowChanged subscribers run before DgCon13RowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DgCon13RowChanged(Me, New DgCon13RowChangeEvent(CType(e.Row,DgCon13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, after the base RowChanging subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DgCon13RowChanging(Me, New DgCon13RowChangeEvent(CType(e.Row,DgCon13Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DgCon13RowDeleted(Me, New DgCon13RowChangeEvent(CType(e.Row,DgCon13Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DgCon13RowDeleting(Me, New DgCon13RowChangeEvent(CType(e.Row,DgCon13Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table at once; its parent row is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDgCon13Row(ByVal row As DgCon13Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as Con13DataTable's provider. Only the fixed tableTypeName value
        ''' differs, and the dataset schema is again added to xs unless an equal copy is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCh1308CorteCuentaAux = New dsCh1308CorteCuentaAux()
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
            attribute2.FixedValue = "DgCon13DataTable"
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
    Public Class Con13Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor. Every property reaches its cell through
        ''' this table's column references.
        ''' </summary>
        Private tableCon13 As Con13DataTable
        
        ''' <summary>
        ''' Friend, so rows come from the table's NewRow, which supplies the builder. The cast to
        ''' Con13DataTable holds because only that table's NewRowFromBuilder creates this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCon13 = CType(Me.Table,Con13DataTable)
        End Sub
        
        ''' <summary>
        ''' The getter's cast fails with InvalidCastException when the cell holds DBNull, and that
        ''' is rethrown as StrongTypingException. Call IsIDNull first for rows whose ID may be
        ''' unset. The setter writes through the column reference, so the base row's type checks and
        ''' change events apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCon13.IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for a String cell: an unset cell throws instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LblCiaNam() As String
            Get
                Try 
                    Return CType(Me(Me.tableCon13.LblCiaNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LblCiaNam' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.LblCiaNamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtEjr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtEjrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtEjr' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtEjrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtPdoD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtPdoDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtPdoD' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtPdoDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtPdoH() As String
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtPdoHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtPdoH' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtPdoHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the column named TxtC13Ide, whatever its caption says.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtC13Ide() As String
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtC13IdeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtC13Ide' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtC13IdeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal cells behave alike: DBNull throws rather than reading as zero, so a zero amount
        ''' and an unset one stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtSalAnter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtSalAnterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtSalAnter' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtSalAnterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtTotDebe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtTotDebeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtTotDebe' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtTotDebeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtTotHaber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtTotHaberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtTotHaber' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtTotHaberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TxtSalActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCon13.TxtSalActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TxtSalActual' in table 'Con13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCon13.TxtSalActualColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for DBNull without casting, so this is the non-throwing check to run before
        ''' reading ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCon13.IDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull. After this the ID getter throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableCon13.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLblCiaNamNull() As Boolean
            Return Me.IsNull(Me.tableCon13.LblCiaNamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLblCiaNamNull()
            Me(Me.tableCon13.LblCiaNamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtEjrNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtEjrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtEjrNull()
            Me(Me.tableCon13.TxtEjrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtPdoDNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtPdoDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtPdoDNull()
            Me(Me.tableCon13.TxtPdoDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtPdoHNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtPdoHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtPdoHNull()
            Me(Me.tableCon13.TxtPdoHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtC13IdeNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtC13IdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtC13IdeNull()
            Me(Me.tableCon13.TxtC13IdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the TxtSalAnter cell for DBNull; use it before reading the Decimal property on
        ''' rows that may lack a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtSalAnterNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtSalAnterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtSalAnterNull()
            Me(Me.tableCon13.TxtSalAnterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtTotDebeNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtTotDebeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtTotDebeNull()
            Me(Me.tableCon13.TxtTotDebeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtTotHaberNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtTotHaberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtTotHaberNull()
            Me(Me.tableCon13.TxtTotHaberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTxtSalActualNull() As Boolean
            Return Me.IsNull(Me.tableCon13.TxtSalActualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTxtSalActualNull()
            Me(Me.tableCon13.TxtSalActualColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks the relation up by name through this row's table on each call. If it is missing,
        ''' an empty array is returned: New DgCon13Row(-1) {} has upper bound -1, so it has zero
        ''' elements. Otherwise the result is the DgCon13 rows whose ID equals this row's ID.
        ''' Example: ID 3 returns every DgCon13 row with ID 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDgCon13Rows() As DgCon13Row()
            If (Me.Table.ChildRelations("Con13_DgCon13") Is Nothing) Then
                Return New DgCon13Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Con13_DgCon13")),DgCon13Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DgCon13Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning DgCon13 table, cast once in the constructor, used by every property for its
        ''' column references.
        ''' </summary>
        Private tableDgCon13 As DgCon13DataTable
        
        ''' <summary>
        ''' Friend, so rows come from DgCon13DataTable.NewRow, which passes the builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDgCon13 = CType(Me.Table,DgCon13DataTable)
        End Sub
        
        ''' <summary>
        ''' ID is the join column. Writing a new value moves this row under whichever Con13 row has
        ''' that ID, or under none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C03CtaE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C03CtaEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C03CtaE' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C03CtaEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13CdcL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13CdcLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13CdcL' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13CdcLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13Eyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13EypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13Eyp' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13EypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13CpbX() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13CpbXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13CpbX' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13CpbXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13NroX() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13NroXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13NroX' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13NroXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. DBNull raises StrongTypingException rather than reading as zero; check
        ''' IsC13MonDNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13MonD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13MonDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13MonD' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13MonDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Decimal amount, with the same DBNull behaviour as C13MonD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13MonH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13MonHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13MonH' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13MonHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13Ref() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13RefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13Ref' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13RefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13FehR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13FehRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13FehR' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13FehRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C07Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C07NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C07Nom' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C07NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13Sys() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13SysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13Sys' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13SysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C13DoH() As String
            Get
                Try 
                    Return CType(Me(Me.tableDgCon13.C13DoHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C13DoH' in table 'DgCon13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDgCon13.C13DoHColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter finds the parent through the relation named Con13_DgCon13; GetParentRow gives
        ''' Nothing when no Con13 row has this row's ID. The setter calls SetParentRow, which writes
        ''' the given parent's ID into this row's ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Con13Row() As Con13Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Con13_DgCon13")),Con13Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Con13_DgCon13"))
            End Set
        End Property
        
        ''' <summary>
        ''' Tests ID for DBNull without the cast. A row with no ID cannot be found through any
        ''' parent's GetDgCon13Rows by a numeric match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.IDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the join column, detaching this row from its parent through the
        ''' relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableDgCon13.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC03CtaENull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C03CtaEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC03CtaENull()
            Me(Me.tableDgCon13.C03CtaEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13CdcLNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13CdcLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13CdcLNull()
            Me(Me.tableDgCon13.C13CdcLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13EypNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13EypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13EypNull()
            Me(Me.tableDgCon13.C13EypColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13CpbXNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13CpbXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13CpbXNull()
            Me(Me.tableDgCon13.C13CpbXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13NroXNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13NroXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13NroXNull()
            Me(Me.tableDgCon13.C13NroXColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests C13MonD for DBNull; use it before reading the Decimal property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13MonDNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13MonDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13MonDNull()
            Me(Me.tableDgCon13.C13MonDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13MonHNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13MonHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13MonHNull()
            Me(Me.tableDgCon13.C13MonHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13RefNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13RefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13RefNull()
            Me(Me.tableDgCon13.C13RefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13FehRNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13FehRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13FehRNull()
            Me(Me.tableDgCon13.C13FehRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC07NomNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C07NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC07NomNull()
            Me(Me.tableDgCon13.C07NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13SysNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13SysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13SysNull()
            Me(Me.tableDgCon13.C13SysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC13DoHNull() As Boolean
            Return Me.IsNull(Me.tableDgCon13.C13DoHColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in C13DoH; the String getter then throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC13DoHNull()
            Me(Me.tableDgCon13.C13DoHColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Con13RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row carried by the event. The table passes the row the base event reported, cast to
        ''' Con13Row.
        ''' </summary>
        Private eventRow As Con13Row
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values once; the class exposes them only through read-only properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Con13Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Con13Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action that caused the event, as passed by the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DgCon13RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row carried by a DgCon13 event, cast from the base event's row.
        ''' </summary>
        Private eventRow As DgCon13Row
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DgCon13Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed DgCon13 row the event is about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As DgCon13Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action that raised the event, passed through unchanged from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
