' Keeps the header rows of internal product movements in the Inv41Hed table: reading, inserting,
' updating, deleting and posting them, with detail lines handled through clInv42. The public I41
' fields do two jobs: they are the search keys used to build the read filter, and they are loaded
' from the first row that matches. strTabla, strFiltro and strValores are shared scratch text that
' every read and write method sets just before its Conex call. Posting (Actualizar_Definitivo)
' must run in a fixed order: check the header, change stock from ww42m, reload the header, total
' the details into it, then hand a fresh copy to clInv31. Generar_Contra_Partida copies a loaded
' header into another agency with amounts negated, writes negated detail lines, and posts the
' copy.
Imports System.Data
Imports System.Data.SqlClient
Imports LanmedexFact


Public Class clInv41

    ''' <summary>
    ''' Scratch SQL fragments. Each method that reads or writes overwrites them first, so their
    ''' values after a call show only the last statement built.
    ''' </summary>
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String

    ''' <summary>
    ''' Helper objects created when needed. Arma_Datos_Inv42 and Actualizar_Definitivo use ww42m as
    ''' they find it, so the caller must have created or loaded it before calling them.
    ''' </summary>
    Public ww22e As clInv22 = Nothing
    Public ww31h As clInv31 = Nothing
    Public ww42m As clInv42 = Nothing

    ''' <summary>
    ''' Holds the result of the last Lee_Reg41, including the computed I41Situ, I05 and C01NamL
    ''' columns. Ubicar_En_Dt searches it without going back to the database.
    ''' </summary>
    Public Dt41h As DataTable = Nothing
    Dim dr2() As DataRow
    ''' <summary>
    ''' Existe is set by Lee_Reg41, Ubicar_Y_Completar_Inv05 and Ubicar_En_Dt. Graba_Reg41 refuses
    ''' to write unless it is True.
    ''' </summary>
    Public Existe, IOerror, HayError As Boolean
    Public TxtError As String = ""
    ''' <summary>
    ''' The date range is applied only when a value is exactly 10 characters long, and it is
    ''' compared as text against I41Feh.
    ''' </summary>
    Public FechaDes As String = ""
    Public FechaHas As String = ""

    Dim SavAgeNew As Integer
    Dim wr As DataRow
    Public PrgTitulo As String = " ClInv41 - Mov. Interno de Productos "

    ''' <summary>
    ''' In Arma_Filtro a zero key means "no condition on this column". Clear the keys before a new
    ''' search, or the old values will still narrow it.
    ''' </summary>
    Public I41IdeR, I41Cia, I41Age, I41Doc, I41Que, I41Aut As Integer
    Public I41Feh As String = ""
    ''' <summary>
    ''' Held as a String. The numeric initializer becomes "0", and CargarRegistro converts the
    ''' stored column to text.
    ''' </summary>
    Public I41Trn As String = 0
    Public I41Rel, I41Ag3, I41Clt, I41Ven, I41Prv As Integer
    Public I41Odc, I41FacP As Integer
    Public I41Itm As Integer
    Public I41Cos, I41CosD, I41Imp, I41ImpD As Decimal
    Public I41Prn As String = "N"
    Public I41TrxT As Integer = 0   ' Transaccion CLON a generar 
    Public I41IsgT As String = "-"
    Public I41IexT, I41IxxT As Integer
    Public I41CapT As String = "N"  ' Capturar 
    Public I41ChkT As String = "N"  ' Controlar Existencia
    Public I41OriT As String = 0    ' 1=Registro Diario; 2=Inventario Inicial; 3=Compra; 4=Transformacion 
    ''' <summary>
    ''' Arma_Situacion_w reads the status codes as follows. For I41St1: 0 pending, 1 posted, 2
    ''' errors, 5 in process, 9 in use. For I41St2: 1 returned, 9 voided, and these checks come
    ''' first.
    ''' </summary>
    Public I41St1 As String = 0
    Public I41St2 As String = 0
    Public I41Err As Integer = 0
    Public I41Cla As String = " "
    Public I41Situ As String = " "
    Public I02Nam1 As String = " "
    Public I02Nam2 As String = " "
    Public I05Nom As String = " "
    Public I05TNom As String = " "     ' Concatenado de Trn Mas Nombre
    Public I05Trx As Integer = 0
    Public I05Iex As Integer = 0
    Public I05Ixx As Integer = 0
    Public I05Trn2 As Integer = 0
    Public I05Trn3 As Integer = 0

    Public C01NamL As String = " "


    ''' <summary>
    ''' Every name ends with a space so it can be joined straight to an alias or keyword: "Inv41Hed
    ''' " + "a " gives "Inv41Hed a ".
    ''' </summary>
    Private tClt01c As String = "Clt01 "
    Private tInv05t As String = "Inv05Trn "
    Private tInv20p As String = "Inv20Prd "
    Private tInv21f As String = "Inv21Fab "
    Private tInv22e As String = "Inv22Exi "
    Private tInv41h As String = "Inv41Hed "
    Private tInv42m As String = "Inv42Mov "


    ''' <summary>
    ''' When parCualMotor is 3, each table name is qualified with the trimmed P01LInvD value and a
    ''' dot. The company number is taken from the shared FacDTMem.ww01a.
    ''' </summary>
    Sub New()
        If Conex.parCualMotor = 3 Then
            tClt01c = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt01c
            tInv05t = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv05t
            tInv20p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv20p
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv22e
            tInv41h = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv41h
            tInv42m = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv42m
        End If

        I41Cia = FacDTMem.ww01a.I01Cia
        strTabla = ""
        strFiltro = ""
        strOrden = ""
    End Sub

    ''' <summary>
    ''' The left joins keep headers whose transaction or client row is missing. Those columns come
    ''' back null, and CargarRegistro's Try blocks cover them.
    ''' </summary>
    Sub Lee_Reg41()
        Existe = False

        strTabla = tInv41h + "a " _
            + "Left Join " + tInv05t + "t On I05Trn=I41Trn " _
            + "Left Join " + tClt01c + "c On C01Cod=I41Clt "
        ' I41Situ is selected as a blank literal so that Dt41h has a column for Arma_Situacion to
        ' fill. I05TNom joins the transaction code, a dash and its name.
        strCampos = "a.*, ' ' as I41Situ, Trim(I05Nom) as I05Nom, (I05Trn + '-' + (Trim(I05Nom))) as I05TNom, " _
            + "I05Trx, I05Iex, I05Ixx, Trim(C01NamL) as C01NamL "

        Arma_Filtro()
        ' When several rows match, the fields are loaded from the first row in this order.
        strOrden = "Order by I41Cia, I41Age, I41Que, I41Aut, I41Doc "

        Dt41h = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' When no row matches, the I41 fields keep their earlier values; only Existe reports the
        ' miss.
        If Dt41h.Rows.Count > 0 Then
            Existe = True
            Arma_Situacion()
            CargarRegistro(Dt41h.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' A positive I41IdeR alone decides the filter. Otherwise the company is always included, plus
    ''' each positive key. Example: Cia 1, Age 3, Trn "12", I05Trn2 15 gives "I41Cia = 1 and I41Age
    ''' = 3 and (I41Trn = 12 or I41Trn = 15)".
    ''' </summary>
    Private Sub Arma_Filtro()

        If I41IdeR > 0 Then
            strFiltro = "I41IdeR = " & I41IdeR
            Exit Sub
        End If

        strFiltro = "I41Cia = " & I41Cia

        If I41Age > 0 Then
            strFiltro += " and I41Age = " & I41Age
        End If

        If I41Que > 0 Then
            strFiltro += " and I41Que = " & I41Que
        End If

        If I41Aut > 0 Then
            strFiltro += " and I41Aut = " & I41Aut
        End If

        If I41Doc > 0 Then
            strFiltro += " and I41Doc = " & I41Doc
        End If

        If I41Trn > 0 Then
            strFiltro += " and (I41Trn = " & I41Trn
            ' I05Trn2 and I05Trn3 only widen the transaction condition and are ignored unless
            ' I41Trn is positive.
            If I05Trn2 > 0 Then
                strFiltro += " or I41Trn = " & I05Trn2
            End If
            If I05Trn3 > 0 Then
                strFiltro += " or I41Trn = " & I05Trn3
            End If
            strFiltro += ")"
        End If

        If I41Ag3 > 0 Then
            strFiltro += " and I41ag3 = " & I41Ag3
        End If

        If I41Clt > 0 Then
            strFiltro += " and I41Clt = " & I41Clt
        End If

        ' Single quotes are doubled so the date stays a single SQL literal.
        If FechaDes.Length = 10 Then
            strFiltro += " and I41Feh >= '" & FechaDes.Replace("'", "''") + "'"
        End If
        If FechaHas.Length = 10 Then
            strFiltro += " and I41Feh <= '" & FechaHas.Replace("'", "''") + "'"
        End If

    End Sub
    ''' <summary>
    ''' AcceptChanges makes the computed situation values part of the row's original state, so they
    ''' do not show as pending edits.
    ''' </summary>
    Private Sub Arma_Situacion()
        For Each wr As DataRow In Dt41h.Rows
            Arma_Situacion_w(wr)
        Next
        Dt41h.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Checks run in order and the first match wins, so I41St2 takes priority over I41St1. Example:
    ''' St2 = 1 with Prn "S" gives "Devolucion" and code 21, whatever St1 holds. For St1 = 2, a
    ''' stored nonzero error code is kept; otherwise 98 is used.
    ''' </summary>
    Private Sub Arma_Situacion_w(ByRef pdr As DataRow)

        '-----------------------------
        'Cuando Esta Actualizado
        '-----------------------------
        If pdr("I41St2") = 1 Then   ' Fue Devuelto al Cliente. Imprimir Nota de Credito
            If pdr("I41Prn") <> "S" Then
                pdr("I41Situ") = "Imprimir Dev."
                pdr("I41Err") = 06
            Else
                pdr("I41Situ") = "Devolucion"
                pdr("I41Err") = 21
            End If
            Exit Sub
        End If

        '-----------------------------
        'Documento Anulado
        '-----------------------------
        If pdr("I41St2") = 9 Then
            pdr("I41Situ") = "Anulado"
            pdr("I41Err") = 21
            Exit Sub
        End If
        '-----------------------------
        'Para Actualizar 
        '-----------------------------
        If pdr("I41St1") = 0 Then
            pdr("I41Situ") = "Por Actualizar"
            pdr("I41Err") = 03
            Exit Sub
        End If
        If pdr("I41St1") = 1 Then
            pdr("I41Situ") = "Actualizado"
            pdr("I41Err") = 07
            Exit Sub
        End If
        '-----------------------------
        'Con Errores 
        '-----------------------------
        If pdr("I41St1") = 2 Then
            pdr("I41Situ") = "Tiene Errores"
            If pdr("I41Err") = 0 Then
                pdr("I41Err") = 98
            End If
            Exit Sub
        End If
        '-----------------------------
        'En Proceso 
        '-----------------------------
        If pdr("I41St1") = 5 Then
            pdr("I41Situ") = "En Proceso "
            pdr("I41Err") = 11
            Exit Sub
        End If
        '-----------------------------
        'En Uso
        '-----------------------------
        If pdr("I41St1") = 9 Then
            pdr("I41Situ") = "En Uso "
            pdr("I41Err") = 12
            Exit Sub
        End If
        '-----------------------------
        'Otra Situacion -- Error
        '-----------------------------
        pdr("I41Situ") = "Error"
        pdr("I41Err") = 99
        ' When P03aNIV is above 2, rows in an unknown state have their amounts cleared. This
        ' changes only the in-memory row; nothing is written back.
        If SegLanmedex.Wp03a.P03aNIV > 2 Then
            pdr("I41Cos") = 0
            pdr("I41Imp") = 0
            pdr("I41CosD") = 0
            pdr("I41ImpD") = 0

        End If


    End Sub

    ''' <summary>
    ''' Replaces any earlier ww42m with a fresh one holding the detail lines of the current I41IdeR.
    ''' </summary>
    Sub Lee_Detalle()
        ww42m = New clInv42
        ww42m.I42IdeR = I41IdeR
        ww42m.Lee_Reg42()
    End Sub
    ''' <summary>
    ''' Direct column reads expect non-null base columns. The joined and computed columns are
    ''' guarded, so rows from other queries or headers with no matching transaction or client fall
    ''' back to blanks and zeros.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)

        I41IdeR = wr("I41IDER")
        I41Cia = wr("I41Cia")
        I41Age = wr("I41Age")
        I41Doc = wr("I41Doc")
        I41Que = wr("I41Que")
        I41Aut = wr("I41Aut")
        I41Feh = wr("I41Feh")
        I41Trn = wr("I41Trn")
        I41Rel = wr("I41Rel")
        I41Ag3 = wr("I41Ag3")
        I41Clt = wr("I41Clt")
        I41Ven = wr("I41Ven")
        I41Prv = wr("I41Prv")
        I41Odc = wr("I41Odc")
        I41FacP = wr("I41FacP")
        I41Itm = wr("I41Itm")
        I41Cos = wr("I41Cos")
        I41CosD = wr("I41CosD")
        I41Imp = wr("I41Imp")
        I41ImpD = wr("I41ImpD")

        I41Prn = wr("I41Prn")
        I41TrxT = wr("I41TrxT")
        I41IsgT = wr("I41IsgT")
        I41IexT = wr("I41IexT")
        I41IxxT = wr("I41IxxT")
        I41CapT = wr("I41CapT")
        I41ChkT = wr("I41ChkT")
        I41OriT = wr("I41OriT")

        I41St1 = wr("I41St1")
        I41St2 = wr("I41St2")
        I41Err = wr("I41Err")
        I41Cla = wr("I41Cla")

        ' I41Situ exists only in rows produced by Lee_Reg41's query; for other rows the Try leaves
        ' a blank.
        Try
            I41Situ = wr("I41Situ")
        Catch ex As Exception
            I41Situ = " "
        End Try

        Try
            C01NamL = wr("C01NamL")
        Catch en_Exception As Exception
            C01NamL = " "
        End Try

        Try
            I05Nom = wr("I05Nom")
            I05TNom = wr("I05TNom")
            I05Trx = wr("I05Trx")
            I05Iex = wr("I05Iex")
            I05Ixx = wr("I05Ixx")

        Catch ex As Exception
            I05Nom = " "
            I05TNom = " "
            I05Trx = 0
            I05Iex = 0
            I05Ixx = 0

        End Try

    End Sub
    ''' <summary>
    ''' New ids and document numbers are drawn only for zero fields, so preset values are kept. The
    ''' counters are drawn before the Existe check, so a refused write still uses up numbers.
    ''' </summary>
    Sub Graba_Reg41()
        HayError = False
        Nuevo_Numero_Ide()
        Nuevo_Numero_Doc()
        If Existe = False Then
            HayError = True
            Exit Sub
        End If

        ' Resets the error code and stamps the user name before the value list is built from the
        ' fields.
        PonAuditoria()

        strTabla = tInv41h

        strCampos = "(I41IdeR, I41CIA, I41AGE, I41DOC, I41QUE, I41AUT, I41Feh, I41Trn, " _
            + "I41Rel, I41Ag3, I41Clt, I41Ven, I41Prv, I41Odc, I41FacP, I41Itm, " _
            + "I41Cos, I41CosD, I41Imp, I41ImpD, " _
            + "I41Prn, I41TrxT, I41IsgT, I41IexT, I41IxxT, I41CapT, I41ChkT, I41OriT, " _
            + "I41St1, I41St2, I41Err, I41Cla)"
        strValores = "(" & I41IdeR _
            & "; " & I41Cia _
            & "; " & I41Age _
            & "; " & I41Doc _
            & "; " & I41Que _
            & "; " & I41Aut _
            & "; '" & I41Feh & "'" _
            & "; " & I41Trn _
            & "; " & I41Rel _
            & "; " & I41Ag3 _
            & "; " & I41Clt _
            & "; " & I41Ven _
            & "; " & I41Prv _
            & "; " & I41Odc _
            & "; " & I41FacP _
            & "; " & I41Itm _
            & "; " & I41Cos _
            & "; " & I41CosD _
            & "; " & I41Imp _
            & "; " & I41ImpD _
            & "; '" & I41Prn & "'" _
            & "; " & I41TrxT _
            & "; '" & I41IsgT & "'" _
            & "; " & I41IexT _
            & "; " & I41IxxT _
            & "; '" & I41CapT & "'" _
            & "; '" & I41ChkT & "'" _
            & "; " & I41OriT _
            & "; " & I41St1 _
            & "; " & I41St2 _
            & "; " & I41Err _
            & "; '" & I41Cla.Replace("'", "''") & "'" _
            & ")"

        ' Decimals are joined using the current culture, so a comma decimal separator becomes a
        ' dot here (12,50 goes out as 12.50). Fields were separated with ";" so the separators
        ' survive, and only then become real commas. Quoted I41Cla and I41Feh are kept
        ' as typed.
        strValores = Separadores(strValores)

        ' The write result is left in IOerror and copied to HayError.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        HayError = IOerror

    End Sub
    ''' <summary>
    ''' Rewrites only the authorization, supplier, totals, status and audit columns, chosen by
    ''' I41IdeR. Agency, document, date and transaction stay as stored. Nuevo_Numero_Fac first
    ''' ensures Que and Aut are not zero.
    ''' </summary>
    Sub Modificar_1()
        Nuevo_Numero_Fac()

        strTabla = tInv41h
        strValores = "I41Que = " & I41Que _
            & "; I41Aut = " & I41Aut _
            & "; I41Prv = " & I41Prv _
            & "; I41Odc = " & I41Odc _
            & "; I41FacP = " & I41FacP _
            & "; I41Itm = " & I41Itm _
            & "; I41Cos = " & I41Cos _
            & "; I41CosD = " & I41CosD _
            & "; I41Imp = " & I41Imp _
            & "; I41ImpD = " & I41ImpD _
            & "; I41St1 = " & I41St1 _
            & "; I41St2 = " & I41St2 _
            & "; I41Err = " & I41Err _
            & "; I41Cla = '" & I41Cla.Replace("'", "''") & "' "
        strFiltro = "I41IdeR = " & I41IdeR

        Modificar_Upd()


    End Sub
    ''' <summary>
    ''' Uses the strTabla, strValores and strFiltro left by the caller. Separadores turns the ";"
    ''' separators into commas just before the update.
    ''' </summary>
    Sub Modificar_Upd()
        IOerror = False

        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub
    ''' <summary>
    ''' Detail lines are deleted first. If that fails, the header is kept and IOerror is raised.
    ''' Without an id, the header is found by company, agency and document.
    ''' </summary>
    Sub EliminaReg()
        ww42m = New clInv42
        ww42m.I42IdeR = I41IdeR
        ww42m.I42Cia = I41Cia
        ww42m.I42Age = I41Age
        ww42m.I42Doc = I41Doc
        ww42m.EliminaReg()

        If ww42m.IOerror = True Then
            IOerror = True
            Exit Sub
        End If

        IOerror = False

        strTabla = tInv41h
        If I41IdeR > 0 Then
            strFiltro = "I41IdeR = " & I41IdeR
        Else
            strFiltro = "I41CIA=" & I41Cia _
                & " and I41AGE=" & I41Age _
                & " and I41DOC=" & I41Doc
        End If

        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub
    ''' <summary>
    ''' I41Cla is capped at 20 characters: a 25-character user name is stored as its first 20.
    ''' </summary>
    Sub PonAuditoria()
        I41Err = 0
        I41Cla = SegLanmedex.Wp03a.P03aNombre.Trim
        If I41Cla.Length > 20 Then
            I41Cla = I41Cla.Substring(0, 20)
        End If

    End Sub
    ''' <summary>
    ''' Only a zero I41IdeR is sent to the "I00IDE4" counter; a preset id is left unchanged.
    ''' </summary>
    Private Sub Nuevo_Numero_Ide()
        If I41IdeR = 0 Then
            FacDTMem.ww00a.Nuevo_Numero(I41IdeR, "I00IDE4")
        End If
    End Sub
    ''' <summary>
    ''' Que defaults to 5. The authorization type is 2 only for Que 6 and 1 for anything else.
    ''' Example: Que 6 with Aut 0 calls Nuevo_Numero_Aut(Cia, Age, 2, Aut).
    ''' </summary>
    Public Sub Nuevo_Numero_Fac()      ' 05/2019
        If I41Que = 0 Then
            I41Que = 5
        End If

        If I41Aut = 0 Then

            Dim ww04i As New clInv04i
            Dim pTip As Integer = 1

            If I41Que = 5 Then pTip = 1
            If I41Que = 6 Then pTip = 2

            ww04i.Nuevo_Numero_Aut(I41Cia, I41Age, pTip, I41Aut)

        End If

    End Sub
    ''' <summary>
    ''' Only a zero document number is sent to the "I00IDE5" counter.
    ''' </summary>
    Private Sub Nuevo_Numero_Doc()
        If I41Doc = 0 Then
            FacDTMem.ww00a.Nuevo_Numero(I41Doc, "I00IDE5")
        End If
    End Sub
    ''' <summary>
    ''' Loads the shared transaction cache on first use, then looks up I41Trn. Existe is cleared
    ''' first, so a failed lookup leaves it False. HayError is set on failure but never cleared
    ''' here.
    ''' </summary>
    Public Sub Ubicar_Y_Completar_Inv05()
        Existe = False

        If FacDTMem.ww05a Is Nothing Then
            FacDTMem.CargarInv05(0)
        End If

        FacDTMem.ww05a.UbicarEnDtTodas(I41Trn)

        If FacDTMem.ww05a.Existe = False Then
            TxtError = "Transaccion Errada. No existe: " + I41Trn _
                + vbCrLf + "Esto gereneralmente es un error de PARAMETROS, Avise a Sistemas"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
            Exit Sub
        End If

        Existe = True

        ' These overwrite I41Que and the T settings with the transaction's own values, replacing
        ' whatever the header held before.
        I41Que = FacDTMem.ww05a.I05PQD
        I41TrxT = FacDTMem.ww05a.I05TRX
        I41IsgT = FacDTMem.ww05a.I05ISG
        I41IexT = FacDTMem.ww05a.I05IEX
        I41IxxT = FacDTMem.ww05a.I05IXX
        I41CapT = FacDTMem.ww05a.I05CAP
        I41ChkT = FacDTMem.ww05a.I05CHK
        I41OriT = FacDTMem.ww05a.I05ORI

    End Sub
    ''' <summary>
    ''' Fills ww42m with the header's keys and neutral defaults for a new detail line: zero amounts
    ''' and codes, expiry equal to the header date, VcmSi "N", Tda and Fx2 set to 1. ww42m must
    ''' already exist.
    ''' </summary>
    Sub Arma_Datos_Inv42()
        ww42m.I42IdeR = I41IdeR
        ww42m.I42IdeR1 = 0
        ww42m.I42Cia = I41Cia
        ww42m.I42Age = I41Age
        ww42m.I42Doc = I41Doc
        ww42m.I42Que = I41Que
        ww42m.I42Aut = I41Aut

        ww42m.I42Feh = I41Feh
        ww42m.I42Trn = I41Trn
        ww42m.I42Ag3 = I41Ag3
        ww42m.I42Clt = I41Clt
        ww42m.I42Ven = I41Ven

        ww42m.I42Tip = 0
        ww42m.I42Cod = 0
        ww42m.I42Prv = 0
        ww42m.I42Fab = " "
        ww42m.I42Ser = " "

        ww42m.I42Vcm = I41Feh
        ww42m.I42Seq = 0
        ww42m.I42VcmSi = "N"
        ww42m.I42Tda = 1
        ww42m.I42Fx2 = 1
        ww42m.I42Lin = 0
        ww42m.I42Sln = 0
        ww42m.I42Can = 0
        ww42m.I42Cos = 0
        ww42m.I42Cus = 0
        ww42m.I42Imp = 0


        ww42m.I42ImpD = 0
        ww42m.I42Cot = 0
        ww42m.I42CotD = 0
        ww42m.I42Imt = 0
        ww42m.I42ImtD = 0

        ww42m.I42St1 = 0
        ww42m.I42St2 = 0

        ww42m.I42Err = 0

    End Sub

    ''' <summary>
    ''' The id is taken as a parameter and the header is read from storage, so posting works on
    ''' stored values rather than unsaved fields.
    ''' </summary>
    Public Sub Actualizar_Definitivo(ByVal pIde As Integer)

        HayError = False
        I41IdeR = pIde
        If I41IdeR = 0 Then
            TxtError = "ClInv41: I41IdeR esta en cero"
            HayError = True
            Exit Sub
        End If

        '--------------------------------------------------
        'Primero Lee los Datos Actuales que quedaron grabados
        '--------------------------------------------------

        Lee_Reg41()
        If Existe = False Then
            TxtError = "ClInv41: I41IdeR NO existe " + I41IdeR.ToString
            HayError = True
            Exit Sub
        End If

        ' Refusing a header already at status 1 keeps its stock movement from being applied twice.
        If I41St1 = 1 Then
            TxtError = "ClInv41: I41IdeR YA esta ACTUALIZADO " + I41IdeR.ToString
            HayError = True
            Exit Sub
        End If

        '--------------------------------------------------
        'Cambiar Existencia y los Movimientos 42
        '--------------------------------------------------

        ww22e = New clInv22
        ' Uses ww42m as the caller left it; Lee_Reg41 does not load it. A "+" header of a
        ' transfer (I41Rel 99161, written by clInv45h) is the receiving side.
        ww22e.Mod_Exi_41_New(ww42m, I41Rel = 99161 And I41IsgT = "+")

        '--------------------------------------------------
        'Lee Datos de Inv41 para Actualizar
        '--------------------------------------------------

        Lee_Reg41()
        If Existe = False Then
            TxtError = "(Actualizar_Definitivo) No Existe INV41Hed con ID: " + I41IdeR.ToString
            HayError = True
            Exit Sub
        End If

        ' Replaces ww42m with the stored details and writes their totals into the header.
        Suma_Actualizar_INV41()

        ww31h = New clInv31
        ' A separate instance is read after the totals are written, so clInv31 receives the header
        ' with its final sums.
        Dim obj41 As New clInv41
        obj41.I41IdeR = I41IdeR
        obj41.Lee_Reg41()
        ww31h.Pasa_41a31(obj41)

        If ww31h.HayError = True Then
            TxtError = ww31h.TxtError
            HayError = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The current header must already be loaded, for example by Lee_Reg41, because its id selects
    ''' the details and I05Trx gives the counter transaction. Example: Age 2, Cos 150 moved to
    ''' agency 7 becomes Age 7, Ag3 2, Cos -150.
    ''' </summary>
    Public Sub Generar_Contra_Partida(ByVal pAgeNew As Integer)

        HayError = False
        ' With no detail lines nothing is copied; the user is told and HayError is set.
        Lee_Detalle()
        If ww42m.Existe = False Then
            TxtError = "Etiqueta: (Generar_Contra_Partida) " + vbCrLf _
                + "El Documento NO tiene Productos asociados. " _
                + "IDE: " & I41IdeR & vbCrLf _
                + "Esto es un ERROR. Avise a Sistemas"
            MessageBox.Show(TxtError,
                            PrgTitulo,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            HayError = True
            Exit Sub
        End If

        SavAgeNew = pAgeNew

        ' Zeroing the id and authorization makes Graba_Reg41 and Nuevo_Numero_Fac draw new ones.
        ' I41Doc is kept, so both headers share the document number.
        I41IdeR = 0
        I41Ag3 = I41Age
        I41Age = pAgeNew
        I41Aut = 0
        I41Trn = I05Trx
        I41Cos *= -1
        I41Imp *= -1
        I41CosD *= -1
        I41ImpD *= -1
        I41Prn = "N"
        I41St1 = 0

        ' Sets Existe, which Graba_Reg41 requires, and replaces I41Que and the T settings with
        ' those of the new transaction. If the transaction is missing, it shows a message and
        ' leaves Existe False (Graba_Reg41 then writes nothing and sets HayError).
        Ubicar_Y_Completar_Inv05()
        Nuevo_Numero_Fac()
        Graba_Reg41()

        If HayError = True Or Existe = False Then
            TxtError = "Etiqueta: (Generar_Contra_Partida) " + vbCrLf _
                + "No se grabo la nueva cabecera para la Contra_Partida. " _
                + "IDE: " & I41IdeR & vbCrLf _
                + "Esto es un ERROR. Avise a Sistemas"
            MessageBox.Show(TxtError,
                            PrgTitulo,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            HayError = True
            Exit Sub
        End If

        ' The negated lines are written under the new id before the new header is posted.
        Generar_Contra_Partida_Mov()
        Actualizar_Definitivo(I41IdeR)

    End Sub
    ''' <summary>
    ''' Each original detail row is re-keyed to the new header. Quantity and totals change sign;
    ''' unit values such as I42Cos stay as read. Example: Can 4 and Cot 40 become -4 and -40. The
    ''' loop variable is the class field wr.
    ''' </summary>
    Public Sub Generar_Contra_Partida_Mov()

        For Each wr In ww42m.Dt42m.Rows
            ww42m.CargarRegistro(wr)

            ww42m.I42IdeR = I41IdeR
            ww42m.I42IdeR1 = 0
            ww42m.I42Age = I41Age
            ww42m.I42Ag3 = I41Ag3
            ww42m.I42Que = I41Que
            ww42m.I42Aut = I41Aut
            ww42m.I42Trn = I41Trn

            ww42m.I42Can = ww42m.I42Can * -1
            ww42m.I42Cot *= -1
            ww42m.I42CotD *= -1
            ww42m.I42Imt *= -1
            ww42m.I42ImtD *= -1
            ww42m.I42St1 = 0

            ww42m.Graba_Reg42()

        Next

    End Sub


    ''' <summary>
    ''' Totals come from the stored detail rows. Example: three lines with Imt 10, 20 and -5 give
    ''' Itm 3 and Imp 25.
    ''' </summary>
    Public Sub Suma_Actualizar_INV41()

        '-----------------------------------------------
        ' Actualiza Inv41 con la suma de los valores
        '-----------------------------------------------

        ww42m = New clInv42
        ww42m.I42IdeR = I41IdeR
        ww42m.strOrden = "Order by I42Tip, I42Cod, I42Prv"
        ww42m.Lee_Reg42()

        I41Itm = 0
        I41Cos = 0
        I41CosD = 0
        I41Imp = 0
        I41ImpD = 0

        ' Compute is called only when rows exist; with no lines the totals stay at zero.
        If ww42m.Dt42m.Rows.Count > 0 Then
            I41Itm = ww42m.Dt42m.Rows.Count
            I41Cos = ww42m.Dt42m.Compute("Sum(I42Cot)", "")
            I41CosD = ww42m.Dt42m.Compute("Sum(I42CotD)", "")
            I41Imp = ww42m.Dt42m.Compute("Sum(I42Imt)", "")
            I41ImpD = ww42m.Dt42m.Compute("Sum(I42ImtD)", "")
        End If

        ' Modificar_1 writes the new totals, and the current status fields, back to the header.
        Modificar_1()


    End Sub


    ''' <summary>
    ''' Searches the cached Dt41h only. With pIde 0 the filter is "I41IdeR=0 And I41Doc=n", which
    ''' finds unsaved-id rows by document. This also overwrites the shared strFiltro.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByRef pIde As Integer, Optional Pdoc As Integer = 0)

        Existe = False
        If Dt41h Is Nothing Then Exit Sub
        If Dt41h.Rows.Count < 1 Then Exit Sub

        strFiltro = "I41IdeR=" + pIde.ToString
        If pIde = 0 Then
            strFiltro += " And I41Doc=" + Pdoc.ToString
        End If

        dr2 = Dt41h.Select(strFiltro)
        If dr2.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(dr2(0))
        End If

    End Sub

    ''' <summary>
    ''' Records a request row for program "IN4102B" carrying this header's id and the system code.
    ''' It does not post anything itself.
    ''' </summary>
    Public Sub Ejecutar_Actualizacion_IBM()
        Dim ww51 As New MenuSegu.clPar51IBM
        ww51.P51Prog = "IN4102B"
        ww51.P51Situ = " "
        ww51.P51Sys = SegLanmedex.Wp01a.P01aSYS
        ww51.P51Ide = I41IdeR
        ww51.GrabaReg()

    End Sub

End Class
