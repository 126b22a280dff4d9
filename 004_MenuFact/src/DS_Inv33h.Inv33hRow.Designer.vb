Option Strict Off
Option Explicit On

Partial Public Class DS_Inv33h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv34mDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv34mRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Inv33h = New DS_Inv33h()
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
            attribute2.FixedValue = "Inv34mDataTable"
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
    Partial Public Class Inv33hRow
        Inherits Global.System.Data.DataRow
        
        Private tableInv33h As Inv33hDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInv33h = CType(Me.Table,Inv33hDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I33IdeR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv33h.I33IdeRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I33IdeR' de la tabla 'Inv33h' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv33h.I33IdeRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I33Cia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv33h.I33CiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I33Cia' de la tabla 'Inv33h' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv33h.I33CiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI33IdeRNull() As Boolean
            Return Me.IsNull(Me.tableInv33h.I33IdeRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI33IdeRNull()
            Me(Me.tableInv33h.I33IdeRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI33CiaNull() As Boolean
            Return Me.IsNull(Me.tableInv33h.I33CiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI33CiaNull()
            Me(Me.tableInv33h.I33CiaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Inv34mRow
        Inherits Global.System.Data.DataRow
        
        Private tableInv34m As Inv34mDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInv34m = CType(Me.Table,Inv34mDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34IdeR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34IdeRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34IdeR' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34IdeRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34IdeR1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34IdeR1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34IdeR1' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34IdeR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Cia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CiaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Cia' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Age() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34AgeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Age' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Doc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34DocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Doc' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Que() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34QueColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Que' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34QueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Aut() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34AutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Aut' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34AutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Feh() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34FehColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Feh' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34FehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Trn() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34TrnColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Trn' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34TrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Rel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34RelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Rel' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34RelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Clt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Clt' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Ven() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34VenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Ven' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34VenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Div() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34DivColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Div' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Lpr() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34LprColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Lpr' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34LprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Mda() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34MdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Mda' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34MdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Inv' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Tip() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34TipColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Tip' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34TipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Cod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Cod' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Prv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34PrvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Prv' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34PrvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Fab() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34FabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Fab' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34FabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Ser() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34SerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Ser' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34SerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Vcm() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34VcmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Vcm' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34VcmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Seq() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34SeqColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Seq' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34SeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Tda() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34TdaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Tda' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34TdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Tdx() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34TdxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Tdx' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34TdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Fx2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Fx2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Fx2' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Fx2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Cpe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CpeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Cpe' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Can() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Can' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Cos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Cos' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
