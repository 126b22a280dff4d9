' Shows a read-only dialog for one accounting voucher, looked up by its ID. ContCH1405a reads the
' voucher header through clCon14. ArmaDatos14 fills the header labels. BuscarCon15 then reads the
' voucher's movement lines through clCon15, and ArmaDatos15 formats them into the grid before the
' form is shown modally. Both steps read the header held in ww14, so the header must be loaded
' first. If no header is found, a message is shown and the form is closed instead of displayed.
Imports LanmedexComun
Imports HsUtil
Public Class CH1405a
#Region "Propiedades 0"
    Dim ww14 As clCon14
    Dim ww15 As clCon15

    Dim Titulo As String
    Dim TxtError As String
    Dim IN49 As Boolean

    Dim w14Cpb As String = " "
    Dim w14st1 As String = " "
    Dim w14st2 As String = " "
    Dim w14Sys As String = " "
    Dim w14User As String = " "

    Dim w08Nom As String

    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim wrkDate As Date
#End Region
    ''' <summary>
    ''' ShowDialog blocks until the user closes the form. The function returns "Ok" whether or not
    ''' the voucher existed, so callers cannot tell the two cases apart from the result.
    ''' </summary>
    Public Function ContCH1405a(ByVal pIde As Object) As String
        Titulo = Me.Name & ": Consulta Comprobantes de Contabilidad "
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        ww14 = New clCon14
        ww14.C14IdeCpb = pIde
        ww14.LeeReg()

        If ww14.Existe Then
            Me.Cursor = Cursors.WaitCursor
            ArmaDatos14()
            BuscarCon15()
            Me.Cursor = Cursors.Default
            Me.ShowDialog()
        Else
            TxtError = " El I.D. del Comprobante solicitado, NO EXISTE "
            MessageBox.Show(TxtError, Titulo,
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()

        End If
        Return "Ok"
    End Function

    Private Sub ArmaDatos14()

        LblTit.Text = LblTit.Text & vbCrLf & ConDTMem.wCon01c.C01Nom.Trim

        ' Status codes outside the listed ones are shown as the raw code followed by ":Error"
        ' rather than raising an exception.
        Select Case ww14.C14St1
            Case "1" : w14st1 = "Actualizado"
            Case "2" : w14st1 = "Anulado"
            Case "3" : w14st1 = "Pendiente"
            Case "4" : w14st1 = "Descuadrado"
            Case "9" : w14st1 = "En Proceso"
            Case Else : w14st1 = ww14.C14St1 & ":Error"
        End Select

        Select Case ww14.C14St2
            Case "1" : w14st2 = "Manual"
            Case "2" : w14st2 = "Automatico"
            Case "4" : w14st2 = "Fijo"
            Case Else : w14st2 = ww14.C14St2 & ":Error"
        End Select

        wrkDate = ww14.C14Feh
        LblFecha.Text = String.Format("{0:MMM-dd-yyyy}", wrkDate) & ", Ejercicio: " & ww14.C14Ejr.ToString & ", Periodo: " & ww14.C14Pdo.ToString

        ' Pads with six zeros, then keeps the last seven characters. For example, 42 becomes
        ' "00000042" and then "0000042". A number longer than seven digits keeps only its last
        ' seven.
        w14Cpb = "000000" & ww14.C14CPB.ToString
        If w14Cpb.Length > 7 Then w14Cpb = w14Cpb.Substring(w14Cpb.Length - 7, 7)
        ' The type name used in the label below comes back through w08Nom.
        TxtError = ConDTMem.DameTipCpb(ww14.C14Tip, w08Nom)
        LblCpb.Text = ww14.C14Tip & "-" & w14Cpb & ",  Tipo: " & w08Nom.Trim
        LblAuto.Text = "Nro. Con.: " & ww14.C14Nro
        LblIdeCpb.Text = "I.D.Unico:" & ww14.C14IdeCpb

        w14Sys = ww14.C14Sys.Trim
        ' A blank system or user field is replaced with default display text.
        If w14Sys.Length < 1 Then w14Sys = "Contabilidad"
        w14User = ww14.C14User.Trim
        If w14User.Length < 1 Then w14User = "Automatico"

        LblMemo.Text = ww14.C14Cod.ToString & "-" & ww14.C07Nom.Trim
        LblSys.Text = "Sistema: " & w14Sys & " "

        wrkDate = ww14.C14FehM
        LblOperador.Text = w14User & ", Dia: " & String.Format("{0:MMM-dd-yyyy}", wrkDate)

        LblBs.Text = "Mn. " & Format(ww14.C14Mon, "##,##0.00")
        LblUs.Text = "Us. " & Format(ww14.C14MonD, "##,##0.000000")

        LblStatus.Text = "(" & w14st1 & ") (" & w14st2 & ")"

    End Sub
#Region "Movimientos"
    Private Sub BuscarCon15()
        ww15 = New clCon15
        ww15.C15IdeCpb = ww14.C14IdeCpb
        ' The read uses the voucher ID with movement ID 0. The rows it returns land in Dt15, which
        ' ArmaDatos15 formats.
        ww15.C15IdeMov = 0
        ww15.LeeReg()

        ArmaDatos15()
    End Sub
    Private Sub ArmaDatos15()
        Dim Txt As String
        Dim wMon As Decimal
        Dim TotD As Decimal = 0
        Dim TotH As Decimal = 0

        ' Display columns are rewritten inside the DataTable itself, so the bound grid shows the
        ' formatted strings.
        For Each z In ww15.Dt15.Rows
            'Formatos
            Txt = z("C15AuxL")
            ' A code starting with "00" is blanked. Otherwise a hyphen is inserted after two
            ' characters, so "0512" becomes "05-12". Values shorter than two characters make
            ' Substring throw.
            If Txt.Substring(0, 2) = "00" Then
                Txt = " "
            Else
                Txt = Txt.Insert(2, "-")
            End If
            z("C15AuxL") = Txt

            Txt = z("C15CdcL")
            If Txt.Substring(0, 2) = "  " Then
                Txt = " "
            Else
                Txt = Txt.Insert(2, "-")
            End If
            z("C15CdcL") = Txt

            ' The amount goes to the debit column when C15DoH is "D" and to credit otherwise. It
            ' is also added to the matching total shown below.
            wMon = z("C15Mon")
            Txt = Format(wMon, "##,##0.00")

            'Colocar el monto en el Debe o Haber
            If z("C15DoH") = "D" Then
                z("C15MDeb") = Txt
                z("C15MHab") = " "
                TotD = TotD + wMon
            Else
                z("C15MHab") = Txt
                z("C15MDeb") = " "
                TotH = TotH + wMon
            End If

        Next

        ' Turning off auto-generation limits the grid to its designed columns.
        DGCon15.AutoGenerateColumns = False
        DGCon15.DataSource = ww15.Dt15
        LblCanReg.Text = "Cantidad de Asientos: " & ww15.Dt15.Rows.Count

        LblDeb.Text = "D: " & Format(TotD, "#,##0.00")
        LblHab.Text = "H: " & Format(TotH, "#,##0.00")
    End Sub
#End Region
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
