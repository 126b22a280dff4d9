' Reads, creates and updates shipment headers (Inv45h rows) and turns a saved request into an
' inventory movement. Reads join the header table twice to the agency table, load every match into
' Dt45h and copy the first row into the public fields through CargarRegistro. Writes build SQL
' text in the shared strTabla/strCampos/strValores/strFiltro fields, so each call overwrites the
' previous query. Crear_Solicitud saves the header and the item lines held by ww45i.
' Generar_41_desde_45h then builds Inv41/Inv42 documents through ww41h, copies back their Que/Aut
' values, marks the header "B" and notifies clInv45p.
Imports SaguFact

Public Class clInv45h
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    ''' <summary>
    ''' Holds the rows returned by DataTable.Select in Ubicar_En_Dt and in the stock checks.
    ''' </summary>
    Dim wra() As DataRow
    '====================================
    Public ww41h As clInv41
    Public ww45p As clInv45p
    Public ww45i As clInv45i
    Public ww02a As clInv02
    '====================================
    Public Dt45h As DataTable
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' Copied into I41Trn when Crea_Inv41 builds the movement header.
    ''' </summary>
    Public TrnSal As Integer = 161
    Public PrgTitulo As String = " ClInv45h - Envio de Mercancia "
    ''' <summary>
    ''' Id of the Inv41 header just written, kept so the error text can report it if the reread
    ''' fails.
    ''' </summary>
    Private Sav41Ide As Integer = 0
    '====================================
    Dim tInv02a As String = "INV02AGE "
    Dim tInv45h As String = "Inv45h "
    Dim tInv45i As String = "INV45i "
    Dim tClt01a As String = "CLT01 "
    '====================================
    'INV45h: Envio de Mercancia 
    Public I45Cia As Integer = 0
    Public I45DocS As Integer = 0
    Public I45AgeS As Integer = 0
    Public I45FehS As String = " "
    Public I45ClaS As String = " "
    Public I45FehM As String = " "
    Public I45AgeD As Integer = 0
    Public I45FehD As String = " "
    Public I45ClaD As String = " "
    Public I45Memo As String = " "
    Public I45Via As String = " "
    Public I45TxtA As String = " "
    Public I45TxtB As String = " "
    Public I45Itm As Integer = 0
    Public I45Sta As String = "A"
    Public I45Que1 As Integer = 0
    Public I45Aut1 As Integer = 0
    Public I45Que2 As Integer = 0
    Public I45Aut2 As Integer = 0
    Public I02NamS As String = " "
    Public I02NamD As String = " "


    Sub New()
        ' On engine 3 each name is qualified as "<P01LInvD>.<table>"; other engines use the bare
        ' names.
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv02a
            tInv45h = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv45h
            tInv45i = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv45i
            tClt01a = SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01a
        End If
        ' Every filter in this class starts with this company number.
        I45Cia = FacDTMem.ww01a.I01Cia
    End Sub
    ''' <summary>
    ''' Reads one header by company and document number; Existe and the public fields show the
    ''' result.
    ''' </summary>
    Sub Lee_Uno_h()
        strFiltro = "I45CIA = " + I45Cia.ToString _
            + " and I45DOCS=" + I45DocS.ToString
        Lee_Comun()
    End Sub
    ''' <summary>
    ''' A document number takes priority and ignores the agency and status filters; otherwise
    ''' agencies equal to 0 add no condition, e.g. DocS 0, AgeS 3, AgeD 0 and Sta "A" gives "I45CIA
    ''' = n and I45AgeS=3 and I45Sta = 'A' ".
    ''' </summary>
    Sub Lee_Reg_h()
        strFiltro = "I45CIA = " + I45Cia.ToString
        If I45DocS > 0 Then
            strFiltro &= " and I45DOCS=" + I45DocS.ToString
        Else
            If I45AgeS > 0 Then
                strFiltro &= " and I45AgeS=" + I45AgeS.ToString
            End If
            If I45AgeD > 0 Then
                strFiltro &= " and I45AgeD=" + I45AgeD.ToString
            End If
            FiltroQueVer(strFiltro)
        End If
        Lee_Comun()
    End Sub
    Private Sub Lee_Comun()
        Existe = False
        ' Left joins keep headers whose source or destination agency has no INV02 row.
        strTabla = tInv45h _
              + "a Left Join " + tInv02a + "d on d.I02Cia = a.I45Cia and d.I02Age = a.I45AgeS " _
              + " Left Join " + tInv02a + "e on e.I02Cia = a.I45Cia and e.I02Age = a.I45AgeD "

        ' The two computed columns join the agency number and the first three letters of its name,
        ' read later by CargarRegistro.
        strCampos = "a.*, Concat(Digits(I45AgeS), Concat('-', SubStr(d.I02Nam, 1, 3))) as I02NamS, Concat(Digits(I45AgeD), Concat('-', SubStr(e.I02Nam, 1, 3))) as I02NamD "

        ' Newest send date first; Dt45h keeps all matches but only the first is loaded.
        strOrden = "Order By I45Cia, I45FehS Desc, I45AgeS, I45DocS "
        Dt45h = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows, Existe stays False and the fields keep their previous values.
        If Dt45h.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt45h.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' An empty status or "T" adds no status condition; any other value is appended as an escaped
    ''' literal.
    ''' </summary>
    Private Sub FiltroQueVer(ByRef pFit As String)
        If I45Sta.Length < 1 Then : Exit Sub : End If
        If I45Sta = "T" Then : Exit Sub : End If
        pFit &= " and I45Sta = '" + Cmll(I45Sta) + "' "
    End Sub
    ''' <summary>
    ''' Doubles single quotes so text can sit inside an SQL literal, e.g. it's becomes it''s.
    ''' </summary>
    Private Function Cmll(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function
    Sub CargarRegistro(ByRef wr As DataRow)
        I45Cia = wr.Item("I45Cia")
        I45DocS = wr.Item("I45DocS")
        I45AgeS = wr.Item("I45AgeS")
        I45FehS = wr.Item("I45FehS")
        I45ClaS = wr.Item("I45ClaS")
        I45FehM = wr.Item("I45FehM")
        I45AgeD = wr.Item("I45AgeD")
        I45FehD = wr.Item("I45FehD")
        I45ClaD = wr.Item("I45ClaD")
        I45Memo = wr.Item("I45Memo")
        ' Only Via and the two text fields are trimmed; the rest are copied as stored.
        I45Via = wr.Item("I45Via").trim
        I45TxtA = wr.Item("I45Txta").trim
        I45TxtB = wr.Item("I45Txtb").trim
        I45Itm = wr.Item("I45Itm")
        I45Sta = wr.Item("I45Sta")
        I45Que1 = wr.Item("I45Que1")
        I45Aut1 = wr.Item("I45Aut1")
        I45Que2 = wr.Item("I45Que2")
        I45Aut2 = wr.Item("I45Aut2")

        ' If the row lacks the computed name columns, both names fall back to a single blank
        ' instead of failing the load.
        Try
            I02NamS = wr.Item("I02NamS")
            I02NamD = wr.Item("I02NamD")
        Catch ex As Exception
            I02NamS = " "
            I02NamD = " "
        End Try

    End Sub
    '===========================================================================================
    '===========================================================================================
    Sub GrabaReg()
        ' A zero document number marks a new header, which takes the next value of the I00IDE5
        ' counter before the insert.
        If I45DocS = 0 Then
            Nuevo_Numero_Doc()
        End If
        ' Sets the current user and today's date on the send, modified and delivery dates.
        PonAuditoria()
        strTabla = tInv45h
        strCampos = "(I45CIA, I45DOCs, I45AGEs, I45FEHs, I45CLAs, I45FEHm, I45AGEd, I45FEHd, I45CLAd, I45MEMO, I45VIA, I45TXTa, I45TXTb, I45Itm, I45STA, I45Que1, I45Aut1, I45Que2, I45Aut2) "
        ' Values are separated by ";" for Separadores; text is escaped with Cmll, dates are
        ' inserted as given.
        strValores = "(" + I45Cia.ToString + "; " + I45DocS.ToString + "; " + I45AgeS.ToString + "; '" + I45FehS + "'; '" + Cmll(I45ClaS) + "'; '" + I45FehM + "'; " + I45AgeD.ToString + "; '" + I45FehD + "'; '" + Cmll(I45ClaD) + "'; '" + Cmll(I45Memo) + "'; '" + Cmll(I45Via) + "'; '" + Cmll(I45TxtA) + "'; '" + Cmll(I45TxtB) + "'; " + I45Itm.ToString + "; '" + Cmll(I45Sta) + "'; " + I45Que1.ToString + "; " + I45Aut1.ToString + "; " + I45Que2.ToString + "; " + I45Aut2.ToString + ") "

        strValores = Separadores(strValores)
        ' IOerror holds whatever WritDatos returns.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub Modificar_Salida()

        ' The user name is cut to 20 characters before it is stored.
        I45ClaS = SegSagu.Wp03a.P03aNombre.Trim
        If I45ClaS.Length > 20 Then : I45ClaS = I45ClaS.Substring(0, 20) : End If
        I45FehM = FacDTMem.ww00a.I00Hoy

        strTabla = tInv45h
        ' Updates only the send-side columns, status, item count and Que/Aut values; receiving
        ' columns are untouched.
        strValores = "I45FEHs = '" + I45FehS + "'; I45Clas = '" + Cmll(I45ClaS) + "'; " _
                + "I45FEHm = '" + I45FehM + "'; I45VIA = '" + Cmll(I45Via) + "'; I45TXTa = '" + Cmll(I45TxtA) + "'; " _
                + "I45TXTb = '" + Cmll(I45TxtB) + "'; I45Itm = " + I45Itm.ToString + "; I45Sta = '" + Cmll(I45Sta) + "'; " _
                + "I45Que1 = " + I45Que1.ToString + "; I45Aut1 = " + I45Aut1.ToString + "; I45Que2 = " + I45Que2.ToString + "; " _
                + "I45Aut2 = " + I45Aut2.ToString

        ' The row is identified by company, source agency and document number.
        strFiltro = "I45CIA = " + I45Cia.ToString _
                 + " and I45AGES = " + I45AgeS.ToString _
                 + " and I45DOCs = " + I45DocS.ToString

        Modificar()
    End Sub
    ''' <summary>
    ''' Records receipt: user, delivery date, memo and status; I45FehD is not stamped here, so the
    ''' caller must set it.
    ''' </summary>
    Sub Modificar_Entrada()

        I45ClaD = SegSagu.Wp03a.P03aNombre.Trim
        If I45ClaD.Length > 20 Then : I45ClaD = I45ClaD.Substring(0, 20) : End If

        strTabla = tInv45h
        strValores = "I45FEHd = '" + I45FehD + "'; I45Clad = '" + Cmll(I45ClaD) + "'; I45MEMO = '" + Cmll(I45Memo) + "'; I45Sta = '" + Cmll(I45Sta) + "' "
        strFiltro = "I45CIA = " + I45Cia.ToString _
                  + " and I45AGES = " + I45AgeS.ToString _
                  + " and I45DOCs = " + I45DocS.ToString

        Modificar()
    End Sub
    Sub Modificar()
        IOerror = False
        ' Callers must separate assignments with ";". Every comma outside quoted text ends up as
        ' a period.
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Item lines are deleted before the header; the first result is discarded, so IOerror reports
    ''' only the header delete.
    ''' </summary>
    Sub Elimina_Reg45i(ByVal pCia As Integer, ByVal pDoc As Integer)
        strTabla = tInv45i
        strFiltro = "I45CIA = " + pCia.ToString + " And I45DocS = " + pDoc.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        IOerror = False
        strTabla = tInv45h
        strFiltro = "I45CIA = " + pCia.ToString + " And I45DocS = " + pDoc.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '===========================================================================================
    Sub Crear_Solicitud()
        HayError = False
        TxtError = ""
        ' With no item lines, any stored header and lines for this document are deleted and the
        ' request fails.
        If ww45i.Dt45i.Rows.Count < 1 Then
            Elimina_Reg45i(I45Cia, I45DocS)
            TxtError = "ClInv45h: Solicitud  sin Registros"
            HayError = True
            Exit Sub
        End If

        ' A header not yet loaded is inserted under a new number and reread, which both confirms
        ' the write and sets Existe.
        If Existe = False Then
            I45DocS = 0
            GrabaReg()
            Lee_Uno_h()
            If Existe = False Then
                TxtError = "ClInv45h: No pude grabar Header del Pedido"
                HayError = True
                Exit Sub
            End If
        End If
        ' Lines are saved under the header's document number, so the header must exist first.
        ww45i.Grabar_Dt(I45DocS)
        If ww45i.HayError = True Then
            TxtError = ww45i.TxtError
            HayError = True
            Exit Sub
        End If
        ' The line count goes into the header and is written with the send-side update.
        I45Itm = ww45i.Dt45i.Rows.Count
        Modificar_Salida()
    End Sub
    ''' <summary>
    ''' With no cached table it reads from the database by company and document; otherwise it
    ''' searches Dt45h in memory by all three keys without a database read.
    ''' </summary>
    Sub Ubicar_En_Dt(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)
        Existe = False
        If Dt45h Is Nothing Then
            I45Cia = pCia
            I45AgeS = pAge
            I45DocS = pDoc
            I45Sta = " "
            Lee_Uno_h()
            Exit Sub
        End If

        ' An empty cache leaves Existe False with no database read.
        If Dt45h.Rows.Count < 1 Then : Exit Sub : End If

        strFiltro = "I45CIA = " + pCia.ToString _
            + " and I45AGES = " + pAge.ToString _
            + " and I45DOCS = " + pDoc.ToString
        wra = Dt45h.Select(strFiltro)
        If wra.Count < 1 Then : Exit Sub : End If
        Existe = True
        CargarRegistro(wra(0))
    End Sub
    Sub PonAuditoria()
        I45ClaS = SegSagu.Wp03a.P03aNombre.Trim
        If I45ClaS.Length > 20 Then : I45ClaS = I45ClaS.Substring(0, 20) : End If
        I45FehS = FacDTMem.ww00a.I00Hoy
        I45FehM = I45FehS
        I45FehD = I45FehS
    End Sub
    Private Sub Nuevo_Numero_Doc()
        If I45DocS = 0 Then
            ' I45DocS is passed by reference and receives the new number.
            FacDTMem.ww00a.Nuevo_Numero(I45DocS, "I00IDE5")
        End If
    End Sub

    ''' <summary>
    ''' Flags lines with a positive, unauthorised quantity above I22Ex1, e.g. I45Can 10 against
    ''' I22Ex1 8; only the first product is named, and HayError is never cleared here.
    ''' </summary>
    Sub Ubica_Falla_Existencia()
        If ww45i.Dt45i.Rows.Count < 1 Then : Exit Sub : End If

        strFiltro = "I45Can > 0 And I45Aut1 = 0 And I45Can > I22Ex1"
        wra = ww45i.Dt45i.Select(strFiltro)

        If wra.Count > 0 Then
            TxtError = "El Producto: " & wra(0).Item("I21Fab") & " Tiene Falla de Existencia.     " & vbCrLf _
                     & "Ajuste la Solicitud haciendo CLICK sobre la columna " & vbCrLf _
                     & "Documento y modifique la Cantidad a Enviar. " & vbCrLf _
                     & "Al regresar, presione el Boton Add para recargar la solicitud. " & vbCrLf _
                     & "Puede haber varios productos con Fallas."
            HayError = True
        Else

        End If
    End Sub

    Sub Generar_41_desde_45h()
        HayError = False
        Sav41Ide = 0
        If ww45i.Dt45i.Rows.Count < 1 Then : Exit Sub : End If
        ' Only lines with a quantity and Aut1 of 0 go into the movement; with none, the header is
        ' still marked "B" and clInv45p is notified.
        strFiltro = "I45Can > 0 And I45Aut1 = 0"
        wra = ww45i.Dt45i.Select(strFiltro)
        If wra.Count > 0 Then
            Crea_Inv41()
            If HayError Then : Exit Sub : End If

            ' The number is assigned before the write, then the header is reread by I41IdeR.
            ww41h.Nuevo_Numero_Fac()
            ww41h.Graba_Reg41()
            If HayError Then : Exit Sub : End If
            Sav41Ide = ww41h.I41IdeR 'Para ubicar en dt 27
            ww41h.Lee_Reg41()
            If ww41h.Existe = False Then
                TxtError = "No Existe INV41Hed con ID: " + Sav41Ide.ToString
                HayError = True
                Exit Sub
            End If
            '==========
            ww41h.ww42m = New clInv42
            '============
            ww41h.Arma_Datos_Inv42()
            ' Lines are written against the reread header before it is finalised by id.
            Crea_Inv42()
            ww41h.Actualizar_Definitivo(ww41h.I41IdeR)

            ' The first movement's Que/Aut must be read before Generar_Contra_Partida for the
            ' destination agency replaces them.
            I45Que1 = ww41h.I41Que
            I45Aut1 = ww41h.I41Aut

            ww41h.Generar_Contra_Partida(ww41h.I41Ag3)

            I45Que2 = ww41h.I41Que
            I45Aut2 = ww41h.I41Aut

        End If

        ' Status "B" is written together with the Que/Aut values by Modificar_Salida.
        I45Sta = "B"
        Modificar_Salida()

        ww45p = New clInv45p
        ww45p.Pedido_Enviado(I45Cia, I45DocS)

    End Sub
    Private Sub Crea_Inv41()
        ' The header takes the source agency, the shipment number, today and TrnSal, with the
        ' destination in I41Ag3 and vendor, client, provider and order set to 0.
        ww41h = New clInv41
        ww41h.I41Cia = I45Cia
        ww41h.I41Age = I45AgeS
        ww41h.I41Doc = I45DocS
        ww41h.I41Feh = FacDTMem.ww00a.I00Hoy
        ww41h.I41Trn = TrnSal
        ww41h.I41Rel = 99161
        ww41h.I41Ag3 = I45AgeD
        ww41h.I41Ven = 0
        ww41h.I41Clt = 0
        ww41h.I41Prv = 0
        ww41h.I41Odc = 0
        ww41h.Ubicar_Y_Completar_Inv05()
        ' If Ubicar_Y_Completar_Inv05 leaves Existe False, HayError stops Generar_41_desde_45h
        ' before anything is written.
        If ww41h.Existe = False Then : HayError = True : End If
    End Sub

    Private Sub Crea_Inv42()
        For Each wr As DataRow In ww45i.Dt45i.Rows
            ' Loading each row overwrites ww45i's current record; the condition matches the Select
            ' filter used by the caller.
            ww45i.CargarRegistro(wr)
            If ww45i.I45Can > 0 And ww45i.I45Aut1 = 0 Then
                ww41h.ww42m.I42IdeR1 = 0
                ww41h.ww42m.I42Tip = ww45i.I45Tip
                ww41h.ww42m.I42Cod = ww45i.I45Cod
                ww41h.ww42m.I42Prv = ww45i.I45Prv
                ww41h.ww42m.I42Fab = ww45i.I21Fab
                ww41h.ww42m.I42Seq = 0
                ww41h.ww42m.I42Can = ww45i.I45Can

                ' A "-" sign negates the quantity, e.g. 5 becomes -5.
                If ww41h.I41IsgT = "-" Then
                    ww41h.ww42m.I42Can *= -1
                End If

                ww41h.ww42m.Graba_Reg42()
                ' Counts one item per line written to Inv42.
                ww41h.I41Itm += 1
            End If
        Next
    End Sub
End Class
