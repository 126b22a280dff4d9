' Keeps one product type record in public fields and moves it to and from the INV10TIP table.
' LeeReg_Tip loads every type into DT10 and copies the first row into the fields; Ubicar_En_Dt and
' Cargar_ComboB then work on that cached table, so LeeReg_Tip must run before them. GrabaReg,
' ModificaReg and EliminaReg build their SQL pieces from the current field values, and ModificaReg
' hands off to Modificar through the shared strTabla, strValores and strFiltro fields.
Imports MenuFact.SaguFact
Public Class clInv10

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public DT10 As DataTable = Nothing
    Public Existe As [Boolean] = False
    Public IOerror As [Boolean] = False
    Public HayError As [Boolean] = False
    Public TxtError As String = ""

    Private PrgTitulo As String = " ClInv10 - Maestro Tipo de Productos "

    Dim dr As DataRow

    'Campos de la tabla

    'Tipo de Producto
    Public I10Tip As Integer = 0
    'Nombre
    Public I10Nam As String = " "
    'Aplica Iva
    Public I10Iva As Integer = 0
    'Dias de Credito Ventas
    Public I10Dc1 As Integer = 0
    'Dias de Credito Compras
    Public I10Dc2 As Integer = 0
    'Dias de Garantia
    Public I10Dc3 As Integer = 0
    'Enumera Secuencial (S/s) ("N",
    'Fraccion por Unidad ("N", Sigla 
    Public I10SEQ As String = "N "
    Public I10FxU As String = "N "

    Dim tInv10Tip As String = "INV10TIP "

    Public Sub New()
        ' When parCualMotor is 3 the table name gets the P01LInvD prefix and a dot, and the
        ' trailing space of the base name is kept.
        If Conex.parCualMotor = 3 Then
            tInv10Tip = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10Tip
        End If
        strTabla = tInv10Tip
        strCampos = "*"
    End Sub

    '  ----------------------------------------
    '  Lee Tabla de Tipos de Productos
    '  ----------------------------------------
    Public Sub LeeReg_Tip()
        Existe = False
        strTabla = tInv10Tip
        strCampos = "*"
        ' An empty filter reads every type; when no row comes back the fields keep whatever values
        ' they held before.
        strFiltro = ""
        strOrden = "Order By I10Tip"
        DT10 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If DT10.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(DT10.Rows(0))
        End If
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' con las columnas de la tabla pasadas en el datarow llena las variables
    ''' </sumary>
    ''' <param name="wr"></param>
    '''
    Sub CargarRegistro(ByRef wr As DataRow)

        I10Tip = wr.Item("I10Tip")
        I10Nam = wr.Item("I10Nam")
        I10Iva = wr.Item("I10Iva")
        I10Dc1 = wr.Item("I10Dc1")
        I10Dc2 = wr.Item("I10Dc2")
        I10Dc3 = wr.Item("I10Dc3")
        I10SEQ = wr.Item("I10Seq")
        I10FxU = wr.Item("I10FxU")

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Inserta Registro a la Tabla
    ''' </sumary>
    '''
    Public Sub GrabaReg()

        strTabla = tInv10Tip
        strCampos = "(I10Tip, I10Nam, I10Iva, I10Dc1, I10Dc2, I10Dc3, I10Seq, I10FxU)"
        ' Fields are joined with ";" and the string goes through Separadores before the write.
        ' Quotes in text are doubled so each value stays inside its literal: type 5 named O'Neil
        ' gives (5; 'O''Neil'; ...).
        strValores = "(" & I10Tip & "; '" & Replace(I10Nam, "'", "''") & "'; " & I10Iva & "; " & I10Dc1 & "; " & I10Dc2 & "; " & I10Dc3 & "; '" & Replace(I10SEQ, "'", "''") & "'; '" & Replace(I10FxU, "'", "''") & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica un registro
    ''' </sumary>
    '''
    Public Sub ModificaReg()

        strTabla = tInv10Tip
        ' Only I10Tip is in the filter and it is not among the assignments, so this updates every
        ' row of that type and never changes the type code.
        strFiltro = "I10Tip=" & I10Tip
        ' Assignments use ";" as separator. Modificar turns commas outside quoted text into periods
        ' before making ";" the real separator.
        strValores = "I10Nam= '" & Replace(I10Nam, "'", "''") & "'; I10Iva = " & I10Iva & "; I10Dc1 = " & I10Dc1 & "; I10Dc2 = " & I10Dc2 & "; I10Dc3 = " & I10Dc3 & "; I10Seq = '" & Replace(I10SEQ, "'", "''") & "'; I10fxU = '" & Replace(I10FxU, "'", "''") & "'"

        Modificar()

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica la tabla
    ''' </sumary>
    '''
    Public Sub Modificar()
        ' Uses strTabla and strFiltro as the caller left them; ModificaReg sets both before
        ' calling here.
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' elimina 
    ''' </sumary>
    '''
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv10Tip
        ' Deletes every row with the current type code.
        strFiltro = "I10tip=" & I10Tip
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub Ubicar_En_Dt(ByVal pTip As Integer)

        Existe = False
        ' The message is set first and cleared only on a hit, so after a miss TxtError still holds
        ' it. The search runs on DT10 in memory, not on the table, and it overwrites strFiltro.
        TxtError = "(clInv10) No Existe Tipo de Producto: " & pTip.ToString
        strFiltro = "I10Tip = " & pTip
        Dim dr() As DataRow = DT10.Select(strFiltro)
        If dr.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(dr(0))
        Else
            ' On a miss only the code and name are reset; the other fields keep the last loaded
            ' record.
            I10Tip = pTip
            I10Nam = " "
        End If

    End Sub

    Public Sub Cargar_ComboB(ByRef pCBO As ComboBox)

        ' Items are appended and the list is not cleared, so a second call adds every entry again.
        Dim T As String = "00-Todos"
        pCBO.Items.Add(T)

        For Each dr In DT10.Rows
            T = dr.Item("I10Tip")
            ' Codes below 10 get a leading zero: type 7 named Repuestos becomes 07-Repuestos.
            ' Codes of 10 or more are left as they are.
            If T.Length < 2 Then
                T = "0" + T
            End If
            T = T & "-" & dr.Item("I10Nam").Trim
            pCBO.Items.Add(T)
        Next


    End Sub

End Class
