' Windows form that gathers a collection date and a payer code before handing a filled ClClt12a
' record to Cc1201b. PrgCc1201a loads company and agency from ClinDTMem, limits the date picker,
' and shows the form modally. A payer can be typed as digits, chosen in the Ge1106a search, or
' picked by name autocomplete. Each path puts the code in TxtCodClt and calls ValidaTodo, which
' sets HayError and TxtError for MostrarError. UsaAutoComplete lets code-driven changes to
' BoxNamClt skip the name lookup.
Imports SaguComun

Public Class Cc1201a
    Private wg10b As ClGes10 = Nothing
    Private wc12a As ClClt12a = Nothing

    Private PrgTitulo As String = " - Registro de Cobranza "
    Private TxtError As String = ""
    Private UsaAutoComplete As Boolean = True
    Private HayError As Boolean
    ''' <summary>
    ''' Text form (yyyy-MM-dd) of the first day of the open month.
    ''' </summary>
    Private FechaIniMes As String = " "
    ''' <summary>
    ''' Working date shared by PrgCc1201a and ValidaFecha.
    ''' </summary>
    Private FechaWrk As Date
    Public Function PrgCc1201a() As String

        Me.Text = Me.Name & " Operador: " & SegSagu.Wp03a.P03aNombre & ", Nivel: " &
            CStr(SegSagu.Wp03a.P03aNIV)

        TxtCIANro.Text = ClinDTMem.wg01.G01CIA.ToString
        LblCiaNam.Text = ClinDTMem.wg01.G01NAM.Trim
        TxtAGENro.Text = ClinDTMem.wg02.G02AGE.ToString
        LblAgeNam.Text = ClinDTMem.wg02.G02NAM.Trim

        ' The day after G01FinMes is the first day of the open month.
        FechaWrk = CDate(ClinDTMem.wg01.G01FinMes)
        FechaWrk = FechaWrk.AddDays(1)
        FechaIniMes = String.Format("{0:yyyy-MM-dd}", FechaWrk)

        DtpC12Feh.MaxDate = CDate(ClinDTMem.wg00.G00Hoy)
        ' MinDate may not exceed MaxDate. If today is before the month start, only today can be
        ' picked. Otherwise the range runs from the month start to today.
        If CDate(ClinDTMem.wg00.G00Hoy) < FechaWrk Then
            DtpC12Feh.MinDate = CDate(ClinDTMem.wg00.G00Hoy)
        Else
            DtpC12Feh.MinDate = CDate(FechaIniMes)
        End If

        DtpC12Feh.Value = CDate(ClinDTMem.wg00.G00Hoy)

        TxtInicioMes.Text = "Mes en curso: " & String.Format("{0:MMM-dd-yyyy}", FechaWrk)

        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        HayError = False
        ' Blocks until the form closes, and the function returns "Ok" whatever happened.
        Me.ShowDialog()
        Return "Ok"
    End Function
    ''' <summary>
    ''' Builds a new record on every call, so no payer from an earlier check carries over. The date
    ''' check runs before the payer check.
    ''' </summary>
    Private Sub ValidaTodo()
        wc12a = New ClClt12a
        wc12a.C12Cia = ClinDTMem.wg01.G01CIA
        wc12a.C12Age = ClinDTMem.wg02.G02AGE

        HayError = False
        If Not HayError Then
            ValidaFecha()
        End If

        If Not HayError Then
            ValidaClt()
        End If

        MostrarError()
    End Sub
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If
        ' Clearing the text means the next call shows only new messages.
        TxtError = ""
    End Sub
    Private Sub ValidaFecha()

        ' Operators above level 2 cannot pick a date. It is forced to today and the picker is
        ' locked.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            DtpC12Feh.Value = CDate(ClinDTMem.wg00.G00Hoy)
            DtpC12Feh.Enabled = False
        End If

        FechaWrk = DtpC12Feh.Value.Date
        wc12a.C12Feh = String.Format("{0:yyyy-MM-dd}", FechaWrk)

        If HayError Then
            DtpC12Feh.Focus()
            Exit Sub
        End If

        TxtCodClt.Focus()

    End Sub
    Private Sub ValidaClt()

        wg10b = New ClGes10

        wc12a.C12Clt = 0
        wc12a.G11NamClt = ""

        ' Non-numeric text never sets G10Cod, and a code of zero is treated as no entry.
        If IsNumeric(TxtCodClt.Text) Then
            wg10b.G10Cod = CInt(TxtCodClt.Text)
        End If

        If wg10b.G10Cod = 0 Then
            TxtError = "Enter The Payer Code or Name Please"
            HayError = True
            Exit Sub
        End If

        wg10b.LeeReg()

        ' The record gets a code and a name only when the lookup finds the payer. Otherwise both
        ' stay at 0 and "".
        If wg10b.Existe Then
            wc12a.C12Clt = wg10b.G10Cod
            wc12a.G11NamClt = wg10b.G11NamApe.Trim
            UsaAutoComplete = True
            BoxNamClt.Text = wg10b.G11NamApe.Trim
        Else
            TxtError = "The Customer Code Does Not Exist."
            HayError = True
            TxtCodClt.Focus()
        End If
    End Sub
    Private Sub TxtCodClt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim codAscii As Char = e.KeyChar

        ' Only digits and backspace reach the box. Any other key is marked handled and dropped.
        If (codAscii >= "0"c AndAlso codAscii <= "9"c) Or codAscii = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Typing a code clears the name box. The flag is off while clearing, so TextChanged skips
        ' the name lookup.
        If BoxNamClt.Text.Length > 0 Then
            UsaAutoComplete = False
            BoxNamClt.Text = ""
            UsaAutoComplete = True
        End If
    End Sub
    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged
        Dim TxtNamote As String
        Dim Tx1 As String = ""
        Dim Tx2 As String = ""
        Dim mNroVend As Integer

        If UsaAutoComplete Then
            ' The lookup runs only after more than 10 characters. It triggers validation only when
            ' SeparaNamApeCod returns a positive code.
            If BoxNamClt.Text.Length > 10 Then
                TxtNamote = BoxNamClt.Text
                mNroVend = 0
                ClinDTMem.SeparaNamApeCod(TxtNamote, Tx1, Tx2, mNroVend)
                If mNroVend > 0 Then
                    TxtCodClt.Text = CStr(mNroVend)
                    ValidaTodo()
                End If
            End If
        End If
        ' Reset after every change, so a single suppression lasts for one change only.
        UsaAutoComplete = True
    End Sub
    Private Sub BtnDirClt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDirClt.Click

        ' The form is hidden while the search form is open.
        Me.Visible = False

        Dim mg10Tb As Integer = 81
        Dim mTxt1 As String = ""
        Dim mTxt2 As String = ""

        Dim wrg10b As New Ge1106a
        wrg10b.PrgGe1106a(mg10Tb, mTxt1, mTxt2)

        Me.Visible = True

        ' Nothing means the search closed without a selection.
        If wrg10b.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If

        TxtCodClt.Text = CStr(wrg10b.RetornoGe1106a.G10Cod)

        ValidaTodo()

    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
        ' Cc1201b opens only when both checks passed, and it receives the validated record.
        If Not HayError Then
            Dim wfCc1201b As New Cc1201b
            wfCc1201b.PrgCc1201b(wc12a)
            BoxNamClt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' This button and the next two hide the form while the called program runs, then show it
    ''' again.
    ''' </summary>
    Private Sub Btn1106_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn1106.Click
        Me.Visible = False
        Dim wfCc1106b As New Cc1106b
        wfCc1106b.PrgCc1106b()
        Me.Visible = True
    End Sub
    Private Sub BtnCc1106a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCc1106a.Click
        Me.Visible = False
        Dim wfCc1106a As New Cc1106a
        wfCc1106a.PrgCc1106a()
        Me.Visible = True

    End Sub
    Private Sub BtnCc1206_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCc1206.Click
        Me.Visible = False
        Dim wfCc1206a As New Cc1206a
        wfCc1206a.PrgCc1206a()
        Me.Visible = True

    End Sub
    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
