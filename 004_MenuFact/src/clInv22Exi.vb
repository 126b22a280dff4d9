''' <summary>
''' Updates a product's stock in Inv22Exi and its cost layers in Inv29Cap for one company, branch
''' and product, with amounts given in fractions.
''' </summary>
Public Class clInv22Exi
    '' .4.5.-.3.3.-CALCULO DE EXISTENCIA Y COSTO PROMEDIO EN 'INV22A' E 'INV29A' SEGUN TRX 20 Y 21 (MENU PRINCIPAL)
                        ''
                        ''    Proceso A:
                        ''    If PtmTrx = "20" Then
                        ''      Call Subrutina "PROCESO - A"
                        ''    End If
                        ''    PROCESO - A
                        ''    </ 1 / EN INV22 (Y 29B PARA FX) =>
                        ''       Ubicar Existencia para UPDATE
                        ''         SI Encuentro Existencia => Sumar Cantidad a Existencia
                        ''      Elsi No hay Existencia => Incorporar en la Tabla
                        ''    / 2 / EN INV29 A =>
                        ''      SI Encuentro Costo Promedio ( Exi, Costo ) => UPDATE
                        ''      Elsi No Hay Costo Promedio => INSERT => Grabar el Nro de Exi como Cantidad en el Costo
                        ''    If PtmInt = "1" AND PtmUno = "1" Then
                        ''      Call Subrutina "PROCESO - B"
                        ''    End If
                        ''    PROCESO-B
                        ''    ELSI el Documento está siendo Grabado definitivamente =>
                        ''        ... y se está usando Entrada a la Tienda
                        ''          ( se está Recibiendo mercancía nueva en la tienda )
                        ''      PARA DOCUMENTOS DE FACTURACORP
                        ''      RESTA LA EXISTENCIA POR LA CANTIDAD BASE ANTIGUA !!!!
                        ''      O SEA QUE SOLO EN LAS FRACCIONES AÑADE LA DIFERENCIA ENTRE
                        ''      LO NUEVO Y LO VIEJO, TOMANDO EN CUENTA LA CAPA DE COSTOS,
                        ''      EL COSTO DEL PRODUCTO PARA ESAS REFERENCIAS, ETC.
                        ''        ( Se ha eliminado la variable TxtNvx y ahora valida con el campo )
                        ''        ( I22Ubi para identificar si viene de ProveedoresCorp o de App. )
                        ''    End If
                        ''    Proceso B:
                        ''    (!Inv22!I22Ex2) = (!Inv22!I22Ex2) - (W_Mov)! - (W_ExiB)!
                        ''    </ 1 / EN INV22 (Y 29B PARA FX) =>
                        ''       Ubicar Existencia para UPDATE
                        ''         SI Encuentro Existencia => Sumar Cantidad a Existencia
                        ''      Elsi No hay Existencia => Incorporar en la Tabla
                        ''    / 2 / EN INV29 A =>
                        ''      SI Encuentro Costo Promedio ( Exi, Costo ) => UPDATE
                        ''      Elsi No Hay Costo Promedio => INSERT => Grabar el Nro de Exi como Cantidad en el Costo
                        ''
    Private PrgTitulo As String = "ClInv22Exi - Actualiza Existencia en Unidades y Capas de Costo "
    Private DtInv22 As DataTable
    Private DtInv29 As DataTable
    Private Fila22 As DataRow
    Private Fila29 As DataRow


    Dim TxtError As String        '' Utilizada para ver qué falló!
    ''' <summary>
    ''' FechaHoy is fixed when the instance is created, not on each call.
    ''' </summary>
    Dim DateHoy As Date = Date.Now
    Dim FechaHoy As String = String.Format("{0:yyyy-MM-dd}", DateHoy)

    Dim SavI22a As String
    Dim SavI22b As String
    Dim SavI29 As String

    Dim SavCia As Int32
    Dim SavAge As Int32
    Dim SavQue As Int32
    Dim SavAut As Int32
    Dim SavFeh As String
    Dim SavTrn As Int32
    Dim SavTip As Int32
    Dim SavCod As Int32
    Dim SavPrv As Int32
    Dim SavFab As String = " "
    Dim SavUni As Decimal = 0
    Dim SavCosB As Decimal = 0   ''== Este valor puede cambiar si se llena la Capa!
    Dim SavIvaB As Decimal = 0
    Dim SavCosD As Decimal = 0
    Dim SavIvaD As Decimal = 0

    Dim I22Ex1 As Decimal = 0
    Dim I22Ex2 As Decimal = 0
    Dim I22Ex3 As Decimal = 0
    Dim I22Ex7 As Decimal = 0
    Dim I22Ex9 As Decimal = 0
    Dim I22Leidos As Integer = 0
    Dim I22Grabados As Integer = 0
    Dim I22Fracciones As Decimal

    Dim I05Trx As Int32
    Dim I05Isg As String
    Dim I05Iex As Int32
    Dim I05Ixx As Int32
    Dim I05Cap As String
    Dim I05Chk As String
    Dim I20Tda As String

    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String    ''(para filtrar la lectura)
    Dim StrFiltrx As String    ''(para filtrar el Update)
    Dim StrOrden As String
    Dim StrValores As String
    Dim StrI22ExA As String
    Dim StrI22ExB As String
    Dim HayError As Boolean

    Dim w29Ex2 As Decimal
    Dim w29CosB As Decimal
    Dim w29IvaB As Decimal
    Dim w29CosD As Decimal
    Dim w29IvaD As Decimal

    ''' <summary>
    ''' Entry point. The parameters are copied into instance fields that the private routines read
    ''' and overwrite, so values such as SavI22b and SavCosB can change during the call.
    ''' </summary>
    Public Function FactIn2201axx(ByVal pI22a As String, ByVal pI22b As String, ByVal pI29 As String,
                               ByVal pCia As Int32, ByVal pAge As Int32, ByVal pQue As Int32, ByVal pAut As Int32, ByVal pFeh As String,
                               ByVal pTrn As Int32, ByVal pTip As Int32, ByVal pCod As Int32, ByVal pPrv As Int32, ByVal pUni As Decimal, ByVal pCosB As Decimal,
                               ByVal pIvaB As Decimal, ByVal pCosD As Decimal, ByVal pIvaD As Decimal, ByVal pTrxT As Int32,
                               ByVal pIsgT As String, ByVal pIexT As Int32, ByVal pIxxT As Int32, ByVal pCapT As String, ByVal pChkT As String, ByVal pTda As String) As String
        '' Las 22 manejan Existencia en Unidades y estando ya en FractionaCorp, lo que 
        '' aquí llega para actualizar (incluyendo la I29Cap) viene todo en Fracciones. 
        SavI22a = pI22a
        SavI22b = pI22b
        SavI29 = pI29
        SavCia = pCia
        SavAge = pAge
        SavQue = pQue
        SavAut = pAut
        SavFeh = pFeh
        SavTrn = pTrn
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        SavUni = pUni
        SavCosB = pCosB   ''== Este valor puede cambiar si se llena la Capa!
        SavIvaB = pIvaB
        SavCosD = pCosD
        SavIvaD = pIvaD
        I05Trx = pTrxT
        I05Isg = pIsgT
        I05Iex = pIexT
        I05Ixx = pIxxT
        I05Cap = pCapT
        I05Chk = pChkT
        I20Tda = pTda

        HayError = False
        ' The sign of I22Fracciones sets the direction: a negative value returns an excess and
        ' walks the cost layers differently.
        I22Fracciones = SavUni
        ' A caller passing "E" already has the row, so the lookup is skipped.
        If SavI22b <> "E" Then   ''AQUI NO VIENE si es caso 2 (Sale y Entra a la Tienda!)
            UbicarExistencia22()
        End If
        ''VAMOS A MANEJAR SOLO LA SALIDA DE LA TIENDA!
        ''LAS TRX 01 ENTRADA 02 SALIDA, 03 ENTROCAR, 04 SALETOCAR, 05 MERMAS,
        ''06 AJUS + , 07 AJUS -, 08 CORTESIAS, 09 SALST (SALIDA A OTRAS SUCURSALES),
        ''10 ENTRST (ENTRADA DE SUCURSALES), 11 SOBRANTE, 12 DEDUCE (FALTANTE)


        ''=================================================================================
        ''    .4.5.-.3.3.-CALCULO DE EXISTENCIA Y COSTO PROMEDIO EN 'INV22A' E 'INV29A' SEGUN TRX 20
        ''    PROCESO - A
        ''    </ 1 / EN INV22 (Y 29B PARA FX) =>
        ''       Ubicar Existencia para UPDATE
        ''         SI Encuentro Existencia => Sumar Cantidad a Existencia 
        ''       Elsi No hay Existencia => Incorporar en la Tabla
        ''    / 2 / EN INV29 A =>
        ''      SI Encuentro Costo Promedio ( Exi, Costo ) => UPDATE
        ''      Elsi No Hay Costo Promedio => INSERT => Grabar el Nro de Exi como Cantidad en el Costo
        ''
        If SavI22a = "1" Then    ''SALIDA DE LA TIENDA HACIA SISTEMA!!!
            PreparaUpdate22()    ''va a actualizar la 22 y la 29 si es cap.Constante
        Else
            If SavI22a = "2" Then    ''Para Entradas a Tienda Salida de Tienda
                If SavI22b <> "E" Then
                    UbicarExistencia22()   ''Cada explora la 22
                End If
                PreparaUpdate22()    ''va a actualizar la 22 y la 29 si es cap.Constante
                If HayError = False Then
                    ' Cost layers are updated only for store entries (SavI22a "2"), only when
                    ' SavI29 is "1", and only when the Inv22Exi update succeeded.
                    If SavI29 = "1" Then
                        ActualizaExistencia29()
                    End If
                End If
            End If
        End If

        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else    ''No Hay Error
            TxtError = " "
        End If

        ' "OK" is returned even after a failure. The only failure signal is the message box shown
        ' above.
        Return "OK"
    End Function

    ''' <summary>
    ''' Reads the Inv22Exi row for the product, or inserts it with blank and zero values when none
    ''' exists.
    ''' </summary>
    Private Sub UbicarExistencia22()
        ''ESTAMOS TRABAJANDO VENTAS O SEA SALIDAS DE LA TIENDA...
        ''SI DEBE SALIR DE LA TIENDA (Chk = 1 y Exi-de > 0 y Código>0) => UPDATE AL INV22 PARA SALIDAS

        '=================================================================================
        ''    .4.5.-.3.3.-CALCULO DE EXISTENCIA Y COSTO PROMEDIO EN 'INV22A' E 'INV29A' SEGUN TRX 20
        ''    PROCESO - A
        ''    </ 1 / EN INV22 (Y 29B PARA FX) =>
        ''       Ubicar Existencia para UPDATE
        ''         SI Encuentro Existencia => Sumar Cantidad a Existencia 
        ''       Elsi No hay Existencia => Incorporar en la Tabla
        ''    / 2 / EN INV29 A =>
        ''      SI Encuentro Costo Promedio ( Exi, Costo ) => UPDATE
        ''      Elsi No Hay Costo Promedio => INSERT => Grabar el Nro de Exi como Cantidad en el Costo
        '' ESTAMOS TRABAJANDO VENTAS O SEA SALIDAS DE LA TIENDA...
        '' SI DEBE SALIR DE LA TIENDA (Chk = 1 y Exi-de > 0y Código>0) 
        ''    => UPDATE AL INV22 PARA SALIDAS:
        ''    Proceso A: I22ExA - Resta a la Existencia 1
        ''    Actualiza Existencia Inv22 I22Ex1 - I22Ex9

        '' VAMOS A MANEJAR SOLO LA SALIDA DE LA TIENDA!
        '' LAS TRX 01 ENTRADA 02 SALIDA, 03 ENTROCAR, 04 SALETOCAR, 05 MERMAS,
        '' 06 AJUS + , 07 AJUS -, 08 CORTESIAS, 09 SALST (SALIDA A OTRAS SUCURSALES),
        '' 10 ENTRST (ENTRADA DE SUCURSALES), 11 SOBRANTE, 12 DEDUCE (FALTANTE)

        ''Debe Ubicarse Existencia en el 22
        I22Leidos = 0
        I22Grabados = 0
        StrTabla = "Inv22Exi"
        StrCampos = "I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9"
        StrFiltro = "I22Cia = " & SavCia & " and I22Age = " & SavAge &
                    " and I22Tip = " & SavTip & " and I22Cod = " & SavCod & " and I22Prv = " & SavPrv
        DtInv22 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
        I22Leidos = DtInv22.Rows.Count
        If I22Leidos < 1 Then
            I22Ex1 = 0 : I22Ex2 = 0 : I22Ex3 = 0 : I22Ex7 = 0 : I22Ex9 = 0
            ''=== Incorpora Tabla 22 ===	
            IncorporaTabla22()
        Else   ''Ahora Sí se actualiza normalmente.
            ' Only the first matching row is used.
            Fila22 = DtInv22.Rows(0)
            I22Ex1 = Fila22("I22Ex1")
            I22Ex2 = Fila22("I22Ex2")
            I22Ex3 = Fila22("I22Ex3")
            I22Ex7 = Fila22("I22Ex7")
            I22Ex9 = Fila22("I22Ex9")
            ' "E" means the Inv22Exi row is already known. FactIn2201axx checks it so the row is
            ' not read again on the same call.
            SavI22b = "E"     ''VIENE DE LEERLA => SABRÁ QUE NO PUEDE RELEERLA
        End If
    End Sub

    Private Sub IncorporaTabla22()
        ''ES EL "22" DE LA 2201A
        StrTabla = "INV22Exi"
        StrCampos = "(I22CIA, I22Tip, I22Cod, I22Prv, I22AGE, I22Fab, "
        StrValores = "(" & SavCia & ", " & SavTip & ", " & SavCod & ", " & SavPrv & ", " & SavAge & ", '" & SavFab & "', "
        StrCampos += "I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9, I22Dat1, "
        ' The new row starts with the I22Ex values held in the fields, which are set to zero
        ' before the insert.
        StrValores += I22Ex1 & ", " & I22Ex2 & ", " & I22Ex3 & ", " & I22Ex7 & ", " & I22Ex9 & ", '" & FechaHoy & "', " ''SavFeh = Fecha Hoy
        ''ESTOS ESTAN EN DUDA PARA CASO DE AJUSTES (Sobrantes y Faltantes) 
        StrCampos += "I22Ordc, I22Ordv, I22Min, I22Max, I22Dat2, " ''Faltarían I22Dat3, I22Dat4
        StrValores += "0, 0, 0, 0, '" & FechaHoy & "', " ''SavFeh = Fecha Hoy
        StrCampos += "I22Ubi, I22Ubi2, I22Ubi3)"
        StrValores += "' ', ' ', ' ')"
        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)
        If HayError = True Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Prd:" & SavTip.ToString & "-" & SavCod.ToString & "-" & SavPrv.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV22Exi. AVISE DE INMEDIATO A SISTEMAS"
        Else
            I22Grabados += 1
            ' After a successful insert the row counts as located, so it is not read again.
            SavI22b = "E"
        End If
    End Sub

    ''' <summary>
    ''' Builds the SET list for Inv22Exi from the existence columns chosen by I05Iex and I05Ixx,
    ''' then runs the update.
    ''' </summary>
    Private Sub PreparaUpdate22()
        ' Column names are built from the digits received, so I05Iex and I05Ixx must name an
        ' existing I22Ex column (1, 2, 3, 7 or 9).
        Dim C As String = "I22Ex" & I05Iex.ToString
        Dim D As String = "I22Ex" & I05Ixx.ToString

        StrI22ExA = ""
        StrI22ExB = ""
        ' Nothing is written to Inv22Exi when the amount is zero.
        If I20Tda < 9 And I22Fracciones <> 0 Then    ''AQUI NECESITO Update al Inv22 y al Inv29 cap
            If SavI22a = "1" Then
                If I05Iex > 0 And I05Ixx > 0 Then    ''Restar de exi y Agregar a exi
                    ' The inner parentheses keep a negative amount valid. With I05Iex=1, I05Ixx=2
                    ' and 3 fractions this gives "I22Ex1=(I22Ex1 + (3))" and "I22Ex2=(I22Ex2 -
                    ' (3))".
                    StrI22ExA = C & "=(" & C & " + (" & I22Fracciones.ToString(System.Globalization.CultureInfo.InvariantCulture) & "))"
                    StrI22ExB = D & "=(" & D & " - (" & I22Fracciones.ToString(System.Globalization.CultureInfo.InvariantCulture) & "))"
                End If
            End If
            If SavI22a = "2" Then
                If I05Ixx > 0 Then    ''Agregar a exi
                    StrI22ExB = D & "=(" & D & " + (" & I22Fracciones.ToString(System.Globalization.CultureInfo.InvariantCulture) & "))"
                End If
            End If
            ' A comma is added only when both assignments exist, so a single assignment is sent
            ' without a leading separator.
            If StrI22ExA <> "" And StrI22ExB <> "" Then
                StrI22ExB = ", " & StrI22ExB
            End If
            StrValores = StrI22ExA & StrI22ExB
            If StrValores <> "" Then
                HayError = False
                ActualizaExistencia22()
                ' On a failed update, the row is located again (or created if absent) and the
                ' update is retried once. HayError is cleared first so the check reflects only
                ' that step.
                If HayError = True Then
                    HayError = False
                    UbicarExistencia22()
                    If HayError = True Then
                        DaError22()
                    Else
                        StrValores = StrI22ExA & StrI22ExB
                        ActualizaExistencia22()
                        If HayError = True Then
                            DaError22()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ActualizaExistencia22()
        StrTabla = "Inv22Exi"
        StrFiltro = "I22Cia = " & SavCia & " and I22Age = " & SavAge &
                    " and I22Tip = " & SavTip & " and I22Cod = " & SavCod & " and I22Prv = " & SavPrv
        ' Every existence update also stamps I22Dat1 with the date the instance was created.
        StrValores += ", I22Dat1='" & FechaHoy & "'"
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
    End Sub

    Private Sub DaError22()
        TxtError = "Error al hacer Update al Inv22Exi:" & vbCrLf &
                   "Cia: " & SavCia.ToString & vbCrLf & _
                   "Age: " & SavAge.ToString & vbCrLf & _
                   "Prd: " & SavTip.ToString & "-" & SavCod.ToString & "-" & SavPrv.ToString & vbCrLf & _
                   "Tratando de Actualizar la Existencia. " & vbCrLf & _
                   "Avise de Inmediato a Sistemas. "
    End Sub

    Private Sub DaError29()
        ' Appends to TxtError, whereas DaError22 replaces it.
        TxtError += "Datos del Documento:" & vbCrLf &
                   "Cia: " & SavCia.ToString & vbCrLf & _
                   "Age: " & SavAge.ToString & vbCrLf & _
                   "Prd: " & SavTip.ToString & "-" & SavCod.ToString & "-" & SavPrv.ToString & vbCrLf & _
                   "Avise de Inmediato a Sistemas. "
    End Sub

    ''' <summary>
    ''' Chooses which cost layer receives the amount, or creates the first layer when the product
    ''' has none.
    ''' </summary>
    Private Sub ActualizaExistencia29()
        StrFiltrx = ""
        If I20Tda < 9 And I05Ixx > 0 Then
            UbicaCosto29()  ''Para Lectura, se trae todos los costos de esta mercancía, en ordcap
            If DtInv29.Rows.Count < 1 Then
                IncorporaCosto29()
            Else
                Dim W_Encontrócosto As Boolean = False
                Dim W_29Leído As Integer = 0    ''26.6.04
                For Each Fila29In As Object In DtInv29.Rows
                    W_29Leído += 1    ''27.6.04
                    w29Ex2 = Fila29In("I29Ex2")
                    w29CosB = Fila29In("I29Cos")
                    w29IvaB = Fila29In("I29Imp")
                    w29CosD = Fila29In("I29Cus")
                    w29IvaD = Fila29In("I29ImpD")
                    ''INV29 es la capa de costos
                    If I22Fracciones < 0 Then
                        ''Se está regresando un excedente en Fracciones
                        If W_29Leído >= DtInv29.Rows.Count Then    ''29.6.04 Si es la úlltima fila
                            UpdateTabla29()  ''No Quiere decir que hay en la última Fecha Cap.
                            W_Encontrócosto = True
                            Exit For
                        Else
                            If w29Ex2 >= (I22Fracciones * -1) Then
                                UpdateTabla29()
                                W_Encontrócosto = True
                                Exit For
                            End If
                        End If
                    Else  ''Se va a agregar Cantidad a lo existente 
                        ' A positive amount is added to the layer whose cost equals the document's
                        ' cost.
                        If SavCosB = w29CosB Then
                            UpdateTabla29()
                            W_Encontrócosto = True
                            Exit For
                        End If
                    End If
                Next
                ' When no layer matched, the newest layer (last by I29Finc ascending) receives the
                ' amount.
                If W_Encontrócosto = False Then
                    Fila29 = DtInv29.Rows(DtInv29.Rows.Count - 1)
                    w29CosB = Fila29("I29Cos")
                    w29IvaB = Fila29("I29Imp")
                    w29CosD = Fila29("I29Cus")
                    w29IvaD = Fila29("I29ImpD")
                    UpdateTabla29()
                End If
            End If
        End If
    End Sub

    Private Sub UbicaCosto29()   ''For Read Only
        ''STRFILTRx: USADO PARA UPDATE; STRFILTRO: PARA LECTURA
        StrTabla = "Inv29Cap"
        StrCampos = "I29Ex2, I29Cos, I29Imp, I29Cus, I29ImpD"
        StrFiltro = "I29Cia = " & SavCia & " and I29Tip = " & SavTip &
                    " and I29Cod = " & SavCod & " and I29Prv = " & SavPrv & " and I29Age = " & SavAge
        If I22Fracciones < 0 Then
            ' When returning stock, only layers that still hold existence are considered.
            StrFiltro += " and I29Ex2>0" ''Ubique las fechas con capas.Cte. ó Variables de Salida con Existencia
        End If
        ''=== PARA QUE LO ORDENE POR FECHA DE CAPA EN FORMA ASC. ===
        StrOrden = "Order by I29Finc"       ''Inv29Cao.idx:I29Ficos  
        ''=== Busca Tabla 29 =================	
        ''Usa el Filtro con Frac. y >0 ( SavUni )
        DtInv29 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
    End Sub

    Private Sub IncorporaCosto29()
        ''ES EL "22" DE LA 2201A
        StrTabla = "INV29Cap"
        StrCampos = "(I29CIA, I29Tip, I29Cod, I29Prv, I29AGE, "
        StrValores = "(" & SavCia & "; " & SavTip & "; " & SavCod & "; " & SavPrv & "; " & SavAge & "; "
        StrCampos += "I29Trn, I29Que, I29Aut, I29Finc, "
        StrValores += SavTrn & "; " & SavQue & "; " & SavAut & "; '" & Replace(SavFeh, "'", "''") & "'; "
        StrCampos += "I29Ex1, I29Cos, I29Imp, I29Cus, I29ImpD, I29Fvcm, "
        ' A new layer starts with I29Ex1 and I29Ex2 both equal to the amount received, at the
        ' document's cost and taxes.
        StrValores += I22Fracciones & "; " & SavCosB & "; " & SavIvaB & "; " & SavCosD & "; " & SavIvaD & "; '" & FechaHoy & "'; "
        StrCampos += "I29Ex2, I29Fulm)"
        StrValores += I22Fracciones & "; '" & FechaHoy & "')"
        ' Culture-formatted decimals may carry a comma, so commas become dots first and the ";"
        ' separators become commas afterwards. For example "2; 1,5; 0,12" is sent as "2, 1.5,
        ' 0.12".
        StrValores = Separadores(StrValores)
        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)
        If HayError = True Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Prd:" & SavTip.ToString & "-" & SavCod.ToString & "-" & SavPrv.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV29Cap. AVISE DE INMEDIATO A SISTEMAS"
        End If
    End Sub
    Private Sub UpdateTabla29()     ''EN REALIDAD LO QUE ESTÁ HACIENDO ES ACTUALIZAR EL Inv29
        ' The layer that was found overwrites the document's cost and tax fields. The filter below
        ' then targets that layer's cost, and the instance keeps these values afterwards.
        SavCosB = w29CosB       ''ESTOS CAMPOS SIEMPRE ESTÁN EN B , NO LAMADO
        SavIvaB = w29IvaB       ''ESTOS CAMPOS SIEMPRE ESTÁN EN B , NO LAMADO
        SavCosD = w29CosD       ''ESTOS CAMPOS SIEMPRE ESTÁN EN B , NO LAMADO
        SavIvaD = w29IvaD       ''ESTOS CAMPOS SIEMPRE ESTÁN EN B , NO LAMADO
        StrTabla = "Inv29Cap"
        StrFiltro = "I29Cia = " & SavCia & " and I29Age = " & SavAge &
                    " and I29Tip = " & SavTip & " and I29Cod = " & SavCod & " and I29Prv = " & SavPrv
        ' A layer is identified by its cost, not its date, so every layer of this product with the
        ' same I29Cos gets the same increment.
        StrFiltro += " and I29Cos=" & SavCosB       ''AQUI ES DE 2 SOLO!
        StrValores = "I29Ex2=(I29Ex2 + " & I22Fracciones & "); " &
                      "I29Fulm='" & FechaHoy & "'"
        ' The same swap as in IncorporaCosto29: the cost in the filter and the amount in the SET
        ' part are written with a dot decimal, and ";" becomes the SET separator only after the
        ' comma swap.
        StrFiltro = Replace(StrFiltro, ",", ".")
        StrValores = Separadores(StrValores)
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
        If HayError = True Then
            TxtError = " In2201a - Error al hacer Update al Inv29Cap para Actualizar la Existencia en Unidades. " &
                       "Avise de Inmediato a Sistemas."
        End If
    End Sub

End Class
