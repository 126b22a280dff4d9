' Defines a typed DataSet with one table, DsClt11c, whose nine columns hold three String, two
' Short and four Decimal values, plus the typed row class, a row-event argument class and the
' delegate that carries it. The dataset builds the table in InitClass and keeps a field pointing
' at it. The table keeps one field per column, and each row caches its table so its properties can
' reach those column fields. All of these fields are found by name, so InitVars must run again
' whenever the schema is rebuilt or replaced: after cloning, deserializing, reading XML or
' removing a table, and the SchemaChanged handler covers removal. Serialization can carry the
' schema inline (IncludeSchema) or expect it to exist already, and both the dataset and the table
' supply XML schema types to schema-aware serializers through their shared schema-provider
' functions.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsClt11c"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsClt11c
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it, and InitVars refreshes it by looking
    ''' the table up by name. It becomes Nothing after the table is removed, or when a deserialized
    ''' schema has no table called DsClt11c.
    ''' </summary>
    Private tableDsClt11c As DsClt11cDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass sets it to that again, and Clone copies it so a copy set to
    ''' ExcludeSchema keeps that setting.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new, empty dataset with the typed table and its nine columns already in place, then
    ''' watches the table and relation collections so the cached table field can be refreshed when a
    ''' table is removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema construction, so the base dataset treats the
        ' name, namespace and table settings as one initialization rather than a series of
        ' separate changes.
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections. It is attached after InitClass, so adding
        ' the table there raises nothing here, and SchemaChanged ignores additions anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor, with two paths. A binary payload has already restored tables
    ''' and rows in the base class. An XML payload carries a schema string that is either rebuilt
    ''' through a plain DataSet (IncludeSchema) or read straight into this instance, and the row
    ''' data is loaded afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument asks the base class not to build the schema itself, because the code
        ' below decides how the schema is rebuilt.
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The base class has already recreated the typed table through its own serialization
            ' constructor, which binds the column fields. So only the dataset-level field is
            ' rebound here, and the table's InitVars is skipped.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key. Both branches below parse it
        ' through a StringReader wrapped in an XmlTextReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is loaded into a plain DataSet first, so its table can be
        ' wrapped in the typed class before any columns are added.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table named DsClt11c, no typed table is created here. Merge
            ' then adds whatever tables the schema does define as plain tables, and the typed
            ' field stays Nothing.
            If (Not (ds.Tables("DsClt11c")) Is Nothing) Then
                ' The copy constructor takes only the table-level settings and adds no columns.
                ' The columns arrive through the Merge below, which fills this empty typed table
                ' because the names match.
                MyBase.Tables.Add(New DsClt11cDataTable(ds.Tables("DsClt11c")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns and constraints of the plain
            ' dataset into this one, and fills in the typed table's columns. False means incoming
            ' values overwrite rather than preserve current changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge: the column fields can only be bound once the merged
            ' columns exist.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema is read directly into this instance, relying on the
            ' typed table that the base class would otherwise have built.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only after the schema is in place, so the values land in existing
        ' columns.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so building the schema above does not trigger InitVars
        ' partway through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the table. The result can be Nothing after the table has been removed, or
    ''' when deserialization found no table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _DsClt11c() As DsClt11cDataTable
        Get
            Return Me.tableDsClt11c
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in this class's own field. The base serialization reads it
    ''' through this property to decide whether the schema is written alongside the data.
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
    ''' Returns the base collection unchanged. Hiding it from designer serialization, together with
    ''' ShouldSerializeTables, keeps the table collection from being written out as content.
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
    ''' Returns the base relation collection. It is hidden from designer serialization in the same
    ''' way as Tables.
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
    ''' Runs the same BeginInit, InitClass, EndInit sequence as the public constructor, but does not
    ''' attach the schema-change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this class. The copy's typed fields
    ''' must then be rebound to its own table and columns, and its serialization mode copied by
    ''' hand.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base Clone creates an instance of the runtime type, DsClt11c.
        Dim cln As DsClt11c = CType(MyBase.Clone,DsClt11c)
        ' InitVars with no argument also rebinds the table's column fields, so typed row access on
        ' the copy uses the copy's own columns.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer and serializers from writing the table collection as a
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, but for the relation collection, which this schema never
    ''' fills.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML. If the XML carries its own schema, the current content is
    ''' discarded and rebuilt from it; otherwise the XML is read into the existing typed schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables and relations before loading, so the merged schema and rows
            ' do not pile on top of earlier content. Removing the table also fires SchemaChanged,
            ' which clears the cached field until InitVars runs below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The plain dataset reads both the inline schema and the data, so the typed table can
            ' then be built from it in the same way as in the deserialization constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("DsClt11c")) Is Nothing) Then
                ' As in deserialization, the typed table starts with no columns and receives them
                ' from the Merge two steps later.
                MyBase.Tables.Add(New DsClt11cDataTable(ds.Tables("DsClt11c")))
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
            ' Without an inline schema, ReadXml fills the existing typed table. InitVars then
            ' rebinds the fields in case reading changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the dataset's current schema into an XmlSchema object by writing the schema to memory
    ''' and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding lets XmlTextWriter use its default (UTF-8) when writing
        ' to the stream.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to 0 after writing, or the reader would start at the end and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Rebinds the dataset field and the table's column fields. Clone, ReadXmlSerializable, the
    ''' IncludeSchema deserialization path and SchemaChanged all use this overload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the table field by name. initTable decides whether the table's column fields are
    ''' rebound as well; the binary deserialization path passes False because the table has already
    ''' done that itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A lookup that finds no table gives Nothing. A table that exists under this name but is
        ' not a DsClt11cDataTable makes the cast throw InvalidCastException.
        Me.tableDsClt11c = CType(MyBase.Tables("DsClt11c"),DsClt11cDataTable)
        If (initTable = true) Then
            ' The check stops a removed or missing table from causing a NullReferenceException
            ' when the columns are rebound.
            If (Not (Me.tableDsClt11c) Is Nothing) Then
                Me.tableDsClt11c.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset's name, namespace, constraint enforcement and serialization mode, then
    ''' creates the typed table and registers it. Both the public constructor and
    ''' InitializeDerivedDataSet call it inside BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsClt11c"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsClt11c.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table's own constructor builds its nine columns, so the table is complete
        ' before it joins the collection.
        Me.tableDsClt11c = New DsClt11cDataTable()
        MyBase.Tables.Add(Me.tableDsClt11c)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize naming pattern for the _DsClt11c property. Returning False tells
    ''' the component model not to write that property's value out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_DsClt11c() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both the table and relation collections. Only removals rebind the cached
    ''' fields; after the table is removed, the lookup in InitVars returns Nothing, and _DsClt11c
    ''' reports that.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' that is a sequence containing one wildcard element in the dataset's namespace. It adds the
    ''' dataset schema to the supplied set unless a byte-identical schema with the same target
    ''' namespace is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new instance gives the namespace and schema that InitClass defines, independent of any
        ' instance that the caller has loaded.
        Dim ds As DsClt11c = New DsClt11c()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard accepts elements from the dataset's own namespace, so the typed content is
        ' described by the schema added to xs rather than inline.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte-for-byte comparison only runs when the set already holds schemas for this
        ' target namespace; otherwise the schema is simply added below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written once and then compared against each existing schema as
                ' the enumerator reaches it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each candidate, so an earlier, longer schema leaves
                    ' no trailing bytes behind.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths cannot match, so the byte loop runs only when
                    ' both lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams one byte at a time and stops at the first
                        ' unequal pair. For example, with two 500-byte schemas that differ at the
                        ' tenth byte, s1.Position ends at 10, not 500, and the next schema is
                        ' tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as an identical schema already in the set,
                        ' so the type is returned without adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams whether the loop returns early,
                ' finishes, or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, or when the namespace was not yet in the
        ' set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the row already cast to
    ''' DsClt11cRow, together with the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DsClt11cRowChangeEventHandler(ByVal sender As Object, ByVal e As DsClt11cRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DsClt11cDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsClt11cRow)
        
        ''' <summary>
        ''' Cached column objects, one per column. InitClass creates them in a fixed order, and
        ''' InitVars rebinds them by name after cloning or deserialization. Row properties read
        ''' them, so they must refer to columns of this exact table.
        ''' </summary>
        Private columnC11Cia As Global.System.Data.DataColumn
        
        Private columnC11Clt As Global.System.Data.DataColumn
        
        Private columnC11Cus As Global.System.Data.DataColumn
        
        Private columnSalAnt As Global.System.Data.DataColumn
        
        Private columnFacMes As Global.System.Data.DataColumn
        
        Private columnPagMes As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnG11NamClt As Global.System.Data.DataColumn
        
        Private columnG11NamCus As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table with the name that the dataset's InitVars looks up, and then adds its
        ''' nine columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. It is the name the dataset uses to find the table,
            ' so changing it breaks the cached field in DsClt11c.
            Me.TableName = "DsClt11c"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the settings of a plain DataTable, used while rebuilding from a schema. Only
        ''' table-level properties are copied; no columns or rows are. The source table must belong
        ''' to a DataSet, because its settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source differs from
            ' its dataset. Otherwise the typed table keeps inheriting those values from whichever
            ' dataset holds it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' The prefix and minimum capacity are copied whether or not they match the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores columns and rows from the payload, and InitVars then binds the
        ''' column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the cached column object. The other eight column properties below work the same
        ''' way, for example for Select expressions, DataView sorting or binding by column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11CiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Cia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11CltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Clt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11CusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Cus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalAnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FacMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacMes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagMesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagMes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property G11NamCltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG11NamClt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property G11NamCusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG11NamCus
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the number of rows in the collection, including rows marked as deleted but not
        ''' yet accepted.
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
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws from the underlying
        ''' collection, and the cast holds because NewRowFromBuilder creates every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DsClt11cRow
            Get
                Return CType(Me.Rows(index),DsClt11cRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire after the base DataTable events for the same change. See the
        ''' OnRow overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11cRowChanging As DsClt11cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11cRowChanged As DsClt11cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11cRowDeleting As DsClt11cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11cRowDeleted As DsClt11cRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made by NewDsClt11cRow. Adding a row that already belongs to a table
        ''' raises an exception from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDsClt11cRow(ByVal row As DsClt11cRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call, and returns it so the caller can keep a
        ''' reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDsClt11cRow( _
                    ByVal C11Cia As String,  _
                    ByVal C11Clt As Short,  _
                    ByVal C11Cus As Short,  _
                    ByVal SalAnt As Decimal,  _
                    ByVal FacMes As Decimal,  _
                    ByVal PagMes As Decimal,  _
                    ByVal Saldo As Decimal,  _
                    ByVal G11NamClt As String,  _
                    ByVal G11NamCus As String) As DsClt11cRow
            Dim rowDsClt11cRow As DsClt11cRow = CType(Me.NewRow,DsClt11cRow)
            ' The array order must match the column order in InitClass: C11Cia is index 0 and
            ' G11NamCus is index 8. For example, AddDsClt11cRow("A", 3, 4, 1D, 2D, 0D, 3D, "B",
            ' "C") puts 3 in C11Clt and 3D in Saldo.
            Dim columnValuesArray() As Object = New Object() {C11Cia, C11Clt, C11Cus, SalAnt, FacMes, PagMes, Saldo, G11NamClt, G11NamCus}
            ' Setting ItemArray converts each value to its column type. A value that cannot be
            ' converted throws before the row is added.
            rowDsClt11cRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsClt11cRow)
            Return rowDsClt11cRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema through CreateInstance. The copy's column fields are
        ''' then rebound to its own columns, so its rows never read through another table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DsClt11cDataTable = CType(MyBase.Clone,DsClt11cDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone and Copy create the typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DsClt11cDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A column missing from the current schema leaves its field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnC11Cia = MyBase.Columns("C11Cia")
            Me.columnC11Clt = MyBase.Columns("C11Clt")
            Me.columnC11Cus = MyBase.Columns("C11Cus")
            Me.columnSalAnt = MyBase.Columns("SalAnt")
            Me.columnFacMes = MyBase.Columns("FacMes")
            Me.columnPagMes = MyBase.Columns("PagMes")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnG11NamClt = MyBase.Columns("G11NamClt")
            Me.columnG11NamCus = MyBase.Columns("G11NamCus")
        End Sub
        
        ''' <summary>
        ''' Adds the nine columns in the order that AddDsClt11cRow relies on. No key, default value
        ''' or AllowDBNull restriction is set, so any column may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The Nothing expression makes it a plain stored column, and MappingType.Element
            ' writes its values as child elements in XML.
            Me.columnC11Cia = New Global.System.Data.DataColumn("C11Cia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Cia)
            Me.columnC11Clt = New Global.System.Data.DataColumn("C11Clt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Clt)
            Me.columnC11Cus = New Global.System.Data.DataColumn("C11Cus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Cus)
            Me.columnSalAnt = New Global.System.Data.DataColumn("SalAnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalAnt)
            Me.columnFacMes = New Global.System.Data.DataColumn("FacMes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacMes)
            Me.columnPagMes = New Global.System.Data.DataColumn("PagMes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagMes)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnG11NamClt = New Global.System.Data.DataColumn("G11NamClt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG11NamClt)
            Me.columnG11NamCus = New Global.System.Data.DataColumn("G11NamCus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG11NamCus)
            ' The extended properties record the property name used for the table and its name as
            ' the user defined it. They travel with the table's schema.
            Me.ExtendedProperties.Add("Generator_TablePropName", "_DsClt11c")
            Me.ExtendedProperties.Add("Generator_UserTableName", "DsClt11c")
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It joins the table only when
        ''' AddDsClt11cRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDsClt11cRow() As DsClt11cRow
            Return CType(Me.NewRow,DsClt11cRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is why every row this table creates is a DsClt11cRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsClt11cRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use, for example when it builds arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsClt11cRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The cast holds because every row in this table is a DsClt11cRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DsClt11cRowChanged(Me, New DsClt11cRowChangeEvent(CType(e.Row,DsClt11cRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a typed handler propagates
        ''' like one from the base RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DsClt11cRowChanging(Me, New DsClt11cRowChangeEvent(CType(e.Row,DsClt11cRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. The row object is still passed, but reading its
        ''' current values may fail because they no longer exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DsClt11cRowDeleted(Me, New DsClt11cRowChangeEvent(CType(e.Row,DsClt11cRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DsClt11cRowDeleting(Me, New DsClt11cRowChangeEvent(CType(e.Row,DsClt11cRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it deleted,
        ''' so no deletion remains in the table's pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDsClt11cRow(ByVal row As DsClt11cRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It describes a sequence of any number of elements
        ''' from the XML Schema namespace, followed by one diffgram element. It adds the dataset
        ''' schema to the set with the same duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset supplies the namespace for the fixed attribute and the schema to
            ' register.
            Dim ds As DsClt11c = New DsClt11c()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard covers the inline schema elements. MinOccurs 0 makes them
            ' optional, and lax processing validates them only where a definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard is the diffgram that carries the row data. MinOccurs 1 with the
            ' default MaxOccurs of 1 requires exactly one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table class name, so a reader
            ' of the schema can identify the typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DsClt11cDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the same check as in the dataset provider: write the schema, compare it byte
            ' by byte with each schema already registered under its target namespace, and add it
            ' only if none matches.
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
                        ' Only equal-length schemas are compared byte by byte; any inequality
                        ' leaves s1.Position short of its length and moves on to the next schema.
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
                    ' Both streams are closed in Finally, so returning early from inside the loop
                    ' still releases them.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, or when the namespace was not yet in the
            ' set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsClt11cRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table this row belongs to. It is cached once at construction so the properties
        ''' can reach the column fields without casting on every access.
        ''' </summary>
        Private tableDsClt11c As DsClt11cDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this, so Me.Table is always a DsClt11cDataTable
        ''' and the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDsClt11c = CType(Me.Table,DsClt11cDataTable)
        End Sub
        
        ''' <summary>
        ''' Each typed property reads and writes through the cached column object. Reading a DBNull
        ''' value fails the conversion with InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column, so check IsC11CiaNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Cia() As String
            Get
                Try 
                    ' The cast converts the stored object to the property type. A stored DBNull
                    ' cannot convert, so the Catch below runs.
                    Return CType(Me(Me.tableDsClt11c.C11CiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Cia' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the column indexer raises the table's RowChanging and
                ' RowChanged events, and with them the typed events.
                Me(Me.tableDsClt11c.C11CiaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as C11Cia, but for a Short column. DBNull is reported as
        ''' StrongTypingException rather than returned as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Clt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.C11CltColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Clt' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.C11CltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Cus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.C11CusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Cus' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.C11CusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. A DBNull value throws instead of reading as zero, so callers that total
        ''' these values must test IsSalAntNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalAnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.SalAntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalAnt' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.SalAntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FacMes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.FacMesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacMes' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.FacMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagMes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.PagMesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PagMes' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.PagMesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.SaldoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with the same DBNull check. An empty string is a stored value and
        ''' reads back normally, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property G11NamClt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.G11NamCltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G11NamClt' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.G11NamCltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property G11NamCus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11c.G11NamCusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G11NamCus' in table 'DsClt11c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11c.G11NamCusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair tests or stores DBNull in one column. These are the
        ''' only typed ways to handle a missing value, because the getters throw on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CiaNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.C11CiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CiaNull()
            ' Writing Convert.DBNull goes through the same indexer as the setters, so it raises
            ' the same change events and is allowed because no column forbids DBNull.
            Me(Me.tableDsClt11c.C11CiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CltNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.C11CltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CltNull()
            Me(Me.tableDsClt11c.C11CltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CusNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.C11CusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CusNull()
            Me(Me.tableDsClt11c.C11CusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSalAntNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.SalAntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSalAntNull()
            Me(Me.tableDsClt11c.SalAntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFacMesNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.FacMesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFacMesNull()
            Me(Me.tableDsClt11c.FacMesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPagMesNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.PagMesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPagMesNull()
            Me(Me.tableDsClt11c.PagMesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSaldoNull()
            Me(Me.tableDsClt11c.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsG11NamCltNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.G11NamCltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetG11NamCltNull()
            Me(Me.tableDsClt11c.G11NamCltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsG11NamCusNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11c.G11NamCusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetG11NamCusNull()
            Me(Me.tableDsClt11c.G11NamCusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DsClt11cRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are captured when the event is raised and exposed read-only, so
        ''' handlers cannot swap the row they receive.
        ''' </summary>
        Private eventRow As DsClt11cRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's OnRow overrides create this with the row cast to DsClt11cRow and the action
        ''' taken from the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DsClt11cRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As DsClt11cRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
