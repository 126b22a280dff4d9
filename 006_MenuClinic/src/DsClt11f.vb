' Defines an in-memory typed dataset that holds one table, DsClt11f, with 23 columns. Nested
' inside it are a typed table class, a typed row class and an event-argument class. The dataset
' builds its table through InitClass. After a schema is rebuilt or reloaded (deserialization,
' ReadXmlSerializable, Clone, a table removal), the code calls InitVars, which finds the table and
' its columns again by name so the cached typed references point at the live objects. Each row
' reaches its columns through the table reference it captures when built. The table re-raises its
' row events as typed events that carry the row and its action.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsClt11f"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsClt11f
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it on fresh construction, and InitVars
    ''' refreshes it after a reload. It is Nothing when a loaded schema has no table of that name.
    ''' </summary>
    Private tableDsClt11f As DsClt11fDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode property. IncludeSchema means
    ''' serialized forms carry the full XML schema. The deserializing constructor and
    ''' ReadXmlSerializable test this mode to choose how they rebuild the table.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset. BeginInit and EndInit bracket InitClass, so the table is added as
    ''' one initialization. The SchemaChanged handler is attached only after InitClass has added the
    ''' table; from then on, removing a table or relation refreshes the typed references.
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
    ''' Restores an instance from serialization data. The base constructor is told not to construct
    ''' the schema, so this constructor rebuilds it itself. Binary data only needs the typed table
    ''' reference re-read. XML data carries the schema as a string, and it is handled according to
    ''' the schema serialization mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format: the base constructor has already restored the tables, so only the table
        ' reference is re-read here; passing false leaves the column references untouched.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML format: the schema travels as a string under the XmlSchema key and must be parsed
        ' before any row data can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With the schema included, it is parsed into a scratch DataSet first. That way the table
        ' can be re-created as the typed DsClt11fDataTable instead of a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema with no table of that name skips the wrap, and InitVars later leaves the
            ' typed reference Nothing.
            If (Not (ds.Tables("DsClt11f")) Is Nothing) Then
                MyBase.Tables.Add(New DsClt11fDataTable(ds.Tables("DsClt11f")))
            End If
            ' Copies the dataset-level settings from the scratch dataset onto this instance before
            ' the merge. The merge then brings in the columns and any other tables and relations.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns in the typed table, which
            ' the wrapping constructor left without columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-reads the table and column references now that the merged columns exist.
            Me.InitVars
        Else
            ' In the other mode the schema string is read straight into this instance, without the
            ' typed re-wrap.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data only after the schema is in place, so the rows have columns to land
        ' in.
        Me.GetSerializationData(info, context)
        ' The handler is attached last so the schema rebuild above does not trigger it.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns whatever InitClass or InitVars last stored, so
    ''' it can be Nothing after a schema without that table is loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _DsClt11f() As DsClt11fDataTable
        Get
            Return Me.tableDsClt11f
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field. The value can therefore be set before
    ''' serializing and is carried over explicitly by Clone.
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
    ''' Returns the base collection unchanged. Hidden serialization visibility keeps the designer
    ''' from persisting it, because the constructor rebuilds it.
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
    ''' Same arrangement as Tables, applied to the relations collection.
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
    ''' Lets the base class build the fixed typed schema itself. It runs the same InitClass as the
    ''' public constructor, inside BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates a new instance of this type and copies the schema into it. The
        ' clone's private references may still point at objects from its own constructor, so
        ' InitVars re-points them at the copied table and columns.
        Dim cln As DsClt11f = CType(MyBase.Clone,DsClt11f)
        cln.InitVars
        ' The mode lives in this class's own field, so the base copy does not carry it and it must
        ' be copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps designer serialization from writing the tables, which InitClass recreates on
    ''' construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the dataset from XML through IXmlSerializable, following the deserializing
    ''' constructor. With an inline schema, the document is read into a scratch dataset, the table
    ''' is wrapped as the typed table, and the data is merged in. Otherwise the XML is read directly
    ''' into the existing typed schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the table created by InitClass. Without it, adding the wrapped table
            ' below would collide with an existing table of the same name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads schema and rows together into the scratch dataset; the rows come across later
            ' through the merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("DsClt11f")) Is Nothing) Then
                MyBase.Tables.Add(New DsClt11fDataTable(ds.Tables("DsClt11f")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The merge matches tables by name, so the scratch rows land in the typed table added
            ' above. Columns it lacks are created because of MissingSchemaAction.Add.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Reads into the current schema and then re-reads the typed references from the
            ' resulting tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's schema as an XmlSchema object. It writes the schema to a memory
    ''' stream and parses it back. The position reset is needed because writing leaves the stream at
    ''' its end, and a read from there would find no content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full refresh: the table reference and all of the table's column references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name; a missing table yields Nothing. With initTable true,
    ''' the table's column references are refreshed too, but only when the table was found.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDsClt11f = CType(MyBase.Tables("DsClt11f"),DsClt11fDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDsClt11f) Is Nothing) Then
                Me.tableDsClt11f.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the fixed dataset identity that XML reading and both schema providers depend on: the
    ''' name, an empty prefix and the target namespace. It then turns on constraint enforcement and
    ''' creates and adds the one typed table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsClt11f"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsClt11f.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDsClt11f = New DsClt11fDataTable()
        MyBase.Tables.Add(Me.tableDsClt11f)
    End Sub
    
    ''' <summary>
    ''' False keeps designer serialization from persisting the _DsClt11f property's table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize_DsClt11f() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals refresh the typed references, so a removed table leaves tableDsClt11f as
    ''' Nothing rather than a detached table. Additions are ignored; a table added later under the
    ''' same name is picked up only when InitVars next runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the class. It describes the
    ''' dataset as a sequence that allows any element from the dataset's namespace. It also
    ''' registers the full dataset schema in xs, unless a schema in the same namespace with the same
    ''' serialized bytes is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the fixed namespace and the full schema; its data is never
        ' used.
        Dim ds As DsClt11f = New DsClt11f()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas that share the target namespace are compared, and each is compared by its
        ' serialized bytes.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so the bytes of an
                    ' earlier candidate cannot mix in.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first filter; only same-length schemas reach the
                    ' byte loop.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance together, and the loop stops after reading the
                        ' first unequal pair. For example, 5-byte streams whose third bytes differ
                        ' leave s1.Position at 3, which is not 5, so the next schema is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' A schema judged identical is already in xs, so the function returns
                            ' without adding a second copy.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema in the set shares the namespace or none matched; the dataset
        ' schema is added so xs holds the definitions the any-particle refers to.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events that DsClt11fDataTable raises.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DsClt11fRowChangeEventHandler(ByVal sender As Object, ByVal e As DsClt11fRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DsClt11fDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsClt11fRow)
        
        ''' <summary>
        ''' Cached column references, one per column. InitClass creates them in this order and
        ''' InitVars re-reads them by name; the row properties and IsNull/SetNull methods read
        ''' through them.
        ''' </summary>
        Private columnC11Ide As Global.System.Data.DataColumn
        
        Private columnC11Cia As Global.System.Data.DataColumn
        
        Private columnC11Cus As Global.System.Data.DataColumn
        
        Private columnC11Clt As Global.System.Data.DataColumn
        
        Private columnC11Age As Global.System.Data.DataColumn
        
        Private columnC11Fac As Global.System.Data.DataColumn
        
        Private columnC11Trn As Global.System.Data.DataColumn
        
        Private columnC11Doc As Global.System.Data.DataColumn
        
        Private columnC11Feh As Global.System.Data.DataColumn
        
        Private columnC11Bru As Global.System.Data.DataColumn
        
        Private columnC11Iva As Global.System.Data.DataColumn
        
        Private columnC11Net As Global.System.Data.DataColumn
        
        Private columnC11Mov As Global.System.Data.DataColumn
        
        Private columnC11Sal As Global.System.Data.DataColumn
        
        Private columnC11IvaP As Global.System.Data.DataColumn
        
        Private columnC11UPag As Global.System.Data.DataColumn
        
        Private columnC11Cpb As Global.System.Data.DataColumn
        
        Private columnC11User As Global.System.Data.DataColumn
        
        Private columnC11FMod As Global.System.Data.DataColumn
        
        Private columnG11NamCus As Global.System.Data.DataColumn
        
        Private columnG11NamClt As Global.System.Data.DataColumn
        
        Private columnC11FehE As Global.System.Data.DataColumn
        
        Private columnC11Tex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name and all columns. The name must stay DsClt11f
        ''' because the dataset's InitVars and deserialization look the table up by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DsClt11f"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed from a schema. It copies the name, prefix and minimum capacity. It
        ''' copies case sensitivity, locale and namespace only where they differ from the source
        ''' dataset's, so otherwise they keep following the dataset this table joins. InitClass is
        ''' not run, so the table starts without columns until a merge adds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The table argument must belong to a dataset, because its dataset's settings are read
            ' for these comparisons.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. For example, a table and dataset whose locale
            ' names are the same leave this table's locale as it is.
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
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' caches references to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached references. They are Nothing until InitClass or
        ''' InitVars has run against a table that has the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11IdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Ide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11CiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Cia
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
        Public ReadOnly Property C11CltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Clt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11FacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11TrnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Trn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11DocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11FehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Feh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11BruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Bru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Iva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11NetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11MovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Mov
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11SalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Sal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11IvaPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11IvaP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11UPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11UPag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11CpbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Cpb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11FModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11FMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property G11NamCusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG11NamCus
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
        Public ReadOnly Property C11FehEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11FehE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property C11TexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC11Tex
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted, which stay there
        ''' until their changes are accepted.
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
        ''' Casts the row at a position to the typed row. An index outside 0 to Count minus 1 throws
        ''' from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DsClt11fRow
            Get
                Return CType(Me.Rows(index),DsClt11fRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events are raised by the On... overrides below, after the base handlers have run,
        ''' each carrying the typed row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11fRowChanging As DsClt11fRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11fRowChanged As DsClt11fRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11fRowDeleting As DsClt11fRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DsClt11fRowDeleted As DsClt11fRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row created by this table, for example with NewDsClt11fRow.
        ''' Rows.Add rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDsClt11fRow(ByVal row As DsClt11fRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The values are assigned through ItemArray by
        ''' position, so the parameter order must match the order in which InitClass adds the
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDsClt11fRow( _
                    ByVal C11Ide As Double,  _
                    ByVal C11Cia As Short,  _
                    ByVal C11Cus As Integer,  _
                    ByVal C11Clt As Integer,  _
                    ByVal C11Age As Short,  _
                    ByVal C11Fac As Integer,  _
                    ByVal C11Trn As Short,  _
                    ByVal C11Doc As Double,  _
                    ByVal C11Feh As String,  _
                    ByVal C11Bru As Decimal,  _
                    ByVal C11Iva As Decimal,  _
                    ByVal C11Net As Decimal,  _
                    ByVal C11Mov As Decimal,  _
                    ByVal C11Sal As Decimal,  _
                    ByVal C11IvaP As Decimal,  _
                    ByVal C11UPag As String,  _
                    ByVal C11Cpb As Double,  _
                    ByVal C11User As String,  _
                    ByVal C11FMod As String,  _
                    ByVal G11NamCus As String,  _
                    ByVal G11NamClt As String,  _
                    ByVal C11FehE As String,  _
                    ByVal C11Tex As String) As DsClt11fRow
            Dim rowDsClt11fRow As DsClt11fRow = CType(Me.NewRow,DsClt11fRow)
            ' Position maps to column: element 0 fills C11Ide, element 9 fills C11Bru and element
            ' 22 fills C11Tex; 23 elements match the 23 columns.
            Dim columnValuesArray() As Object = New Object() {C11Ide, C11Cia, C11Cus, C11Clt, C11Age, C11Fac, C11Trn, C11Doc, C11Feh, C11Bru, C11Iva, C11Net, C11Mov, C11Sal, C11IvaP, C11UPag, C11Cpb, C11User, C11FMod, G11NamCus, G11NamClt, C11FehE, C11Tex}
            rowDsClt11fRow.ItemArray = columnValuesArray
            ' Adding the row raises the changing and changed events with the Add action, so typed
            ' handlers see the row already filled.
            Me.Rows.Add(rowDsClt11fRow)
            Return rowDsClt11fRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns into a new instance made by CreateInstance.
            ' InitVars then points that copy's cached references at its own columns instead of
            ' leaving them Nothing.
            Dim cln As DsClt11fDataTable = CType(MyBase.Clone,DsClt11fDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new empty table, so clones and copies stay
        ''' DsClt11fDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DsClt11fDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves that field Nothing, and
        ''' the matching row property then has no column to read through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnC11Ide = MyBase.Columns("C11Ide")
            Me.columnC11Cia = MyBase.Columns("C11Cia")
            Me.columnC11Cus = MyBase.Columns("C11Cus")
            Me.columnC11Clt = MyBase.Columns("C11Clt")
            Me.columnC11Age = MyBase.Columns("C11Age")
            Me.columnC11Fac = MyBase.Columns("C11Fac")
            Me.columnC11Trn = MyBase.Columns("C11Trn")
            Me.columnC11Doc = MyBase.Columns("C11Doc")
            Me.columnC11Feh = MyBase.Columns("C11Feh")
            Me.columnC11Bru = MyBase.Columns("C11Bru")
            Me.columnC11Iva = MyBase.Columns("C11Iva")
            Me.columnC11Net = MyBase.Columns("C11Net")
            Me.columnC11Mov = MyBase.Columns("C11Mov")
            Me.columnC11Sal = MyBase.Columns("C11Sal")
            Me.columnC11IvaP = MyBase.Columns("C11IvaP")
            Me.columnC11UPag = MyBase.Columns("C11UPag")
            Me.columnC11Cpb = MyBase.Columns("C11Cpb")
            Me.columnC11User = MyBase.Columns("C11User")
            Me.columnC11FMod = MyBase.Columns("C11FMod")
            Me.columnG11NamCus = MyBase.Columns("G11NamCus")
            Me.columnG11NamClt = MyBase.Columns("G11NamClt")
            Me.columnC11FehE = MyBase.Columns("C11FehE")
            Me.columnC11Tex = MyBase.Columns("C11Tex")
        End Sub
        
        ''' <summary>
        ''' Defines the 23 columns in the order that AddDsClt11fRow and ItemArray rely on. Each maps
        ''' to an XML element, has no expression and has no default value, so a new row starts with
        ''' DBNull in every cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnC11Ide = New Global.System.Data.DataColumn("C11Ide", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Ide)
            Me.columnC11Cia = New Global.System.Data.DataColumn("C11Cia", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Cia)
            Me.columnC11Cus = New Global.System.Data.DataColumn("C11Cus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Cus)
            Me.columnC11Clt = New Global.System.Data.DataColumn("C11Clt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Clt)
            Me.columnC11Age = New Global.System.Data.DataColumn("C11Age", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Age)
            Me.columnC11Fac = New Global.System.Data.DataColumn("C11Fac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Fac)
            Me.columnC11Trn = New Global.System.Data.DataColumn("C11Trn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Trn)
            Me.columnC11Doc = New Global.System.Data.DataColumn("C11Doc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Doc)
            Me.columnC11Feh = New Global.System.Data.DataColumn("C11Feh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Feh)
            Me.columnC11Bru = New Global.System.Data.DataColumn("C11Bru", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Bru)
            Me.columnC11Iva = New Global.System.Data.DataColumn("C11Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Iva)
            Me.columnC11Net = New Global.System.Data.DataColumn("C11Net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Net)
            Me.columnC11Mov = New Global.System.Data.DataColumn("C11Mov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Mov)
            Me.columnC11Sal = New Global.System.Data.DataColumn("C11Sal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Sal)
            Me.columnC11IvaP = New Global.System.Data.DataColumn("C11IvaP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11IvaP)
            Me.columnC11UPag = New Global.System.Data.DataColumn("C11UPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11UPag)
            Me.columnC11Cpb = New Global.System.Data.DataColumn("C11Cpb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Cpb)
            Me.columnC11User = New Global.System.Data.DataColumn("C11User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11User)
            Me.columnC11FMod = New Global.System.Data.DataColumn("C11FMod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11FMod)
            Me.columnG11NamCus = New Global.System.Data.DataColumn("G11NamCus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG11NamCus)
            Me.columnG11NamClt = New Global.System.Data.DataColumn("G11NamClt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG11NamClt)
            Me.columnC11FehE = New Global.System.Data.DataColumn("C11FehE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11FehE)
            Me.columnC11Tex = New Global.System.Data.DataColumn("C11Tex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC11Tex)
            ' These extended properties are stored with the table and written into its XML schema,
            ' recording the property name and table name used for typed access.
            Me.ExtendedProperties.Add("Generator_TablePropName", "_DsClt11f")
            Me.ExtendedProperties.Add("Generator_UserTableName", "DsClt11f")
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with every cell DBNull. It joins the table only through
        ''' AddDsClt11fRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDsClt11fRow() As DsClt11fRow
            Return CType(Me.NewRow,DsClt11fRow)
        End Function
        
        ''' <summary>
        ''' The base class builds every row of this table through this method. Returning DsClt11fRow
        ''' is what lets the casts in Item, NewDsClt11fRow and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsClt11fRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the base class so the row arrays it creates hold DsClt11fRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsClt11fRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first, then the typed event. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a DsClt11fRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DsClt11fRowChanged(Me, New DsClt11fRowChangeEvent(CType(e.Row,DsClt11fRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, with the same base-first ordering as OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DsClt11fRowChanging(Me, New DsClt11fRowChangeEvent(CType(e.Row,DsClt11fRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted; by then the row's current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DsClt11fRowDeleted(Me, New DsClt11fRowChangeEvent(CType(e.Row,DsClt11fRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DsClt11fRowDeleting(Me, New DsClt11fRowChangeEvent(CType(e.Row,DsClt11fRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once, so no deleted row is left behind for a later
        ''' change set. Delete, by contrast, marks the row as Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDsClt11fRow(ByVal row As DsClt11fRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. It describes the table as optional XML Schema
        ''' content followed by one diffgram element, with fixed namespace and tableTypeName
        ''' attributes. It then registers the dataset's schema in xs with the same byte-comparison
        ''' duplicate check as GetTypedDataSetGenerator's dataset counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsClt11f = New DsClt11f()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed values tie a serialized table to this dataset's namespace and to the typed
            ' table's class name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DsClt11fDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Compares only schemas in the same target namespace, byte for byte on their
            ' serialized form, before adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate so bytes from a previous candidate
                        ' cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops after the first unequal pair of bytes; for example,
                            ' 4-byte streams whose second bytes differ stop with s1.Position at 2,
                            ' not 4.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returns without adding, since a schema judged identical is
                                ' already registered.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both memory streams are
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found, so the dataset schema is added for the particle to
            ' refer to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsClt11fRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row was built for, captured once in the constructor. Every property and
        ''' IsNull/SetNull call reaches its column through this reference.
        ''' </summary>
        Private tableDsClt11f As DsClt11fDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, so Me.Table is always the typed table
        ''' that supplied the builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDsClt11f = CType(Me.Table,DsClt11fDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter converts the cell to Double. A DBNull cell fails that conversion with
        ''' InvalidCastException, which is rethrown as StrongTypingException, so call IsC11IdeNull
        ''' first. The setter stores the value through the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Ide() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11IdeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Ide' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11IdeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column. A DBNull cell throws StrongTypingException rather than returning 0, so 0
        ''' and missing differ only through IsC11CiaNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Cia() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11CiaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Cia' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11CiaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. It reads and writes like C11Ide, and a DBNull cell throws instead of
        ''' yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Cus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11CusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Cus' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11CusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. Check IsC11CltNull before reading, since DBNull never converts to
        ''' Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Clt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11CltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Clt' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11CltColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column. For an attached row, the setter raises the table's row-changing and
        ''' row-changed events with the Change action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Age() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11AgeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Age' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11AgeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. DBNull cells throw StrongTypingException, with the InvalidCastException
        ''' as inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Fac() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11FacColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Fac' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11FacColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column. The conversion reads the stored Int16 directly, so any stored value fits
        ''' in the property type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Trn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11TrnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Trn' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11TrnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. It reads like C11Ide; a stored 0 returns 0 while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Doc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11DocColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Doc' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11DocColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. A DBNull cell throws here rather than returning Nothing or an empty
        ''' string; use IsC11FehNull to tell these apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Feh() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11FehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Feh' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11FehColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. A stored zero returns 0D while a DBNull cell throws, so IsC11BruNull is
        ''' the only way to tell missing from zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Bru() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11BruColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Bru' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11BruColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Values are kept exactly as stored, and DBNull needs the IsC11IvaNull
        ''' check first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Iva' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11IvaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. The setter replaces the current value; the original version stays
        ''' available until the row's changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Net() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11NetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Net' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11NetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. It reads and writes through the cached C11MovColumn reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Mov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11MovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Mov' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11MovColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Like C11Bru, reading DBNull throws instead of yielding 0D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Sal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11SalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Sal' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11SalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Check IsC11IvaPNull before reading rows loaded with missing values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11IvaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11IvaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11IvaP' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11IvaPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. It reads and writes like C11Feh, with DBNull distinct from the empty
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11UPag() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11UPagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11UPag' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11UPagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. A DBNull cell throws StrongTypingException naming C11Cpb.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Cpb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11CpbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Cpb' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11CpbColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. An empty string is stored and returned as is; only DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11User() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11User' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11UserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. Its values are whatever strings were stored; this property does not parse
        ''' or validate them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11FMod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11FModColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11FMod' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11FModColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. A DBNull cell throws, so check IsG11NamCusNull for rows where it was
        ''' never filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property G11NamCus() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.G11NamCusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G11NamCus' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.G11NamCusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. It reads and writes like G11NamCus through its own cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property G11NamClt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.G11NamCltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G11NamClt' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.G11NamCltColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. It is stored as plain text, like C11Feh, with no conversion on read or
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11FehE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11FehEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11FehE' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11FehEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. DBNull must be tested with IsC11TexNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C11Tex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDsClt11f.C11TexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C11Tex' in table 'DsClt11f' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDsClt11f.C11TexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the cell holds DBNull. It is the check that lets callers avoid the getter's
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11IdeNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11IdeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value, which the column accepts because it allows DBNull. For an attached
        ''' row this raises the row-change events like any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11IdeNull()
            Me(Me.tableDsClt11f.C11IdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for C11Cia; a stored 0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CiaNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11CiaColumn)
        End Function
        
        ''' <summary>
        ''' Clears C11Cia to DBNull, after which its getter throws until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CiaNull()
            Me(Me.tableDsClt11f.C11CiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CusNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11CusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CusNull()
            Me(Me.tableDsClt11f.C11CusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CltNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11CltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CltNull()
            Me(Me.tableDsClt11f.C11CltColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for C11Age. New rows start with DBNull here, so it returns True until a value
        ''' is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11AgeNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11AgeNull()
            Me(Me.tableDsClt11f.C11AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11FacNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11FacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11FacNull()
            Me(Me.tableDsClt11f.C11FacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11TrnNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11TrnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11TrnNull()
            Me(Me.tableDsClt11f.C11TrnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11DocNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11DocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11DocNull()
            Me(Me.tableDsClt11f.C11DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for C11Feh; an empty string is not DBNull, so it returns False for one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11FehNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11FehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11FehNull()
            Me(Me.tableDsClt11f.C11FehColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for C11Bru; a stored 0D returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11BruNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11BruColumn)
        End Function
        
        ''' <summary>
        ''' Clears C11Bru to DBNull; reading C11Bru afterwards throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11BruNull()
            Me(Me.tableDsClt11f.C11BruColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11IvaNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11IvaNull()
            Me(Me.tableDsClt11f.C11IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11NetNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11NetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11NetNull()
            Me(Me.tableDsClt11f.C11NetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11MovNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11MovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11MovNull()
            Me(Me.tableDsClt11f.C11MovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11SalNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11SalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11SalNull()
            Me(Me.tableDsClt11f.C11SalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11IvaPNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11IvaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11IvaPNull()
            Me(Me.tableDsClt11f.C11IvaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11UPagNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11UPagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11UPagNull()
            Me(Me.tableDsClt11f.C11UPagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11CpbNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11CpbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11CpbNull()
            Me(Me.tableDsClt11f.C11CpbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11UserNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11UserNull()
            Me(Me.tableDsClt11f.C11UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11FModNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11FModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11FModNull()
            Me(Me.tableDsClt11f.C11FModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsG11NamCusNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.G11NamCusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetG11NamCusNull()
            Me(Me.tableDsClt11f.G11NamCusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsG11NamCltNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.G11NamCltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetG11NamCltNull()
            Me(Me.tableDsClt11f.G11NamCltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11FehENull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11FehEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11FehENull()
            Me(Me.tableDsClt11f.C11FehEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for C11Tex. An empty string returns False, and only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC11TexNull() As Boolean
            Return Me.IsNull(Me.tableDsClt11f.C11TexColumn)
        End Function
        
        ''' <summary>
        ''' Clears C11Tex to DBNull, the same state a new row starts in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC11TexNull()
            Me(Me.tableDsClt11f.C11TexColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class DsClt11fRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row reference and action are fixed at construction. The row is the table's own row
        ''' object, so handlers see its live values.
        ''' </summary>
        Private eventRow As DsClt11fRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called by the table's On... overrides with the row cast to DsClt11fRow and the action
        ''' from the base event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As DsClt11fRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As DsClt11fRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed through from the base event arguments, such as Add, Change, Delete or
        ''' Commit.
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
