Option Strict Off
Option Explicit On

Partial Public Class DS_Inv43h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv44mDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv44mRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImtDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44ImtD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44PvuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Pvu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44PvpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Pvp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44BruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Bru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Imv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44NetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44BruDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44BruD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc1D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc2D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImvDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44ImvD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44NetDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44NetD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc1PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc1P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44Dc2PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Dc2P
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ImvPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44ImvP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44OriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Ori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44NroVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44NroV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44GuiNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44GuiN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44St1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44St1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44St2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44St2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44MotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Mot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44ErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Err
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44DctBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44DctB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44Sub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44DctDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44DctD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44SubDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44SubD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I21NamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI21Nam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44PVPBnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44PVPBn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I44PVPDnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI44PVPDn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I22UbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI22Ubi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I22Ubi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI22Ubi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property I22Ubi3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI22Ubi3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Inv44mRow
            Get
                Return CType(Me.Rows(index),Inv44mRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInv44mRow(ByVal row As Inv44mRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInv44mRow(ByVal I44IdeR As Integer, ByVal I44IdeR1 As Integer, ByVal I44Cia As Single, ByVal I44Age As Single, ByVal I44Doc As Integer, ByVal I44Que As Single, ByVal I44Aut As Integer, ByVal I44Feh As String, ByVal I44Trn As Short, ByVal I44Rel As Integer, ByVal I44Clt As Integer, ByVal I44Ven As Integer, ByVal I44Div As Single, ByVal I44Lpr As Single, ByVal I44Mda As String, ByVal I44Inv As Single, ByVal I44Tip As Single, ByVal I44Cod As Integer, ByVal I44Prv As Integer, ByVal I44Fab As String, ByVal I44Ser As String, ByVal I44Vcm As String, ByVal I44Seq As Short, ByVal I44Tda As Single, ByVal I44Tdx As Single, ByVal I44Fx2 As Short, ByVal I44Cpe As Integer, ByVal I44Can As Integer, ByVal I44Cos As Decimal, ByVal I44Imp As Decimal, ByVal I44Cot As Decimal, ByVal I44Imt As Decimal, ByVal I44CosD As Decimal, ByVal I44ImpD As Decimal, ByVal I44ImtD As Decimal, ByVal I44Pvu As Decimal, ByVal I44Pvp As Decimal, ByVal I44Bru As Decimal, ByVal I44Dc1 As Decimal, ByVal I44Dc2 As Decimal, ByVal I44Imv As Decimal, ByVal I44Net As Decimal, ByVal I44BruD As Decimal, ByVal I44Dc1D As Decimal, ByVal I44Dc2D As Decimal, ByVal I44ImvD As Decimal, ByVal I44NetD As Decimal, ByVal I44Dc1P As Decimal, ByVal I44Dc2P As Decimal, ByVal I44ImvP As Decimal, ByVal I44Ori As String, ByVal I44NroV As Integer, ByVal I44GuiN As Integer, ByVal I44St1 As Single, ByVal I44St2 As Single, ByVal I44Mot As String, ByVal I44Err As Short, ByVal I44DctB As Decimal, ByVal I44Sub As Decimal, ByVal I44DctD As Decimal, ByVal I44SubD As Decimal, ByVal I21Nam As String, ByVal I44PVPBn As Decimal, ByVal I44PVPDn As Decimal, ByVal I22Ubi As String, ByVal I22Ubi2 As String, ByVal I22Ubi3 As String) As Inv44mRow
            Dim rowInv44mRow As Inv44mRow = CType(Me.NewRow,Inv44mRow)
            Dim columnValuesArray() As Object = New Object() {I44IdeR, I44IdeR1, I44Cia, I44Age, I44Doc, I44Que, I44Aut, I44Feh, I44Trn, I44Rel, I44Clt, I44Ven, I44Div, I44Lpr, I44Mda, I44Inv, I44Tip, I44Cod, I44Prv, I44Fab, I44Ser, I44Vcm, I44Seq, I44Tda, I44Tdx, I44Fx2, I44Cpe, I44Can, I44Cos, I44Imp, I44Cot, I44Imt, I44CosD, I44ImpD, I44ImtD, I44Pvu, I44Pvp, I44Bru, I44Dc1, I44Dc2, I44Imv, I44Net, I44BruD, I44Dc1D, I44Dc2D, I44ImvD, I44NetD, I44Dc1P, I44Dc2P, I44ImvP, I44Ori, I44NroV, I44GuiN, I44St1, I44St2, I44Mot, I44Err, I44DctB, I44Sub, I44DctD, I44SubD, I21Nam, I44PVPBn, I44PVPDn, I22Ubi, I22Ubi2, I22Ubi3}
            rowInv44mRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInv44mRow)
            Return rowInv44mRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Inv44mDataTable = CType(MyBase.Clone,Inv44mDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Inv44mDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnI44IdeR = MyBase.Columns("I44IdeR")
            Me.columnI44IdeR1 = MyBase.Columns("I44IdeR1")
            Me.columnI44Cia = MyBase.Columns("I44Cia")
            Me.columnI44Age = MyBase.Columns("I44Age")
            Me.columnI44Doc = MyBase.Columns("I44Doc")
            Me.columnI44Que = MyBase.Columns("I44Que")
            Me.columnI44Aut = MyBase.Columns("I44Aut")
            Me.columnI44Feh = MyBase.Columns("I44Feh")
            Me.columnI44Trn = MyBase.Columns("I44Trn")
            Me.columnI44Rel = MyBase.Columns("I44Rel")
            Me.columnI44Clt = MyBase.Columns("I44Clt")
            Me.columnI44Ven = MyBase.Columns("I44Ven")
            Me.columnI44Div = MyBase.Columns("I44Div")
            Me.columnI44Lpr = MyBase.Columns("I44Lpr")
            Me.columnI44Mda = MyBase.Columns("I44Mda")
            Me.columnI44Inv = MyBase.Columns("I44Inv")
            Me.columnI44Tip = MyBase.Columns("I44Tip")
            Me.columnI44Cod = MyBase.Columns("I44Cod")
            Me.columnI44Prv = MyBase.Columns("I44Prv")
            Me.columnI44Fab = MyBase.Columns("I44Fab")
            Me.columnI44Ser = MyBase.Columns("I44Ser")
            Me.columnI44Vcm = MyBase.Columns("I44Vcm")
            Me.columnI44Seq = MyBase.Columns("I44Seq")
            Me.columnI44Tda = MyBase.Columns("I44Tda")
            Me.columnI44Tdx = MyBase.Columns("I44Tdx")
            Me.columnI44Fx2 = MyBase.Columns("I44Fx2")
            Me.columnI44Cpe = MyBase.Columns("I44Cpe")
            Me.columnI44Can = MyBase.Columns("I44Can")
            Me.columnI44Cos = MyBase.Columns("I44Cos")
            Me.columnI44Imp = MyBase.Columns("I44Imp")
            Me.columnI44Cot = MyBase.Columns("I44Cot")
            Me.columnI44Imt = MyBase.Columns("I44Imt")
            Me.columnI44CosD = MyBase.Columns("I44CosD")
            Me.columnI44ImpD = MyBase.Columns("I44ImpD")
            Me.columnI44ImtD = MyBase.Columns("I44ImtD")
            Me.columnI44Pvu = MyBase.Columns("I44Pvu")
            Me.columnI44Pvp = MyBase.Columns("I44Pvp")
            Me.columnI44Bru = MyBase.Columns("I44Bru")
            Me.columnI44Dc1 = MyBase.Columns("I44Dc1")
            Me.columnI44Dc2 = MyBase.Columns("I44Dc2")
            Me.columnI44Imv = MyBase.Columns("I44Imv")
            Me.columnI44Net = MyBase.Columns("I44Net")
            Me.columnI44BruD = MyBase.Columns("I44BruD")
            Me.columnI44Dc1D = MyBase.Columns("I44Dc1D")
            Me.columnI44Dc2D = MyBase.Columns("I44Dc2D")
            Me.columnI44ImvD = MyBase.Columns("I44ImvD")
            Me.columnI44NetD = MyBase.Columns("I44NetD")
            Me.columnI44Dc1P = MyBase.Columns("I44Dc1P")
            Me.columnI44Dc2P = MyBase.Columns("I44Dc2P")
            Me.columnI44ImvP = MyBase.Columns("I44ImvP")
            Me.columnI44Ori = MyBase.Columns("I44Ori")
            Me.columnI44NroV = MyBase.Columns("I44NroV")
            Me.columnI44GuiN = MyBase.Columns("I44GuiN")
            Me.columnI44St1 = MyBase.Columns("I44St1")
            Me.columnI44St2 = MyBase.Columns("I44St2")
            Me.columnI44Mot = MyBase.Columns("I44Mot")
            Me.columnI44Err = MyBase.Columns("I44Err")
            Me.columnI44DctB = MyBase.Columns("I44DctB")
            Me.columnI44Sub = MyBase.Columns("I44Sub")
            Me.columnI44DctD = MyBase.Columns("I44DctD")
            Me.columnI44SubD = MyBase.Columns("I44SubD")
            Me.columnI21Nam = MyBase.Columns("I21Nam")
            Me.columnI44PVPBn = MyBase.Columns("I44PVPBn")
            Me.columnI44PVPDn = MyBase.Columns("I44PVPDn")
            Me.columnI22Ubi = MyBase.Columns("I22Ubi")
            Me.columnI22Ubi2 = MyBase.Columns("I22Ubi2")
            Me.columnI22Ubi3 = MyBase.Columns("I22Ubi3")
        End Sub
        
    End Class
    
End Class
