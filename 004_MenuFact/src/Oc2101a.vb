' Computes minimum and maximum stock levels for the order group passed in as wOc11 (company, type,
' line, sub and order). MantOrc21a copies the group's keys, fills the display fields and opens the
' form as a modal dialog. Clicking BtnGenerar deletes earlier ORC21 results, asks ClOrc21 to load
' candidate products into Dt21p, then works out levels and a suggested quantity for each product
' and saves it. The wOc11 reference and the shared wOc21 object carry state between these steps,
' so MantOrc21a must run before the button is used.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports LanmedexFact.SegLanmedex
Imports LanmedexFact.Conex
Imports LanmedexFact.FacDTMem
Public Class Oc2101a
    Dim wOc11 As ClOrc11 = Nothing
    Dim wOc21 As ClOrc21 = Nothing
    '-----------------------------------------------------------------
    '- Tablas que se van a utilizar para efectos de los Resultados
    '-----------------------------------------------------------------
    Dim DtO11 As DataTable
    Dim DtO22 As DataTable
    Dim DtO42 As DataTable
    '-----------------------------------------------------------------
    Dim DtI21 As DataTable
    Dim DtI22 As DataTable
    Dim DtI28 As DataTable
    '-----------------------------------------------------------------
    Dim Dtw As DataTable
    '- Filas que se van a utilizar para efectos de los Resultados
    '-----------------------------------------------------------------
    Dim Row11 As DataRow
    Dim Row21 As DataRow
    '-----------------------------------------------------------------
    Dim Roww As DataRow
    '-----------------------------------------------------------------
    '- Variable de Trabajo para Acceso a Tabla Principal 'Tabla'
    '-----------------------------------------------------------------
    Private Tabla As String
    Private Campos As String
    Private Filtro As String
    Private Valores As String
    Private Orden As String
    '-----------------------------------------------------------------
    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim NoExiste As Boolean = True
    Private FechaHoy As Date
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavSub As Integer = 0
    Dim SavOrden As String = ""
    Dim w21Leidos As Integer
    Dim w21Proces As Integer
    Dim tORC11 As String = "ORC11 "
    Dim tORC21 As String = "ORC21 "
    Dim tORC22 As String = "ORC22 "
    Dim tORC42 As String = "ORC42MOV "
    Dim tInv21 As String = "INV21FAB "
    Dim tInv22 As String = "INV22EXI "
    Dim tInv28 As String = "INV28EXM "
    ''' <summary>
    ''' Entry point for the form. It keeps a reference to the caller's group record and blocks on
    ''' ShowDialog until the form closes.
    ''' </summary>
    Public Sub MantOrc21a(ByRef pOc11 As ClOrc11)
        PrgTitulo = Me.Name & ":" & " Cálculo de Máximos y Mínimos "
        Me.Text = Name & ", Operador:  " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & SegLanmedex.Wp03a.P03aNIV

        wOc11 = pOc11
        ' When parCualMotor is 3, each table name gets the P01LInvD prefix and a dot. For example,
        ' "ORC21 " becomes that prefix followed by ".ORC21 ", keeping the trailing space.
        If parCualMotor = 3 Then
            tORC11 = SegLanmedex.Wp01a.P01LInvD & "." & tORC11
            tORC21 = SegLanmedex.Wp01a.P01LInvD & "." & tORC21
            tORC22 = SegLanmedex.Wp01a.P01LInvD & "." & tORC22
            tORC42 = SegLanmedex.Wp01a.P01LInvD & "." & tORC42
            '---------------------------------------
            tInv21 = SegLanmedex.Wp01a.P01LInvD & "." & tInv21
            tInv22 = SegLanmedex.Wp01a.P01LInvD & "." & tInv22
            tInv28 = SegLanmedex.Wp01a.P01LInvD & "." & tInv28
        End If

        SavCia = wOc11.O11Cia
        SavTip = wOc11.O11Tip
        SavLin = wOc11.O11Lin
        SavSub = wOc11.O11Sub
        SavOrden = wOc11.O11Orden
        Mostrar_Orc11()
        HayError = False

        ' FechaHoy is the reference date for the six-month purge in EliminaOrc21.
        FechaHoy = FacDTMem.ww00a.I00Hoy

        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Orc11()
        TxtO11Cia.Text = wOc11.O11Cia
        LblCiaNam.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtO11Tip.Text = wOc11.O11Tip
        LblTipNam.Text = wOc11.I10Nam
        TxtO11Lin.Text = wOc11.O11Lin
        LblLinNam.Text = wOc11.I11Nam
        TxtO11Sub.Text = wOc11.O11Sub
        LblSubNam.Text = wOc11.I12Nam
        TxtO11Orden.Text = wOc11.O11Orden
        TxtO11Lin2.Text = wOc11.O11Lin
        TxtO11Sub2.Text = wOc11.O11Sub
        TxtO11Meses.Text = wOc11.O11Meses
        '----------------------------------------------
        TxtO11TpoRep.Text = wOc11.O11TpoRep
        TxtO11FSegr.Text = wOc11.O11FSegr
        TxtO11Ciclo.Text = wOc11.O11Ciclo
        TxtO11CostoD.Text = Format(wOc11.O11CostoD, "N2")
        TxtO11CostoH.Text = Format(wOc11.O11CostoH, "N2")
        TxtO11Moneda.Text = wOc11.O11Moneda
        '---------------------------------------------
        TxtO11Fact.Text = wOc11.O11Fact
        TxtO11FacMes.Text = wOc11.O11FacMes
        ' Calcular_Fechas fills FechaDes and FechaHas on wOc11, so it has to run before the two
        ' date boxes are read.
        wOc11.Calcular_Fechas()
        TxtFechaDesde.Text = wOc11.FechaDes
        TxtFechaHasta.Text = wOc11.FechaHas
    End Sub

    ''' <summary>
    ''' After processing, the result text is shown and the form closes, so each opening of the
    ''' dialog runs the calculation once.
    ''' </summary>
    Private Sub BtnGenerar_Click(sender As Object, e As EventArgs) Handles BtnGenerar.Click
        Cursor = Cursors.WaitCursor
        HayError = False
        If Not HayError Then ProcesarO11()
        Cursor = Cursors.Default
        If Not HayError Then TxtError = "Se Completo el Proceso de Calculo de Minimos y Maximos"
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Old rows for the group are removed before new ones are written, so the fresh results replace
    ''' the previous run's rows instead of being added to them.
    ''' </summary>
    Private Sub ProcesarO11()
        EliminaOrc21()
        LeeInv21()
    End Sub

    Private Sub EliminaOrc21()
        LblProceso.Text = "Eliminando DATA anterior (Orc21) de Minimos y Maximos"
        wOc21 = New ClOrc21
        wOc21.O21Cia = wOc11.O11Cia
        wOc21.O21Tip = wOc11.O11Tip
        wOc21.O21Lin = wOc11.O11Lin
        wOc21.O21Sub = wOc11.O11Sub
        wOc21.O21Orden = wOc11.O11Orden
        ' This first delete is keyed on the five group fields copied above.
        wOc21.EliminaReg()
        ' The second delete sets a filter on company and type only, with a cutoff six months
        ' before FechaHoy written as yyyy-MM-dd text. If today is the 15th of a month, rows of
        ' that company and type whose O21FCal falls before the 15th six months earlier are
        ' matched.
        wOc21.O21FCal = String.Format("{0:yyyy-MM-dd}", FechaHoy.AddMonths(-6))
        wOc21.strFiltro = "O21Cia = " & wOc11.O11Cia & " and O21Tip = " & wOc11.O11Tip & " and O21FCal < '" & wOc21.O21FCal & "' "
        wOc21.EliminaReg()
    End Sub

    Private Sub LeeInv21()
        LblProceso.Text = "Leyendo de la base de Datos (Inv21Fab) los Productos a Analizar"
        Cursor = Cursors.WaitCursor
        ' A fresh ClOrc21 replaces the one used for deleting. Calculo_Min_Max fills Dt21p with the
        ' products to analyse for this group.
        wOc21 = New ClOrc21()
        wOc21.Calculo_Min_Max(wOc11)

        Cursor = Cursors.WaitCursor
        w21Leidos = wOc21.Dt21p.Rows.Count
        TxtCanReg.Text = w21Leidos
        w21Proces = 0
        TxtProcesados.Text = w21Proces
        '-----------------------------------------------------------------
        If w21Leidos > 0 Then
            BarraProgreso.Visible = True
            BarraProgreso.Maximum = w21Leidos
            BarraProgreso.Minimum = 0
            BarraProgreso.Value = 0
            ProcesaInv21()
        End If

    End Sub

    Private Sub ProcesaInv21()
        LblProceso.Text = "Procesando cada Producto conseguido en (Inv21Fab)"

        ' The loop variable is wOc21's own dr field, so each row in turn becomes the current row.
        ' CargarRegistro then copies its columns into the O21 properties that CompletarOrc21
        ' reads.
        For Each wOc21.dr In wOc21.Dt21p.Rows
            With wOc21
                wOc21.CargarRegistro(.dr)
                TxtI21Cod.Text = .O21Cod
                TxtI21Prv.Text = .O21Prv
                TxtI21Fab.Text = .O21Fab

                CompletarOrc21()
                w21Proces += 1
                TxtProcesados.Text = w21Proces
                BarraProgreso.Value += 1
            End With
        Next

    End Sub

    Private Sub CompletarOrc21()
        ' Virtual demand is sales plus missed quantity. Virtual stock is stock on hand plus stock
        ' on order plus stock already suggested.
        wOc21.O21CanVir = wOc21.O21CanVta + wOc21.O21CanFal
        wOc21.O21ExiVir = wOc21.O21ExiHoy + wOc21.O21ExiPed + wOc21.O21ExiSug
        wOc21.O21CanMin = 0
        wOc21.O21CanMax = 0
        wOc21.O21CanSug = 0
        '-----------------------------------------------------------------
        If wOc21.O21CanFMi >= wOc11.O11Fact Then
            If wOc21.O21PrmVta > 0 Then
                ' With PrmVta 10, TpoRep 2, FSegr 1 and Ciclo 3, the minimum is 30 and the maximum
                ' is 30 + 30 = 60. If ExiVir is 25, the suggestion is 60 - 25 = 35; if ExiVir is
                ' 40, the suggestion stays 0.
                wOc21.O21CanMin = wOc21.O21PrmVta * (wOc11.O11TpoRep + wOc11.O11FSegr)
                wOc21.O21CanMax = wOc21.O21CanMin + wOc21.O21PrmVta * wOc11.O11Ciclo
                If wOc21.O21CanMin > wOc21.O21ExiVir Then
                    wOc21.O21CanSug = wOc21.O21CanMax - wOc21.O21ExiVir
                End If
            End If
        End If
        '-----------------------------------------------------------------
        InsertarOrc21()
    End Sub

    ''' <summary>
    ''' GrabaReg writes one row for each processed product.
    ''' </summary>
    Private Sub InsertarOrc21()
        wOc21.GrabaReg()
    End Sub
End Class
