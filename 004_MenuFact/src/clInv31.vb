' Reads, writes and copies inventory movement headers, filling the I31 fields from a joined query
' or from a pending clInv41 record. LeeReg builds a filter from whichever key fields are non-zero,
' loads every matching row into Dt31h and loads the first row into the fields; Ubicar_En_Dt then
' moves between those cached rows without querying again. Pasa_41a31 reads a clInv41 header and
' its detail, copies the header into the I31 fields, inserts it, has clInv32 insert the lines and,
' only then, marks the source as posted. The SQL pieces are kept in the str fields between calls,
' so Modificar sends whatever table, values and filter the previous calls left there.
Option Explicit On

Public Class clInv31
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String
    Private strLibre As String


    Public ww32m As clInv32 = Nothing ' Movimiento de Inventario 
    Public ww41h As clInv41 = Nothing ' Encabezado de Movimiento_41
    ' ------------------------------------------------------------------- '
    ' --- Campos Adicionales para Consultas
    Public Dt31h As DataTable = Nothing
    ''' <summary>
    ''' Rows found by the last Ubicar_En_Dt search; only the first one is loaded.
    ''' </summary>
    Private dr2() As DataRow
    ''' <summary>
    ''' Existe reports whether the last read found a row; HayError is preset to True by the write
    ''' and copy routines and cleared only when they succeed.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' The date bounds are applied only when they are exactly 10 characters long; any other length
    ''' leaves that side of the range open.
    ''' </summary>
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    '
    Private PrgTitulo As String = "(ClInv31) - Mov. Inventario "
    '
    Public I31IDER As Integer = 0
    Public I31Cia As Integer = 0
    Public I31Age As Integer = 0 ' Agencia
    Public I31Doc As Integer = 0 ' Docuemnto Ventas
    Public I31Que As Integer = 0 ' Caja/Tienda
    Public I31Aut As Integer = 0 ' Docuemnto Caja/Almacen
    Public I31Feh As String = " " ' Fecha
    Public I31Trn As Integer = 0 ' Tipo de Transaccion
    Public I31Rel As Integer = 0 ' RELACIONADO CON DOCUMENTOS
    Public I31Ag3 As Integer = 0 ' RELACIONADO ENTRE AGENCIAS
    Public I31Clt As Integer = 0 ' CLIENTE
    Public I31Ven As Integer = 0 ' VENDEDOR
    Public I31Prv As Integer = 0 ' PROVEEDOR
    Public I31Odc As Integer = 0 ' Orden de Compra
    Public I31FacP As Integer = 0 ' Factura de Proveedor
    Public I31Itm As Integer = 0 ' Cantidad de Renglones
    Public I31Cos As Decimal = 0 ' COSTO TOTAL
    Public I31Imp As Decimal = 0 ' VALOR TOTAL
    Public I31CosD As Decimal = 0 ' Costo en Dolar
    Public I31ImpD As Decimal = 0 ' Valor en Dolar
    Public I31St2 As Integer = 0 ' Situación
    Public I31Cla As String = " "
    Public I31Clc As Integer = 0
    Public I31Cfe As String = " "
    Public I31Ccl As String = " "

    Public I02Nam1 As String = " " ' Nombre del Almacen
    Public I02Nam2 As String = " " ' Almacen-Entrada para Transferir
    Public I05Nom As String = " " ' Tipo de Transaccion
    Public I05TNom As String = " " ' Tipo de Transaccion
    Public I05Trx As Integer = 0 ' Almacen de Destino
    Public I05Trn2 As Integer = 0 ' TIPO DE TRANSACCION
    Public I05Trn3 As Integer = 0 ' TIPO DE TRANSACCION
    Public C01NamL As String = " " ' Nombre de Cliente
    '
    Private tClt01c As String = "Clt01 "
    Private tInv02a As String = "INV02Age "
    Private tInv05t As String = "Inv05Trn "
    Private tInv31h As String = "INV31Hed "
    '
    Public Sub New()
        '
        If SaguFact.Conex.parCualMotor = 3 Then
            ' When parCualMotor is 3, each table name is prefixed with P01LInvD and a dot. The
            ' trailing space already in each name lets LeeReg append an alias letter directly,
            ' giving for example "INV31Hed a".
            tClt01c = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01c
            tInv02a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv05t = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv31h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv31h
        End If
        '
        I31Cia = SaguFact.FacDTMem.ww01a.I01Cia
        '
        strTabla = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    '
    Public Sub LeeReg()
        ' Existe is reset first so that a query returning no rows leaves it False while the fields
        ' keep their earlier values.
        Existe = False
        '
        strTabla = tInv31h & "a Left Join " & tInv05t &
            "t On I05Trn=I31Trn Left Join " & tClt01c & "c On C01Cod=I31Clt "
        strCampos = "a.*, Trim(I05Nom) as I05Nom, Concat(Digits(I05Trn), Concat('-', Trim(I05Nom))) as I05Tnom, I05Trx, Trim(C01NamL) as C01NamL"
        Arma_Filtro()
        ' Dates sort descending within company and agency, so the loaded row is the most recent
        ' one for the first company and agency returned; Dt31h keeps every row for Ubicar_En_Dt.
        strOrden = "Order By I31Cia, I31Age, I31Feh Desc, I31Que, I31Aut Desc "
        '
        Dt31h = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt31h.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt31h.Rows(0))
        End If
        '
    End Sub
    '
    Private Sub Arma_Filtro()
        ' A non-zero I31IDER selects a single record and every other criterion is ignored.
        ' Otherwise each non-zero key adds an "and" term. For example, Cia=1, Age=2, Trn=5 and
        ' I05Trn2=7 give "I31Cia = 1 and I31Age = 2 and (I31Trn = 5 or I31Trn = 7)".
        If I31IDER > 0 Then
            strFiltro = "I31IdeR = " & I31IDER
        Else
            strFiltro = "I31Cia = " & I31Cia
            If I31Age > 0 Then strFiltro &= " and I31Age = " & I31Age
            If I31Que > 0 Then strFiltro &= " and I31Que = " & I31Que
            If I31Aut > 0 Then strFiltro &= " and I31Aut = " & I31Aut

            If I31Doc > 0 Then strFiltro &= " and I31Doc = " & I31Doc
            ' The extra transaction types are alternatives joined with "or", so they are only used
            ' when I31Trn is also set.
            If I31Trn > 0 Then
                strFiltro &= " and (I31Trn = " & I31Trn
                If I05Trn2 > 0 Then strFiltro &= " or I31Trn = " & I05Trn2
                If I05Trn3 > 0 Then strFiltro &= " or I31Trn = " & I05Trn3
                strFiltro &= ")"
            End If
            '
            If I31Ag3 > 0 Then strFiltro &= " and I31ag3 = " & I31Ag3
            If I31Clt > 0 Then strFiltro &= " and I31Clt = " & I31Clt
            ' The date range is used only when no document, authorization number or client narrows
            ' the search.
            If I31Doc = 0 And I31Aut = 0 And I31Clt = 0 Then
                If FechaDes.Length = 10 Then strFiltro &= " and I31Feh >= '" & TextoSql(FechaDes) & "'"
                If FechaHas.Length = 10 Then strFiltro &= " and I31Feh <= '" & TextoSql(FechaHas) & "'"
            End If
        End If
    End Sub
    '
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '
        I31IDER = wr("I31IDER")
        I31Cia = wr("I31Cia")
        I31Age = wr("I31Age")
        I31Doc = wr("I31Doc")
        I31Que = wr("I31Que")
        I31Aut = wr("I31Aut")
        I31Feh = wr("I31Feh")
        I31Trn = wr("I31Trn")
        I31Rel = wr("I31Rel")
        I31Ag3 = wr("I31Ag3")
        I31Clt = wr("I31Clt")
        I31Ven = wr("I31Ven")
        I31Prv = wr("I31Prv")
        I31Odc = wr("I31Odc")
        I31FacP = wr("I31FacP")
        I31Itm = wr("I31Itm")
        I31Cos = wr("I31Cos")
        I31Imp = wr("I31Imp")
        I31CosD = wr("I31CosD")
        I31ImpD = wr("I31ImpD")
        I31St2 = wr("I31St2")
        I31Cla = wr("I31Cla")
        I31Clc = wr("I31Clc")
        I31Cfe = wr("I31Cfe")
        I31Ccl = wr("I31Ccl")

        ' The joined client and transaction columns may be DBNull after a left join, or absent
        ' from the row, so blank defaults replace them instead of letting the load fail.
        Try
            C01NamL = wr("C01NamL")
        Catch ex As Exception
            C01NamL = " " ' Nombre de Cliente
        End Try

        Try
            I05Nom = wr("I05Nom")
            I05TNom = wr("I05TNom")
            I05Trx = wr("I05Trx")
        Catch ex As Exception ' Tipo de Transaccion
            I05Nom = " "
            I05TNom = " "
            I05Trx = 0
        End Try
        '
    End Sub
    '
    Public Sub Graba_Reg31()
        '
        Pon_Auditoria()
        ' Any of the three zero keys below ends the method with HayError still True and nothing
        ' written.
        HayError = True
        strTabla = tInv31h
        If I31IDER = 0 Then
            Exit Sub
        End If
        If I31Que = 0 Then
            Exit Sub
        End If
        If I31Aut = 0 Then
            Exit Sub
        End If
        strCampos = "(I31IDER, I31CIA, I31AGE, I31DOC, I31QUE, I31AUT, 
                      I31Feh, I31Trn, I31Rel, I31Ag3, 
                      I31Clt, I31Ven, 
                      I31Prv, I31Odc, I31FacP, 
                      I31Itm, I31Cos, I31Imp, I31CosD, I31ImpD, 
                      I31St2, I31Cla, 
                      I31Clc, I31Cfe, I31Ccl)"

        ' Values are separated by "; " and passed through Separadores before WritDatos, while text
        ' values are quoted with their single quotes doubled.
        strValores = "(" & I31IDER & "; " & I31Cia & "; " & I31Age & "; " & I31Doc & "; " &
                       I31Que & "; " & I31Aut & "; '" & TextoSql(I31Feh) & "'; " &
                       I31Trn & "; " & I31Rel & "; " & I31Ag3 & "; " &
                       I31Clt & "; " & I31Ven & "; " &
                       I31Prv & "; " & I31Odc & "; " & I31FacP & "; " &
                       I31Itm & "; " & I31Cos & "; " & I31Imp & "; " & I31CosD & "; " &
                       I31ImpD & "; " & I31St2 & "; '" & TextoSql(I31Cla) & "'; " &
                       I31Clc & "; '" & TextoSql(I31Cfe) & "'; '" & TextoSql(I31Ccl) & "')"
        '
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
        If Not IOerror Then HayError = False
    End Sub
    '
    Public Sub Modificar()
        ' This uses strTabla, strValores and strFiltro as earlier calls left them. Commas are
        ' changed to points first, and then the semicolons become commas. The order matters,
        ' because a reversed order would turn the new commas into points.
        IOerror = False
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    '
    Public Sub EliminaReg()
    End Sub
    '
    Public Sub Ubicar_Mov()
        ' A fresh clInv32 is created and loaded with this header's I31IDER, replacing any previous
        ' ww32m.
        ww32m = New clInv32
        ww32m.I32IDER = I31IDER
        ww32m.LeeReg()
    End Sub
    '
    Public Sub Ubicar_En_Dt(ByRef pIde As Integer)
        ' The search runs only against the rows cached by the last LeeReg. It also overwrites
        ' strFiltro, which a later Modificar would then use.
        Existe = False
        '
        If Dt31h Is Nothing Then Exit Sub
        If Dt31h.Rows.Count < 1 Then Exit Sub
        '
        strFiltro = "I31IdeR=" & pIde
        dr2 = Dt31h.Select(strFiltro)
        If dr2.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(dr2(0))
        End If
        '
    End Sub
    '
    Public Sub Pasa_41a31(ByRef w41h As clInv41)
        ' HayError and the "no 41 record" message are preset, so each early exit returns them. A
        ' source whose I41St1 is already 1, the value this method sets after a successful copy, is
        ' not copied again.
        HayError = True
        TxtError = "(ClInv31: Pasa_41a31) No Existe Reg_41."
        ww41h = w41h
        ww41h.Lee_Reg41()
        If Not ww41h.Existe Then Exit Sub
        If ww41h.I41IdeR = 0 Then Exit Sub
        If ww41h.I41St1 = 1 Then Exit Sub

        HayError = False
        ww41h.Lee_Detalle()
        ' A header with no detail rows is refused before anything is written.
        If ww41h.ww42m.Dt42m.Rows.Count < 1 Then
            HayError = True
            TxtError = "(ClInv31: Pasa_41a31) No Existe Reg_42."
            Exit Sub
        End If
        HayError = False
        ' The header is written first, then the detail lines. The 41 record is marked as posted
        ' only after both steps succeed; a failed one leaves it pending.
        Arma_Datos_31h()
        Graba_Reg31()
        If HayError Then
            TxtError = "(ClInv31: Pasa_41a31) No se pudo Grabar Reg_31."
            Exit Sub
        End If
        Pasa_42a32()
        If ww32m.IOerror Then
            HayError = True
            TxtError = "(ClInv31: Pasa_41a31) No se pudo Grabar Reg_32."
            Exit Sub
        End If
        ww41h.I41St1 = 1
        ww41h.Modificar_1()
        ' The ByRef parameter receives the updated header object, now with I41St1 set to 1.
        w41h = ww41h
    End Sub
    '
    Private Sub Arma_Datos_31h()
        ' Only the key, amount and status fields are copied here; the audit fields are set
        ' afterwards by Pon_Auditoria in Graba_Reg31.
        I31IDER = ww41h.I41IdeR
        I31Cia = ww41h.I41Cia
        I31Age = ww41h.I41Age
        I31Doc = ww41h.I41Doc
        I31Que = ww41h.I41Que
        I31Aut = ww41h.I41Aut
        I31Feh = ww41h.I41Feh
        I31Trn = ww41h.I41Trn
        I31Rel = ww41h.I41Rel
        I31Ag3 = ww41h.I41Ag3
        I31Clt = ww41h.I41Clt
        I31Ven = ww41h.I41Ven
        I31Prv = ww41h.I41Prv
        I31Odc = ww41h.I41Odc
        I31FacP = ww41h.I41FacP
        I31Itm = ww41h.I41Itm
        I31Cos = ww41h.I41Cos
        I31Imp = ww41h.I41Imp
        I31CosD = ww41h.I41CosD
        I31ImpD = ww41h.I41ImpD
        I31St2 = ww41h.I41St2
    End Sub
    '
    Private Sub Pasa_42a32()
        ' A new clInv32 carries out the detail copy, and Pasa_41a31 checks its IOerror afterwards.
        ww32m = New clInv32
        ww32m.Pasa_42a32(ww41h.ww42m)
    End Sub
    '
    Private Function TextoSql(ByVal s As String) As String
        ' Nothing becomes an empty string, and each single quote is doubled so the value stays
        ' inside its SQL quotes, for example a'b becomes a''b.
        If s Is Nothing Then Return ""
        Return s.Replace("'", "''")
    End Function
    '
    Private Sub Pon_Auditoria()
        I31Cla = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        ' The user name is cut to its first 20 characters, so a 25-character name keeps only
        ' characters 1 to 20.
        If I31Cla.Length > 20 Then I31Cla = I31Cla.Substring(0, 20)
        I31Clc = 0
        I31Cfe = SaguFact.FacDTMem.ww00a.I00Hoy
        I31Ccl = " "
    End Sub
    '
End Class
