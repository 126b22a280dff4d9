Option Strict Off
Option Explicit On

Partial Public Class DS_Inv43h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv44mDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv44mRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnI44IdeR = New Global.System.Data.DataColumn("I44IdeR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44IdeR)
            Me.columnI44IdeR1 = New Global.System.Data.DataColumn("I44IdeR1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44IdeR1)
            Me.columnI44Cia = New Global.System.Data.DataColumn("I44Cia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Cia)
            Me.columnI44Age = New Global.System.Data.DataColumn("I44Age", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Age)
            Me.columnI44Doc = New Global.System.Data.DataColumn("I44Doc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Doc)
            Me.columnI44Que = New Global.System.Data.DataColumn("I44Que", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Que)
            Me.columnI44Aut = New Global.System.Data.DataColumn("I44Aut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Aut)
            Me.columnI44Feh = New Global.System.Data.DataColumn("I44Feh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Feh)
            Me.columnI44Trn = New Global.System.Data.DataColumn("I44Trn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Trn)
            Me.columnI44Rel = New Global.System.Data.DataColumn("I44Rel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Rel)
            Me.columnI44Clt = New Global.System.Data.DataColumn("I44Clt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Clt)
            Me.columnI44Ven = New Global.System.Data.DataColumn("I44Ven", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Ven)
            Me.columnI44Div = New Global.System.Data.DataColumn("I44Div", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Div)
            Me.columnI44Lpr = New Global.System.Data.DataColumn("I44Lpr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Lpr)
            Me.columnI44Mda = New Global.System.Data.DataColumn("I44Mda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Mda)
            Me.columnI44Inv = New Global.System.Data.DataColumn("I44Inv", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Inv)
            Me.columnI44Tip = New Global.System.Data.DataColumn("I44Tip", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Tip)
            Me.columnI44Cod = New Global.System.Data.DataColumn("I44Cod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Cod)
            Me.columnI44Prv = New Global.System.Data.DataColumn("I44Prv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Prv)
            Me.columnI44Fab = New Global.System.Data.DataColumn("I44Fab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Fab)
            Me.columnI44Ser = New Global.System.Data.DataColumn("I44Ser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Ser)
            Me.columnI44Vcm = New Global.System.Data.DataColumn("I44Vcm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Vcm)
            Me.columnI44Seq = New Global.System.Data.DataColumn("I44Seq", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Seq)
            Me.columnI44Tda = New Global.System.Data.DataColumn("I44Tda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Tda)
            Me.columnI44Tdx = New Global.System.Data.DataColumn("I44Tdx", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Tdx)
            Me.columnI44Fx2 = New Global.System.Data.DataColumn("I44Fx2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Fx2)
            Me.columnI44Cpe = New Global.System.Data.DataColumn("I44Cpe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Cpe)
            Me.columnI44Can = New Global.System.Data.DataColumn("I44Can", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Can)
            Me.columnI44Cos = New Global.System.Data.DataColumn("I44Cos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Cos)
            Me.columnI44Imp = New Global.System.Data.DataColumn("I44Imp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Imp)
            Me.columnI44Cot = New Global.System.Data.DataColumn("I44Cot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Cot)
            Me.columnI44Imt = New Global.System.Data.DataColumn("I44Imt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Imt)
            Me.columnI44CosD = New Global.System.Data.DataColumn("I44CosD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44CosD)
            Me.columnI44ImpD = New Global.System.Data.DataColumn("I44ImpD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44ImpD)
            Me.columnI44ImtD = New Global.System.Data.DataColumn("I44ImtD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44ImtD)
            Me.columnI44Pvu = New Global.System.Data.DataColumn("I44Pvu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Pvu)
            Me.columnI44Pvp = New Global.System.Data.DataColumn("I44Pvp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Pvp)
            Me.columnI44Bru = New Global.System.Data.DataColumn("I44Bru", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Bru)
            Me.columnI44Dc1 = New Global.System.Data.DataColumn("I44Dc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc1)
            Me.columnI44Dc2 = New Global.System.Data.DataColumn("I44Dc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc2)
            Me.columnI44Imv = New Global.System.Data.DataColumn("I44Imv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Imv)
            Me.columnI44Net = New Global.System.Data.DataColumn("I44Net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Net)
            Me.columnI44BruD = New Global.System.Data.DataColumn("I44BruD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44BruD)
            Me.columnI44Dc1D = New Global.System.Data.DataColumn("I44Dc1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc1D)
            Me.columnI44Dc2D = New Global.System.Data.DataColumn("I44Dc2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc2D)
            Me.columnI44ImvD = New Global.System.Data.DataColumn("I44ImvD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44ImvD)
            Me.columnI44NetD = New Global.System.Data.DataColumn("I44NetD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44NetD)
            Me.columnI44Dc1P = New Global.System.Data.DataColumn("I44Dc1P", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc1P)
            Me.columnI44Dc2P = New Global.System.Data.DataColumn("I44Dc2P", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Dc2P)
            Me.columnI44ImvP = New Global.System.Data.DataColumn("I44ImvP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44ImvP)
            Me.columnI44Ori = New Global.System.Data.DataColumn("I44Ori", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Ori)
            Me.columnI44NroV = New Global.System.Data.DataColumn("I44NroV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44NroV)
            Me.columnI44GuiN = New Global.System.Data.DataColumn("I44GuiN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44GuiN)
            Me.columnI44St1 = New Global.System.Data.DataColumn("I44St1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44St1)
            Me.columnI44St2 = New Global.System.Data.DataColumn("I44St2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44St2)
            Me.columnI44Mot = New Global.System.Data.DataColumn("I44Mot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Mot)
            Me.columnI44Err = New Global.System.Data.DataColumn("I44Err", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Err)
            Me.columnI44DctB = New Global.System.Data.DataColumn("I44DctB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44DctB)
            Me.columnI44Sub = New Global.System.Data.DataColumn("I44Sub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44Sub)
            Me.columnI44DctD = New Global.System.Data.DataColumn("I44DctD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44DctD)
            Me.columnI44SubD = New Global.System.Data.DataColumn("I44SubD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44SubD)
            Me.columnI21Nam = New Global.System.Data.DataColumn("I21Nam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI21Nam)
            Me.columnI44PVPBn = New Global.System.Data.DataColumn("I44PVPBn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44PVPBn)
            Me.columnI44PVPDn = New Global.System.Data.DataColumn("I44PVPDn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI44PVPDn)
            Me.columnI22Ubi = New Global.System.Data.DataColumn("I22Ubi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI22Ubi)
            Me.columnI22Ubi2 = New Global.System.Data.DataColumn("I22Ubi2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI22Ubi2)
            Me.columnI22Ubi3 = New Global.System.Data.DataColumn("I22Ubi3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI22Ubi3)
            Me.columnI44Feh.MaxLength = 10
            Me.columnI44Mda.MaxLength = 1
            Me.columnI44Fab.MaxLength = 12
            Me.columnI44Ser.MaxLength = 20
            Me.columnI44Vcm.MaxLength = 10
            Me.columnI44Ori.MaxLength = 1
            Me.columnI44Mot.MaxLength = 2
            Me.columnI21Nam.MaxLength = 40
            Me.columnI22Ubi.MaxLength = 5
            Me.columnI22Ubi2.MaxLength = 5
            Me.columnI22Ubi3.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInv44mRow() As Inv44mRow
            Return CType(Me.NewRow,Inv44mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Inv44mRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Inv44mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Inv44mRowChanged(Me, New Inv44mRowChangeEvent(CType(e.Row,Inv44mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Inv44mRowChanging(Me, New Inv44mRowChangeEvent(CType(e.Row,Inv44mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Inv44mRowDeleted(Me, New Inv44mRowChangeEvent(CType(e.Row,Inv44mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Inv44mRowDeleting(Me, New Inv44mRowChangeEvent(CType(e.Row,Inv44mRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInv44mRow(ByVal row As Inv44mRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Inv43h = New DS_Inv43h
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Inv44mDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class Inv43hRow
        Inherits Global.System.Data.DataRow
        
        Private tableInv43h As Inv43hDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInv43h = CType(Me.Table,Inv43hDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43IdeR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43IdeRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43IdeR' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43IdeRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Cia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43CiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Cia' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43CiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Age() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43AgeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Age' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Doc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43DocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Doc' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Que() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43QueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Que' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43QueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Aut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43AutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Aut' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43AutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Feh() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43FehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Feh' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43FehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Trn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43TrnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Trn' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43TrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Clt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43CltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Clt' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43CltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Ven() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43VenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Ven' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43VenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Div() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43DivColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Div' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Mda() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43MdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Mda' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43MdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Taz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43TazColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Taz' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43TazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I43Pag() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv43h.I43PagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I43Pag' in table 'Inv43h' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv43h.I43PagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
