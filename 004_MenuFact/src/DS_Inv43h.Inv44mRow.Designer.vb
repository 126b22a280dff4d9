Option Strict Off
Option Explicit On

Partial Public Class DS_Inv43h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv44mRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Clt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CltColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Clt' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Ven() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44VenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Ven' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44VenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Div() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44DivColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Div' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44DivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Lpr() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44LprColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Lpr' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44LprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Mda() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44MdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Mda' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44MdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Inv() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44InvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Inv' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44InvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Tip() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44TipColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Tip' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44TipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Cod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Cod' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Prv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44PrvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Prv' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44PrvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Fab() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44FabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Fab' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44FabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Ser() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44SerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Ser' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44SerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Vcm() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44VcmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Vcm' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44VcmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Seq() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44SeqColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Seq' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44SeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Tda() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44TdaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Tda' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44TdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Tdx() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44TdxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Tdx' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44TdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Fx2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Fx2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Fx2' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Fx2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Cpe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CpeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Cpe' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CpeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Can() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Can' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Cos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Cos' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Imp' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Cot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Cot' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Imt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Imt' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44CosD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44CosDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44CosD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44CosDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44ImpD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImpDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44ImpD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImpDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44ImtD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImtDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44ImtD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImtDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Pvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44PvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Pvu' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44PvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44PvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Pvp' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44PvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Bru() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44BruColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Bru' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44BruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc1' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc2' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Imv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Imv' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Net() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44NetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Net' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44NetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44BruD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44BruDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44BruD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44BruDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc1D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc1DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc1D' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc2D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc2DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc2D' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44ImvD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44ImvDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44ImvD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44ImvDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44NetD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44NetDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44NetD' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44NetDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc1P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc1PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc1P' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc1PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I44Dc2P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv44m.I44Dc2PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I44Dc2P' in table 'Inv44m' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv44m.I44Dc2PColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
