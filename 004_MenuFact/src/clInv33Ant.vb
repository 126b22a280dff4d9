''' <summary>
''' Posts one pending inventory document as an invoice: it reads the pending header row from
''' Inv43Hed and its product lines from Inv44Mov, settles the invoice type and number, and marks
''' both source tables with that number. It then inserts a header into INV33Hed with zero totals,
''' inserts one INV34Mov row per line that has not been processed yet, and finally updates the
''' header with the totals summed in memory. The steps share the class fields and run in a fixed
''' order, each guarded by HayError, so the first failure skips every later step. The outcome
''' reaches the caller through RetornoIn3301a.
''' </summary>
Public Class clInv33Ant

    ''' <summary>
    ''' Filled on every call to FactIn3301a, including failed ones. The caller reads the possibly
    ''' renumbered keys and TxtError here, since the function's own return value is always "OK".
    ''' </summary>
    Public RetornoIn3301a As RetornoIn3301a = Nothing
    Dim ww04 As clInv04p
    Dim PrgTitulo As String = " IN3301a - Facturacion de Inventario "
    Dim DtInv33 As DataTable
    ''' <summary>
    ''' Holds the single Inv43Hed row found by LeeTabla43. GrabaInv33 reads that row again to copy
    ''' its header fields.
    ''' </summary>
    Dim DtInv43 As DataTable
    ''' <summary>
    ''' Loaded by LeeTabla44 before Actualizar44 sets I44St1=1 in the database, so GrabaInv34a sees
    ''' each line's status as it was before this run.
    ''' </summary>
    Dim DtInv44 As DataTable
    Dim Fila43 As DataRow
    Dim Fila44 As DataRow
    '-----------------------------------------------------
    Private TxtError As String
    Private SavCia As Integer
    Private SavAge As Integer
    Private SavClt As Integer
    ''' <summary>
    ''' The Sav* keys start as the caller's arguments and locate the source rows. Actualizar43
    ''' replaces SavQue and SavAut with NewQue and NewNro once Inv43Hed is renumbered, so every
    ''' later step writes under the new number.
    ''' </summary>
    Private SavDoc As Integer
    Private SavQue As Integer
    Private SavAut As Integer
    ''' <summary>
    ''' NewQue is the invoice type, forced to 1 or 2, and NewNro is the invoice number: the caller's
    ''' number, or a new one when the caller passed 0.
    ''' </summary>
    Private NewQue As Integer
    Private NewNro As Integer
    Private I05Ixx As String
    Private I05Chk As String
    Private I05Ori As String
    '-- Variables INV33Hed -----------------------------
    Dim I33IDER As Integer
    Dim I33Cia As Integer
    Dim I33Age As Integer
    Dim I33Doc As Integer
    Dim I33Que As Integer
    Dim I33Aut As Integer
    Dim I33Feh As String
    Dim I33Dia As String
    Dim I33Mes As String
    Dim I33AÑO As String
    Dim I33Trn As String
    Dim I33Rel As Integer = 0
    Dim I33Rojo As Integer = 0
    Dim I33Clt As Integer
    Dim I33Ven As Integer
    Dim I33Div As Integer
    Dim I33Mda As String
    Dim I33Taz As Decimal
    Dim I33Pag As Integer
    Dim I33Cut As Integer
    Dim I33Dec As Integer
    Dim I33Vcm As String
    Dim I33Fpi As Integer
    Dim I33Itm As Integer
    ''' <summary>
    ''' The I33 cost, tax and amount fields are header totals. GrabaInv33 zeroes them, GrabaInv34a
    ''' adds to them per line, and ActualizaInv33 writes them back.
    ''' </summary>
    Dim I33Cos As Decimal
    Dim I33CosD As Decimal
    Dim I33Imp As Decimal
    Dim I33ImpD As Decimal
    Dim I33Bru As Decimal
    Dim I33Dc1 As Decimal
    Dim I33Dc2 As Decimal
    Dim I33Imv As Decimal
    Dim I33Net As Decimal
    Dim I33BruD As Decimal
    Dim I33Dc1D As Decimal
    Dim I33Dc2D As Decimal
    Dim I33ImvD As Decimal
    Dim I33NetD As Decimal
    Dim I33Gui As String
    Dim I33GuiN As Integer
    Dim I33Srv As String
    Dim I33St2 As Integer = 0
    Dim I33Cla As String
    '-- Variables INV34Mov -----------------------------
    Dim I34IDER As Integer = 0
    Dim I34IDER1 As Integer = 0
    Dim I34Lin As Integer = 0
    Dim I34Sln As Integer = 0
    Dim I34Lpr As Integer
    Dim I34Inv As Integer
    Dim I34Tip As Integer
    Dim I34Cod As Integer
    Dim I34Prv As Integer
    Dim I34Fab As String
    Dim I34Ser As String
    Dim I34Vcm As String
    Dim I34Vdd As Integer
    Dim I34Vmm As Integer
    Dim I34Vaa As Integer
    Dim I34Tda As Integer
    Dim I34Tdx As Integer = 0
    Dim I34Fx2 As Integer
    Dim I34Can As Integer
    Dim I34Cos As Decimal
    Dim I34Imp As Decimal
    Dim I34Cot As Decimal
    Dim I34Imt As Decimal
    Dim I34CosD As Decimal
    Dim I34ImpD As Decimal
    Dim I34CotD As Decimal
    Dim I34ImtD As Decimal
    Dim I34Pvu As Decimal
    Dim I34PvP As Decimal
    Dim I34Bru As Decimal
    Dim I34Dc1 As Decimal
    Dim I34Dc2 As Decimal
    Dim I34Imv As Decimal
    Dim I34Net As Decimal
    Dim I34BruD As Decimal
    Dim I34Dc1D As Decimal
    Dim I34Dc2D As Decimal
    Dim I34ImvD As Decimal
    Dim I34NetD As Decimal
    Dim I34Dc1P As Decimal
    Dim I34Dc2P As Decimal
    Dim I34ImvP As Decimal
    Dim I34Ori As String = "M"
    Dim I34NroV As Decimal
    Dim I34GuiN As Integer
    Dim I34St2 As Integer
    Dim I34Mot As String = " "
    '------------------------------------------------------------------------------------------
    Dim I43Feh As String
    Dim I43TrxT As Integer
    Dim I43IsgT As String
    Dim I43IexT As Integer
    Dim I43IxxT As Integer
    Dim I43CapT As String
    Dim I43ChkT As String
    Dim I43St1 As String
    Dim I43St2 As String
    Dim I43St3 As String
    Dim I44Tda As String
    Dim I44St1 As String
    '--------- Variables propias del SELECT, Insert -----------------------------------
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim StrValores As String
    ''' <summary>
    ''' Set by each step from the result of the data call or validation it makes. The next step runs
    ''' only while this is False.
    ''' </summary>
    Dim HayError As Boolean
    ''' <summary>
    ''' Written only by VerificaDuplicado.
    ''' </summary>
    Dim Duplicado As Boolean
    Public Function FactIn3301a(ByVal pCia As Integer,
                           ByVal pAge As Integer,
                           ByVal pClt As Integer,
                           ByVal pDoc As Integer,
                           ByVal pQue As Integer,
                           ByVal pAut As Integer) As String
        ' The keys are saved first because every later step builds its SQL filters from these
        ' fields rather than from the parameters.
        SavCia = pCia
        SavAge = pAge
        SavClt = pClt
        SavDoc = pDoc
        SavQue = pQue
        SavAut = pAut
        '-----------------------------------------------------------
        HayError = False
        If Not HayError Then
            LeeTabla43() ' Incluye denegar proceso si hay error
        End If
        If Not HayError Then
            LeeTabla44() ' Incluye denegar proceso si hay error
        End If
        If Not HayError Then
            UbicaNroFactura()
        End If
        If Not HayError Then
            Actualizar43()
        End If
        If Not HayError Then
            GrabaInv33() '-- Registra Informacion en la tabla Inv33Hed
        End If
        If Not HayError Then
            GrabaInv34a()
        End If
        If Not HayError Then
            ActualizaInv33() '-- Actualiza Informacion en la tabla Inv33Hed
        End If
        '---- Denegar proceso si existe error --------------------------------------------------
        If HayError Then
            System.Windows.Forms.MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Else
            TxtError = " "  'SI NO HAY ERROR, NO TIENE QUE REMITIR ALGUN MENSAJE DE ERROR EN LA CAPTURA DE PRODUCTOS
        End If
        ' A new return object is built on every call, so a caller reading RetornoIn3301a after a
        ' second call never sees results from the first.
        RetornoIn3301a = New RetornoIn3301a
        RetornoIn3301a.SavCia = SavCia
        RetornoIn3301a.SavAge = SavAge
        RetornoIn3301a.SavDoc = SavDoc
        RetornoIn3301a.SavQue = SavQue
        RetornoIn3301a.SavAut = SavAut
        RetornoIn3301a.TxtError = TxtError
        ' Returns "OK" whether or not an error occurred. Success or failure is told by
        ' RetornoIn3301a.TxtError.
        Return "OK"
    End Function

    ''' <summary>
    ''' Requires exactly one Inv43Hed row for the full six-part key. Zero rows and more than one row
    ''' are both reported as errors.
    ''' </summary>
    Private Sub LeeTabla43()
        StrTabla = "Inv43Hed"
        StrCampos = "*"
        StrFiltro = "I43Cia = " & SavCia & " and I43Age = " & SavAge & " and I43Clt = " & SavClt & " and I43Doc = " & SavDoc & " and I43Que = " & SavQue & " and I43Aut = " & SavAut
        StrOrden = " Order by I43Cia, I43Age, I43Clt, I43Doc, I43Que, I43Aut"
        DtInv43 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        If DtInv43.Rows.Count < 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError &= ", Age:" & SavAge.ToString
            TxtError &= ", Clt:" & SavClt.ToString
            TxtError &= ", Doc:" & SavDoc.ToString
            TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError &= vbCrLf & " NO EXISTE. AVISE DE INMEDIATO A SISTEMAS"
            HayError = True
        ElseIf DtInv43.Rows.Count > 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError &= ", Age:" & SavAge.ToString
            TxtError &= ", Clt:" & SavClt.ToString
            TxtError &= ", Doc:" & SavDoc.ToString
            TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError &= vbCrLf & " ESTA DUPLICADO. AVISE DE INMEDIATO A SISTEMAS"
            HayError = True
        Else
            ' Copies the status and transaction fields out of the row. These casts are implicit,
            ' so a DBNull in I43Feh, I43TrxT, I43IexT or I43IxxT would throw here.
            Fila43 = DtInv43.Rows(0)
            I43Feh = Fila43.Item("I43Feh")
            I43TrxT = Fila43.Item("I43TrxT")
            I43IsgT = Fila43.Item("I43IsgT").ToString
            I43IexT = Fila43.Item("I43IexT")
            I43IxxT = Fila43.Item("I43IxxT")
            I43CapT = Fila43.Item("I43CapT").ToString
            I43ChkT = Fila43.Item("I43ChkT").ToString
            I43St1 = Fila43.Item("I43St1").ToString
            I43St2 = Fila43.Item("I43St2").ToString
            I43St3 = Fila43.Item("I43St3").ToString
            '-------------------------------------------------
            If I43St1 = "1" Or I43St3 = "1" Then
                TxtError = " El Documento: Cia:" & SavCia.ToString
                TxtError &= ", Age:" & SavAge.ToString
                TxtError &= ", Clt:" & SavClt.ToString
                TxtError &= ", Doc:" & SavDoc.ToString
                TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
                TxtError &= vbCrLf & " ESTA ACTUALIZADO. NO SE EJECUTA EL PROCESO."
                HayError = True
            Else
                I43St2 = DtInv43.Rows(0).Item("I43St2").ToString
                If I43St2 = "9" Then
                    TxtError = " El Documento: Cia:" & SavCia.ToString
                    TxtError &= ", Age:" & SavAge.ToString
                    TxtError &= ", Clt:" & SavClt.ToString
                    TxtError &= ", Doc:" & SavDoc.ToString
                    TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
                    TxtError &= vbCrLf & " ESTA ANULADO. NO SE EJECUTA EL PROCESO."
                    HayError = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only checks that the document has at least one product line. The ordering by type, code and
    ''' provider fixes the order in which GrabaInv34a inserts the lines.
    ''' </summary>
    Private Sub LeeTabla44()
        StrTabla = "Inv44Mov"
        StrCampos = "*"
        StrFiltro = "I44Cia = " & SavCia & " and I44Age = " & SavAge & " and I44Clt = " & SavClt & " and I44Doc = " & SavDoc & " and I44Que = " & SavQue & " and I44Aut = " & SavAut
        StrOrden = " Order by I44Tip, I44Cod, I44Prv"
        DtInv44 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        If DtInv44.Rows.Count < 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError &= ", Age:" & SavAge.ToString
            TxtError &= ", Clt:" & SavClt.ToString
            TxtError &= ", Doc:" & SavDoc.ToString
            TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError &= vbCrLf & " NO TIENE PRODUCTOS ASOCIADOS. NO SE EJECUTA EL PROCESO"
            HayError = True
        End If
    End Sub

    ''' <summary>
    ''' Chooses the invoice type and number. Neither is checked against INV33Hed here.
    ''' </summary>
    Private Sub UbicaNroFactura()
        NewQue = SavQue
        ' Any type other than 1 or 2 is replaced by 1 and processing goes on. TxtError keeps the
        ' warning text, however, and ActualizaExistencia checks that text later.
        If NewQue < 1 Or NewQue > 2 Then
            TxtError = " El Tipo de Documento para Mov. de Ventas/Devoluciones de Inventario debe ser 1 o 2 " & vbCrLf
            TxtError &= vbCrLf & " Procedo a colocar el 1 como valor Default. El proceso continua."
            System.Windows.Forms.MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            NewQue = 1
        End If
        '-- Ubica nuevo Nro Cuando Le Pasan Nro 0
        NewNro = SavAut
        If SavAut = 0 Then
            Dim clInv04f As New clInv04f
            Dim pTip As Integer = 1
            If NewQue = 5 Then
                pTip = 1
            End If
            If NewQue = 2 Then
                pTip = 2
            End If
            clInv04f.Nuevo_Numero_Aut(SavCia, SavAge, pTip, NewNro)
        End If
    End Sub
  
    ''' <summary>
    ''' Looks in INV33Hed for a header that already uses NewQue and NewNro for this company, agency
    ''' and client, and sets Duplicado. It runs no query when NewNro is 0 or less.
    ''' </summary>
    Private Sub VerificaDuplicado()
        If NewNro > 0 Then
            StrTabla = "Inv33Hed"
            StrCampos = "I33Cia, I33Age, I33Clt, I33Doc, I33Que, I33Aut, I33Feh, I33Trn"
            StrFiltro = "I33Cia = " & SavCia & " and I33Age = " & SavAge & " and I33Clt = " & SavClt & " and I33Que = " & NewQue & " and I33Aut = " & NewNro
            DtInv33 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
            If DtInv33.Rows.Count > 0 Then
                TxtError = " El Documento: Cia:" & SavCia.ToString
                TxtError &= ", Age:" & SavAge.ToString
                TxtError &= ", Clt:" & SavClt.ToString
                TxtError &= ", Doc:" & SavDoc.ToString
                TxtError &= ", Fac:" & NewQue.ToString & "-" & NewNro.ToString
                TxtError &= vbCrLf & " ESTA DUPLICADO. PROCEDO A BUSCAR EL PROXIMO NUMERO EN SECUENCIA"
                Duplicado = True
            Else
                Duplicado = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the new type and number into Inv43Hed and sets I43St1=1. Later runs refuse this
    ''' document because of that status.
    ''' </summary>
    Private Sub Actualizar43()
        StrTabla = "Inv43Hed"
        StrValores = "I43Que=" & NewQue & ", I43Aut=" & NewNro & ", I43St1=1"
        StrFiltro = "I43Cia = " & SavCia & " and I43Age = " & SavAge & " and I43Clt = " & SavClt & " and I43Doc = " & SavDoc & " and I43Que = " & SavQue & " and I43Aut = " & SavAut
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
        If HayError Then
            TxtError = " In3301a - Error al hacer Update al Inv43Hed para Colocar Numero de Factura nuevo. Avise de Inmediato a Sistemas."
        Else
            ' Actualizar44 must run before SavQue and SavAut are overwritten, because its filter
            ' still needs the old key. The assignments then make all later inserts and the final
            ' update use the new invoice number.
            Actualizar44()
            SavQue = NewQue
            SavAut = NewNro
        End If
    End Sub

    ''' <summary>
    ''' Renumbers all the document's lines in Inv44Mov and sets I44St1=1. If this fails, HayError
    ''' stops the inserts, but Inv43Hed has already been updated.
    ''' </summary>
    Private Sub Actualizar44()
        StrTabla = "Inv44Mov"
        StrValores = "I44Que=" & NewQue & ", I44Aut=" & NewNro & ", I44St1=1"
        StrFiltro = "I44Cia = " & SavCia & " and I44Age = " & SavAge & " and I44Clt = " & SavClt & " and I44Doc = " & SavDoc & " and I44Que = " & SavQue & " and I44Aut = " & SavAut
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
        If HayError Then
            TxtError = " In3301a - Error al hacer Update al Inv44Mov para Colocar Numero de Factura nuevo. Avise de Inmediato a Sistemas."
        End If
    End Sub

    ''' <summary>
    ''' Inserts the header with zero totals. It also sets the I33 date and key fields that
    ''' GrabaInv34b copies into every line, so it must run before GrabaInv34a.
    ''' </summary>
    Private Sub GrabaInv33()    '-- Registra Informacion en la tabla Inv33Hed
        Fila43 = DtInv43.Rows(0)
        I33IDER = Fila43.Item("I43IDER")
        I33Cia = SavCia
        I33Age = SavAge
        I33Doc = SavDoc
        I33Que = SavQue
        I33Aut = SavAut
        I33Feh = I43Feh
        ' Reads I43Feh as starting with yyyy-MM-dd: characters 0 to 3 are the year, 5 and 6 the
        ' month, and 8 and 9 the day. A shorter string throws here.
        I33Dia = I33Feh.Substring(8, 2)
        I33Mes = I33Feh.Substring(5, 2)
        I33AÑO = I33Feh.Substring(0, 4)
        I33Trn = Fila43.Item("I43Trn")
        I33Rel = 0
        I33Rojo = 0
        I33Clt = Fila43.Item("I43Clt")
        I33Ven = Fila43.Item("I43Ven")
        I33Div = Fila43.Item("I43Div")
        I33Mda = Fila43.Item("I43Mda")
        I33Taz = Fila43.Item("I43Taz")
        I33Pag = Fila43.Item("I43Pag")
        I33Cut = Fila43.Item("I43Cut")
        I33Dec = Fila43.Item("I43Dec")
        I33Vcm = Fila43.Item("I43Vcm")
        I33Fpi = Fila43.Item("I43Fpi")
        I33Itm = 0
        I33Cos = 0
        I33CosD = 0
        I33Imp = 0
        I33ImpD = 0
        I33Bru = 0
        I33Dc1 = 0
        I33Dc2 = 0
        I33Imv = 0
        I33Net = 0
        I33BruD = 0
        I33Dc1D = 0
        I33Dc2D = 0
        I33ImvD = 0
        I33NetD = 0
        I33Gui = Fila43.Item("I43Gui")
        I33GuiN = Fila43.Item("I43GuiN")
        I33Srv = Fila43.Item("I43Srv")
        I33St2 = 0
        I33Cla = Fila43.Item("I43Cla").Trim()
        ' A blank I43Cla falls back to the P03aNombre value held in SaguFact.SegSagu.Wp03a.
        If I33Cla = "" Then
            I33Cla = SaguFact.SegSagu.Wp03a.P03aNombre.Trim()
        End If
        StrTabla = "INV33Hed"
        StrCampos = "(I33IDER, I33CIA, I33AGE, I33DOC, I33QUE, I33AUT, "
        StrCampos &= "I33Feh, I33Dia, I33Mes, I33AÑO, I33Trn, I33Rel, "
        StrCampos &= "I33Rojo, I33Clt, I33Ven, I33Div, "
        StrCampos &= "I33Mda, I33Taz, I33Pag, I33Cut, "
        StrCampos &= "I33Dec, I33Vcm, I33Fpi, I33Itm, "
        StrCampos &= "I33Cos, I33CosD, I33Imp, I33ImpD, "
        StrCampos &= "I33Bru, I33Dc1, I33Dc2, I33Imv, I33Net, "
        StrCampos &= "I33BruD, I33Dc1D, I33Dc2D, I33ImvD, I33NetD, "
        StrCampos &= "I33Gui, I33GuiN, I33Srv, I33St2, I33Cla)"
        ' Values are joined with semicolons rather than commas, so a comma that the current
        ' culture may write inside a Decimal is not taken for a separator. The text passes through
        ' Separadores before it reaches WritDatos.
        StrValores = "(" & I33IDER & "; " & I33Cia & "; " & I33Age & "; " & I33Doc & "; " & I33Que & "; " & I33Aut & "; "
        StrValores &= "'" & TextoSql(I33Feh) & "'; " & I33Dia & "; " & I33Mes & "; " & I33AÑO & "; " & I33Trn & "; " & I33Rel & "; "
        StrValores &= I33Rojo & "; " & I33Clt & "; " & I33Ven & "; " & I33Div & "; '"
        StrValores &= TextoSql(I33Mda) & "'; " & I33Taz & "; " & I33Pag & "; " & I33Cut & "; "
        StrValores &= I33Dec & "; '" & TextoSql(I33Vcm) & "'; " & I33Fpi & "; " & I33Itm & "; "
        StrValores &= I33Cos & "; " & I33CosD & "; " & I33Imp & "; " & I33ImpD & "; "
        StrValores &= I33Bru & "; " & I33Dc1 & "; " & I33Dc2 & "; " & I33Imv & "; " & I33Net & "; "
        StrValores &= I33BruD & "; " & I33Dc1D & "; " & I33Dc2D & "; " & I33ImvD & "; " & I33NetD & "; '"
        StrValores &= TextoSql(I33Gui) & "'; " & I33GuiN & "; '" & TextoSql(I33Srv) & "'; " & I33St2 & "; '" & TextoSql(I33Cla) & "')"
        StrValores = Separadores(StrValores)
        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)
        If HayError Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError &= ", Age:" & SavAge.ToString
            TxtError &= ", Clt:" & SavClt.ToString
            TxtError &= ", Doc:" & SavDoc.ToString
            TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError &= vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV33HED. AVISE DE INMEDIATO A SISTEMAS"
        End If
    End Sub

    ''' <summary>
    ''' Runs after all lines are inserted and overwrites the zero totals with the sums from
    ''' GrabaInv34a. The filter uses the renumbered SavQue and SavAut, which match the header just
    ''' inserted.
    ''' </summary>
    Private Sub ActualizaInv33()    '-- Actualiza Informacion en la tabla Inv33Hed
        StrTabla = "Inv33Hed"
        StrValores = "I33Itm=" & I33Itm
        StrValores &= "; I33Cos=" & I33Cos
        StrValores &= "; I33CosD=" & I33CosD
        StrValores &= "; I33Imp=" & I33Imp
        StrValores &= "; I33ImpD=" & I33ImpD
        StrValores &= "; I33Bru=" & I33Bru
        StrValores &= "; I33Dc1=" & I33Dc1
        StrValores &= "; I33Dc2=" & I33Dc2
        StrValores &= "; I33Imv=" & I33Imv
        StrValores &= "; I33Net=" & I33Net
        StrValores &= "; I33BruD=" & I33BruD
        StrValores &= "; I33Dc1D=" & I33Dc1D
        StrValores &= "; I33Dc2D=" & I33Dc2D
        StrValores &= "; I33ImvD=" & I33ImvD
        StrValores &= "; I33NetD=" & I33NetD
        StrFiltro = "I33Cia = " & SavCia & " and I33Age = " & SavAge & " and I33Clt = " & SavClt & " and I33Doc = " & SavDoc & " and I33Que = " & SavQue & " and I33Aut = " & SavAut
        ' The order of these two replacements matters. Culture decimal commas become dots first,
        ' and only then do the semicolon separators become commas. For example, "I33Cos=12,5;
        ' I33Imp=3" becomes "I33Cos=12.5, I33Imp=3".
        StrValores = Replace(StrValores, ",", ".")
        StrValores = Replace(StrValores, ";", ",")
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
        If HayError Then
            TxtError = " In3301a - Error al hacer Update al Inv33Hed para Actualizar Valores. Avise de Inmediato a Sistemas."
        End If
    End Sub

    ''' <summary>
    ''' Walks the lines in the order LeeTabla44 loaded them. It inserts each line whose I44St1 was
    ''' not "1" at load time and adds that line into the header totals. Lines already marked are
    ''' neither inserted nor counted.
    ''' </summary>
    Private Sub GrabaInv34a()
        For Each Fila As Object In DtInv44.Rows
            I34IDER = Fila("I44IDER")
            I34IDER1 = Fila("I44IDER1")
            I34Lin = 0
            I34Sln = 0
            I34Lpr = Fila("I44Lpr")
            I34Tip = Fila("I44Tip")
            I34Cod = Fila("I44Cod")
            I34Prv = Fila("I44Prv")
            I34Fab = Fila("I44Fab")
            I34Ser = Fila("I44Ser")
            I34Vcm = Fila("I44Vcm")
            I34Vdd = I34Vcm.Substring(8, 2)
            I34Vmm = I34Vcm.Substring(5, 2)
            I34Vaa = I34Vcm.Substring(0, 4)
            I34Tda = Fila("I44Tda")
            I34Tdx = Fila("I44Tdx")
            I34Fx2 = Fila("I44Fx2")
            I34Can = Fila("I44Can")
            I34Cos = Fila("I44Cos")
            I34Imp = Fila("I44Imp")
            I34Cot = 0
            I34Imt = 0
            I34CosD = Fila("I44CosD")
            I34ImpD = Fila("I44ImpD")
            I34CotD = 0
            I34ImtD = 0
            I34Pvu = Fila("I44Pvu")
            I34PvP = Fila("I44PvP")
            I34Bru = Fila("I44Bru")
            I34Dc1 = Fila("I44Dc1")
            I34Dc2 = Fila("I44Dc2")
            I34Imv = Fila("I44Imv")
            ' The net amount is a plain sum, so Dc1 and Dc2 carry their own sign. For example, Bru
            ' 100, Dc1 -10, Dc2 0 and Imv 13.5 give a net of 103.5.
            I34Net = I34Bru + I34Dc1 + I34Dc2 + I34Imv
            I34BruD = Fila("I44BruD")
            I34Dc1D = Fila("I44Dc1D")
            I34Dc2D = Fila("I44Dc2D")
            I34ImvD = Fila("I44ImvD")
            I34NetD = I34BruD + I34Dc1D + I34Dc2D + I34ImvD
            I34Dc1P = Fila("I44Dc1P")
            I34Dc2P = Fila("I44Dc2P")
            I34ImvP = Fila("I44ImvP")
            I34Ori = Fila("I44Ori")
            I34NroV = Fila("I44NroV")
            I34GuiN = Fila("I44GuiN")
            I34St2 = Fila("I44St2")
            I34Mot = Fila("I44Mot")
            I44St1 = Fila("I44St1").ToString
            If I44St1 <> "1" Then
                ' Called before the line's values are computed, and it may set HayError.
                ' GrabaInv34b then replaces HayError with the result of its own insert.
                ActualizaExistencia()
                ' Line totals are quantity times unit value; for example, 3 units at a cost of
                ' 2.50 give an I34Cot of 7.50. The header totals grow by these products and by the
                ' line amounts, and I33Net is recomputed from the running sums each time.
                I34Cot = I34Can * I34Cos
                I34Imt = I34Can * I34Imp
                I34CotD = I34Can * I34CosD
                I34ImtD = I34Can * I34ImpD
                I33Itm = I33Itm + 1
                I33Cos = I33Cos + I34Cot
                I33CosD = I33CosD + I34CotD
                I33Imp = I33Imp + I34Imt
                I33ImpD = I33ImpD + I34ImtD
                I33Bru = I33Bru + I34Bru
                I33Dc1 = I33Dc1 + I34Dc1
                I33Dc2 = I33Dc2 + I34Dc2
                I33Imv = I33Imv + I34Imv
                I33Net = I33Bru + I33Dc1 + I33Dc2 + I33Imv
                I33BruD = I33BruD + I34BruD
                I33Dc1D = I33Dc1D + I34Dc1D
                I33Dc2D = I33Dc2D + I34Dc2D
                I33ImvD = I33ImvD + I34ImvD
                I33NetD = I33BruD + I33Dc1D + I33Dc2D + I33ImvD
                GrabaInv34b()
                ' Stops at the first failed insert. Lines inserted before it stay in INV34Mov, and
                ' ActualizaInv33 is then skipped.
                If HayError Then
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Inserts one movement row. The key, date, client, seller and currency come from the I33
    ''' header fields, and the line data comes from the I34 fields set in GrabaInv34a.
    ''' </summary>
    Private Sub GrabaInv34b()
        StrTabla = "INV34Mov"
        StrCampos = "(I34IDER, I34IDER1, I34CIA, I34AGE, I34DOC, I34QUE, I34AUT, "
        StrCampos &= "I34Feh, I34Dia, I34Mes, I34AÑO, I34Trn, "
        StrCampos &= "I34Rel, I34Clt, I34Ven, I34Div, "
        StrCampos &= "I34Lin, I34Sln, I34Lpr, I34Mda, I34Inv, "
        StrCampos &= "I34Tip, I34Cod, I34Prv, I34Fab, "
        StrCampos &= "I34Ser, I34Vcm, I34Vdd, I34Vmm, I34Vaa, "
        StrCampos &= "I34Tda, I34Tdx, I34Fx2, I34Can, "
        StrCampos &= "I34Cos, I34Imp, I34Cot, I34Imt, "
        StrCampos &= "I34CosD, I34ImpD, I34CotD, I34ImtD, "
        StrCampos &= "I34Pvu, I34Pvp, "
        StrCampos &= "I34Bru, I34Dc1, I34Dc2, I34Imv, I34Net, "
        StrCampos &= "I34BruD, I34Dc1D, I34Dc2D, I34ImvD, I34NetD, "
        StrCampos &= "I34Dc1P, I34Dc2P, I34ImvP, I34Ori, "
        StrCampos &= "I34NroV, I34GuiN, I34St2, I34Mot)"
        StrValores = "(" & I34IDER & "; " & I34IDER1 & "; " & I33Cia & "; " & I33Age & "; " & I33Doc & "; " & I33Que & "; " & I33Aut & "; '"
        StrValores &= TextoSql(I33Feh) & "'; " & I33Dia & "; " & I33Mes & "; " & I33AÑO & "; " & I33Trn & "; "
        StrValores &= I33Rel & "; " & I33Clt & "; " & I33Ven & "; " & I33Div & "; "
        StrValores &= I34Lin & "; " & I34Sln & "; " & I34Lpr & "; '" & TextoSql(I33Mda) & "'; " & I34Inv & "; "
        StrValores &= I34Tip & "; " & I34Cod & "; " & I34Prv & "; '" & TextoSql(I34Fab) & "'; '"
        StrValores &= TextoSql(I34Ser) & "'; '" & TextoSql(I34Vcm) & "'; " & I34Vdd & "; " & I34Vmm & "; " & I34Vaa & "; "
        StrValores &= I34Tda & "; " & I34Tdx & "; " & I34Fx2 & "; " & I34Can & "; "
        StrValores &= I34Cos & "; " & I34Imp & "; " & I34Cot & "; " & I34Imt & "; "
        StrValores &= I34CosD & "; " & I34ImpD & "; " & I34CotD & "; " & I34ImtD & "; "
        StrValores &= I34Pvu & "; " & I34PvP & "; "
        StrValores &= I34Bru & "; " & I34Dc1 & "; " & I34Dc2 & "; " & I34Imv & "; " & I34Net & "; "
        StrValores &= I34BruD & "; " & I34Dc1D & "; " & I34Dc2D & "; " & I34ImvD & "; " & I34NetD & "; "
        StrValores &= I34Dc1P & "; " & I34Dc2P & "; " & I34ImvP & "; '" & TextoSql(I34Ori) & "'; "
        StrValores &= I34NroV & "; " & I34GuiN & "; " & I34St2 & "; '" & TextoSql(I34Mot) & "')"
        StrValores = Separadores(StrValores)
        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)
        If HayError Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError &= ", Age:" & SavAge.ToString
            TxtError &= ", Clt:" & SavClt.ToString
            TxtError &= ", Doc:" & SavDoc.ToString
            TxtError &= ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            ' Adds the product's type, code and provider so the message names the line that
            ' failed.
            TxtError &= ", Prd:" & I34Tip.ToString & "-" & I34Cod.ToString & "-" & I34Prv.ToString
            TxtError &= vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV34Mov. AVISE DE INMEDIATO A SISTEMAS"
        End If
    End Sub

    ''' <summary>
    ''' Turns any pending TxtError text into HayError. Its only caller is GrabaInv34a, once per line
    ''' it processes.
    ''' </summary>
    Private Sub ActualizaExistencia()
        If TxtError <> "" Then
            HayError = True
        End If
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a text value stays inside its SQL literal; for example, D'Or
    ''' becomes D''Or. Nothing becomes an empty string.
    ''' </summary>
    Private Function TextoSql(ByVal pValor As String) As String
        If pValor Is Nothing Then
            Return ""
        End If
        Return pValor.Replace("'", "''")
    End Function

End Class
