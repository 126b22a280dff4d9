Imports SaguFact
Imports System.Data

Public Class clInv41Ant
    Public RetornoIn4102g As RetornoIn4102g = Nothing

    Dim ww04 As clInv04p

    Dim PrgTitulo As String = " IN4102g - Movimiento Interno de Inventario "

    Dim DtInv05 As DataTable
    Dim DtInv42 As DataTable
    Dim Fila42 As DataRow

    Dim TxtError As String
    Dim SavDoc As Integer

    '********* Tabla de INV41Hed ***********
    Dim I41Cia As Integer                   'Enlace con la compañia
    Dim I41Age As Integer                   'Enlace con la agencia

    Dim I41Doc As Integer = Nothing         'Numero unico para integrar
    Dim I41Que As Integer = Nothing         'SubNumero o Cuestion 
    Dim I41Aut As Integer = Nothing         'Numero de la Autorizacion
    Dim I41Feh As String                    'Fecha de elaboracion
    Dim I41Trn As String                    'Tipo de la transaccion
    Dim I41Rel As Integer = Nothing         'subtipo de transaccion (120) restado a (05)
    Dim I41Ag3 As Integer                   'Enlace Codigo de Agencia externa  
    Dim I41Agt As Integer                   'Enlace Codigo de Agente
    Dim I41Agv As Integer                   'Enlace Codigo de Vendedor
    Dim I41Prv As Integer                   'Enlace Codigo del Proveedor
    Dim I41Itm As Integer = Nothing         'Items ingresados en el mov
    Dim I41Cos As Decimal = Nothing         'Costo de Proveedor   lps
    Dim I41CosD As Decimal = Nothing        'Costo de Proveedor   usd
    Dim I41Imp As Decimal = Nothing         'Importe del Documento lps
    Dim I41ImpD As Decimal = Nothing        'Importe del Documento Usd
    Dim I41Prn As String = "N"              'NO Print  
    Dim I41TrxT As Integer
    Dim I41IsgT As String
    Dim I41IexT As Integer
    Dim I41IxxT As Integer
    Dim I41CapT As String
    Dim I41ChkT As String
    Dim I41OriT As String
    Dim I41St1 As String = 0                '1 modificado / 9 anulado
    Dim I41St2 As String = 0                'Status 
    Dim I41Err As Integer = 0               'Error de grabacion en 1

    '********* Tabla de INV42Mov ***********
    Dim I42Tip As Integer                   'Tipo del Producto
    Dim I42Cod As Integer                   'Codigo del Producto
    Dim I42Prv As Integer                   'Proveedor del Repuesto
    Dim I42Fab As String                    'Fabricante del Repuesto
    Dim I42Ser As String                    'Serie del Repuesto    
    Dim I42Vcm As String                    'Vencimiento del Repuesto
    Dim I42Seq As Integer
    Dim I42VcmSi As String                  'Vencimiento del Repuesto
    Dim I42Tda As Integer                   'Clasificador de la EmpTda
    Dim I42Fx2 As Integer                   'Factor del Producto
    Dim I42Lin As Integer = Nothing         'Line del Producto
    Dim I42Sln As Integer = Nothing         'SubLinea del Repuesto    
    Dim I42Can As Integer                   'Cantidad solicitada/Facturada
    Dim I42Cos As Decimal                   'Costo del Producto Lps
    Dim I42Cus As Decimal                   'Costo del Producto Us
    Dim I42Imp As Decimal                   'Impuesto del   Producto Lps
    Dim I42ImpD As Decimal                  'Impuesto del   Producto Usd
    Dim I42Cot As Decimal                   'Total del Costo del Producto Lps
    Dim I42CotD As Decimal                  'Total del Costo del Producto Usd
    Dim I42Imt As Decimal                   'Total del   Impuesto del Producto Lps
    Dim I42ImtD As Decimal                  'Total del   Impuesto del Producto Usd
    Dim I42St1 As String = 0                '1 modificado / 9 anulado
    Dim I42St2 As String = 0                'Status 
    Dim I42Err As Integer = 0               'Error de grabacion en 1

    Dim CualTabla As Integer
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim StrValores As String

    Dim HayError As Boolean

    '*****************************************************************
    '***   PROCEDIMIENTO DE GRABACION DE LAS TABLAS INV41Hed e 
    '***   Inv42Mov, al llamarse deben cargarse las siguientes
    '***   filas 41 y 42 del Dataset general (DsInv4102)
    '***   Y DEL RECORDS: Compañia y Agencia y Docuemnto
    '***   SI NO se pasara el Documento enviarlo en cero
    '*****************************************************************
    Public Function Graba41y42(pCia As Integer, pAge As Integer, pDoc As Integer, pFeh As String,
                               pTrn As Integer, pAg3 As Integer, pAgt As Integer, pAgv As Integer,
                               pPrv As Integer, pDt42 As DataTable, p3242 As Integer) As String

        ' Graba41y42 checks the transaction type, numbers the document if needed, deletes the
        ' unauthorised earlier version, saves each line and then the header. Each step runs only
        ' while no earlier step has set HayError.
        I41Cia = pCia
        I41Age = pAge
        I41Doc = pDoc       'NO SE OCUPA CUANDO ES TRANSF
        SavDoc = pDoc
        I41Feh = pFeh       'Fecha del Registro
        I41Trn = pTrn       'Tipo de Transaccion
        I41Ag3 = pAg3       'Agencia de la Empresa Principal
        I41Agt = pAgt       'Agente de Traccion
        I41Agv = pAgv       'Agente de Venta
        I41Prv = pPrv       'Proveedor del Repuesto
        DtInv42 = pDt42     'Movimiento de Repuestos

        CualTabla = p3242

        '======== Graba la tabla de INV41 - htxIn4101a
        HayError = False

        '========= Primero Lee la Tabla de INV05
        If Not HayError Then
            UbicaTrn05()
        End If

        '========= Ubica o Genera el Modelo
        If Not HayError Then
            UbicaDocumento()
        End If

        '======= Eliminar si Ya Existe el Movimiento en las Tablas Inv41 y Inv42 - I61Aut
        '=======    Busca la Tabla de INV42
        If Not HayError Then
            EliminaAnterior()
        End If

        If Not HayError Then
            LeeTabla42a()
        End If

        '******* PRESENTA MENSAJE DE ERRROR SI HUBIERA **********
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' A single space, not an empty string, marks success in the returned TxtError.
            TxtError = " "
        End If

        '********* Organizado el Retorno del Proceso ***********
        RetornoIn4102g = New RetornoIn4102g

        RetornoIn4102g.I41Cia = I41Cia
        RetornoIn4102g.I41Age = I41Age
        RetornoIn4102g.I41Doc = I41Doc
        RetornoIn4102g.I41Que = I41Que
        RetornoIn4102g.I41Aut = I41Aut
        RetornoIn4102g.TxtError = TxtError

        ' The result is always "OK". Callers must check RetornoIn4102g.TxtError to detect a
        ' failure.
        Return "OK"
    End Function

    Private Sub UbicaTrn05()
        StrTabla = "Inv05Trn"
        StrCampos = "I05Pqd, I05Trx, I05Isg, I05Iex, I05Ixx, I05Cap, I05Chk, I05Ori"
        ' I41Trn holds the transaction code converted from the Integer parameter, so the filter
        ' compares it unquoted.
        StrFiltro = "I05Trn = " & I41Trn

        DtInv05 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
        ' Only the first matching row is used. No match stops the save before any number is
        ' generated or anything is deleted.
        If DtInv05.Rows.Count < 1 Then
            TxtError = " La Transaccion: " + I41Trn + ", NO EXISTE en la TABLA INV05Trn"
            TxtError += vbCrLf + " AVISE DE INMEDIATO A SISTEMAS"
            HayError = True
            Exit Sub
        End If
        Dim fila05 As DataRow = DtInv05.Rows(0)

        I41Que = fila05("I05Pqd")
        I41TrxT = fila05("I05Trx")
        I41IsgT = fila05("I05Isg")
        I41IexT = fila05("I05Iex")
        I41IxxT = fila05("I05Ixx")
        I41CapT = fila05("I05Cap")
        I41ChkT = fila05("I05Chk")
        I41OriT = fila05("I05Ori")
    End Sub


    ''' <summary>
    ''' A document number of zero means the caller wants a new one. Nuevo_Numero is asked for it
    ''' with the key "I00IDE5".
    ''' </summary>
    Private Sub UbicaDocumento()
        If I41Doc = 0 Then
            FacDTMem.ww00a.Nuevo_Numero(I41Doc, "I00IDE5")      'Numero del Documento
        End If
    End Sub

    ''' <summary>
    ''' Removes the earlier unauthorised header and lines of the document before the new ones are
    ''' written.
    ''' </summary>
    Private Sub EliminaAnterior()

        ' SavDoc keeps the document number the caller passed, so nothing is deleted when a new
        ' number was generated.
        If SavDoc > 0 Then

            StrTabla = "Inv41Hed"
            ' Only rows with authorization 0 are deleted. I41Aut is never set in this class, so it
            ' stays 0 and the rows written here can be replaced when the same document is saved
            ' again.
            StrFiltro = "I41Cia = " & I41Cia & " and I41Age = " & I41Age & " and I41Doc = " & SavDoc & " and I41Aut=0"
            HayError = Conex.DeltDatos(StrTabla, StrFiltro)

            StrTabla = "Inv42Mov"
            StrFiltro = "I42Cia = " & I41Cia & " and I42Age = " & I41Age & " and I42Doc = " & SavDoc & " and I42Aut=0"
            If Not HayError Then HayError = Conex.DeltDatos(StrTabla, StrFiltro)

        End If
    End Sub

    '*****************************************************************************
    '****       Grabacion de Lineas del Movimiento de Inventario
    '*****************************************************************************
    Private Sub LeeTabla42a()

        For Each Filz42 In DtInv42.Rows
            ' With 32 the rows use I32 column names, but I42VcmSi, I42Tda and I42Fx2 are still
            ' read by their I42 names. The table must have those columns in both cases.
            If CualTabla = 32 Then
                '** Repuesto **
                I42Tip = Filz42("I32Tip") 'Clasificacion: Producto / Repuestos
                I42Cod = Filz42("I32Cod") 'Codigo del Producto
                I42Prv = Filz42("I32Prv")
                I42Fab = Filz42("I32Fab")
                I42Ser = Filz42("I32Ser")     'Numero de la Serie
                ' The expiry field is filled with the document date, not with a value from the
                ' row.
                I42Vcm = I41Feh
                I42VcmSi = Filz42("I42VcmSi")
                I42Tda = Filz42("I42Tda")
                I42Fx2 = Filz42("I42Fx2")
                I42Lin = Filz42("I32Lin")
                I42Sln = Filz42("I32Sln")
                I42Can = Filz42("I32Can")     'Cantidad del Repuesto
                I42Cos = Filz42("I32Cos")     'Costo del Repuesto
                I42Cus = Filz42("I32Cus")     'Costo del Repuesto
                I42Imp = Filz42("I32Imp")     'Impuesto del Repuesto
                I42ImpD = Filz42("I32ImpD")   'Impuesto del Repuesto
                I42St2 = Filz42("I32St2")     'Estado Auxiliar
                I42Err = 0
            Else
                '** TOPS **
                I42Tip = Filz42("I42Tip") 'Clasificacion: Producto / Repuestos
                I42Cod = Filz42("I42Cod") 'Codigo del Producto
                I42Prv = Filz42("I42Prv")
                I42Fab = Filz42("I42Fab")
                I42Ser = Filz42("I42Ser")     'Numero de la Serie
                I42Vcm = I41Feh
                I42VcmSi = Filz42("I42VcmSi")
                I42Tda = Filz42("I42Tda")
                I42Fx2 = Filz42("I42Fx2")
                I42Lin = Filz42("I42Lin")
                I42Sln = Filz42("I42Sln")
                I42Can = Filz42("I42Can")     'Cantidad del Repuesto
                I42Cos = Filz42("I42Cos")     'Costo del Repuesto
                I42Cus = Filz42("I42Cus")     'Costo del Repuesto
                I42Imp = Filz42("I42Imp")     'Impuesto del Repuesto
                I42ImpD = Filz42("I42ImpD")   'Impuesto del Repuesto
                I42St2 = Filz42("I42St2")     'Estado Auxiliar
                I42Err = 0
            End If

            ' A factor below 1 is treated as 1, so the division below never divides by zero or by
            ' a negative factor.
            If I42Fx2 < 1 Then I42Fx2 = 1
            I42Cot = 0      'Costo por Cantidad
            I42CotD = 0     'Costo por Cantidad
            I42Imt = 0      'Impuesto por Cantidad
            I42ImtD = 0     'Impuesto por Cantidad

            If I42Fx2 = 1 Then
                I42Cot = I42Can * I42Cos        'Costo por Cantidad
                I42CotD = I42Can * I42Cus       'Costo por Cantidad
                I42Imt = I42Can * I42Imp        'Impuesto por Cantidad
                I42ImtD = I42Can * I42ImpD      'Impuesto por Cantidad
            Else
                If I42Can <> 0 Then
                    ' The quantity is divided by the factor before it is multiplied. For example,
                    ' quantity 12, factor 6 and cost 10 give (12 / 6) * 10 = 20.
                    I42Cot = (I42Can / I42Fx2) * I42Cos        'Costo por Cantidad
                    I42CotD = (I42Can / I42Fx2) * I42Cus       'Costo por Cantidad
                    I42Imt = (I42Can / I42Fx2) * I42Imp        'Impuesto por Cantidad
                    I42ImtD = (I42Can / I42Fx2) * I42ImpD      'Impuesto por Cantidad
                End If
            End If

            '********** Pasar Movimiento de Piezas EN 0 ****************
            SeparaMercancia()
            GrabaInv42()
            If HayError Then Exit Sub
        Next

        ' The header is written only when at least one line was saved. An empty line table, or one
        ' whose lines all failed, leaves no INV41Hed row.
        If I41Itm > 0 Then
            GrabaInv41()
        End If
    End Sub

    Private Sub SeparaMercancia()

    End Sub

    ''' <summary>
    ''' Builds the INV41Hed insert from the totals gathered by GrabaInv42, so it must run after all
    ''' lines are written.
    ''' </summary>
    Private Sub GrabaInv41()
        StrTabla = "INV41Hed"

        StrCampos = "(I41CIA, I41AGE, I41DOC, I41QUE, I41AUT, "
        StrValores = "(" & I41Cia & "; " & I41Age & "; " & I41Doc & "; " & I41Que & "; " & I41Aut & "; "
        StrCampos += "I41Feh, I41Trn, I41Rel, "
        StrValores += "'" & Replace(I41Feh, "'", "''") & "'; " & I41Trn & "; " & I41Rel & "; "
        StrCampos += "I41Ag3, I41Agt, I41Agv, I41Prv, "
        StrValores += I41Ag3 & "; " & I41Agt & "; " & I41Agv & "; " & I41Prv & "; "

        StrCampos += "I41Itm, I41Cos, I41CosD, I41Imp, I41ImpD, "
        StrValores += I41Itm & "; " & I41Cos & "; " & I41CosD & "; " & I41Imp & "; " & I41ImpD & "; '"

        StrCampos += "I41Prn, I41TrxT, I41IsgT, I41IexT, I41IxxT, "
        StrValores += I41Prn & "'; " & I41TrxT & "; '" & Replace(I41IsgT, "'", "''") & "'; " & I41IexT & "; " & I41IxxT & "; '"

        StrCampos += "I41CapT, I41ChkT, I41OriT, I41St1, I41St2, I41Err, I41Cla)"
        ' I41Cla receives the trimmed name from SegSagu.Wp03a.P03aNombre, with apostrophes doubled
        ' like the other text values.
        StrValores += Replace(I41CapT, "'", "''") & "'; '" & Replace(I41ChkT, "'", "''") & "'; '" & Replace(I41OriT, "'", "''") & "'; " & I41St1 & "; " & I41St2 & "; 0; '" & Replace(SegSagu.Wp03a.P03aNombre.Trim(), "'", "''") & "')"

        WriteData()
        If HayError Then
            TxtError = " El Documento: Cia:" & I41Cia.ToString
            TxtError += ", Age:" & I41Age.ToString
            TxtError += ", Doc:" & I41Doc.ToString
            TxtError += ", Trn:" & I41Trn
            TxtError += vbCrLf + " NO PUDO SER GRABADO EN LA TABLA INV41HED. AVISE DE INMEDIATO A SISTEMAS"
        End If
    End Sub

    ''' <summary>
    ''' Writes one movement line under the header keys, then adds its totals to the header on
    ''' success.
    ''' </summary>
    Private Sub GrabaInv42()
        StrTabla = "INV42Mov"

        StrCampos = "(I42CIA, I42AGE, I42DOC, I42QUE, I42AUT, "
        StrValores = "(" & I41Cia & "; " & I41Age & "; " & I41Doc & "; " & I41Que & "; " & I41Aut & "; "

        StrCampos += "I42Feh, I42Trn, "
        StrValores += "'" & Replace(I41Feh, "'", "''") & "'; " & I41Trn & "; "

        StrCampos += "I42Ag3, I42Agt, I42Agv, "
        StrValores += I41Ag3 & "; " & I41Agt & "; " & I41Agv & "; "

        StrCampos += "I42Tip, I42Cod, I42Prv, I42Fab, "
        StrValores += I42Tip & "; " & I42Cod & "; " & I42Prv & "; '" & Replace(I42Fab, "'", "''") & "'; '"

        StrCampos += "I42Ser, I42Vcm, I42Seq, I42VcmSi, "
        StrValores += Replace(I42Ser, "'", "''") & "'; '" & Replace(I42Vcm, "'", "''") & "'; " & I42Seq & "; '" & Replace(I42VcmSi, "'", "''") & "'; "

        StrCampos += "I42Tda, I42Fx2, I42Lin, I42Sln, "
        StrValores += I42Tda & "; " & I42Fx2 & "; " & I42Lin & "; " & I42Sln & "; "

        StrCampos += "I42Can, I42Cos, I42Cus, I42Imp, I42ImpD, "
        StrValores += I42Can & "; " & I42Cos & "; " & I42Cus & "; " & I42Imp & "; " & I42ImpD & "; "

        StrCampos += "I42Cot, I42CotD, I42Imt, I42ImtD, "
        StrValores += I42Cot & "; " & I42CotD & "; " & I42Imt & "; " & I42ImtD & "; "

        StrCampos += "I42St1, I42St2, I42Err)"
        StrValores += I42St1 & "; '" & Replace(I42St2, "'", "''") & "'; " & I42Err & ")"

        WriteData()
        If HayError Then
            TxtError = " El Documento: Cia:" & I41Cia.ToString
            TxtError += ", Age:" & I41Age.ToString
            TxtError += ", Doc:" & I41Doc.ToString
            TxtError += ", Trn:" & I41Trn
            TxtError += vbCrLf + " NO PUDO SER GRABADO EN LA TABLA INV42Mov. AVISE DE INMEDIATO A SISTEMAS"
        Else
            ' The item count and the header totals grow only for lines that were written. They
            ' start at zero when the object is created and are never cleared in this class.
            I41Itm += 1
            I41Cos += I42Cot
            I41CosD += I42CotD
            I41Imp += I42Imt
            I41ImpD += I42ImtD
        End If
    End Sub

    Private Sub WriteData()
        ' Every value list is built with semicolons between values, because formatted decimals may
        ' carry a comma as the decimal mark. Commas become periods first and then semicolons
        ' become commas, so "12,5; 'A'" is sent as "12.5, 'A'". Quoted text values are kept as
        ' typed.
        StrValores = Separadores(StrValores)
        HayError = Conex.WritDatos(StrTabla, StrCampos, StrValores)
    End Sub

End Class

''' <summary>
''' RetornoIn4102g carries the document keys and the error text back to the caller. A new instance
''' is created on each call to Graba41y42.
''' </summary>
Public Class RetornoIn4102g
    Public I41Cia As Integer
    Public I41Age As Integer
    Public I41Doc As Integer            'Numero del Documento
    Public I41Que As Integer            'Subnumero del Documeno
    Public I41Aut As Integer            'Autorizacion del Documento
    Public TxtError As String
End Class
