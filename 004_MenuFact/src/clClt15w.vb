Imports LanmedexFact

''' <summary>
''' Stages credit note offsets in Clt15w, one row per credit note, invoice and installment, then
''' turns them into paired Clt15a entries that are posted to Clt12.
''' </summary>
Public Class clClt15w


    '----------------------------------------------------------
    '---         COMPENSACION DE DOCUMENTOS CON SALDO       ---
    '----------------------------------------------------------
    '==========================================================
    '-->  Ubicar los Registros que estan en (Clt15a)
    'Dt_D01 --> Desde..
    'Dt_D02 --> Hasta.. 
    '-------------------------------------------------------

    Public wwC11a As clClt11
    Public wwC12a As ClClt12
    Public wwC15a As clClt15a

    Public strTabla As String
    Public strCampos As String
    Public strValores As String

    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String

    Public Dt15w As DataTable                          '--> DataTable Global

    Public Existe As Boolean                            '--> Para Saber si Existe un Registro
    Public IOerror As Boolean                           '--> Para Saber si Hubo Error de Leer/Grabar/Eliminar
    Public HayError As Boolean                          '--> Error
    Public TodasLasCuotas As Boolean                    '--> Si Vienen Todas las Cuotas o Solo una Seq
    Public EsNotaCr As Boolean = True                   '--> Siempre es Nota de Credito
    Public TipoDoc As String = "Nota Cr."
    Public TxtError As String = ""
    Private PrgTitulo As String = "clClt15w: Compensacion"

    Public wFehDes As String = ""
    Public wFehHas As String = ""

    Public wCia As Integer = 0
    Public wAge As Integer = 0
    Public wIde As Integer = 0
    Public wDoc As Integer = 0
    Public wClt As Integer = 0
    Public wTrn As Integer = 392            '-- Nota de Credito
    Public wCanReg As Integer = 0
    Public wMontBs As Decimal = 0
    Public wMontUs As Decimal = 0

    Private dr As DataRow
    '-- Para La Nota Credito 
    Public C14IdeR As Integer = 0             '--> C14Ide de la Nota Credito 
    Public C14Doc As Integer = 0              '--> C14Doc Nota de Credito
    '-- Detalle
    Public C15IdeR As Integer = 0             '--> C14Ide del Documento 
    Public C15Seq As Integer = 0              '--> C14Seq del Documento 
    Public C15Trn As Integer = 0                '--> Tipo de Tran de NC = 392
    Public C15Mon As Decimal = 0                '--> Monto del Documento NC <-> El Indicado
    Public C15MonD As Decimal = 0               '--> Monto del Documento NC $$ <-> El Indicado
    Public C15Tasa As Decimal = 0               '--> Tasa Pactada

    '-- Facturas y Documentos que Quedan
    Public C11Ider As Integer = 0               '--> C11Ider <-> C15IdeR
    Public C11Seq As Integer = 0                '--> C11Seq <-> C15Seq
    Public C11Cia As Integer = 0
    Public C11Cod As Integer = 0
    Public C11Age As Integer = 0
    Public C11Que As Integer = 0
    Public C11Fac As Integer = 0
    Public C11Trn As Integer = 0                '--> Tipo de Tran de Doc Orig 
    Public C11FEmi As String = ""
    Public C11Sal As Decimal = 0                '--> Saldo en $$
    Public C11Mov As Decimal = 0                '--> Iva+IR en Bs
    Public C11NetBs As Decimal = 0              '--> Base En Bs
    Public C11SalBs As Decimal = 0              '--> Saldo en Bs
    Public C15SalBs As Decimal = 0              '--> Saldo en Bs
    Public C11Tasa As Decimal = 0

    '--> Datos Para Ver Documento
    Public C01Nam As String = ""
    Public I05Nom As String = ""                '--> Descrip Tipo de Tran
    Public I05COR As Integer = 0                '--> 1 = Da Cor / 0 = No Da Cor

    '-- new
    Dim tClt01a As String = "Clt01 "
    ''' <summary>
    ''' Each table name ends in a space so an alias can be appended directly, as in "Clt15w a".
    ''' </summary>
    Dim tClt11a As String = "Clt11 "
    Dim tClt15a As String = "Clt15 "
    Dim tClt15w As String = "Clt15w "
    Dim tInv05a As String = "Inv05Trn "
    '-- (11) y (15) Tranquilo
    '
    Public Sub New()
        '
        If parCualMotor = 3 Then
            ' With parCualMotor = 3 every name gets the P01LInvD prefix and a dot; this runs
            ' only in the constructor, so the names stay fixed for the life of the instance.
            tClt01a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt01a
            tClt11a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt11a
            tClt15a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt15a
            tClt15w = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt15w
            tInv05a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv05a
        End If
        '
    End Sub
    '
    '----------------------------------------------------------
    '-->  Leer un Registro (Desde la Entrada)
    Public Sub LeeReg()
        '
        Existe = False
        '
        strTabla = tClt15w + "a Left Join " + tInv05a + "t on I05Trn = a.C15Trn "
        strCampos = "a.*, RTrim(I05Nom) as I05Nom"
        ' With C15IdeR = 0 the invoice filter is left out, and every staged line of the credit
        ' note is returned.
        strFiltro = "C14IdeR = " & C14IdeR & " and C14Doc = " & C14Doc
        '
        If C15IdeR > 0 Then
            strFiltro &= " and C15IdeR = " & C15IdeR
        End If
        If TodasLasCuotas = False Then
            strFiltro &= " and C15Seq = " & C15Seq
        End If
        strOrden = "Order by C14Doc, C15IdeR, C15Seq "
        Dt15w = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt15w.Rows.Count > 0 Then
            Existe = True
            Dim dr As DataRow
            If TodasLasCuotas = False Then
                dr = Dt15w.Rows(0)
                CargarRegistro(dr)
            Else
                ' With all installments read, a single row is loaded whatever its C15Seq. With
                ' several rows, only the one matching C15Seq is loaded; if none matches,
                ' Existe is True while the fields keep their previous values.
                If Dt15w.Rows.Count < 2 Then
                    dr = Dt15w.Rows(0)
                    CargarRegistro(dr)
                Else
                    For I As Integer = 0 To Dt15w.Rows.Count - 1
                        If Dt15w.Rows(I)("C15Seq") = C15Seq Then
                            dr = Dt15w.Rows(I)
                            CargarRegistro(dr)
                            Exit For
                        End If
                    Next
                End If
            End If
        End If
        '
    End Sub
    '
    '----------------------------------------------------------
    '-->  Leer Las Facturas para Compensar
    Public Sub Facturas_A_Compensar()
        '
        ' Recupera las Facturas que Quedan por Ingresar
        '
        strFiltro = "C11Cia = " & wCia & " and C11Age = " & wAge &
                    " and C11Cod = " & wClt & " and C11Sal > 0 And C11Trn < 300 "
        '
        strLibre = "Select C11IdeR, C11Seq, C11Cia, C11Cod, C11Age, C11Que, C11Fac, C11Trn, C11Femi, C11Sal, 
                           (C11Bru+C11Dct+C11Isr) as C11NetBs, C11Mov, 
                           (C11Bru+C11Dct+C11Isr+C11Mov) as C11SalBs, 
                           (C11Bru+C11Dct+C11Isr+C11Mov) as C15SalBs, C11Tasa,  
                           b.* " +
                     "From " + tClt11a + "a Left Join " + tClt15w + "b " +
                       "on b.C15IdeR = a.C11IdeR and b.C15Seq = a.C11Seq and b.C14Doc = " & wDoc & " " +
                     "Left Join " + tInv05a + "t on t.I05Trn = a.C11Trn " +
                     "where " & strFiltro & "Order by C11Que, C11Fac "
        ' The Clt15w join is a left join, so invoices with nothing staged still come back,
        ' with null C15 columns. Only rows with C11Sal > 0 and C11Trn < 300 are listed, in
        ' C11Que, C11Fac order.
        Dt15w = Conex.LeerLibre(strLibre)
        '
        wCanReg = 0
        wMontBs = 0
        wMontUs = 0
        If Dt15w.Rows.Count > 0 Then
            Existe = True
            For Each dr In Dt15w.Rows
                '
                Try
                    ' A null C15Mon from the left join cannot convert to Decimal, so unmatched
                    ' invoices take 0.
                    C15Mon = dr("C15Mon")
                Catch ex As Exception
                    C15Mon = 0
                End Try
                Try
                    C15MonD = dr("C15MonD")
                Catch ex As Exception
                    C15MonD = 0
                End Try
                '
                C11SalBs = dr("C11SalBs")
                ' The staged amount is added to the balance: C11SalBs 100 with C15Mon 20 gives
                ' C15SalBs 120.
                C15SalBs = C11SalBs + C15Mon
                '
                dr("C15Mon") = C15Mon
                dr("C15SalBs") = C15SalBs
                '
                If C15Mon <> 0 Then
                    ' Only lines with a nonzero amount count: staged 20, 0 and 30 give wCanReg
                    ' 2 and wMontBs 50.
                    wCanReg += 1
                    wMontBs += C15Mon
                    wMontUs += C15MonD
                End If
                '
            Next
            ' The values written into the rows are committed so the table does not report them
            ' as changes.
            Dt15w.AcceptChanges()
        End If
        '
    End Sub
    '
    '-->  Cargar un Registro (Desde la Entrada) clClt15p
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '
        Try
            ' Rows from the invoice join may have no staged line. A null key throws here, and
            ' the staged fields are cleared instead of loaded.
            C14IdeR = wr("C14IdeR")                 'NotCre (Ser, Rif, Doc Secs.)
            C14Doc = wr("C14Doc")
        Catch ex As Exception
            Call Limpia_Clt15()
            Exit Sub
        End Try
        '
        C14IdeR = wr("C14IdeR")                 'NotCre (Ser, Rif, Doc Secs.)
        C14Doc = wr("C14Doc")
        C15IdeR = wr("C15IdeR")                 'NotCre->Detalle <-> Fact y/o CxC..
        C15Seq = wr("C15Seq")
        C15Trn = wr("C15Trn")
        C15Mon = wr("C15Mon")                   '--> Monto del Documento NC <-> El Indicado
        C15MonD = wr("C15MonD")                 '--> Monto del Documento NC $$ <-> El Indicado
        C15Tasa = wr("C15Tasa")                 '--> Tasa Usada
        Try
            ' I05Nom is absent or null when the row did not come from the Inv05Trn join; a
            ' single space is used then.
            I05Nom = wr("I05Nom")
        Catch ex As Exception
            I05Nom = " "
        End Try
        '
    End Sub
    '
    '-->  Cargar un Registro (Desde la Entrada) clClt15p
    Public Sub CargarEspecial(ByRef wr As DataRow)
        '
        C11Ider = wr("C11IDER")            '--> C11Ider <-> C15IdeR
        ' Expects the columns produced by Facturas_A_Compensar, including the computed
        ' C11NetBs, C11SalBs and C15SalBs.
        C11Seq = wr("C11Seq")              '--> C11Seq <-> C15Seq
        C11Cia = wr("C11CIA")
        C11Cod = wr("C11Cod")
        C11Age = wr("C11AGE")
        C11Que = wr("C11QUE")
        C11Fac = wr("C11Fac")
        C11Trn = wr("C11TRN")              '--> Tipo de Tran de Doc Orig (Doc Orig de la NCR)
        C11FEmi = wr("C11FEmi")
        '
        C11Mov = wr("C11Mov")
        C11Sal = wr("C11Sal")              '--> Saldo en $$
        C11NetBs = wr("C11NetBs")          '--> Base Imp Bs. 
        C11SalBs = wr("C11SalBs")          '--> Saldo en Bs
        C15SalBs = wr("C15SalBs")          '--> Saldo en Bs
        C11Tasa = wr("C11Tasa")            '--> TasaBcv
        '
    End Sub
    '
    Private Sub Limpia_Clt15()
        C14IdeR = 0
        C14Doc = 0
        C15IdeR = 0
        C15Seq = 0
        C15Trn = 0
        C15Mon = 0
        C15MonD = 0
        C15Tasa = 0
    End Sub
    '
    '-->  Pasa el Registro de la (15w) a la (15a)
    Public Sub Pasa_15w_To_15a_1(ByRef pWC11a As clClt11)
        '
        wwC11a = pWC11a
        '
        strLibre = "Select a.*, b.* From " + tClt15w + "a Left Join " + tClt11a + "b " +
                             "on b.C11IdeR = a.C15IdeR and b.C11Seq = a.C15Seq  " +
                             "where C14IdeR = " & wwC11a.C11Ider & " Order by C15IdeR "
        ' Reads every staged line of the credit note whose key is wwC11a.C11Ider, joined with
        ' its invoice.
        Dt15w = Conex.LeerLibre(strLibre)
        '
        If Dt15w.Rows.Count > 0 Then
            ' One clClt15a instance is reused for all lines, so fields not set in
            ' Pasa_15w_To_15a_2 carry over between records.
            wwC15a = New clClt15a
            For Each dr In Dt15w.Rows
                Call CargarRegistro(dr)
                Call Pasa_15w_To_15a_2(dr)
            Next
            ' Runs once after all lines are written, and filters on the keys left in wwC15a by
            ' the last record written.
            Call Pasa_15a_To_12a()
        End If
        '
    End Sub
    '
    '-->  Pasa el Registro de la (15w) a la (15a)
    Private Sub Pasa_15w_To_15a_2(ByRef wr As DataRow)
        '
        ' ver si hay que crearlo
        wwC15a.C15IdeR = wr("C11IdeR")
        ' The first entry sits on the invoice and points to the credit note through C15Qud and
        ' C15Chq.
        wwC15a.C15Seq = wr("C15Seq")
        '
        wwC15a.C15IdeR1 = 0
        wwC15a.C15Cia = wr("C11Cia")
        wwC15a.C15Cod = wr("C11Cod")
        wwC15a.C15Age = wr("C11Age")
        wwC15a.C15Que = wr("C11Que")            '--> Documento NCR
        wwC15a.C15Fac = wr("C11Fac")            '--> Documento NCR
        '
        wwC15a.C15Trn = C15Trn                  '--> Nota de Credito
        wwC15a.C15Trn1 = 18
        wwC15a.C15Trn2 = wr("C11Trn")           '--> Factura
        wwC15a.C15Trn3 = wr("C11Trn1")          '--> Iva
        wwC15a.C15Div = wr("C11Div")            '--> La Div de la Factura
        '
        wwC15a.C15Qud = wwC11a.C11Que           '--> Documento Factura
        wwC15a.C15Doc = wDoc
        wwC15a.C15Rlc = 0
        wwC15a.C15Ven = 0
        wwC15a.C15Cob2 = 0
        '
        wwC15a.C15Caja = "SS"
        wwC15a.C15Femi = FacDTMem.ww00a.I00Hoy
        wwC15a.C15Bco = 0
        wwC15a.C15Cta = 0
        wwC15a.C15Chq = wwC11a.C11Fac
        wwC15a.C15Feh2 = wwC15a.C15Femi
        wwC15a.C15Mon = C15Mon
        wwC15a.C15Mon1 = 0
        wwC15a.C15MonD = C15MonD
        wwC15a.C15Tasa = C15Tasa
        wwC15a.C15Flg = 0                      '--> Sin Facturar
        '
        wwC15a.GrabaReg()
        '' Grabar un Registro Clt15a<->FacClt15a
        '
        '------------------------------------
        '-------  Segunda Parte -------------
        '------------------------------------
        '
        wwC15a.C15IdeR = wwC11a.C11Ider
        ' The second entry reuses every field of the first that is not reassigned below,
        ' including C15Trn, C15Doc, C15Div, C15Femi and C15Flg, so this order must be kept.
        wwC15a.C15Seq = wwC11a.C11Seq
        '
        wwC15a.C15IdeR1 = 0
        wwC15a.C15Cia = wwC11a.C11Cia       '--> Nota de Credito
        wwC15a.C15Cod = wwC11a.C11Cod
        wwC15a.C15Age = wwC11a.C11Age
        wwC15a.C15Que = wwC11a.C11Que
        wwC15a.C15Fac = wwC11a.C11Fac
        wwC15a.C15Trn2 = wwC11a.C11Trn         '--> Tran de Doc Orig (Factura).
        wwC15a.C15Trn3 = wwC11a.C11Trn1        '--> Tran del Iva
        '
        wwC15a.C15Qud = wr("C11Que")           '--> NCR
        wwC15a.C15Chq = wr("C11Fac")           '--> NCR
        '
        wwC15a.C15Mon = C15Mon * -1
        wwC15a.C15MonD = C15MonD * -1
        '
        wwC15a.GrabaReg()
        '
    End Sub
    '
    Private Sub Pasa_15a_To_12a()
        '
        wwC12a = New ClClt12
        '
        strLibre = "Select a.* From " + tClt15a + "a " +
                             " where C15Cia = " & wwC15a.C15Cia & " and C15Cod = " & wwC15a.C15Cod &
                               " and C15Trn = " & wwC15a.C15Trn & " and C15DOC = " & wwC15a.C15Doc &
                               " and C15Flg = 0 Order by C15Que, C15Fac "
        ' Only entries with C15Flg = 0 for the same company, client, transaction and document
        ' are picked up.
        wwC15a.Dt15a = Conex.LeerLibre(strLibre)
        '
        If wwC15a.Dt15a.Rows.Count > 0 Then
            For Each dr In wwC15a.Dt15a.Rows
                ' CargarRegistro overwrites wwC15a with each row before it is passed to Clt12.
                Call wwC15a.CargarRegistro(dr)
                Call wwC12a.Pasa_Clt15_Clt12(wwC15a)
            Next
        End If
        '
    End Sub
    '
    '---------------------------------------------------------
    '-->  Añadir Registro Desde la Entrada a la Dt15w (clClt15p)
    Public Sub GrabaReg()
        '
        strTabla = tClt15w
        strCampos = "(C14IdeR, C14Doc, C15IdeR, C15Seq, " +
                                 "C15Trn, C15Mon, C15MonD, C15Tasa)"
        strValores = "(" & C14IdeR & "; " & C14Doc & "; " & C15IdeR & "; " & C15Seq & "; " &
                           C15Trn & "; " & C15Mon & "; " & C15MonD & "; " & C15Tasa & ")"
        ' Commas are replaced before semicolons. A comma decimal such as 12,5 first becomes
        ' 12.5, and only then do the semicolon separators become commas; in the reverse order
        ' the separators would turn into dots.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        '
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        '
    End Sub
    '
    '--------------------------------------------------------
    '-->  Eliminar un Registro de la Grilla (15p) (Col. wI05Tip No Compensado)
    Public Sub EliminarReg()
        '
        '-- Elimina el Detalle del ingreso 
        strTabla = tClt15w
        '
        strFiltro = "C14IdeR = " & C14IdeR & " and C14Doc = " & C14Doc

        ' With C15IdeR = 0 the filter keeps only the credit note keys, so every staged line of
        ' the credit note is deleted. C15Seq is applied only together with an invoice.
        If C15IdeR > 0 Then
            strFiltro &= " and C15IdeR = " & C15IdeR
            If TodasLasCuotas = False Then
                strFiltro &= " and C15Seq = " & C15Seq
            End If
        End If
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        '
    End Sub
    '
    '-->  Cargar un Registro con el Ingreso Principal
    Public Sub Arma_Clt15w()
        '
        C14IdeR = wIde
        C14Doc = wDoc
        ' Takes the invoice keys loaded by CargarEspecial or UbicarEnDt_Clt11. The amounts
        ' start at zero and must be set before GrabaReg.
        C15IdeR = C11Ider
        C15Seq = C11Seq
        C15Trn = wTrn            '--> Nota de Credito
        C15Mon = 0
        C15MonD = 0
        C15Tasa = 0
        '
    End Sub
    '
    '---------------------------------------------------------------
    '-->  Buscar un Indice en la Dt_11w (Por ahora Solo Ider que Ahora es Unico (Sin Seq))
    Public Sub UbicarEnDt_Clt11(ByVal pIde As Integer, ByVal pSeq As Integer)
        '
        Dim mResp() As DataRow
        '
        Existe = False
        ' Dt15w must hold the invoice list from Facturas_A_Compensar, since the filter uses
        ' C11 columns.
        TxtError = "(clClt15w) No Existe El Registro: " & pIde.ToString
        '
        strFiltro = "C11IdeR = " & pIde & " and C11Seq = " & pSeq
        '
        mResp = Dt15w.Select(strFiltro)
        '
        If mResp.Count > 0 Then
            Existe = True
            TxtError = ""
            '
            CargarRegistro(mResp(0))
            CargarEspecial(mResp(0))
        Else
            ' On a miss only C15IdeR and C15Mon are reset; the other fields keep their
            ' previous values.
            C15IdeR = 0
            C15Mon = 0
        End If
        '
    End Sub
    '
    '---------------------------------------------------------------
    '-->  Buscar un Indice en la Dt_11w (Por ahora Solo Ider que Ahora es Unico (Sin Seq))
    Public Sub UbicarEnDt_Clt15(ByVal pIde As Integer, ByVal pSeq As Integer)
        '
        Dim mResp() As DataRow
        '
        Existe = False
        ' Dt15w must hold staged lines as read by LeeReg, since the filter uses C15 columns.
        TxtError = "(clClt15w) No Existe El Registro: " & pIde.ToString
        '
        strFiltro = "C15IdeR = " & pIde & " and C15Seq = " & pSeq
        '
        mResp = Dt15w.Select(strFiltro)
        '
        If mResp.Count > 0 Then
            Existe = True
            TxtError = ""
            '
            CargarRegistro(mResp(0))
        Else
            C15IdeR = 0
            C15Mon = 0
        End If
        '
    End Sub
    '
End Class
'
