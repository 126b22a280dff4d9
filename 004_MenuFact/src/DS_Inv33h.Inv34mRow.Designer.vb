Option Strict Off
Option Explicit On

Partial Public Class DS_Inv33h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv34mRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Imp' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Cot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Cot' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Imt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Imt' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34CosD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34CosDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34CosD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34CosDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34ImpD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImpDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34ImpD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImpDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34ImtD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImtDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34ImtD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImtDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Pvu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34PvuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Pvu' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34PvuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Pvp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34PvpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Pvp' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34PvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Bru() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34BruColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Bru' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34BruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc1' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc2' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Imv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Imv' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Net() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34NetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Net' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34NetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34BruD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34BruDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34BruD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34BruDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc1D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc1DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc1D' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc1DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc2D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc2DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc2D' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc2DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34ImvD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImvDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34ImvD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImvDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34NetD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34NetDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34NetD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34NetDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc1P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc1PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc1P' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc1PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Dc2P() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34Dc2PColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Dc2P' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34Dc2PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34ImvP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ImvPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34ImvP' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ImvPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Ori() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34OriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Ori' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34OriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34NroV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34NroVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34NroV' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34NroVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34GuiN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34GuiNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34GuiN' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34GuiNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34St1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34St1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34St1' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34St1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34St2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34St2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34St2' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34St2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Mot() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34MotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Mot' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34MotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Err() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34ErrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Err' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34ErrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34DctB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34DctBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34DctB' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34DctBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34Sub() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34SubColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34Sub' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34SubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34DctD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34DctDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34DctD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34DctDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34SubD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34SubDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34SubD' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34SubDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I21Nam() As String
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I21NamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I21Nam' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I21NamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34PVPBn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34PVPBnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34PVPBn' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34PVPBnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property I34PVPDn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInv34m.I34PVPDnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'I34PVPDn' de la tabla 'Inv34m' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInv34m.I34PVPDnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI34IdeRNull() As Boolean
            Return Me.IsNull(Me.tableInv34m.I34IdeRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI34IdeRNull()
            Me(Me.tableInv34m.I34IdeRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI34IdeR1Null() As Boolean
            Return Me.IsNull(Me.tableInv34m.I34IdeR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI34IdeR1Null()
            Me(Me.tableInv34m.I34IdeR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI34CiaNull() As Boolean
            Return Me.IsNull(Me.tableInv34m.I34CiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI34CiaNull()
            Me(Me.tableInv34m.I34CiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsI34AgeNull() As Boolean
            Return Me.IsNull(Me.tableInv34m.I34AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetI34AgeNull()
            Me(Me.tableInv34m.I34AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
