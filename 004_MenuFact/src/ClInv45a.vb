' Reads, inserts and updates order headers in the Inv45a table, and turns an order into inventory
' movements. The read methods build SQL pieces in the shared public strings and pass them to
' Conex. The result is left in Dt45a, and the first row is copied into the I45a fields through
' CargarRegistro. Generar_41_desde_45a_1 and Generar_Devolucion need ww45b to already hold the
' order lines in Dt45b. They write a clInv41 header and clInv42 lines, run the existence, cost and
' clInv31 steps and then the counter-entry, and finally recompute the order's quantities and
' status. Errors that this chain detects are reported through HayError and TxtError.
Imports SaguFact

Public Class ClInv45a
    ''' <summary>
    ''' Every query method overwrites these strings, so after a call they hold the pieces of that
    ''' call's statement, not of an earlier one.
    ''' </summary>
    Public strTabla, strCampos, strValores, strFiltro, strOrden, StrLibre As String
    Public ww22e As clInv22 = Nothing
    Public ww29c As clInv29 = Nothing
    Public ww31h As clInv31 = Nothing
    Public ww41h As clInv41 = Nothing
    Public ww45b As ClInv45b = Nothing
    Public wra() As DataRow
    Public Dt45a As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public wQueVer As Integer = 0
    ''' <summary>
    ''' When Filtro_Armado is True, Lee_Reg uses the strFiltro the caller already set. Lee_Reg never
    ''' clears the flag, so it stays True until Calcular_Reparar_Orden resets it.
    ''' </summary>
    Public Filtro_Armado, Es_Devolucion As Boolean
    Public NewSt1 As String = "A"
    Public NewItm As Integer = 0
    Public PrgTitulo As String = " ClInv45a - Orden de Venta "
    ''' <summary>
    ''' Several steps replace ww41h with a new instance and reload it, so the header id is kept here
    ''' between those steps.
    ''' </summary>
    Dim Sav41Ide As Integer = 0
    Public I45aIde As Integer = 0
    Public I45aCia As Integer = 0
    Public I45aAg1 As Integer = 0
    Public I45aClt As Integer = 0
    Public I45aOdc As String = ""
    Public I45aVen As Integer = 0
    Public I45aDiv As Integer = 0
    Public I45aFeh As String = ""
    Public I45aTrn As Integer = 0
    Public I45aAg2 As Integer = 0
    Public I45aMny As String = ""
    Public I45aItm As Integer = 0
    Public I45aSt1 As String = "A"
    Public I45aCla As String = ""
    Public I45aMod As String = ""
    Public I45bItems As Integer = 0
    Public I02Nam1 As String = " "
    Public I02Nam2 As String = " "
    Public I05Nom As String = " "
    Public C01Nam As String = " "
    Public V01Nom As String = " "
    ''' <summary>
    ''' Each table name ends in a space so it can be joined straight to an alias or keyword when the
    ''' SQL is concatenated.
    ''' </summary>
    Dim tInv02a As String = "Inv02Age "
    Dim tInv05t As String = "Inv05Trn "
    Dim tInv45a As String = "Inv45a "
    Dim tInv45b As String = "Inv45b "
    Dim tClt01a As String = "CLT01 "
    Dim tVen01v As String = "VEN01 "
    ''---------------------------------------------------------------------------------------------------
    Public Sub New()
        ' With engine 3, each name gets P01LInvD and a dot in front, so "Inv45a " becomes that
        ' trimmed prefix followed by ".Inv45a ".
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv05t = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv45a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45a
            tInv45b = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45b
            tClt01a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01a
            tVen01v = SegSagu.Wp01a.P01LInvD.Trim & "." & tVen01v
        End If
        I45aCia = FacDTMem.ww01a.I01Cia
        strFiltro = ""
    End Sub
    Public Sub Lee_Reg()
        Arma_Comun()
        If Not Filtro_Armado Then
            ' A known id takes priority over everything else. Otherwise the filter starts from the
            ' company and adds each optional key only when it is above zero.
            If I45aIde > 0 Then
                strFiltro = "I45aIde=" & I45aIde
            Else
                strFiltro = "I45aCia = " & I45aCia
                If I45aAg1 > 0 Then
                    strFiltro &= " and I45aAg1=" & I45aAg1
                End If
                If I45aDiv > 0 Then
                    strFiltro &= " and I45aDiv=" & I45aDiv
                End If
                If I45aClt > 0 Then
                    strFiltro &= " and I45aClt=" & I45aClt
                End If
                If I45aVen > 0 Then
                    strFiltro &= " and I45aVen=" & I45aVen
                End If
                If I45aSt1.Length > 0 Then
                    ' This is a string comparison. A status of "C" or lower, such as the default
                    ' "A", selects every status up to it. A higher status, such as "P", matches
                    ' exactly. An empty status adds no condition.
                    If Not I45aSt1 > "C" Then
                        strFiltro &= " and I45aSt1 <='" & I45aSt1 & "' "
                    Else
                        strFiltro &= " and I45aSt1 = '" & I45aSt1 & "' "
                    End If
                End If
                If I45aOdc.Length > 0 Then
                    ' Single quotes are doubled so the text stays one SQL literal.
                    strFiltro &= " and I45aOdc= '" & Replace(I45aOdc, "'", "''") & "' "
                End If
            End If
        End If
        ' Within each company and agency the ids are sorted descending, so the row that gets
        ' loaded is the highest id of the first company and agency pair.
        strOrden = "Order By I45aCia, I45aAg1, I45aIde Desc "
        Dt45a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows, Existe stays False from Arma_Comun and the fields keep their previous
        ' values.
        If Dt45a.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt45a.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    ''' <summary>
    ''' Loads every order with status up to "A" for the company, and for the agency when one is set,
    ''' sorted by client. It does not load fields; Ubicar_En_Dt can pick a row out of Dt45a later.
    ''' </summary>
    Public Sub Lee_Pdtes()
        Arma_Comun()
        strFiltro = "I45aCia = " & I45aCia
        If I45aAg1 > 0 Then
            strFiltro &= " and I45aAg1=" & I45aAg1
        End If
        strFiltro &= " and I45aSt1 <= 'A'"
        strOrden = "Order By I45aCia, I45aAg1, I45aClt "
        Dt45a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt45a.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub
    ''' <summary>
    ''' Resets Existe and builds the join used by both readers. Because every join is a Left Join,
    ''' orders without lines or without matching names still come back, with nulls in the joined
    ''' columns.
    ''' </summary>
    Private Sub Arma_Comun()
        Existe = False
        ' The subquery counts the lines per order. Inv02 is joined twice, once for Ag1 and once
        ' for Ag2, which gives the two aliased names I02Nam1 and I02Nam2.
        strTabla = tInv45a & "a Left Join (Select I45bIde, count(*) as I45bItems from " & tInv45b & _
            " group by I45bIde) b on b.I45bIde=a.I45aIde " & _
            "Left Join " & tInv02a & "c on c.I02Cia = a.I45aCia and c.I02Age = a.I45aAg1 " & _
            "Left Join " & tInv02a & "d on d.I02Cia = a.I45aCia and d.I02Age = a.I45aAg2 " & _
            "Left Join " & tInv05t & "t on t.I05Trn = a.I45aTrn " & _
            "Left Join " & tClt01a & "e on e.C01Cod = a.I45aClt " & _
            "Left Join " & tVen01v & "v on v.V01Cia = a.I45aCia and v.V01Cod = a.I45aVen "
        strCampos = "a.*, I45bItems, Trim(c.I02Nam) as I02Nam1, Trim(d.I02Nam) as I02Nam2, Trim(I05Nom) as I05Nom, Trim(C01Nam) as C01Nam, Trim(V01Nom) as V01Nom  "
    End Sub
    ''' <summary>
    ''' Builds one statement for Conex.LeerLibre. In this method strTabla holds the From clause and
    ''' strOrden holds both Group By and Order By.
    ''' </summary>
    Public Sub Lee_Total_Clt(ByVal pCia As Integer, ByVal pAg1 As Integer, ByVal pClt As Integer, _
                             ByVal pDiv As Integer, Optional ByVal pSal As String = " ")
        Existe = False
        ' The CTE Tot_Prd sums the line quantities and nets for each order. Its inner join drops
        ' orders that have no lines.
        StrLibre = "WITH Tot_Prd As(" & _
            "Select I45aCia, I45aClt, I45aAg2, I45aAg1, I45aDiv, I45aIde, " & _
            "Sum(I45bCan1) as I45aCan1, Sum(I45bCan2) as I45aCan2, " & _
            "Sum(I45bCan3) as I45aCan3, Sum(I45bCan4) as I45aCan4, " & _
            "Sum(I45bNETb) as I45aNETb, Sum(I45bNETd) as I45aNETd " & _
            "From " & tInv45a & "Inner Join " & tInv45b & "On I45bIde = I45aIde " & _
            "Group by I45aCia, I45aClt, I45aAg2, I45aAg1, I45aDiv, I45aIde " & _
            "Order by I45aCia, I45aClt, I45aAg2, I45aAg1, I45aDiv, I45aIde) "
        strCampos = "SELECT b.I45aCia, b.I45aClt, b.I45aAg2, b.I45aAg1, b.I45aDiv, " & _
            "Trim(C01Nam) as C01Nam, " & _
            "Sum(b.I45aCan1) as I45aCan1, Sum(b.I45aCan2) as I45aCan2, " & _
            "Sum(b.I45aCan3) as I45aCan3, Sum(b.I45aCan4) as I45aCan4, " & _
            "Sum(b.I45aNetB) as I45aNetB, Sum(b.I45aNetD) as I45aNetD "
        strTabla = "From " & tClt01a & "a " & _
            "Inner Join Tot_Prd b " & _
            "On b.I45aClt = C01Cod "
        ' These conditions filter per-order rows before the outer Group By. With pSal "S", only
        ' orders whose summed Can4 is positive are counted.
        strFiltro = "Where b.I45aCia = " & pCia
        If pAg1 > 0 Then strFiltro &= " And b.I45aAg1 = " & pAg1
        If pClt > 0 Then strFiltro &= " And b.I45aClt = " & pClt
        If pDiv > 0 Then strFiltro &= " And b.I45aDiv = " & pDiv
        If pSal = "S" Then strFiltro &= " And b.I45aCan4 > 0 "
        strOrden = "Group By b.I45aCia, b.I45aClt, b.I45aAg2, b.I45aAg1, b.I45aDiv, C01Nam " & _
            "Order By b.I45aCia, b.I45aClt, b.I45aAg2, b.I45aAg1, b.I45aDiv "
        ' The final statement is put together in this order: the CTE, then Select, From, Where,
        ' Group By and Order By.
        StrLibre &= strCampos & strTabla & strFiltro & strOrden
        Dt45a = Conex.LeerLibre(StrLibre)
        If Dt45a.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces any earlier ww45b and loads the lines of the current I45aIde.
    ''' </summary>
    Public Sub Lee_45b()
        ww45b = New ClInv45b()
        ww45b.Lee_Orden(I45aIde)
    End Sub
    ''' <summary>
    ''' Base columns are assigned directly. Joined columns can be null from the Left Joins; reading
    ''' them then throws, so each Try falls back to 0 or a single space.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I45aIde = wr.Item("I45aIde")
        I45aCia = wr.Item("I45aCia")
        I45aAg1 = wr.Item("I45aAg1")
        I45aClt = wr.Item("I45aClt")
        I45aOdc = wr.Item("I45aOdc").trim()
        I45aVen = wr.Item("I45aVen")
        I45aDiv = wr.Item("I45aDiv")
        I45aFeh = wr.Item("I45aFeh")
        I45aTrn = wr.Item("I45aTrn")
        I45aAg2 = wr.Item("I45aAg2")
        I45aMny = wr.Item("I45aMny")
        I45aItm = wr.Item("I45aItm")
        I45aSt1 = wr.Item("I45aSt1")
        I45aCla = wr.Item("I45aCla").trim()
        I45aMod = wr.Item("I45aMod")
        Try
            I45bItems = wr.Item("I45bItems")
        Catch ex As Exception
            I45bItems = 0
        End Try
        Try
            I02Nam1 = wr.Item("I02Nam1").trim()
        Catch ex As Exception
            I02Nam1 = " "
        End Try
        Try
            I02Nam2 = wr.Item("I02Nam2").trim()
        Catch ex As Exception
            I02Nam2 = " "
        End Try
        Try
            I05Nom = wr.Item("I05Nom").trim()
        Catch ex As Exception
            I05Nom = " "
        End Try
        Try
            C01Nam = wr.Item("C01Nam").trim()
        Catch ex As Exception
            C01Nam = " "
        End Try
        Try
            V01Nom = wr.Item("V01Nom").trim()
        Catch ex As Exception
            V01Nom = " "
        End Try
    End Sub
    ''' <summary>
    ''' Gets an id if it is still zero, stamps the audit fields, then inserts one header row.
    ''' </summary>
    Public Sub GrabaReg()
        Nuevo_Numero_Ide()
        PonAuditoria()
        ' Any status below "A", such as an empty string, is stored as "A"; "P" stays as it is.
        If I45aSt1 < "A" Then I45aSt1 = "A"
        strTabla = tInv45a
        strCampos = "(I45aIde, I45aCia, I45aAg1, I45aClt, I45aOdc, I45aVen, I45aDiv, I45aFeh, I45aTrn, I45aAg2, I45aMny, I45aItm, I45aSt1, I45aCla, I45aMod) "
        strValores = "(" & I45aIde & "; " & I45aCia & "; " & I45aAg1 & "; " & I45aClt & "; " & _
            "'" & Replace(I45aOdc, "'", "''") & "'; " & _
            I45aVen & "; " & I45aDiv & "; " & _
            "'" & I45aFeh & "'; " & _
            I45aTrn & "; " & I45aAg2 & "; " & _
            "'" & I45aMny & "'; " & I45aItm & "; " & _
            "'" & I45aSt1 & "'; " & _
            "'" & Replace(I45aCla, "'", "''") & "'; " & _
            "'" & I45aMod & "') "
        ' The fields are built with ";" separators so decimal commas can first become points. Then
        ' ";" becomes the column comma, outside quoted text only, so the order reference and user
        ' name keep their commas.
        strValores = Separadores(strValores)
        ' IOerror keeps whatever Conex.WritDatos returns for the insert.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' The filter is set by hand and the flag is raised so Lee_Reg uses it instead of building one.
    ''' The status in NewSt1 is written only when the order was found.
    ''' </summary>
    Public Sub Ubicar_Y_Modificar(ByVal pIde As Integer)
        strFiltro = "I45aIde=" & pIde
        Filtro_Armado = True
        Lee_Reg()
        If Existe Then
            Modificar_Status()
        End If
    End Sub
    ''' <summary>
    ''' Writes NewSt1 and the audit fields. The item count written is I45bItems from the last loaded
    ''' row, not NewItm.
    ''' </summary>
    Public Sub Modificar_Status()
        PonAuditoria()
        strTabla = tInv45a
        strValores = "I45aItm = " & I45bItems & "; " & _
            "I45aSt1 = '" & NewSt1 & "'; " & _
            "I45aCla = '" & Replace(I45aCla, "'", "''") & "'; " & _
            "I45aMod = '" & I45aMod & "'"
        strFiltro = "I45aIde=" & I45aIde
        Modificar()
    End Sub
    ''' <summary>
    ''' Starts from "A", counts the lines in ww45b.Dt45b and derives the status. It updates only
    ''' when the result differs from the stored I45aSt1.
    ''' </summary>
    Public Sub Revisar_Status()
        NewSt1 = "A"
        NewItm = ww45b.Dt45b.Rows.Count
        Revisar_Status_w()
        If I45aSt1 <> NewSt1 Then
            Modificar_Status()
        End If
    End Sub
    ''' <summary>
    ''' No lines gives "N" and a zero w32CanSum gives "A". Otherwise, with CanSum 10, a CanPed of 4
    ''' gives "P". A CanPed of 10 gives "C", or "D" when w32CanTot is 0.
    ''' </summary>
    Private Sub Revisar_Status_w()
        If NewItm < 1 Then
            NewSt1 = "N"
        Else
            If ww45b.w32CanSum = 0 Then
                NewSt1 = "A"
            Else
                If ww45b.w32CanPed < ww45b.w32CanSum Then
                    NewSt1 = "P"
                Else
                    NewSt1 = "C"
                    If ww45b.w32CanTot = 0 Then
                        NewSt1 = "D"
                    Else
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Callers must set strTabla, strValores with ";" separators, and strFiltro before calling.
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Lines are deleted before their header. IOerror is reset in between, so afterwards it
    ''' reflects only the header delete.
    ''' </summary>
    Public Sub Elimina_Orden()
        IOerror = False
        strTabla = tInv45b
        strFiltro = "I45bIde=" & I45aIde
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        IOerror = False
        strTabla = tInv45a
        strFiltro = "I45aIde=" & I45aIde
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Searches the Dt45a already in memory with DataTable.Select, without touching the database. A
    ''' missing table, an empty table or no match leaves Existe False.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByVal pIde As Integer)
        Existe = False
        If Dt45a Is Nothing Then Exit Sub
        If Dt45a.Rows.Count < 1 Then Exit Sub
        strFiltro = "I45aIde = " & pIde
        wra = Dt45a.Select(strFiltro)
        If wra.Count < 1 Then
            Exit Sub
        End If
        Existe = True
        CargarRegistro(wra(0))
    End Sub
    ''' <summary>
    ''' Only a zero id gets a new number, which Nuevo_Numero fills through the argument, so a preset
    ''' id is inserted as it is.
    ''' </summary>
    Private Sub Nuevo_Numero_Ide()
        If I45aIde = 0 Then
            FacDTMem.ww00a.Nuevo_Numero(I45aIde, "I00IDE5")
        End If
    End Sub
    Private Sub PonAuditoria()
        I45aCla = SegSagu.Wp03a.P03aNombre.Trim()
        ' A 25-character user name is cut to its first 20 characters.
        If I45aCla.Length > 20 Then I45aCla = I45aCla.Substring(0, 20)
        I45aMod = FacDTMem.ww00a.I00Hoy
    End Sub
    ''' <summary>
    ''' Moves stock from Ag1 to Ag2. The transaction data is completed before numbering and writing,
    ''' and the header is then reread by id to confirm it exists before any line is written.
    ''' </summary>
    Public Sub Generar_41_desde_45a_1()
        HayError = False
        Es_Devolucion = False
        Crea_Inv41()
        ww41h.I41Age = I45aAg1
        ww41h.I41Ag3 = I45aAg2
        ww41h.I41Trn = I45aTrn
        ww41h.Ubicar_Y_Completar_Inv05()
        ww41h.Nuevo_Numero_Fac()
        ww41h.Graba_Reg41()
        Sav41Ide = ww41h.I41IdeR
        ww41h.Lee_Reg41()
        If Not ww41h.Existe Then
            TxtError = "No Existe INV41Hed con ID: " & Sav41Ide.ToString()
            HayError = True
        Else
            ' A fresh clInv42 is prepared so the lines that Crea_Inv42_Sep writes go through it.
            ww41h.ww42m = New clInv42()
            ww41h.Arma_Datos_Inv42()
            Crea_Inv42_Sep()
            Generar_41_Comun()
            ' The counter-entry runs only when the existence, cost and clInv31 steps set no error.
            If Not HayError Then Generar_41_Contra()
        End If
    End Sub
    ''' <summary>
    ''' Reloads the header by its saved id into a new instance, then posts the counter-entry and
    ''' recalculates the order.
    ''' </summary>
    Public Sub Generar_41_Contra()
        Sav41Ide = ww41h.I41IdeR
        ww41h = New clInv41()
        ww41h.I41IdeR = Sav41Ide
        ww41h.Lee_Reg41()
        If Not ww41h.Existe Then
            TxtError = "Ya se genero la Salida de Productos " & vbCrLf & _
                "Hora estamos intentando generar la Contra_Partida y no ubicamos la SALIDA: " & ww41h.I41IdeR & vbCrLf & _
                "Esto es un ERROR. Avise a Sistemas"
            HayError = True
            Exit Sub
        End If
        ' A normal output posts the counter-entry to Ag2 and a return posts it to Ag1, matching
        ' the swapped agencies of Generar_Devolucion.
        Dim W_Agn As Integer = I45aAg2
        If Es_Devolucion Then
            W_Agn = I45aAg1
        End If
        ww41h.Generar_Contra_Partida(W_Agn)
        Sav41Ide = ww41h.I41IdeR
        ' In a single-line If, every statement after Then runs only when HayError is set,
        ' including the Exit Sub.
        If ww41h.HayError Then TxtError = ww41h.TxtError : HayError = True : Exit Sub
        Calcular_Reparar_Orden()
    End Sub
    ''' <summary>
    ''' Existence comes first, then cost, then totals and clInv31. Only a failed existence step
    ''' stops the sequence here.
    ''' </summary>
    Private Sub Generar_41_Comun()
        Generar_41_Existencia()
        If HayError Then Exit Sub
        ww29c = New clInv29()
        ww29c.Costo_Inv41(ww41h)
        Generar_41_Final()
        If HayError Then

        End If
    End Sub
    ''' <summary>
    ''' After clInv22 applies the existence changes, the lines are reloaded with their joins.
    ''' Finding none stops the chain with an error.
    ''' </summary>
    Private Sub Generar_41_Existencia()
        ww22e = New clInv22()
        ww22e.Mod_Exi_41(ww41h)
        ww41h.ww42m = New clInv42()
        ww41h.ww42m.I42IdeR = ww41h.I41IdeR
        ww41h.ww42m.Lee_Reg42_Con_22y29()
        If ww41h.ww42m.Dt42m.Rows.Count < 1 Then
            TxtError = "No Hay ningun producto en el Inv42M, Ide: " & ww41h.I41IdeR
            HayError = True
            Exit Sub
        Else

        End If
    End Sub
    ''' <summary>
    ''' Uses a new header instance reloaded by Sav41Ide, so the totals come from the stored lines.
    ''' Errors from clInv31 are copied into this class.
    ''' </summary>
    Private Sub Generar_41_Final()
        ww41h = New clInv41()
        ww41h.I41IdeR = Sav41Ide
        ww41h.Lee_Reg41()
        If Not ww41h.Existe Then
            TxtError = "(Generar_41_Final_a) No Existe INV41Hed con ID: " & Sav41Ide.ToString()
            HayError = True
        Else
            ww41h.Suma_Actualizar_INV41()
            ww31h = New clInv31()
            ww31h.Pasa_41a31(ww41h)
            If ww31h.HayError Then
                TxtError = ww31h.TxtError
                HayError = True
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the normal output, but with the agencies swapped and the lines built from
    ''' returned quantities.
    ''' </summary>
    Public Sub Generar_Devolucion()
        HayError = False
        Es_Devolucion = True
        Crea_Inv41()
        ww41h.I41Age = I45aAg2
        ww41h.I41Ag3 = I45aAg1
        ww41h.I41Trn = I45aTrn
        ww41h.Ubicar_Y_Completar_Inv05()
        ww41h.Nuevo_Numero_Fac()
        ww41h.Graba_Reg41()
        Sav41Ide = ww41h.I41IdeR
        ww41h.Lee_Reg41()
        If Not ww41h.Existe Then
            TxtError = "No Existe INV41Hed con ID: " & Sav41Ide.ToString()
            HayError = True
        Else
            ww41h.ww42m = New clInv42()
            ww41h.Arma_Datos_Inv42()
            Crea_Inv42_Dev()
            Generar_41_Comun()
            If Not HayError Then Generar_41_Contra()
        End If
    End Sub
    ''' <summary>
    ''' Starts a blank header that carries the order id in both I41Doc and I41Odc. Agencies and
    ''' transaction are left at zero for the caller to set.
    ''' </summary>
    Private Sub Crea_Inv41()
        ww41h = New clInv41()
        ww41h.I41Cia = I45aCia
        ww41h.I41Age = 0
        ww41h.I41Doc = I45aIde
        ww41h.I41Feh = FacDTMem.ww00a.I00Hoy
        ww41h.I41Trn = 0
        ww41h.I41Rel = 99231
        ww41h.I41Ag3 = 0
        ww41h.I41Ven = I45aVen
        ww41h.I41Clt = I45aClt
        ww41h.I41Prv = 0
        ww41h.I41Odc = I45aIde
    End Sub
    Private Sub Crea_Inv42_Sep()
        Dim Pendiente As Integer
        For Each wr As DataRow In ww45b.Dt45b.Rows
            ww45b.CargarRegistro(wr)
            ' Example: Can1 10 and Can2 3 give a pending 7. With I22Ex1 at 5 it is capped, and the
            ' line is written as -5.
            Pendiente = ww45b.I45bCan1 - ww45b.I45bCan2
            If Pendiente > 0 Then
                If ww45b.I22Ex1 > 0 Then
                    If Pendiente > ww45b.I22Ex1 Then Pendiente = ww45b.I22Ex1
                    ww41h.ww42m.I42IdeR1 = 0
                    ww41h.ww42m.I42Tip = ww45b.I45bTip
                    ww41h.ww42m.I42Cod = ww45b.I45bCod
                    ww41h.ww42m.I42Prv = ww45b.I45bPrv
                    ww41h.ww42m.I42Fab = ww45b.I45bFab
                    ww41h.ww42m.I42Seq = ww45b.I45bSeq
                    ww41h.ww42m.I42Can = Pendiente * -1
                    ww41h.ww42m.Graba_Reg42()
                    ww41h.I41Itm += 1
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Recomputes the ww45b quantities for each line. Only lines with a positive I32CanTot and
    ''' I32CanDev produce a movement line.
    ''' </summary>
    Private Sub Crea_Inv42_Dev()
        For Each wr As DataRow In ww45b.Dt45b.Rows
            ww45b.CargarRegistro(wr)
            ww45b.I45bCan2 = ww45b.I32CanSum
            ' Example: CanSum 6, CanRes 2 and CanDev 1 give Can3 = 2 - 1 = 1. With Can1 10, Can4 =
            ' 10 - (6 + 1) = 3. Can3 then becomes 2 when the returned quantity is added.
            ww45b.I45bCan3 = ww45b.I32CanRes + (ww45b.I32CanDev * -1)
            ww45b.I45bCan4 = ww45b.I45bCan1 - (ww45b.I45bCan2 + ww45b.I45bCan3)
            If ww45b.I32CanTot > 0 Then
                If ww45b.I32CanDev > 0 Then
                    ww45b.I45bCan3 += ww45b.I32CanDev
                    ww41h.ww42m.I42IdeR1 = 0
                    ww41h.ww42m.I42Tip = ww45b.I45bTip
                    ww41h.ww42m.I42Cod = ww45b.I45bCod
                    ww41h.ww42m.I42Prv = ww45b.I45bPrv
                    ww41h.ww42m.I42Fab = ww45b.I21Fab
                    ww41h.ww42m.I42Seq = ww45b.I45bSeq
                    ww41h.ww42m.I42Can = ww45b.I32CanDev * -1
                    ww41h.ww42m.I42CanF = ww45b.I32CanDev
                    ww41h.ww42m.I42Cot = ww45b.I32CosBs * -1
                    ww41h.ww42m.I42CotD = ww45b.I32CosUs * -1
                    ' The totals are stored negated, while the unit cost is divided from the
                    ' positive total. For example, CosBs 10 over CanF 4 gives 2.5. CanF is
                    ' positive here, so the division cannot be by zero.
                    If ww41h.ww42m.I42Cot <> 0 Then
                        ww41h.ww42m.I42Cos = ww45b.I32CosBs / ww41h.ww42m.I42CanF
                        ww41h.ww42m.I42Cos = Math.Round(ww41h.ww42m.I42Cos, 2)
                    End If
                    If ww41h.ww42m.I42CotD <> 0 Then
                        ww41h.ww42m.I42Cus = ww45b.I32CosUs / ww41h.ww42m.I42CanF
                        ww41h.ww42m.I42Cus = Math.Round(ww41h.ww42m.I42Cus, 2)
                    End If
                    ww41h.ww42m.Graba_Reg42()
                    ww41h.I41Itm += 1
                End If
            End If
        Next
        ' Marks the Dt45b rows unchanged once every line has been processed.
        ww45b.Dt45b.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Repairs the line quantities, clears Filtro_Armado so Lee_Reg filters by I45aIde, and rereads
    ''' the header. It then reloads the lines for Ag2, sums them and revises the status, stopping if
    ''' the header is no longer found.
    ''' </summary>
    Public Sub Calcular_Reparar_Orden()
        ww45b.Reparar_Cantidades(I45aIde)
        Filtro_Armado = False
        Lee_Reg()
        If Not Existe Then Exit Sub
        ww45b.Lee_Orden_Con_Aud(I45aIde, I45aAg2, False)
        ww45b.Suma_Cantidad(ww45b.Dt45b)
        Revisar_Status()
    End Sub
End Class
