' Reads, writes, updates and deletes rows of the Clt15 table through Conex, with the public
' strTabla, strCampos, strValores, strFiltro and strOrden fields as the parts of each statement. A
' caller sets key fields and flags (SoloPendientes, TodasLasCuotas, wFehDes, wFehHas) before
' LeeReg. LeeReg then joins Clt15 with the client, agency, transaction and Clt12 tables, fills
' Dt15a, adds display columns through Arma_Docu and copies the first row into the C15 fields
' through CargarRegistro. GrabaReg and ModificarReg build their value lists from those same
' fields. Eliminar_Actualizado removes the linked Clt12 record before the Clt15 rows, under its
' own checks. ResumenDeCobranza produces a grouped summary by transaction type.
Imports LanmedexFact

Public Class clClt15a
    Dim wC12a As ClClt12 = Nothing

    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String
    Public Dt15a As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TodasLasCuotas As Boolean = False
    Public SoloPendientes As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String = "clClt15: Cobranza Diaria"

    Public wFehDes As String = ""
    Public wFehHas As String = ""


    Public dr As DataRow


    'Campo Clave del Registro
    Public C15IdeR As Integer = 0
    Public C15Seq As Integer = 0
    Public C15IdeR1 As Integer = 0


    Public C15Cia As Integer = 0
    Public C15Cod As Integer = 0
    Public C15Age As Integer = 0
    Public C15Que As Integer = 0
    Public C15Fac As Integer = 0
    Public C15Trn As Integer = 0
    Public C15Trn1 As Integer = 0
    Public C15Trn2 As Integer = 0
    Public C15Trn3 As Integer = 0
    Public C15Div As Integer = 0
    Public C15Qud As Integer = 0
    Public C15Doc As Integer = 0
    Public C15Rlc As Integer = 0
    Public C15Ven As Integer = 0
    Public C15Cob2 As Integer = 0
    Public C15Caja As String = " "
    Public C15Femi As String = " "
    Public C15Bco As Integer = 0
    Public C15Cta As Integer = 0
    Public C15Chq As Integer = 0
    Public C15Feh2 As String = " "
    Public C15Mon As Decimal = 0.0
    Public C15Mon1 As String = " "
    Public C15MonD As Decimal = 0.0
    Public C15Tasa As Decimal = 0.0
    Public C15Flg As Integer = 0

    Public C01Nam As String = ""
    Public I05Nom As String = ""
    Public I05COR As Integer = 0
    Public I05Dic2 As String = ""
    Public C12IdeR1 As Integer = 0


    ''' <summary>
    ''' The trailing space in each name lets an alias be appended directly, as in "Clt15 a".
    ''' </summary>
    Private tClt01 As String = "Clt01 "
    Private tClt12 As String = "Clt12 "
    Private tClt15 As String = "Clt15 "
    Private tInv02 As String = "Inv02Age "
    Private tInv05 As String = "Inv05Trn "

    '*************************************************************************************************
    Public Sub New()
        '*************************************************************************************************    
        If Conex.parCualMotor = 3 Then
            ' With engine 3, each table name gets the P01LInvD value and a "." as a prefix, so
            ' every query in this class uses qualified names.
            tClt01 = SegLanmedex.Wp01a.P01LInvD.Trim() & "." & tClt01
            tClt12 = SegLanmedex.Wp01a.P01LInvD.Trim() & "." & tClt12
            tClt15 = SegLanmedex.Wp01a.P01LInvD.Trim() & "." & tClt15
            tInv02 = SegLanmedex.Wp01a.P01LInvD.Trim() & "." & tInv02
            tInv05 = SegLanmedex.Wp01a.P01LInvD.Trim() & "." & tInv05
        End If


        'List the Columns
        strCampos = "*"
        strFiltro = ""
        strValores = ""
        strOrden = ""


    End Sub

    '*************************************************************************************************
    Public Sub LeeReg()
        '*************************************************************************************************    

        ' ESTAMOS INVOLUCRANDO A LA TABLA MAESTRA, INMEDIATA Y ASOCIADA mOMENTANEAMENTE.
        Existe = False
        ' Left joins keep Clt15 rows that have no match in the other tables. The joined columns
        ' are then Null, which CargarRegistro and the SoloPendientes filter rely on.
        strTabla = tClt15 & "a Left Join " & tClt01 & "n on C01Cod = a.C15Cod " &
                   "Left Join " & tInv02 & "v on I02Cia = a.C15Cia and I02Age = a.C15Age " &
                   "Left Join " & tInv05 & "t on I05Trn = a.C15Trn " &
                   "Left Join " & tClt12 & "s on C12IdeR = a.C15IdeR and C12IdeR1 = a.C15IdeR1 "

        ' C15Docu and C15AgeN come back as blank placeholder columns, so that Arma_Docu has
        ' somewhere to write the formatted texts.
        strCampos = "a.*, RTrim(C01Nam) as C01Nam, RTrim(I05Nom) as I05Nom, I05Dic2, " & vbCrLf &
                    "                    ' ' as C15Docu, ' ' as C15AgeN, RTrim(I02Nam) as I02Nam, C12IdeR1 "


        If SoloPendientes = True Then

            ' "C12IdeR1 is Null" keeps only Clt15 rows that have no matching Clt12 row.
            strFiltro = "C15Cia = " & C15Cia & " and C12IdeR1 is Null"

            If C15Age > 0 Then
                strFiltro += " and C15Age = " & C15Age
            End If

            ' The flag is cleared, so the next LeeReg goes back to the key-based filter unless the
            ' caller sets it again.
            SoloPendientes = False

        Else

            ' The filter is chosen by priority: C15IdeR1 alone, then C15IdeR, then the company
            ' plus every optional field above zero. A zero field means that column is not
            ' filtered.
            If C15IdeR1 > 0 Then
                strFiltro = "C15IdeR1 = " & C15IdeR1
            Else
                If C15IdeR > 0 Then
                    strFiltro = "C15IdeR = " & C15IdeR
                Else
                    strFiltro = "C15Cia = " & C15Cia

                    If C15Cod > 0 Then
                        strFiltro += " and C15Cod = " & C15Cod
                    End If

                    If C15Age > 0 Then
                        strFiltro += " and C15Age = " & C15Age
                    End If

                    If C15Que > 0 Then
                        strFiltro += " and C15Que = " & C15Que
                    End If

                    If C15Fac > 0 Then
                        strFiltro += " and C15Fac = " & C15Fac
                    End If

                    If C15Trn > 0 Then
                        strFiltro += " and C15Trn = " & C15Trn
                    End If

                    ' A date bound is applied only when its text is exactly 10 characters long, so
                    ' an empty or shorter string adds no limit. Embedded quotes are doubled.
                    If wFehDes.Length = 10 Then
                        strFiltro += " and C15Femi >= " & "'" & Replace(wFehDes, "'", "''") & "'"
                    End If

                    If wFehHas.Length = 10 Then
                        strFiltro += " and C15Femi <= " & "'" & Replace(wFehHas, "'", "''") & "'"
                    End If

                End If

                ' Unless TodasLasCuotas is set, the C15IdeR and company filters also require
                ' C15Seq. With the default C15Seq of 0, only sequence-0 rows match. The flag is
                ' not reset afterwards.
                If TodasLasCuotas = False Then
                    strFiltro += " and C15Seq = " & C15Seq
                End If
            End If

        End If

        strOrden = "Order by C15Cia, C15Age, C15Que, C15Fac, C15Seq, C15Femi, C15Trn"

        Dt15a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows, Existe stays False and the C15 fields keep their previous values.
        If Dt15a.Rows.Count > 0 Then
            Existe = True

            Arma_Docu()

            CargarRegistro(Dt15a.Rows(0))

        End If

    End Sub

    Public Sub ResumenDeCobranza(pAge As Integer, pClt As Integer)

        ' C15Cia is overwritten with the current company, and both date bounds are always applied,
        ' empty or not.
        C15Cia = FacDTMem.ww01a.I01Cia
        strFiltro = "C15Cia = " & C15Cia
        If pAge > 0 Then
            strFiltro += " and C15Age = " & pAge
        End If

        If pClt > 0 Then
            strFiltro += " and C15Cod = " & pClt
        End If

        strFiltro += " and C15Femi >= " & "'" & Replace(wFehDes, "'", "''") & "' and C15Femi <= " & "'" & Replace(wFehHas, "'", "''") & "'"

        ' Two grouped queries are joined with Union. Transaction codes with I05Cor 11 to 15 fill
        ' the C15MonBs/C15MonUs columns, and codes 16 and up fill the adjustment columns. Each sum
        ' is negated. Rows with a lower or Null I05Cor appear in neither half.
        strLibre = "Select C15Cia, C15Trn, RTrim(I05Nom) As I05Nom, ' ' As I05Abr, I05Cor, " & vbCrLf &
                   "                           Sum(C15Mon * -1) As C15MonBs, Sum(C15MonD * -1) As C15MonUs, 0.0 As C15AjuBs, 0.0 As C15AjuUs " &
                   "From " & tClt15 & "a Left Join " & tInv05 & "b on b.I05Trn = a.C15Trn where " & strFiltro & " and I05Cor >= 11 and I05Cor <= 15 " &
                   "Group by  C15Cia, C15Trn, I05Nom, I05Cor Union " &
                   "Select C15Cia, C15Trn, RTrim(I05Nom) As I05Nom, ' ' As I05Abr, I05Cor, " & vbCrLf &
                   "                           0.0 As C15MonBs, 0.0 As C15MonUs, Sum(C15Mon * -1) As C15AjuBs, Sum(C15MonD * -1) As C15AjuUs " &
                   "From " & tClt15 & "a Left Join " & tInv05 & "b on b.I05Trn = a.C15Trn where " & strFiltro & " and I05Cor >= 16 " &
                   "Group by  C15Cia, C15Trn, I05Nom, I05Cor Order by I05Cor, C15Trn"

        Dt15a = Conex.LeerLibre(strLibre)

        For Each dr In Dt15a.Rows
            I05COR = dr.Item("I05COR")

            ' The label depends on I05Cor. For example, 12 gives "Cheque". Every code of 16 or
            ' above shares the label "Ajustes".
            Select Case I05COR
                Case 11
                    dr.Item("I05Abr") = "Efectivo"
                Case 12
                    dr.Item("I05Abr") = "Cheque"
                Case 13
                    dr.Item("I05Abr") = "Tar/Dbt."
                Case 14
                    dr.Item("I05Abr") = "Tar/Crd."
                Case 15
                    dr.Item("I05Abr") = "Deposito"
                Case Else
                    dr.Item("I05Abr") = "Ajustes"
            End Select
        Next

        ' AcceptChanges keeps the label edits from being counted as pending row changes.
        Dt15a.AcceptChanges()


    End Sub
    Public Sub Arma_Docu()
        Dim wDocu As String
        For Each dr In Dt15a.Rows

            ' Buscamos el Numero del documento Completo
            wDocu = "000000" & dr.Item("C15Fac")
            If wDocu.Length > 7 Then
                wDocu = wDocu.Substring(wDocu.Length - 7, 7)
            End If
            wDocu = dr.Item("C15Que") & "-" & wDocu
            If dr.Item("C15Seq") > 0 Then
                wDocu &= "-" & dr.Item("C15Seq")
            End If
            dr.Item("C15Docu") = wDocu


            ' Buscamos el Numero del Almacen Completo
            wDocu = "0" & dr.Item("C15Age")
            If wDocu.Length > 2 Then
                wDocu = wDocu.Remove(0, 1)
            End If
            wDocu = wDocu & "-" & dr.Item("I02Nam")
            If wDocu.Length > 6 Then
                wDocu = wDocu.Substring(0, 6)
            End If
            dr.Item("C15AgeN") = wDocu
        Next

        Dt15a.AcceptChanges()
    End Sub

    '*************************************************************************************************
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '*************************************************************************************************  

        C15IdeR = wr.Item("C15IdeR")
        C15Seq = wr.Item("C15Seq")
        C15IdeR1 = wr.Item("C15IdeR1")
        C15Cia = wr.Item("C15Cia")
        C15Cod = wr.Item("C15Cod")
        C15Age = wr.Item("C15Age")
        C15Que = wr.Item("C15Que")
        C15Fac = wr.Item("C15Fac")
        C15Trn = wr.Item("C15Trn")
        C15Trn1 = wr.Item("C15Trn1")
        C15Trn2 = wr.Item("C15Trn2")
        C15Trn3 = wr.Item("C15Trn3")
        C15Div = wr.Item("C15Div")
        C15Qud = wr.Item("C15Qud")
        C15Doc = wr.Item("C15Doc")
        C15Rlc = wr.Item("C15Rlc")
        C15Ven = wr.Item("C15Ven")
        C15Cob2 = wr.Item("C15Cob2")
        C15Caja = wr.Item("C15Caja")
        C15Femi = wr.Item("C15Femi")
        C15Bco = wr.Item("C15Bco")
        C15Cta = wr.Item("C15Cta")
        C15Chq = wr.Item("C15Chq")
        C15Feh2 = wr.Item("C15Feh2")
        C15Mon = wr.Item("C15Mon")
        C15Mon1 = wr.Item("C15Mon1")
        C15MonD = wr.Item("C15MonD")
        C15Tasa = wr.Item("C15Tasa")
        C15Flg = wr.Item("C15Flg")

        ' Joined columns can be Null when the left join found no match, or can be missing from the
        ' row. The conversion then fails, and the field falls back to 0 or " ".
        Try
            C12IdeR1 = wr.Item("C12IdeR1")
        Catch ex As Exception
            C12IdeR1 = 0
        End Try

        Try
            C01Nam = wr.Item("C01Nam")
        Catch
            C01Nam = " "
        End Try

        Try
            I05Nom = wr.Item("I05Nom")
        Catch
            I05Nom = " "
        End Try

    End Sub
    '*************************************************************************************************
    Public Sub GrabaReg()
        '************************************************************************************************* 

        If C15IdeR1 = 0 Then
            ' A zero C15IdeR1 is handed to Nuevo_Numero with the key "I00Ide3" before the insert.
            FacDTMem.ww00a.Nuevo_Numero(C15IdeR1, "I00Ide3")
        End If

        strTabla = tClt15
        strCampos = "(C15IdeR, C15Seq, C15IdeR1, C15Cia, C15Cod, C15Age, C15Que, C15Fac, C15Trn, C15Trn1, C15Trn2, C15Trn3, C15Div, C15Qud, C15Doc, C15Rlc, C15Ven, " &
                    "C15Cob2, C15Caja, C15Femi, C15Bco, C15Cta, C15Chq, C15Feh2, C15Mon, C15Mon1, C15MonD, C15Tasa, C15Flg)"
        strValores = "(" & C15IdeR & "; " & C15Seq & "; " & C15IdeR1 & "; " & C15Cia & "; " & C15Cod & "; " & C15Age & "; " & C15Que & "; " & C15Fac & "; " &
            C15Trn & "; " & C15Trn1 & "; " & C15Trn2 & "; " & C15Trn3 & "; " & C15Div & "; " & C15Qud & "; " & C15Doc & "; " & C15Rlc & "; " & C15Ven & "; " &
            C15Cob2 & "; " & "'" & Replace(C15Caja, "'", "''") & "'; '" & Replace(C15Femi, "'", "''") & "'; " & C15Bco & "; " & C15Cta & "; " & C15Chq & "; " & "'" & Replace(C15Feh2, "'", "''") & "'; " & C15Mon & "; " & "'" & Replace(C15Mon1, "'", "''") & "'" &
            "; " & C15MonD & "; " & C15Tasa & "; " & C15Flg & ")"

        ' Values are joined with ";" first. Every "," (such as a decimal comma) then becomes ".",
        ' and every ";" becomes the column separator. Quoted text (C15Caja, C15Femi, C15Feh2)
        ' is kept as typed.
        strValores = Separadores(strValores)


        ' IOerror holds whatever WritDatos returns for this insert.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    '*************************************************************************************************
    Public Sub ModificarReg()
        '*************************************************************************************************
        strTabla = tClt15
        ' Every column is rewritten, key columns included, from the current field values.
        strValores = "C15IdeR = " & C15IdeR & "; C15Seq = " & C15Seq & "; C15IdeR1 = " & C15IdeR1 & "; C15Cia = " & C15Cia & "; C15Cod = " & C15Cod & "; C15Age = " & C15Age &
            "; C15Que = " & C15Que & "; C15Fac = " & C15Fac & "; C15Trn = " & C15Trn & "; C15Trn1 = " & C15Trn1 & "; C15Trn2 = " & C15Trn2 & "; C15Trn3 = " & C15Trn3 &
            "; C15Div = " & C15Div & "; C15Qud = " & C15Qud & "; C15Doc = " & C15Doc & "; C15Rlc = " & C15Rlc & "; C15Ven = " & C15Ven & "; " &
            "C15Cob2 = " & C15Cob2 & "; " & "C15Caja = '" & Replace(C15Caja, "'", "''") & "'; C15Femi = " & "'" & Replace(C15Femi, "'", "''") & "'; C15Bco = " & C15Bco & "; C15Cta = " & C15Cta & "; " &
            "C15Chq = " & C15Chq & "; C15Feh2 = " & "'" & Replace(C15Feh2, "'", "''") & "'; C15Mon = " & C15Mon & "; C15Mon1 = '" & Replace(C15Mon1, "'", "''") & "'; C15MonD = " & C15MonD & "; C15Tasa = " & C15Tasa & "; C15Flg = " & C15Flg


        ' A nonzero C15IdeR1 selects the rows by itself. Otherwise C15IdeR is used, narrowed to
        ' one C15Seq unless TodasLasCuotas is set, in which case every sequence of that C15IdeR is
        ' updated.
        If C15IdeR1 > 0 Then
            strFiltro = "C15IdeR1 = " & C15IdeR1
        Else
            strFiltro = "C15IdeR = " & C15IdeR
            If TodasLasCuotas = False Then
                strFiltro += " and C15Seq = " & C15Seq
            End If
        End If

        ModificarInterno()

    End Sub

    ''' <summary>
    ''' Runs with whatever strTabla, strValores and strFiltro hold, so a caller can fill those
    ''' directly. strValores must use ";" between assignments, because Separadores is applied here.
    ''' </summary>
    Public Sub ModificarInterno()

        IOerror = False
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub


    '*************************************************************************************************
    Public Sub Eliminar_Actualizado(pIdeR As Integer, pIdeC As Integer)
        '*************************************************************************************************
        HayError = False
        TxtError = ""

        wC12a = New ClClt12
        ' If no Clt12 record exists for this pair, only the Clt15 rows are deleted.
        wC12a.Lee_Solo_Uno(pIdeR, pIdeC)
        If wC12a.Existe = False Then
            C15IdeR = pIdeR
            C15IdeR1 = pIdeC
            Eliminar_Reg()
            Exit Sub
        End If

        ' The two blocks apply only when P03aNIV is above zero. They refuse a Clt12 record with
        ' C12Trn 391 or 392, or with a positive C12Cpb2, and leave the reason in TxtError. At
        ' other levels both checks are skipped.
        If SegLanmedex.Wp03a.P03aNIV > 0 Then
            If wC12a.C12Trn = 391 Or wC12a.C12Trn = 392 Then
                HayError = True
                TxtError = "El Registro No se puede Eliminar. Es automatico de Compensacion"
                Exit Sub
            End If

            If wC12a.C12Cpb2 > 0 Then
                HayError = True
                TxtError = "El Registro No se puede Eliminar. Ya tiene asiento Contable"
                Exit Sub
            End If
        End If

        ' The Clt12 record is removed before the Clt15 rows that share its keys.
        wC12a.EliminarReg()

        C15IdeR = pIdeR
        C15IdeR1 = pIdeC
        Eliminar_Reg()

    End Sub
    '*************************************************************************************************
    Public Sub Eliminar_Reg()
        '************************************************************************************************* 
        strTabla = tClt15
        ' With C15IdeR1 at 0, every Clt15 row with this C15IdeR is deleted, whatever its sequence.
        strFiltro = "C15IdeR = " & C15IdeR
        If C15IdeR1 > 0 Then
            strFiltro += " and C15IdeR1 = " & C15IdeR1
        End If

        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

End Class
