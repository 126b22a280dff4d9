' Windows form for querying fixed voucher records in table Con18CPB for the current company,
' filtered by type, fiscal year, period, voucher number and system code. A search runs
' BuscarCon18CPB, either from the button or after a type is picked by double-clicking the type
' box. BuscarCon18CPB clears HayError, then calls four validators in a fixed order; each one fills
' TxtError and sets HayError, which skips the later validators. The Sav* fields carry the parsed
' criteria from the validators into the filter, and ArmaDG formats the display columns before
' binding the grid. A double-click on the grid overwrites those fields with the chosen row and
' closes the form.
Imports SaguComun

Public Class CH1806a
    Dim Programa As String = "CH1806a"
    Dim DTCon18 As DataTable
    Dim DTwrk As DataTable
    Dim strTabla, strCampos, strFiltro, strOrden As String
    Dim strRetorno, AreaRetorno As String
    Dim MatrizRetorno() As String
    Dim Titulo As String = " CH1806a: Consulta Comprobantes Fijos "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim FechaHoy As Date = Date.Now

    Dim SavCia, SavEjr, SavPdo, SavTip, SavCpb As Integer
    Dim SavSys As String

    ''' <summary>
    ''' Ignores pTip and pCpb, shows a not-implemented notice whose OK/Cancel result is never
    ''' examined, and closes the form either way.
    ''' </summary>
    Public Sub ContCH1806a(pTip As Integer, pCpb As Integer)

        TxtError = "Asientos FIJOS" & vbCrLf &
                   "Proceso no implementado"
        Dim result As DialogResult = MessageBox.Show(TxtError, Titulo,
                                                     MessageBoxButtons.OKCancel,
                                                     MessageBoxIcon.Information)
        Me.Close()
    End Sub
    ''' <summary>
    ''' A blank or zero type means all types. Any other type is looked up in CON08 under SavCia, so
    ''' SavCia must already be loaded, as BuscarCon18CPB does before calling this. If no row is
    ''' found, the error flag is set and focus returns to the type box.
    ''' </summary>
    Private Sub BuscaTipoCpb()

        If TxtC18TIP.Text = "" Then SavTip = 0 Else SavTip = CInt(TxtC18TIP.Text)
        If SavTip = 0 Then
            TxtC18TIP.Text = ""
            LblNamTip.Text = "Todos Los Tipos de Comprobante"
        Else
            strTabla = "CON08"
            strCampos = "C08NOM"
            strFiltro = "C08CIA=" & SavCia & " and C08TIP=" & SavTip
            DTwrk = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
            If DTwrk.Rows.Count < 1 Then
                LblNamTip.Text = ""
                TxtError = "No Existe el Tipo Comprobante"
                HayError = True
                TxtC18TIP.Focus()
            Else
                LblNamTip.Text = DTwrk.Rows(0).Item("C08NOM")
            End If
        End If

    End Sub
    ''' <summary>
    ''' A blank or zero year means no year filter. Otherwise the year must lie between 1980 and 2051
    ''' inclusive: 1979 fails and 2051 passes. The period is checked only when the year passed, and
    ''' is rejected only above 55.
    ''' </summary>
    Private Sub ValidaEyP()

        If TxtC18Ejr.Text = "" Then SavEjr = 0 Else SavEjr = CInt(TxtC18Ejr.Text)
        If SavEjr = 0 Then
            TxtC18Ejr.Text = ""
        Else
            If SavEjr < 1980 Or SavEjr > 2051 Then
                TxtError = "Ejercicio Errado o Fuera de Rango"
                HayError = True
                TxtC18Ejr.Focus()
            End If
        End If

        If Not HayError Then
            If TxtC18Pdo.Text = "" Then SavPdo = 0 Else SavPdo = CInt(TxtC18Pdo.Text)
            If SavPdo = 0 Then
                TxtC18Pdo.Text = ""
            Else
                If SavPdo > 55 Then
                    TxtError = "Periodo Errado o Fuera de Rango"
                    HayError = True
                    TxtC18Pdo.Focus()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Zero means no voucher filter. The limit of 9999999 allows at most seven digits, which
    ''' matches the seven-digit padding in ArmaDG, so 10000000 is rejected.
    ''' </summary>
    Private Sub ValidaComprobante()

        If TxtC18Cpb.Text = "" Then SavCpb = 0 Else SavCpb = CInt(TxtC18Cpb.Text)
        If SavCpb = 0 Then
            TxtC18Cpb.Text = ""
        Else
            If SavCpb > 9999999 Then
                TxtError = "Comprobante Errado o Fuera de Rango"
                HayError = True
                TxtC18Cpb.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' The system code is trimmed and upper-cased before its length is checked. The "no criteria"
    ''' test includes SavCia, which is loaded from the current company, so it fires only when that
    ''' company value is also zero.
    ''' </summary>
    Private Sub ValidaSys()

        SavSys = TxtC18Sys.Text.Trim.ToUpper
        If SavSys.Length > 3 Then
            TxtError = "Sistema Errado. Maximo tres(3) caracteres"
            HayError = True
            TxtC18Sys.Focus()
        Else
            If SavCpb = 0 And SavCia = 0 And SavEjr = 0 And SavPdo = 0 And SavTip = 0 And
                SavSys = "" Then
                TxtError = " Debe colocar algun criterio de busqueda, ya que de lo contrario  se " & vbCrLf &
                           " pudieran seleccionar demasiados registros, haciendo muy lento el Sistema " & vbCrLf &
                           " para el resto de los usuarios.  " & vbCrLf &
                           "Recomendamos usar Ejercicio y Período. "
                HayError = True
                TxtC18TIP.Focus()
            End If
        End If

    End Sub
    Private Sub BuscarCon18CPB()

        ' Clears the flag left by an earlier search; otherwise a past error would skip every
        ' validator and block each later search.
        HayError = False
        SavCia = ConDTMem.wCon01c.C01Cia
        If Not HayError Then BuscaTipoCpb()
        If Not HayError Then ValidaEyP()
        If Not HayError Then ValidaComprobante()
        If Not HayError Then ValidaSys()

        If HayError Then
            MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        strTabla = "Con18CPB"

        ' The blank literal columns C18CpbX and C18Eyp1-3 are placeholders in the result table
        ' that ArmaDG fills with formatted text.
        strCampos = "C18Tip, C18Cpb, ' ' as C18CpbX, C18Fl1, C18Fl2, "
        strCampos += "C18Ej1, C18Pd1, ' ' as C18Eyp1, C18Ej2, C18Pd2, ' ' as C18Eyp2, C18Ej3, C18Pd3, ' ' as C18Eyp3, "
        strCampos += "C18Sys, C18Mon, C18Can, C18Cpt, C18Mond, C18User, C18Fehm"

        ' The filter is always limited to the company, and each nonzero criterion adds one AND
        ' clause. For example, type 3 and year 2020 for company 1 gives "C18CIA=1 AND C18Tip=3 AND
        ' C18Ej1=2020". Year and period match only the first pair, C18Ej1 and C18Pd1.
        strFiltro = "C18CIA=" & SavCia
        If SavTip <> 0 Then strFiltro += " AND C18Tip=" & SavTip
        If SavCpb <> 0 Then strFiltro += " AND C18Cpb=" & SavCpb
        If SavEjr <> 0 Then strFiltro += " AND C18Ej1=" & SavEjr
        If SavPdo <> 0 Then strFiltro += " AND C18Pd1=" & SavPdo
        ' A substring match; single quotes in the code are doubled so they stay inside the SQL
        ' literal.
        If SavSys <> "" Then strFiltro += " AND C18Sys like '%" & SavSys.Replace("'", "''") & "%'"

        strOrden = "Order By C18TIP, C18CPB"

        ' The wait cursor stays on through reading and binding. The empty-result message appears
        ' after the now-empty grid is bound.
        Me.Cursor = Cursors.WaitCursor
        DTCon18 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        LblLeidos.Text = "Comprobantes: " & DTCon18.Rows.Count & " "
        ArmaDG()
        If DTCon18.Rows.Count < 1 Then
            TxtError = " No hay Registros Para Mostrar "
            MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Rewrites each row in place before binding. For example, type 5 and voucher 123 give
    ''' "05-0000123", and year 2023 with period 4 gives "2023-04". Only the period is padded, not
    ''' the year.
    ''' </summary>
    Private Sub ArmaDG()

        Dim pTip, pCpb, pEje, pPer As String

        For Each lin In DTCon18.Rows

            pTip = lin("C18Tip").ToString
            pCpb = lin("C18Cpb").ToString
            While pTip.Length < 2
                pTip = "0" & pTip
            End While
            While pCpb.Length < 7
                pCpb = "0" & pCpb
            End While
            lin("C18CpbX") = pTip & "-" & pCpb

            pEje = lin("C18Ej1").ToString
            pPer = lin("C18Pd1").ToString
            While pPer.Length < 2
                pPer = "0" & pPer
            End While
            lin("C18EyP1") = pEje & "-" & pPer

            pEje = lin("C18Ej2").ToString
            pPer = lin("C18Pd2").ToString
            While pPer.Length < 2
                pPer = "0" & pPer
            End While
            lin("C18EyP2") = pEje & "-" & pPer

            pEje = lin("C18Ej3").ToString
            pPer = lin("C18Pd3").ToString
            While pPer.Length < 2
                pPer = "0" & pPer
            End While
            lin("C18EyP3") = pEje & "-" & pPer

        Next

        DgCon18.DataSource = DTCon18

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        BuscarCon18CPB()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        ' Builds a "¬"-separated string from the company and type text, followed by three zero
        ' fields.
        AreaRetorno = TxtC18CIA.Text & "¬" & TxtC18TIP.Text
        AreaRetorno += "¬0¬0¬0"
        Me.Close()

    End Sub
    ''' <summary>
    ''' Copies year, period, type and voucher from the selected row into the Sav* fields. The form
    ''' closes even when the grid has no rows, and then these fields keep their earlier values.
    ''' </summary>
    Private Sub DgCon18_DoubleClick(sender As Object, e As EventArgs) Handles DgCon18.DoubleClick

        If DgCon18.RowCount > 0 Then
            If DgCon18.CurrentRow.Index >= 0 Then
                SavEjr = DgCon18.CurrentRow.Cells("C18Ej1").Value
                SavPdo = DgCon18.CurrentRow.Cells("C18Pd1").Value
                SavTip = DgCon18.CurrentRow.Cells("C18Tip").Value
                SavCpb = DgCon18.CurrentRow.Cells("C18Cpb").Value
            End If
        End If
        Me.Close()

    End Sub
    Private Sub BtnDetalle_Click(sender As Object, e As EventArgs) Handles BtnDetalle.Click

    End Sub
    ''' <summary>
    ''' Accepts only digits and backspace. The period, type and voucher boxes use the same rule.
    ''' </summary>
    Private Sub TxtC18Ejr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC18Ejr.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtC18Pdo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC18Pdo.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Calls ConCh0806a on a new CH0806a. When RetornoCh0806a is set, copies its C08TIP and C08NOM
    ''' into the type box and label, then searches right away.
    ''' </summary>
    Private Sub TxtC18TIP_DoubleClick(sender As Object, e As EventArgs) Handles TxtC18TIP.DoubleClick
        Dim Tip As New CH0806a
        Tip.ConCh0806a(0, Nothing)
        If Not Tip.RetornoCh0806a Is Nothing Then
            TxtC18TIP.Text = Tip.RetornoCh0806a.C08TIP
            LblNamTip.Text = Tip.RetornoCh0806a.C08NOM
            BuscarCon18CPB()
        End If

    End Sub

    Private Sub TxtC18TIP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC18TIP.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtC18CPB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC18Cpb.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
