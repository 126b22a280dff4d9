Partial Public Class DS_Inv43h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv43hDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv43hRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInv43hRow( _
                    ByVal I43IdeR As Integer,  _
                    ByVal I43Cia As Single,  _
                    ByVal I43Age As Single,  _
                    ByVal I43Doc As Integer,  _
                    ByVal I43Que As Single,  _
                    ByVal I43Aut As Integer,  _
                    ByVal I43Feh As String,  _
                    ByVal I43Trn As Short,  _
                    ByVal I43Clt As Integer,  _
                    ByVal I43Ven As Short,  _
                    ByVal I43Div As Single,  _
                    ByVal I43Mda As String,  _
                    ByVal I43Taz As Decimal,  _
                    ByVal I43Pag As String,  _
                    ByVal I43Itm As String,  _
                    ByVal I43Bru As String,  _
                    ByVal I43Sub As String,  _
                    ByVal I43IMV As String,  _
                    ByVal I43Net As String,  _
                    ByVal I43BruD As String,  _
                    ByVal I43SubD As String,  _
                    ByVal I43ImvD As String,  _
                    ByVal I43NetD As String) As Inv43hRow
            Dim rowInv43hRow As Inv43hRow = CType(Me.NewRow,Inv43hRow)
            Dim columnValuesArray() As Object = New Object() {I43IdeR, I43Cia, I43Age, I43Doc, I43Que, I43Aut, I43Feh, I43Trn, I43Clt, I43Ven, I43Div, I43Mda, I43Taz, I43Pag, I43Itm, I43Bru, I43Sub, I43IMV, I43Net, I43BruD, I43SubD, I43ImvD, I43NetD}
            rowInv43hRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInv43hRow)
            Return rowInv43hRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Inv43hDataTable = CType(MyBase.Clone,Inv43hDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Inv43hDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnI43IdeR = MyBase.Columns("I43IdeR")
            Me.columnI43Cia = MyBase.Columns("I43Cia")
            Me.columnI43Age = MyBase.Columns("I43Age")
            Me.columnI43Doc = MyBase.Columns("I43Doc")
            Me.columnI43Que = MyBase.Columns("I43Que")
            Me.columnI43Aut = MyBase.Columns("I43Aut")
            Me.columnI43Feh = MyBase.Columns("I43Feh")
            Me.columnI43Trn = MyBase.Columns("I43Trn")
            Me.columnI43Clt = MyBase.Columns("I43Clt")
            Me.columnI43Ven = MyBase.Columns("I43Ven")
            Me.columnI43Div = MyBase.Columns("I43Div")
            Me.columnI43Mda = MyBase.Columns("I43Mda")
            Me.columnI43Taz = MyBase.Columns("I43Taz")
            Me.columnI43Pag = MyBase.Columns("I43Pag")
            Me.columnI43Itm = MyBase.Columns("I43Itm")
            Me.columnI43Bru = MyBase.Columns("I43Bru")
            Me.columnI43Sub = MyBase.Columns("I43Sub")
            Me.columnI43IMV = MyBase.Columns("I43IMV")
            Me.columnI43Net = MyBase.Columns("I43Net")
            Me.columnI43BruD = MyBase.Columns("I43BruD")
            Me.columnI43SubD = MyBase.Columns("I43SubD")
            Me.columnI43ImvD = MyBase.Columns("I43ImvD")
            Me.columnI43NetD = MyBase.Columns("I43NetD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnI43IdeR = New Global.System.Data.DataColumn("I43IdeR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43IdeR)
            Me.columnI43Cia = New Global.System.Data.DataColumn("I43Cia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Cia)
            Me.columnI43Age = New Global.System.Data.DataColumn("I43Age", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Age)
            Me.columnI43Doc = New Global.System.Data.DataColumn("I43Doc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Doc)
            Me.columnI43Que = New Global.System.Data.DataColumn("I43Que", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Que)
            Me.columnI43Aut = New Global.System.Data.DataColumn("I43Aut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Aut)
            Me.columnI43Feh = New Global.System.Data.DataColumn("I43Feh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Feh)
            Me.columnI43Trn = New Global.System.Data.DataColumn("I43Trn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Trn)
            Me.columnI43Clt = New Global.System.Data.DataColumn("I43Clt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Clt)
            Me.columnI43Ven = New Global.System.Data.DataColumn("I43Ven", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Ven)
            Me.columnI43Div = New Global.System.Data.DataColumn("I43Div", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Div)
            Me.columnI43Mda = New Global.System.Data.DataColumn("I43Mda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Mda)
            Me.columnI43Taz = New Global.System.Data.DataColumn("I43Taz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Taz)
            Me.columnI43Pag = New Global.System.Data.DataColumn("I43Pag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Pag)
            Me.columnI43Itm = New Global.System.Data.DataColumn("I43Itm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Itm)
            Me.columnI43Bru = New Global.System.Data.DataColumn("I43Bru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Bru)
            Me.columnI43Sub = New Global.System.Data.DataColumn("I43Sub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Sub)
            Me.columnI43IMV = New Global.System.Data.DataColumn("I43IMV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43IMV)
            Me.columnI43Net = New Global.System.Data.DataColumn("I43Net", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43Net)
            Me.columnI43BruD = New Global.System.Data.DataColumn("I43BruD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43BruD)
            Me.columnI43SubD = New Global.System.Data.DataColumn("I43SubD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43SubD)
            Me.columnI43ImvD = New Global.System.Data.DataColumn("I43ImvD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43ImvD)
            Me.columnI43NetD = New Global.System.Data.DataColumn("I43NetD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI43NetD)
            Me.columnI43Feh.MaxLength = 10
            Me.columnI43Mda.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInv43hRow() As Inv43hRow
            Return CType(Me.NewRow,Inv43hRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Inv43hRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Inv43hRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Inv43hRowChangedEvent) Is Nothing) Then
                RaiseEvent Inv43hRowChanged(Me, New Inv43hRowChangeEvent(CType(e.Row,Inv43hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Inv43hRowChangingEvent) Is Nothing) Then
                RaiseEvent Inv43hRowChanging(Me, New Inv43hRowChangeEvent(CType(e.Row,Inv43hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Inv43hRowDeletedEvent) Is Nothing) Then
                RaiseEvent Inv43hRowDeleted(Me, New Inv43hRowChangeEvent(CType(e.Row,Inv43hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Inv43hRowDeletingEvent) Is Nothing) Then
                RaiseEvent Inv43hRowDeleting(Me, New Inv43hRowChangeEvent(CType(e.Row,Inv43hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInv43hRow(ByVal row As Inv43hRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Inv43h = New DS_Inv43h()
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
            attribute2.FixedValue = "Inv43hDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Inv44mDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv44mRow)
        
        Private columnI44IdeR As Global.System.Data.DataColumn
        
        Private columnI44IdeR1 As Global.System.Data.DataColumn
        
        Private columnI44Cia As Global.System.Data.DataColumn
        
        Private columnI44Age As Global.System.Data.DataColumn
        
        Private columnI44Doc As Global.System.Data.DataColumn
        
        Private columnI44Que As Global.System.Data.DataColumn
        
        Private columnI44Aut As Global.System.Data.DataColumn
        
        Private columnI44Feh As Global.System.Data.DataColumn
        
        Private columnI44Trn As Global.System.Data.DataColumn
        
        Private columnI44Rel As Global.System.Data.DataColumn
        
        Private columnI44Clt As Global.System.Data.DataColumn
        
        Private columnI44Ven As Global.System.Data.DataColumn
        
        Private columnI44Div As Global.System.Data.DataColumn
        
        Private columnI44Lpr As Global.System.Data.DataColumn
        
        Private columnI44Mda As Global.System.Data.DataColumn
        
        Private columnI44Inv As Global.System.Data.DataColumn
        
        Private columnI44Tip As Global.System.Data.DataColumn
        
        Private columnI44Cod As Global.System.Data.DataColumn
        
        Private columnI44Prv As Global.System.Data.DataColumn
        
        Private columnI44Fab As Global.System.Data.DataColumn
        
        Private columnI44Ser As Global.System.Data.DataColumn
        
        Private columnI44Vcm As Global.System.Data.DataColumn
        
        Private columnI44Seq As Global.System.Data.DataColumn
        
        Private columnI44Tda As Global.System.Data.DataColumn
        
        Private columnI44Tdx As Global.System.Data.DataColumn
        
        Private columnI44Fx2 As Global.System.Data.DataColumn
        
        Private columnI44Cpe As Global.System.Data.DataColumn
        
        Private columnI44Can As Global.System.Data.DataColumn
        
        Private columnI44Cos As Global.System.Data.DataColumn
        
        Private columnI44Imp As Global.System.Data.DataColumn
        
        Private columnI44Cot As Global.System.Data.DataColumn
        
        Private columnI44Imt As Global.System.Data.DataColumn
        
        Private columnI44CosD As Global.System.Data.DataColumn
        
        Private columnI44ImpD As Global.System.Data.DataColumn
        
        Private columnI44ImtD As Global.System.Data.DataColumn
        
        Private columnI44Pvu As Global.System.Data.DataColumn
        
        Private columnI44Pvp As Global.System.Data.DataColumn
        
        Private columnI44Bru As Global.System.Data.DataColumn
        
        Private columnI44Dc1 As Global.System.Data.DataColumn
        
        Private columnI44Dc2 As Global.System.Data.DataColumn
        
        Private columnI44Imv As Global.System.Data.DataColumn
        
        Private columnI44Net As Global.System.Data.DataColumn
        
        Private columnI44BruD As Global.System.Data.DataColumn
        
        Private columnI44Dc1D As Global.System.Data.DataColumn
        
        Private columnI44Dc2D As Global.System.Data.DataColumn
        
        Private columnI44ImvD As Global.System.Data.DataColumn
        
        Private columnI44NetD As Global.System.Data.DataColumn
        
        Private columnI44Dc1P As Global.System.Data.DataColumn
        
        Private columnI44Dc2P As Global.System.Data.DataColumn
        
        Private columnI44ImvP As Global.System.Data.DataColumn
        
        Private columnI44Ori As Global.System.Data.DataColumn
        
        Private columnI44NroV As Global.System.Data.DataColumn
        
        Private columnI44GuiN As Global.System.Data.DataColumn
        
        Private columnI44St1 As Global.System.Data.DataColumn
        
        Private columnI44St2 As Global.System.Data.DataColumn
        
        Private columnI44Mot As Global.System.Data.DataColumn
        
        Private columnI44Err As Global.System.Data.DataColumn
        
        Private columnI44DctB As Global.System.Data.DataColumn
        
        Private columnI44Sub As Global.System.Data.DataColumn
        
        Private columnI44DctD As Global.System.Data.DataColumn
        
        Private columnI44SubD As Global.System.Data.DataColumn
        
        Private columnI21Nam As Global.System.Data.DataColumn
        
        Private columnI44PVPBn As Global.System.Data.DataColumn
        
        Private columnI44PVPDn As Global.System.Data.DataColumn
        
        Private columnI22Ubi As Global.System.Data.DataColumn
        
        Private columnI22Ubi2 As Global.System.Data.DataColumn
        
        Private columnI22Ubi3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Inv44m"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44IdeRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44IdeR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44IdeR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44IdeR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Cia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44DocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Doc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44QueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Que
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44AutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Aut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44FehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Feh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44TrnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Trn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44RelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Rel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Clt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44VenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Ven
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Div
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44LprColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Lpr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44MdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Mda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44TipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Tip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Cod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44PrvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Prv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44FabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Fab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44SerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Ser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44VcmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Vcm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44SeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Tda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44TdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Tdx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Fx2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Fx2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CpeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Cpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Can
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Cos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Imp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Cot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Imt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44CosDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44CosD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImpDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44ImpD
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv44mRowChanging As Inv44mRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv44mRowChanged As Inv44mRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv44mRowDeleting As Inv44mRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv44mRowDeleted As Inv44mRowChangeEventHandler
        
    End Class
    
End Class
