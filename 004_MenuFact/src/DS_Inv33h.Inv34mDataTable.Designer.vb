Option Strict Off
Option Explicit On

Partial Public Class DS_Inv33h
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inv34mDataTable
        Inherits Global.System.Data.TypedTableBase(Of Inv34mRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv34mRowChanged As Inv34mRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv34mRowDeleting As Inv34mRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Inv34mRowDeleted As Inv34mRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddInv34mRow(ByVal row As Inv34mRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddInv34mRow( _
                    ByVal I34IdeR As Integer,  _
                    ByVal I34IdeR1 As Integer,  _
                    ByVal I34Cia As Single,  _
                    ByVal I34Age As Single,  _
                    ByVal I34Doc As Integer,  _
                    ByVal I34Que As Single,  _
                    ByVal I34Aut As Integer,  _
                    ByVal I34Feh As String,  _
                    ByVal I34Trn As Short,  _
                    ByVal I34Rel As Integer,  _
                    ByVal I34Clt As Integer,  _
                    ByVal I34Ven As Integer,  _
                    ByVal I34Div As Single,  _
                    ByVal I34Lpr As Single,  _
                    ByVal I34Mda As String,  _
                    ByVal I34Inv As Single,  _
                    ByVal I34Tip As Single,  _
                    ByVal I34Cod As Integer,  _
                    ByVal I34Prv As Integer,  _
                    ByVal I34Fab As String,  _
                    ByVal I34Ser As String,  _
                    ByVal I34Vcm As String,  _
                    ByVal I34Seq As Short,  _
                    ByVal I34Tda As Single,  _
                    ByVal I34Tdx As Single,  _
                    ByVal I34Fx2 As Short,  _
                    ByVal I34Cpe As Integer,  _
                    ByVal I34Can As Integer,  _
                    ByVal I34Cos As Decimal,  _
                    ByVal I34Imp As Decimal,  _
                    ByVal I34Cot As Decimal,  _
                    ByVal I34Imt As Decimal,  _
                    ByVal I34CosD As Decimal,  _
                    ByVal I34ImpD As Decimal,  _
                    ByVal I34ImtD As Decimal,  _
                    ByVal I34Pvu As Decimal,  _
                    ByVal I34Pvp As Decimal,  _
                    ByVal I34Bru As Decimal,  _
                    ByVal I34Dc1 As Decimal,  _
                    ByVal I34Dc2 As Decimal,  _
                    ByVal I34Imv As Decimal,  _
                    ByVal I34Net As Decimal,  _
                    ByVal I34BruD As Decimal,  _
                    ByVal I34Dc1D As Decimal,  _
                    ByVal I34Dc2D As Decimal,  _
                    ByVal I34ImvD As Decimal,  _
                    ByVal I34NetD As Decimal,  _
                    ByVal I34Dc1P As Decimal,  _
                    ByVal I34Dc2P As Decimal,  _
                    ByVal I34ImvP As Decimal,  _
                    ByVal I34Ori As String,  _
                    ByVal I34NroV As Integer,  _
                    ByVal I34GuiN As Integer,  _
                    ByVal I34St1 As Single,  _
                    ByVal I34St2 As Single,  _
                    ByVal I34Mot As String,  _
                    ByVal I34Err As Short,  _
                    ByVal I34DctB As Decimal,  _
                    ByVal I34Sub As Decimal,  _
                    ByVal I34DctD As Decimal,  _
                    ByVal I34SubD As Decimal,  _
                    ByVal I21Nam As String,  _
                    ByVal I34PVPBn As Decimal,  _
                    ByVal I34PVPDn As Decimal) As Inv34mRow
            Dim rowInv34mRow As Inv34mRow = CType(Me.NewRow,Inv34mRow)
            Dim columnValuesArray() As Object = New Object() {I34IdeR, I34IdeR1, I34Cia, I34Age, I34Doc, I34Que, I34Aut, I34Feh, I34Trn, I34Rel, I34Clt, I34Ven, I34Div, I34Lpr, I34Mda, I34Inv, I34Tip, I34Cod, I34Prv, I34Fab, I34Ser, I34Vcm, I34Seq, I34Tda, I34Tdx, I34Fx2, I34Cpe, I34Can, I34Cos, I34Imp, I34Cot, I34Imt, I34CosD, I34ImpD, I34ImtD, I34Pvu, I34Pvp, I34Bru, I34Dc1, I34Dc2, I34Imv, I34Net, I34BruD, I34Dc1D, I34Dc2D, I34ImvD, I34NetD, I34Dc1P, I34Dc2P, I34ImvP, I34Ori, I34NroV, I34GuiN, I34St1, I34St2, I34Mot, I34Err, I34DctB, I34Sub, I34DctD, I34SubD, I21Nam, I34PVPBn, I34PVPDn}
            rowInv34mRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInv34mRow)
            Return rowInv34mRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Inv34mDataTable = CType(MyBase.Clone,Inv34mDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Inv34mDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnI34IdeR = MyBase.Columns("I34IdeR")
            Me.columnI34IdeR1 = MyBase.Columns("I34IdeR1")
            Me.columnI34Cia = MyBase.Columns("I34Cia")
            Me.columnI34Age = MyBase.Columns("I34Age")
            Me.columnI34Doc = MyBase.Columns("I34Doc")
            Me.columnI34Que = MyBase.Columns("I34Que")
            Me.columnI34Aut = MyBase.Columns("I34Aut")
            Me.columnI34Feh = MyBase.Columns("I34Feh")
            Me.columnI34Trn = MyBase.Columns("I34Trn")
            Me.columnI34Rel = MyBase.Columns("I34Rel")
            Me.columnI34Clt = MyBase.Columns("I34Clt")
            Me.columnI34Ven = MyBase.Columns("I34Ven")
            Me.columnI34Div = MyBase.Columns("I34Div")
            Me.columnI34Lpr = MyBase.Columns("I34Lpr")
            Me.columnI34Mda = MyBase.Columns("I34Mda")
            Me.columnI34Inv = MyBase.Columns("I34Inv")
            Me.columnI34Tip = MyBase.Columns("I34Tip")
            Me.columnI34Cod = MyBase.Columns("I34Cod")
            Me.columnI34Prv = MyBase.Columns("I34Prv")
            Me.columnI34Fab = MyBase.Columns("I34Fab")
            Me.columnI34Ser = MyBase.Columns("I34Ser")
            Me.columnI34Vcm = MyBase.Columns("I34Vcm")
            Me.columnI34Seq = MyBase.Columns("I34Seq")
            Me.columnI34Tda = MyBase.Columns("I34Tda")
            Me.columnI34Tdx = MyBase.Columns("I34Tdx")
            Me.columnI34Fx2 = MyBase.Columns("I34Fx2")
            Me.columnI34Cpe = MyBase.Columns("I34Cpe")
            Me.columnI34Can = MyBase.Columns("I34Can")
            Me.columnI34Cos = MyBase.Columns("I34Cos")
            Me.columnI34Imp = MyBase.Columns("I34Imp")
            Me.columnI34Cot = MyBase.Columns("I34Cot")
            Me.columnI34Imt = MyBase.Columns("I34Imt")
            Me.columnI34CosD = MyBase.Columns("I34CosD")
            Me.columnI34ImpD = MyBase.Columns("I34ImpD")
            Me.columnI34ImtD = MyBase.Columns("I34ImtD")
            Me.columnI34Pvu = MyBase.Columns("I34Pvu")
            Me.columnI34Pvp = MyBase.Columns("I34Pvp")
            Me.columnI34Bru = MyBase.Columns("I34Bru")
            Me.columnI34Dc1 = MyBase.Columns("I34Dc1")
            Me.columnI34Dc2 = MyBase.Columns("I34Dc2")
            Me.columnI34Imv = MyBase.Columns("I34Imv")
            Me.columnI34Net = MyBase.Columns("I34Net")
            Me.columnI34BruD = MyBase.Columns("I34BruD")
            Me.columnI34Dc1D = MyBase.Columns("I34Dc1D")
            Me.columnI34Dc2D = MyBase.Columns("I34Dc2D")
            Me.columnI34ImvD = MyBase.Columns("I34ImvD")
            Me.columnI34NetD = MyBase.Columns("I34NetD")
            Me.columnI34Dc1P = MyBase.Columns("I34Dc1P")
            Me.columnI34Dc2P = MyBase.Columns("I34Dc2P")
            Me.columnI34ImvP = MyBase.Columns("I34ImvP")
            Me.columnI34Ori = MyBase.Columns("I34Ori")
            Me.columnI34NroV = MyBase.Columns("I34NroV")
            Me.columnI34GuiN = MyBase.Columns("I34GuiN")
            Me.columnI34St1 = MyBase.Columns("I34St1")
            Me.columnI34St2 = MyBase.Columns("I34St2")
            Me.columnI34Mot = MyBase.Columns("I34Mot")
            Me.columnI34Err = MyBase.Columns("I34Err")
            Me.columnI34DctB = MyBase.Columns("I34DctB")
            Me.columnI34Sub = MyBase.Columns("I34Sub")
            Me.columnI34DctD = MyBase.Columns("I34DctD")
            Me.columnI34SubD = MyBase.Columns("I34SubD")
            Me.columnI21Nam = MyBase.Columns("I21Nam")
            Me.columnI34PVPBn = MyBase.Columns("I34PVPBn")
            Me.columnI34PVPDn = MyBase.Columns("I34PVPDn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnI34IdeR = New Global.System.Data.DataColumn("I34IdeR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34IdeR)
            Me.columnI34IdeR1 = New Global.System.Data.DataColumn("I34IdeR1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34IdeR1)
            Me.columnI34Cia = New Global.System.Data.DataColumn("I34Cia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Cia)
            Me.columnI34Age = New Global.System.Data.DataColumn("I34Age", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Age)
            Me.columnI34Doc = New Global.System.Data.DataColumn("I34Doc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Doc)
            Me.columnI34Que = New Global.System.Data.DataColumn("I34Que", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Que)
            Me.columnI34Aut = New Global.System.Data.DataColumn("I34Aut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Aut)
            Me.columnI34Feh = New Global.System.Data.DataColumn("I34Feh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Feh)
            Me.columnI34Trn = New Global.System.Data.DataColumn("I34Trn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Trn)
            Me.columnI34Rel = New Global.System.Data.DataColumn("I34Rel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Rel)
            Me.columnI34Clt = New Global.System.Data.DataColumn("I34Clt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Clt)
            Me.columnI34Ven = New Global.System.Data.DataColumn("I34Ven", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Ven)
            Me.columnI34Div = New Global.System.Data.DataColumn("I34Div", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Div)
            Me.columnI34Lpr = New Global.System.Data.DataColumn("I34Lpr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Lpr)
            Me.columnI34Mda = New Global.System.Data.DataColumn("I34Mda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Mda)
            Me.columnI34Inv = New Global.System.Data.DataColumn("I34Inv", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Inv)
            Me.columnI34Tip = New Global.System.Data.DataColumn("I34Tip", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Tip)
            Me.columnI34Cod = New Global.System.Data.DataColumn("I34Cod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Cod)
            Me.columnI34Prv = New Global.System.Data.DataColumn("I34Prv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Prv)
            Me.columnI34Fab = New Global.System.Data.DataColumn("I34Fab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Fab)
            Me.columnI34Ser = New Global.System.Data.DataColumn("I34Ser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Ser)
            Me.columnI34Vcm = New Global.System.Data.DataColumn("I34Vcm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Vcm)
            Me.columnI34Seq = New Global.System.Data.DataColumn("I34Seq", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Seq)
            Me.columnI34Tda = New Global.System.Data.DataColumn("I34Tda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Tda)
            Me.columnI34Tdx = New Global.System.Data.DataColumn("I34Tdx", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Tdx)
            Me.columnI34Fx2 = New Global.System.Data.DataColumn("I34Fx2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Fx2)
            Me.columnI34Cpe = New Global.System.Data.DataColumn("I34Cpe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Cpe)
            Me.columnI34Can = New Global.System.Data.DataColumn("I34Can", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Can)
            Me.columnI34Cos = New Global.System.Data.DataColumn("I34Cos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Cos)
            Me.columnI34Imp = New Global.System.Data.DataColumn("I34Imp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Imp)
            Me.columnI34Cot = New Global.System.Data.DataColumn("I34Cot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Cot)
            Me.columnI34Imt = New Global.System.Data.DataColumn("I34Imt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Imt)
            Me.columnI34CosD = New Global.System.Data.DataColumn("I34CosD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34CosD)
            Me.columnI34ImpD = New Global.System.Data.DataColumn("I34ImpD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34ImpD)
            Me.columnI34ImtD = New Global.System.Data.DataColumn("I34ImtD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34ImtD)
            Me.columnI34Pvu = New Global.System.Data.DataColumn("I34Pvu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Pvu)
            Me.columnI34Pvp = New Global.System.Data.DataColumn("I34Pvp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Pvp)
            Me.columnI34Bru = New Global.System.Data.DataColumn("I34Bru", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Bru)
            Me.columnI34Dc1 = New Global.System.Data.DataColumn("I34Dc1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc1)
            Me.columnI34Dc2 = New Global.System.Data.DataColumn("I34Dc2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc2)
            Me.columnI34Imv = New Global.System.Data.DataColumn("I34Imv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Imv)
            Me.columnI34Net = New Global.System.Data.DataColumn("I34Net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Net)
            Me.columnI34BruD = New Global.System.Data.DataColumn("I34BruD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34BruD)
            Me.columnI34Dc1D = New Global.System.Data.DataColumn("I34Dc1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc1D)
            Me.columnI34Dc2D = New Global.System.Data.DataColumn("I34Dc2D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc2D)
            Me.columnI34ImvD = New Global.System.Data.DataColumn("I34ImvD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34ImvD)
            Me.columnI34NetD = New Global.System.Data.DataColumn("I34NetD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34NetD)
            Me.columnI34Dc1P = New Global.System.Data.DataColumn("I34Dc1P", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc1P)
            Me.columnI34Dc2P = New Global.System.Data.DataColumn("I34Dc2P", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Dc2P)
            Me.columnI34ImvP = New Global.System.Data.DataColumn("I34ImvP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34ImvP)
            Me.columnI34Ori = New Global.System.Data.DataColumn("I34Ori", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Ori)
            Me.columnI34NroV = New Global.System.Data.DataColumn("I34NroV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34NroV)
            Me.columnI34GuiN = New Global.System.Data.DataColumn("I34GuiN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34GuiN)
            Me.columnI34St1 = New Global.System.Data.DataColumn("I34St1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34St1)
            Me.columnI34St2 = New Global.System.Data.DataColumn("I34St2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34St2)
            Me.columnI34Mot = New Global.System.Data.DataColumn("I34Mot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Mot)
            Me.columnI34Err = New Global.System.Data.DataColumn("I34Err", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Err)
            Me.columnI34DctB = New Global.System.Data.DataColumn("I34DctB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34DctB)
            Me.columnI34Sub = New Global.System.Data.DataColumn("I34Sub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34Sub)
            Me.columnI34DctD = New Global.System.Data.DataColumn("I34DctD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34DctD)
            Me.columnI34SubD = New Global.System.Data.DataColumn("I34SubD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34SubD)
            Me.columnI21Nam = New Global.System.Data.DataColumn("I21Nam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI21Nam)
            Me.columnI34PVPBn = New Global.System.Data.DataColumn("I34PVPBn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34PVPBn)
            Me.columnI34PVPDn = New Global.System.Data.DataColumn("I34PVPDn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI34PVPDn)
            Me.columnI34Feh.MaxLength = 10
            Me.columnI34Mda.MaxLength = 1
            Me.columnI34Fab.MaxLength = 12
            Me.columnI34Ser.MaxLength = 20
            Me.columnI34Vcm.MaxLength = 10
            Me.columnI34Ori.MaxLength = 1
            Me.columnI34Mot.MaxLength = 2
            Me.columnI21Nam.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewInv34mRow() As Inv34mRow
            Return CType(Me.NewRow,Inv34mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Inv34mRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Inv34mRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Inv34mRowChangedEvent) Is Nothing) Then
                RaiseEvent Inv34mRowChanged(Me, New Inv34mRowChangeEvent(CType(e.Row,Inv34mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Inv34mRowChangingEvent) Is Nothing) Then
                RaiseEvent Inv34mRowChanging(Me, New Inv34mRowChangeEvent(CType(e.Row,Inv34mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Inv34mRowDeletedEvent) Is Nothing) Then
                RaiseEvent Inv34mRowDeleted(Me, New Inv34mRowChangeEvent(CType(e.Row,Inv34mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Inv34mRowDeletingEvent) Is Nothing) Then
                RaiseEvent Inv34mRowDeleting(Me, New Inv34mRowChangeEvent(CType(e.Row,Inv34mRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveInv34mRow(ByVal row As Inv34mRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
