Public Class clInv31Ant

#Region " Variables del Proceso "

    ''' <summary> En esta variable, retornamos la informacion al programa que invoca el paquete </summary>
    Public RetornoIn3101a As RetornoIn3101a = Nothing

    ''' <summary> Coneccion de tipo clInv04p </summary>
    Private ww04 As clInv04p
    ''' <summary> Variable que almacena el titulo del Programa </summary>
    Private PrgTitulo As String = " IN3101a - Movimiento Interno de Inventario "

    ''' <summary> Data Table tipo Inv31Hed </summary>
    Private DtInv31 As DataTable
    ''' <summary> Data Table tipo Inv41Hed </summary>
    Private DtInv41 As DataTable
    ''' <summary> Data Table tipo Inv42Mov </summary>
    Private DtInv42 As DataTable

    ''' <summary> Data Row tipo Inv41Hed </summary>
    Dim Fila41 As DataRow
    ''' <summary> Data Row tipo Inv42Mov </summary>
    Dim Fila42 As DataRow

    ''' <summary> Para almacenar mensajes de error </summary>
    Dim TxtError As String

    ''' <summary> Para salvar valor de la compania </summary>
    Dim SavCia As Integer
    ''' <summary> Para salvar valor de la agencia </summary>
    Dim SavAge As Integer
    ''' <summary> Para salvar valor del documento </summary>
    Dim SavDoc As Integer
    ''' <summary> Para salvar valor de la secuencia de la factura </summary>
    Dim SavQue As Integer
    ''' <summary> Para salvar valor original de la secuencia del documento </summary>
    Dim SavQueOri As Integer
    ''' <summary> Para salvar valor del numero de la factura </summary>
    Dim SavAut As Integer
    ''' <summary> Para salvar el nuevo numero de la secuencia de la factura </summary>
    Dim NewNro As Integer

    ''' <summary> Almacena el valor del campo I41Ixx de la tabla de Inv19Fac </summary>
    Dim I05Ixx As String
    ''' <summary> Almacena el valor del campo I041Chk de la tabla de Inv19Fac </summary>
    Dim I05Chk As String
    ''' <summary> Almacena el valor del campo I41Ori de la tabla de Inv19Fac </summary>
    Dim I05Ori As String

    ''' <summary> Almacena el valor del campo I31Cia de la tabla de Inv31Hed </summary>
    Dim I31Cia As Integer
    ''' <summary> Almacena el valor del campo I31Age de la tabla de Inv31Hed </summary>
    Dim I31Age As Integer
    ''' <summary> Almacena el valor del campo I31Doc de la tabla de Inv31Hed </summary>
    Dim I31Doc As Integer
    ''' <summary> Almacena el valor del campo I31Que de la tabla de Inv31Hed </summary>
    Dim I31Que As Integer
    ''' <summary> Almacena el valor del campo I31Aut de la tabla de Inv31Hed </summary>
    Dim I31Aut As Integer
    ''' <summary> Almacena el valor del campo I31Feh de la tabla de Inv31Hed </summary>
    Dim I31Feh As String
    ''' <summary> Almacena el valor del campo I31Trn de la tabla de Inv31Hed </summary>
    Dim I31Trn As String
    ''' <summary> Almacena el valor del campo I31Rel de la tabla de Inv31Hed </summary>
    Dim I31Rel As Integer = 0
    ''' <summary> Almacena el valor del campo I31Ag3 de la tabla de Inv31Hed </summary>
    Dim I31Ag3 As Integer
    ''' <summary> Almacena el valor del campo I31Agt de la tabla de Inv31Hed </summary>
    Dim I31Agt As Integer
    ''' <summary> Almacena el valor del campo I31Agv de la tabla de Inv31Hed </summary>
    Dim I31Agv As Integer
    ''' <summary> Almacena el valor del campo I31Prv de la tabla de Inv31Hed </summary>
    Dim I31Prv As Integer = 0
    ''' <summary> Almacena el valor del campo I31Odc de la tabla de Inv31Hed </summary>
    Dim I31Odc As Integer = 0
    ''' <summary> Almacena el valor del campo I31FacP de la tabla de Inv31Hed </summary>
    Dim I31FacP As Integer = 0
    ''' <summary> Almacena el valor del campo I31Itm de la tabla de Inv31Hed </summary>
    Dim I31Itm As Integer
    ''' <summary> Almacena el valor del campo I31Cos de la tabla de Inv31Hed </summary>
    Dim I31Cos As Decimal
    ''' <summary> Almacena el valor del campo I31CosD de la tabla de Inv31Hed </summary>
    Dim I31CosD As Decimal
    ''' <summary> Almacena el valor del campo I31Imp de la tabla de Inv31Hed </summary>
    Dim I31Imp As Decimal
    ''' <summary> Almacena el valor del campo I31ImpD de la tabla de Inv31Hed </summary>
    Dim I31ImpD As Decimal
    ''' <summary> Almacena el valor del campo I31St2 de la tabla de Inv31Hed </summary>
    Dim I31St2 As Integer = 0
    ''' <summary> Almacena el valor del campo I31Cla de la tabla de Inv31Hed </summary>
    Dim I31Cla As String
    ''' <summary> Almacena el valor del campo I31Clc de la tabla de Inv31Hed </summary>
    Dim I31Clc As Integer = 0
    ''' <summary> Almacena el valor del campo I31Cfe de la tabla de Inv31Hed </summary>
    Dim I31Cfe As String
    ''' <summary> Almacena el valor del campo I31Ccl de la tabla de Inv31Hed </summary>
    Dim I31Ccl As String

    ''' <summary> Almacena el valor del campo I32Tip de la tabla de Inv32Mov </summary>
    Dim I32Tip As Integer
    ''' <summary> Almacena el valor del campo I32Cod de la tabla de Inv32Mov </summary>
    Dim I32Cod As Integer
    ''' <summary> Almacena el valor del campo I32Prv de la tabla de Inv32Mov </summary>
    Dim I32Prv As Integer
    ''' <summary> Almacena el valor del campo I32Fab de la tabla de Inv32Mov </summary>
    Dim I32Fab As String
    ''' <summary> Almacena el valor del campo I32Ser de la tabla de Inv32Mov </summary>
    Dim I32Ser As String
    ''' <summary> Almacena el valor del campo I32Vcm de la tabla de Inv32Mov </summary>
    Dim I32Vcm As String
    ''' <summary> Almacena el valor del campo I32Seq de la tabla de Inv32Mov </summary>
    Dim I32Seq As Integer
    ''' <summary> Almacena el valor del campo I32Lin de la tabla de Inv32Mov </summary>
    Dim I32Lin As Integer = 0
    ''' <summary> Almacena el valor del campo I32Sln de la tabla de Inv32Mov </summary>
    Dim I32Sln As Integer = 0
    ''' <summary> Almacena el valor del campo I32Can de la tabla de Inv32Mov </summary>
    Dim I32Can As Integer
    ''' <summary> Almacena el valor del campo I32Cos de la tabla de Inv32Mov </summary>
    Dim I32Cos As Decimal
    ''' <summary> Almacena el valor del campo I32Cus de la tabla de Inv32Mov </summary>
    Dim I32Cus As Decimal
    ''' <summary> Almacena el valor del campo I32Imp de la tabla de Inv32Mov </summary>
    Dim I32Imp As Decimal
    ''' <summary> Almacena el valor del campo I32ImpD de la tabla de Inv32Mov </summary>
    Dim I32ImpD As Decimal
    ''' <summary> Almacena el valor del campo I32Cot de la tabla de Inv32Mov </summary>
    Dim I32Cot As Decimal
    ''' <summary> Almacena el valor del campo I32CotD de la tabla de Inv32Mov </summary>
    Dim I32CotD As Decimal
    ''' <summary> Almacena el valor del campo I32Imt de la tabla de Inv32Mov </summary>
    Dim I32Imt As Decimal
    ''' <summary> Almacena el valor del campo I32ImtD de la tabla de Inv32Mov </summary>
    Dim I32ImtD As Decimal

    ''' <summary> Almacena el valor del campo I41Feh de la tabla de Inv41Hed </summary>
    Dim I41Feh As String
    ''' <summary> Almacena el valor del campo I41TrxT de la tabla de Inv41Hed </summary>
    Dim I41TrxT As Integer
    ''' <summary> Almacena el valor del campo I41IsgT de la tabla de Inv41Hed </summary>
    Dim I41IsgT As String
    ''' <summary> Almacena el valor del campo I41IexT de la tabla de Inv41Hed </summary>
    Dim I41IexT As Integer
    ''' <summary> Almacena el valor del campo I41IxxT de la tabla de Inv41Hed </summary>
    Dim I41IxxT As Integer
    ''' <summary> Almacena el valor del campo I41CapT de la tabla de Inv41Hed </summary>
    Dim I41CapT As String
    ''' <summary> Almacena el valor del campo I41ChkT de la tabla de Inv41Hed </summary>
    Dim I41ChkT As String
    ''' <summary> Con esta variables almaceno I41st1 </summary>
    Dim I41St1 As String
    ''' <summary> Con esta variables almaceno I41st2 </summary>
    Dim I41St2 As String

    ''' <summary> Con esta variables almaceno I42Tda </summary>
    Dim I42Tda As String
    ''' <summary> Con esta variables almaceno I42St1 </summary>
    Dim I42St1 As String

    ''' <summary> Con esta variable almacenamos el nombre de la tabla </summary>
    Dim StrTabla As String
    ''' <summary> Con esta variable almacenamos los campos de la tabla </summary>
    Dim StrCampos As String
    ''' <summary> Con esta variable almacena los valores de los campos a actualizar </summary>
    Dim StrValores As String
    ''' <summary> Con esta variable almacena el filtro del select </summary>
    Dim StrFiltro As String
    ''' <summary> Con esta variable almanecono el orden del select </summary>
    Dim StrOrden As String

    ''' <summary> Con esta variable almacena el resultado de las operaciones (False = NO HUBO ERROR) </summary>
    Dim HayError As Boolean

    ''' <summary> Con esta variable almacena si existe una factura duplicada </summary>
    Dim Duplicado As Boolean

#End Region

#Region " Procedimiento Principal "

    ''' <summary> Procesa el movimiento interno de inventario del documento indicado </summary>
    Public Function FactIn3101a(ByVal pCia As String, ByVal pAge As String, ByVal pDoc As String, ByVal pQue As String, ByVal pAut As String) As String

        ' The parameters are strings assigned to Integer fields, so a non-numeric value raises
        ' InvalidCastException here, before any table is read.
        SavCia = pCia : SavAge = pAge : SavDoc = pDoc : SavQue = pQue : SavAut = pAut

        HayError = False                    'No hay Error

        ' Each step runs only while HayError is False, so the first failure skips every later step
        ' and its TxtError is the one reported.
        If Not HayError Then LeeTabla41()   'Lee Registros de la tabla de Inv41Hed

        If Not HayError Then LeeTabla42()   'Lee Registros de la tabla de Inv42Mov

        If Not HayError Then UbicaNroFactura()      'Ubica Nro de Factura de Movimiento Interno o D.O.

        ' This must run before GrabaInv31 because it replaces SavAut with NewNro, and the Inv31Hed
        ' and Inv32Mov records take their I31Aut from SavAut.
        If Not HayError Then Actualizar41() 'Actualizar Inv41Hed

        If Not HayError Then GrabaInv31()   'Graba Inv31Hed

        If Not HayError Then GrabaInv32a()  'Graba Inv32Mov

        ' This runs last because GrabaInv32a builds the item count and cost totals line by line,
        ' and GrabaInv31 inserted the header with zeros.
        If Not HayError Then ActualizaInv31()   'Actualiza Inv31Hed

        '...Establecemos mensaje para el Usuario
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' On success TxtError is a single space, not an empty string, so callers comparing
            ' against "" must allow for it.
            TxtError = " "
        End If

        RetornoIn3101a = New RetornoIn3101a
        RetornoIn3101a.SavCia = SavCia
        RetornoIn3101a.SavAge = SavAge
        RetornoIn3101a.SavDoc = SavDoc
        RetornoIn3101a.SavQue = SavQue
        RetornoIn3101a.SavAut = SavAut
        RetornoIn3101a.TxtError = TxtError

        ' Always returns "OK", even after an error, so callers must read RetornoIn3101a.TxtError
        ' to learn the outcome.
        Return "OK"

    End Function

    ''' <summary> Lee Registros de la tabla de Inv41Hed </summary>
    Private Sub LeeTabla41()

        StrTabla = "Inv41Hed"

        StrCampos = "*"

        StrFiltro = "I41Cia = " & SavCia & " and I41Age = " & SavAge & " and I41Doc = " & SavDoc &
                                          " and I41Que = " & SavQue & " and I41Aut = " & SavAut

        StrOrden = " Order by I41Cia, I41Age, I41Doc, I41Que, I41Aut"

        DtInv41 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        '...Si No Existe, muestra error y sale
        If DtInv41.Rows.Count < 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " NO EXISTE. AVISE DE INMEDIATO A SISTEMAS"
            HayError = True
            Exit Sub
        End If

        '...Si Existe, Analizamos el Registro
        If DtInv41.Rows.Count > 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " ESTA DUPLICADO. AVISE DE INMEDIATO A SISTEMAS"
            HayError = True
            Exit Sub
        End If

        Fila41 = DtInv41.Rows(0)

        ' I41Feh, I41TrxT, I41IexT and I41IxxT are assigned without ToString, so a DBNull in those
        ' columns raises an exception instead of becoming an empty string.
        I41Feh = Fila41.Item("I41Feh")
        I41TrxT = Fila41.Item("I41TrxT")
        I41IsgT = Fila41.Item("I41IsgT").ToString
        I41IexT = Fila41.Item("I41IexT")
        I41IxxT = Fila41.Item("I41IxxT")
        I41CapT = Fila41.Item("I41CapT").ToString
        I41ChkT = Fila41.Item("I41ChkT").ToString
        I41St1 = Fila41.Item("I41St1").ToString
        I41St2 = Fila41.Item("I41St2").ToString

        '...Analizamos el valor de un campo en particular
        If I41St1 = "1" Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " ESTA ACTUALIZADO. NO SE EJECUTA EL PROCESO."
            HayError = True
            Exit Sub
        End If

        I41St2 = DtInv41.Rows(0).Item("I41St2").ToString

        '...Analizamos el valor de un campo en particular
        If I41St2 = "9" Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " ESTA ANULADO. NO SE EJECUTA EL PROCESO."
            HayError = True
            Exit Sub
        End If

    End Sub

    ''' <summary> Lee Registros de la tabla de Inv42Mov </summary>
    Private Sub LeeTabla42()

        StrTabla = "Inv42Mov"

        StrCampos = "*"

        StrFiltro = "I42Cia = " & SavCia & " and I42Age = " & SavAge & " and I42Doc = " & SavDoc &
                                          " and I42Que = " & SavQue & " and I42Aut = " & SavAut

        ' Lines are read in product order (I42Tip, I42Cod, I42Prv), and Inv32Mov rows are written
        ' in that same order.
        StrOrden = " Order by I42Tip, I42Cod, I42Prv"

        DtInv42 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        '...Si No Existe, muestra error y sale
        If DtInv42.Rows.Count < 1 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " NO TIENE PRODUCTOS ASOCIADOS. NO SE EJECUTA EL PROCESO"
            HayError = True
            Exit Sub
        End If

    End Sub

    ''' <summary> Busca Nro de Factura de Movimiento Interno </summary>
    Private Sub UbicaNroFactura()

        '...VALIDA VALOR DEL TIPO DE DOCUMENTO
        SavQueOri = SavQue
        If SavQue < 5 Or SavQue > 6 Then
            TxtError = " El Tipo de Documento para Mov. Interno de Inventario debe ser 5 o 6 " & vbCrLf
            TxtError += vbCrLf & " Procedo a colocar el 5 como valor Default. El proceso continua."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            SavQue = 5
        End If

        '...UBICA NUMERO DE FACTURA
        If SavAut = 0 Then

            Dim ww04i As New clInv04i
            Dim TipF As Integer = 1
            If SavQue = 5 Then TipF = 1     'FACTURA DE MOVIMIENTO INTERNO DE INVENTARIO
            If SavQue = 6 Then TipF = 2     'DEVOLUCION EN COMPRAS
            ww04i.Nuevo_Numero_Aut(SavCia, SavAge, TipF, NewNro)
        Else
            NewNro = SavAut
        End If

        VerificaDuplicado()

    End Sub

    ''' <summary> Verifica que el documento no esta duplicado </summary>
    Private Sub VerificaDuplicado()

        ' With no positive new number there is nothing to check, so Duplicado keeps its previous
        ' value.
        If NewNro <= 0 Then Exit Sub

        StrTabla = "Inv31Hed"

        StrCampos = "I31Cia, I31Age, I31Doc, I31Que, I31Aut, I31Feh, I31Trn"

        StrFiltro = "I31Cia = " & SavCia & " and I31Age = " & SavAge & " and I31Que = " & SavQue & " and I31Aut = " & NewNro

        DtInv31 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")

        '...Si Existe, lo marca como duplicado
        If DtInv31.Rows.Count > 0 Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & NewNro.ToString
            TxtError += vbCrLf & " ESTA DUPLICADO. NO SE EJECUTA EL PROCESO."
            Duplicado = True
            HayError = True
        Else    'No existe
            Duplicado = False
        End If

    End Sub

    ''' <summary> Actualiza valores en Inv41Hed </summary>
    Private Sub Actualizar41()

        StrTabla = "Inv41Hed"

        ' Setting I41St1=1 together with the new number is what makes LeeTabla41 reject any later
        ' run on this document.
        StrValores = "I41Aut=" & NewNro & ", I41St1=1"

        StrFiltro = "I41Cia = " & SavCia & " and I41Age = " & SavAge & " and I41Doc = " & SavDoc &
                                      " and I41Que = " & SavQueOri & " and I41Aut = " & SavAut

        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)

        '...Si Hubo Error
        If HayError Then
            TxtError = " In3101a - Error al hacer Update al Inv41Hed para Colocar Numero de Factura nuevo. Avise de Inmediato a Sistemas."
        Else         'Continuo con la actualización de facturas secuencia
            ' Actualizar42 must run before SavAut changes, because its filter also needs the old
            ' number; SavAut is replaced even if that update fails.
            Actualizar42()
            SavAut = NewNro
        End If

    End Sub

    ''' <summary> Actualiza valores en Inv42Mov </summary>
    Private Sub Actualizar42()

        StrTabla = "Inv42Mov"

        ' This writes I42St1=1 only in the database; DtInv42 was read earlier, so GrabaInv32a
        ' still sees each line's flag as it was before this run.
        StrValores = "I42Aut=" & NewNro & ", I42St1=1"

        StrFiltro = "I42Cia = " & SavCia & " and I42Age = " & SavAge & " and I42Doc = " & SavDoc &
                                      " and I42Que = " & SavQueOri & " and I42Aut = " & SavAut

        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)

        '...Si Hubo Error
        If HayError Then
            TxtError = " In3101a - Error al hacer Update al Inv42Mov para Colocar Numero de Factura nuevo. Avise de Inmediato a Sistemas."
        End If

    End Sub

    ''' <summary> Graba registro en Inv31Hed </summary>
    Private Sub GrabaInv31()

        '...Leemos Registro
        Fila41 = DtInv41.Rows(0)

        '...Establecemos los valores
        I31Cia = SavCia
        I31Age = SavAge
        I31Doc = SavDoc
        I31Que = SavQue
        I31Aut = SavAut
        I31Feh = I41Feh
        I31Trn = Fila41.Item("I41Trn")
        I31Rel = 0
        I31Ag3 = Fila41.Item("I41Ag3")
        I31Agt = Fila41.Item("I41Agt")
        I31Agv = Fila41.Item("I41Agv")
        I31Prv = Fila41.Item("I41Prv")
        I31Odc = 0
        I31FacP = 0
        ' The totals are reset here because they are class fields; GrabaInv32a adds to them, so a
        ' second call on the same instance still starts from zero.
        I31Itm = 0
        I31Cos = 0
        I31CosD = 0
        I31Imp = 0
        I31ImpD = 0
        I31St2 = 0
        I31Cla = Fila41.Item("I41Cla").Trim
        ' An empty I41Cla falls back to SaguFact.SegSagu.Wp03a.P03aNombre.
        If I31Cla = "" Then
            I31Cla = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        End If
        I31Clc = 0
        I31Cfe = I31Feh
        ' I31Ccl is stored as a single space, not an empty string.
        I31Ccl = " "

        StrTabla = "INV31Hed"

        StrCampos = "(I31CIA, I31AGE, I31DOC, I31QUE, I31AUT, "
        StrCampos += "I31Feh, I31Trn, I31Rel, "
        StrCampos += "I31Ag3, I31Agt, I31Agv, I31Prv, I31Odc, I31FacP, "
        StrCampos += "I31Itm, I31Cos, I31CosD, I31Imp, I31ImpD, "
        StrCampos += "I31St2, I31Cla, I31Clc, I31Cfe, I31Ccl)"

        StrValores = "(" & I31Cia & "; " & I31Age & "; " & I31Doc & "; " & I31Que & "; " & I31Aut & "; "
        ' Single quotes inside text values are doubled so that they stay inside the SQL string
        ' literal.
        StrValores += "'" & Replace(I31Feh, "'", "''") & "'; " & I31Trn & "; " & I31Rel & "; "
        StrValores += I31Ag3 & "; " & I31Agt & "; " & I31Agv & "; " & I31Prv & "; " & I31Odc & "; " & I31FacP & "; "
        StrValores += I31Itm & "; " & I31Cos & "; " & I31CosD & "; " & I31Imp & "; " & I31ImpD & "; "
        StrValores += I31St2 & "; '" & Replace(I31Cla, "'", "''") & "'; " & I31Clc & "; '" & Replace(I31Cfe, "'", "''") & "'; '" & Replace(I31Ccl, "'", "''") & "')"

        ' Decimals formatted with a comma separator become dots (12,5 becomes 12.5). The fields
        ' were joined with ";" so they survive this step, and only then become commas.
        StrValores = Separadores(StrValores)

        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)

        '...Si Hubo Error
        If HayError Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV31HED. AVISE DE INMEDIATO A SISTEMAS"
        End If

    End Sub

    ''' <summary> Actualiza registro en Inv31Hed </summary>
    Private Sub ActualizaInv31()

        '...Actualiza Registros
        StrTabla = "Inv31Hed"

        ' The fields are joined with ";" so that the comma-to-dot replacement below fixes only
        ' decimal separators; each ";" then becomes the comma between assignments.
        StrValores = "I31Itm=" & I31Itm
        StrValores += "; I31Cos=" & I31Cos
        StrValores += "; I31CosD=" & I31CosD
        StrValores += "; I31Imp=" & I31Imp
        StrValores += "; I31ImpD=" & I31ImpD

        StrFiltro = "I31Cia = " & SavCia & " and I31Age = " & SavAge & " and I31Doc = " & SavDoc &
                                      " and I31Que = " & SavQue & " and I31Aut = " & SavAut

        StrValores = Replace(StrValores, ",", ".")
        StrValores = Replace(StrValores, ";", ",")

        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)

        '...Si Hubo Error
        If HayError Then
            TxtError = " In3101a - Error al hacer Update al Inv31Hed para Actualizar Costos. Avise de Inmediato a Sistemas."
        End If

    End Sub

    ''' <summary> Graba registros en Inv32Mov </summary>
    Private Sub GrabaInv32a()

        '..Grabar Registros en Inv32Mov
        For Each Fila As Object In DtInv42.Rows
            I32Tip = Fila("I42Tip")
            I32Cod = Fila("I42Cod")
            I32Prv = Fila("I42Prv")
            I32Fab = Fila("I42Fab")
            I32Ser = Fila("I42Ser")
            I32Vcm = Fila("I42Vcm")
            I32Seq = Fila("I42Seq")
            I32Can = Fila("I42Can")
            I32Cos = Fila("I42Cos")      'COSTO PROMEDIO
            I32Cus = Fila("I42Cus")      'COSTO ULTIMO
            I32Imp = Fila("I42Imp")      'IMPORTE PROMEDIO
            I32ImpD = Fila("I42ImpD")    'IMPORTE ULTIMO
            I32Cot = Fila("I42Cot")
            I32CotD = Fila("I42CotD")
            I32Imt = Fila("I42Imt")
            I32ImtD = Fila("I42ImtD")

            I42St1 = Fila("I42St1")      'Registro Marcado

            '...Registro No Procesado, Continua
            If I42St1 <> "1" Then

                ' Any text already in TxtError, such as the type warning or the duplicate-number
                ' message, makes this step set HayError.
                ActualizaExistencia()   'Actualizamos Tabla de Existencias

                ' The line amounts read from the row are replaced by quantity times unit value.
                ' For example, Can 3 and Cos 12.50 give Cot 37.50; Cus, Imp and ImpD give CotD,
                ' Imt and ImtD the same way.
                I32Cot = I32Can * I32Cos
                I32Imt = I32Can * I32Imp
                I32CotD = I32Can * I32Cus
                I32ImtD = I32Can * I32ImpD

                ' I31Itm counts only the lines processed in this run, so it can be lower than
                ' DtInv42.Rows.Count.
                I31Itm += 1
                I31Cos += I32Cot
                I31CosD += I32CotD
                I31Imp += I32Imt
                I31ImpD += I32ImtD

                ' A failed insert sets HayError and TxtError and stops the loop, so
                ' ActualizaInv31 does not run.
                GrabaInv32b()   'Grabo Registro en Inv32Mov
                If HayError Then Exit For

            End If

        Next

    End Sub

    ''' <summary> Graba Registros de Inv32Mov </summary>
    Private Sub GrabaInv32b()

        StrTabla = "INV32Mov"

        StrCampos = "(I32CIA, I32AGE, I32DOC, I32QUE, I32AUT, "
        StrCampos += "I32Feh, I32Trn, "
        StrCampos += "I32Ag3, I32Agt, I32Agv, "
        StrCampos += "I32Tip, I32Cod, I32Prv, I32Fab, "
        StrCampos += "I32Ser, I32Vcm, I32Seq, I32Lin, I32Sln, "
        StrCampos += "I32Can, I32Cos, I32Cus, I32Imp, I32ImpD, "
        StrCampos += "I32Cot, I32CotD, I32Imt, I32ImtD, "
        StrCampos += "I32Clc, I32St2)"

        ' The header values (company, agency, document, type, number, date, transaction, agencies)
        ' come from the I31 fields set in GrabaInv31, so this must run after it.
        StrValores = "(" & I31Cia & "; " & I31Age & "; " & I31Doc & "; " & I31Que & "; " & I31Aut & "; '"
        StrValores += Replace(I31Feh, "'", "''") & "'; " & I31Trn & "; "
        StrValores += I31Ag3 & "; " & I31Agt & "; " & I31Agv & "; "
        StrValores += I32Tip & "; " & I32Cod & "; " & I32Prv & "; '" & Replace(I32Fab, "'", "''") & "'; '"
        ' I32Lin and I32Sln are never assigned in this class, so they are always written as 0.
        StrValores += Replace(I32Ser, "'", "''") & "'; '" & Replace(I32Vcm, "'", "''") & "'; " & I32Seq & "; " & I32Lin & "; " & I32Sln & "; "
        StrValores += I32Can & "; " & I32Cos & "; " & I32Cus & "; " & I32Imp & "; " & I32ImpD & "; "
        StrValores += I32Cot & "; " & I32CotD & "; " & I32Imt & "; " & I32ImtD & "; "
        ' I32Clc is always written as 0, and I32St2 takes the header's I31St2, which GrabaInv31
        ' sets to 0.
        StrValores += "0; " & I31St2 & ")"

        StrValores = Separadores(StrValores)

        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)

        '...Si Hubo Error
        If HayError Then
            TxtError = " El Documento: Cia:" & SavCia.ToString
            TxtError += ", Age:" & SavAge.ToString
            TxtError += ", Doc:" & SavDoc.ToString
            TxtError += ", Fac:" & SavQue.ToString & "-" & SavAut.ToString
            TxtError += ", Prd:" & I32Tip.ToString & "-" & I32Cod.ToString & "-" & I32Prv.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV32Mov. AVISE DE INMEDIATO A SISTEMAS"
        End If

    End Sub

    ''' <summary> Actualiza las existencias </summary>
    Private Sub ActualizaExistencia()

        ' In VB, Nothing compares equal to "", so a TxtError that was never assigned counts as
        ' empty and leaves HayError unchanged.
        If TxtError = "" Then
        Else
            HayError = True
        End If

    End Sub

#End Region

End Class
