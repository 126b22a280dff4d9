' Edits one parameter record for the minimum and maximum calculation on a modal form. MantOrc11a
' receives a ClOrc11 object, shows its company, type, line, sub and order codes, loads stored
' values or defaults, and opens the form as a dialog. The insert and modify buttons first run
' ValidaResto. It checks the fields in a fixed order and writes each accepted value back into the
' same object. Only when no error remains does the button call GrabaReg or ModificarReg and close
' the form. Delete calls EliminaReg directly.
Imports Hs_Util.HsUtil
Imports Hs_Util.CalculosFecha

Public Class Oc1101a
    ''' <summary>
    ''' Record being edited. Every handler reads and writes this one object, and validation updates
    ''' it field by field before any save call.
    ''' </summary>
    Dim wOc11 As ClOrc11 = Nothing

    Public RetornoOc1101a As RetornoOc1101a = Nothing

    Dim DT As DataTable
    Dim DTw As DataTable
    Dim Fila As DataRow
    Dim Tabla, Campos, Filtro, Valores As String
    Dim PrgTitulo As String = " Oc1101a - Mantenimiento Parametros para el Calculo de Minimos y Maximos "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim NoExiste As Boolean = True
    ''' <summary>
    ''' Holds the result of the latest IsNumeric check; each validation block overwrites it.
    ''' </summary>
    Dim IN49 As Boolean

    ''' <summary>
    ''' Entry point. It must run before the form is shown so that wOc11 is set before Mostrar_Datos
    ''' reads it. ShowDialog then blocks until a button closes the form.
    ''' </summary>
    Public Sub MantOrc11a(ByRef pCl11 As ClOrc11)
        wOc11 = pCl11

        LblUsrNam.Text = LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNiv
        HayError = False
        IN49 = False
        Mostrar_Datos()

        Me.ShowDialog()
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        HayError = False
        ValidaResto()
    End Sub

    Private Sub Mostrar_Datos()
        Me.Cursor = Cursors.WaitCursor

        TxtO11Cia.Text = wOc11.O11Cia
        LblCiaNam.Text = LanmedexFact.FacDTMem.ww01a.I01Nom
        TxtO11Tip.Text = wOc11.O11Tip
        LblTipNam.Text = wOc11.I10Nam
        TxtO11Lin.Text = wOc11.O11Lin
        LblLinNam.Text = wOc11.I11Nam
        TxtO11Sub.Text = wOc11.O11Sub
        LblSubNam.Text = wOc11.I12Nam
        TxtO11Orden.Text = wOc11.O11Orden
        LblRango.Text = wOc11.NamOrden


        ' Existe selects the mode. An existing record enables modify and delete and loads its
        ' stored values. A new record enables only insert, clears the inputs and preselects months
        ' index 2, the up-to-12 band in Combo_Meses_Venta.
        If wOc11.Existe Then
            BtnInsertar.Enabled = False
            BtnModificar.Enabled = True

            BtnEliminar.Enabled = True

            TxtO11Meses.Text = wOc11.O11Meses
            ' Changing SelectedIndex raises ComboMesesVta_SelectedIndexChanged, which overwrites
            ' O11Meses and TxtO11Meses with the chosen item's text.
            Combo_Meses_Venta()
            TxtO11TpoRep.Text = wOc11.O11TpoRep
            TxtO11FSegr.Text = wOc11.O11FSegr
            TxtO11Ciclo.Text = wOc11.O11Ciclo

            TxtO11Moneda.Text = wOc11.O11Moneda
            ' "D" maps to index 0 and any other code to index 1. ValidaResto later reads the first
            ' character of the selected item back into O11Moneda.
            If wOc11.O11Moneda = "D" Then
                ComboMoneda.SelectedIndex = 0
            Else
                ComboMoneda.SelectedIndex = 1
            End If
            TxtO11CostoD.Text = wOc11.O11CostoD
            TxtO11CostoH.Text = wOc11.O11CostoH

            TxtO11Fact.Text = wOc11.O11Fact
            TxtO11FacMes.Text = wOc11.O11FacMes

        Else
            BtnInsertar.Enabled = True
            BtnModificar.Enabled = False

            BtnEliminar.Enabled = False

            TxtO11Meses.Text = ""
            ComboMesesVta.SelectedIndex = 2
            TxtO11TpoRep.Text = ""
            TxtO11FSegr.Text = ""
            TxtO11Ciclo.Text = ""
            ComboMoneda.SelectedIndex = 0
            ' Cost bounds come from the record even when it does not exist yet.
            TxtO11CostoD.Text = wOc11.O11CostoD
            TxtO11CostoH.Text = wOc11.O11CostoH
            TxtO11Fact.Text = ""
            TxtO11FacMes.Text = ""

        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Maps the stored month count to the first band whose upper bound it does not exceed. For
    ''' example, 5 gives index 1, 30 gives index 5, and anything above 48 gives index 7.
    ''' </summary>
    Private Sub Combo_Meses_Venta()
        Select Case wOc11.O11Meses
            Case Is <= 3
                ComboMesesVta.SelectedIndex = 0
            Case Is <= 6
                ComboMesesVta.SelectedIndex = 1
            Case Is <= 12
                ComboMesesVta.SelectedIndex = 2
            Case Is <= 18
                ComboMesesVta.SelectedIndex = 3
            Case Is <= 24
                ComboMesesVta.SelectedIndex = 4
            Case Is <= 36
                ComboMesesVta.SelectedIndex = 5
            Case Is <= 48
                ComboMesesVta.SelectedIndex = 6
            Case Else
                ComboMesesVta.SelectedIndex = 7
        End Select
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""

    End Sub

    ''' <summary>
    ''' Runs the checks in this order: replenishment, protection, administrative time, minimum cost,
    ''' maximum cost, currency, minimum invoices, maximum months. Each block runs only while
    ''' HayError is False, so the first failure skips every later guarded block and a single message
    ''' box appears at the end. The method never clears HayError itself, so callers reset it first.
    ''' </summary>
    Private Sub ValidaResto()
        Me.Cursor = Cursors.WaitCursor

        If Not HayError Then
            ' Empty text becomes "0" so that IsNumeric passes. For this field, the zero then fails
            ' the range check below.
            If TxtO11TpoRep.Text = "" Then
                TxtO11TpoRep.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11TpoRep.Text)
            If Not IN49 Then
                TxtError = " El Tiempo de Reposicion debe ser Numérico  "
                HayError = True
            Else
                wOc11.O11TpoRep = CDec(TxtO11TpoRep.Text)
                ' Only 1 through 120 pass. For example, 0 and 121 both set the error.
                If wOc11.O11TpoRep = 0 Or wOc11.O11TpoRep > 120 Then
                    TxtError = " El Tiempo de Reposicion No puede ser Ceros o mayor a 120 "
                    HayError = True
                End If
            End If
            If HayError Then
                TxtO11TpoRep.Focus()
            Else
                ' Rewrites the text with two decimals and group separators, so "45" becomes
                ' "45.00" in a culture that uses a period for decimals.
                TxtO11TpoRep.Text = String.Format("{0:##,##0.00}", Single.Parse(TxtO11TpoRep.Text))
            End If
        End If

        If Not HayError Then
            If TxtO11FSegr.Text = "" Then
                TxtO11FSegr.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11FSegr.Text)
            If Not IN49 Then
                TxtError = " El Tiempo de Proteccion debe ser Numérico  "
                HayError = True
            Else
                wOc11.O11FSegr = CDec(TxtO11FSegr.Text)
                ' Zero is allowed here; only values above 240 are rejected.
                If wOc11.O11FSegr > 240 Then
                    TxtError = " El Tiempo de proteccion No puede ser mayor a 240 "
                    HayError = True
                End If
            End If
            If HayError Then
                TxtO11FSegr.Focus()
            Else
                TxtO11FSegr.Text = String.Format("{0:##,##0.00}", Single.Parse(TxtO11FSegr.Text))
            End If
        End If

        If Not HayError Then
            If TxtO11Ciclo.Text = "" Then
                TxtO11Ciclo.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11Ciclo.Text)
            If Not IN49 Then
                TxtError = " El Tiempo Administrativo debe ser Numérico  "
                HayError = True
            Else
                wOc11.O11Ciclo = CDec(TxtO11Ciclo.Text)
                If wOc11.O11Ciclo > 12 Then
                    TxtError = " El Tiempo Administrativo No puede ser mayor a 12 "
                    HayError = True
                End If
            End If
            If HayError Then
                TxtO11Ciclo.Focus()
            Else
                TxtO11Ciclo.Text = String.Format("{0:##,##0.00}", Single.Parse(TxtO11Ciclo.Text))
            End If
        End If

        ' Minimum cost has no range check and does not take focus on failure.
        If Not HayError Then
            If TxtO11CostoD.Text = "" Then
                TxtO11CostoD.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11CostoD.Text)
            If Not IN49 Then
                TxtError = " El Costo Minimo debe ser Numérico  "
                HayError = True
            Else
                wOc11.O11CostoD = CDec(TxtO11CostoD.Text)
            End If

        End If

        If Not HayError Then
            If TxtO11CostoH.Text = "" Then
                TxtO11CostoH.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11CostoH.Text)
            If Not IN49 Then
                TxtError = " El Costo Maximo debe ser Numérico  "
                HayError = True
            Else
                wOc11.O11CostoH = CDec(TxtO11CostoH.Text)
                ' Maximum cost must be positive and strictly above the minimum. For example,
                ' minimum 100 with maximum 100 fails.
                If wOc11.O11CostoH <= 0 Then
                    TxtError = " El Costo Maximo No puede ser Ceros "
                    HayError = True
                Else
                    If wOc11.O11CostoD >= wOc11.O11CostoH Then
                        TxtError = " El Costo Minimo No puede ser Mayor o Igual al Costo Maximo "
                        HayError = True
                    End If
                End If
            End If

        End If

        ' Runs whether or not an earlier check failed, so the currency code is always written to
        ' the record.
        TxtO11Moneda.Text = ComboMoneda.SelectedItem.substring(0, 1)
        wOc11.O11Moneda = TxtO11Moneda.Text

        If Not HayError Then
            If TxtO11Fact.Text = "" Then
                TxtO11Fact.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11Fact.Text)
            If Not IN49 Then
                TxtError = " La Cantidad MINIMA de Facturas debe ser Numérica  "
                HayError = True
            Else
                ' Any nonzero whole number is accepted; there is no upper limit.
                wOc11.O11Fact = CInt(TxtO11Fact.Text)
                If wOc11.O11Fact = 0 Then
                    TxtError = " La Cantidad MINIMA de Facturas No puede ser Ceros"
                    HayError = True
                End If
            End If
            If HayError Then
                TxtO11Fact.Focus()
            End If
        End If

        If Not HayError Then
            If TxtO11FacMes.Text = "" Then
                TxtO11FacMes.Text = "0"
            End If

            IN49 = IsNumeric(TxtO11FacMes.Text)
            If Not IN49 Then
                TxtError = " La Cantidad MAXIMA de MESES debe ser Numérica  "
                HayError = True
            Else
                wOc11.O11FacMes = CInt(TxtO11FacMes.Text)
                If wOc11.O11FacMes = 0 Then
                    TxtError = " La Cantidad MAXIMA de MESES No puede ser Ceros"
                    HayError = True
                End If
            End If
            If HayError Then
                TxtO11FacMes.Focus()
            End If
        End If

        Me.Cursor = Cursors.Default
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Attached to eight text boxes. Pasted text is not filtered here, but the IsNumeric checks in
    ''' ValidaResto still apply to it.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO11CostoD.KeyPress, TxtO11CostoH.KeyPress, TxtO11TpoRep.KeyPress, TxtO11FSegr.KeyPress, TxtO11Ciclo.KeyPress, TxtO11Fact.KeyPress, TxtO11FacMes.KeyPress, TxtO11Meses.KeyPress
        Dim keyAscii = AscW(e.KeyChar)
        ' Only digits and backspace get through. A decimal point or minus sign cannot be
        ' typed, so entered values are whole numbers.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or keyAscii = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub ComboMesesVta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboMesesVta.SelectedIndexChanged
        ' The first three characters of the selected item are assigned to O11Meses through an
        ' implicit conversion, so the item text must begin with a value that property accepts.
        wOc11.O11Meses = ComboMesesVta.SelectedItem.substring(0, 3)
        TxtO11Meses.Text = wOc11.O11Meses
    End Sub

    ''' <summary>
    ''' On a validation error, the form stays open with the message shown and the failing field
    ''' focused.
    ''' </summary>
    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        HayError = False
        ValidaResto()
        If HayError Then
            Exit Sub
        End If
        wOc11.GrabaReg()
        Me.Close()
    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        HayError = False
        ValidaResto()
        If HayError Then
            Exit Sub
        End If
        wOc11.ModificarReg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Delete skips ValidaResto and removes the record through EliminaReg before closing.
    ''' </summary>
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        HayError = False

        wOc11.EliminaReg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving. Values that a validation pass already wrote into wOc11 stay on that
    ''' object.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
