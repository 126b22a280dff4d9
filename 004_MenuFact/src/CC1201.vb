' Drives a dialog for entering a collection record against a client. PrgCc1201 prepares the
' labels, the allowed issue-date range and the client-name autocomplete, then shows the form
' modally. Each lookup or refresh calls ValidaTodo, which rebuilds a ClClt12 record and runs the
' date, rate and client checks in that order, each skipped once HayError is set. MostrarError then
' shows the message and clears it. UsaAutoComplete stops the name box's TextChanged handler from
' re-running a lookup when the code clears that box.
Option Explicit On

Imports SaguFact
Imports System.Data.SqlClient
Public Class CC1201
    Dim wc11a As ClClt11 = Nothing
    ''' <summary>
    ''' Replaced with a new object on every ValidaTodo call, so values never carry over between
    ''' validations.
    ''' </summary>
    Dim wc12a As ClClt12 = Nothing
    Dim PrgTitulo As String = " - Registro de Cobranza "
    Dim TxtError As String = ""
    ''' <summary>
    ''' Set to False while the code clears the name box, so BoxNamClt_TextChanged skips its lookup.
    ''' </summary>
    Dim UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Shared by every validation step; the first step that fails sets it, and the later steps are
    ''' skipped.
    ''' </summary>
    Dim HayError As Boolean
    Dim FechaIniMes As String = " "
    Dim FechaWrk As Date

    Public Sub PrgCc1201()

        Me.Text = Me.Name & " Operador: " & _
                  SegSagu.Wp03a.P03aNIV & _
                  ", Nivel: " & SegSagu.Wp03a.P03aNIV

        LblCiaNam.Text = FacDTMem.ww01a.I01Nom.Trim()
        LblAgeNam.Text = FacDTMem.ww02a.I02Age.ToString & "-" & FacDTMem.ww02a.I02Nam.Trim()

        FechaWrk = FacDTMem.ww01a.I01Finmes
        ' The day after the stored month end is the first day of the open month, and it becomes
        ' the earliest allowed issue date.
        FechaWrk = FechaWrk.AddDays(1)
        FechaIniMes = String.Format("{0:yyyy-MM-dd}", FechaWrk)
        DtpC12Femi.MaxDate = FacDTMem.ww00a.I00Hoy
        ' If today is before that first day, both ends of the range are today, so only today can
        ' be picked.
        If FacDTMem.ww00a.I00Hoy < FechaWrk Then
            DtpC12Femi.MinDate = FacDTMem.ww00a.I00Hoy
        Else
            DtpC12Femi.MinDate = FechaIniMes
        End If
        DtpC12Femi.Value = FacDTMem.ww00a.I00Hoy
        TxtInicioMes.Text = "Mes en curso: " & String.Format("{0:MMM-dd-yyyy}", FechaWrk)

        If FacDTMem.wwC01 Is Nothing Then
            FacDTMem.CargarClt01()
        End If

        ' The autocomplete list is built only once and reused by later openings of the form.
        If FacDTMem.wwC01.ACClt01 Is Nothing Then
            FacDTMem.wwC01.Crear_Nombres_Clientes()
        End If

        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = FacDTMem.wwC01.ACClt01

        HayError = False

        ' Modal, so PrgCc1201 does not return until the form is closed.
        ShowDialog()


    End Sub
    Private Sub ValidaTodo()
        wc12a = New ClClt12
        wc12a.C12Cia = FacDTMem.ww01a.I01Cia
        wc12a.C12Age = FacDTMem.ww02a.I02Age

        ' Reset here so an error from an earlier run does not block this one.
        HayError = False

        If Not HayError Then
            ValidaFecha()
        End If
        If Not HayError Then
            Validar_Tasa()
        End If
        If Not HayError Then
            ValidaClt()
        End If

        ' Runs even when nothing failed, so a successful pass replaces an old message with an
        ' empty one.
        MostrarError()

    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub ValidaFecha()

        ' Operators above level 2 cannot backdate: the picker is forced to today and locked.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            DtpC12Femi.Value = FacDTMem.ww00a.I00Hoy
            DtpC12Femi.Enabled = False
        End If

        FechaWrk = DtpC12Femi.Value.Date
        ' Stored as yyyy-MM-dd text, and Validar_Tasa uses that text as its lookup key.
        wc12a.C12Femi = String.Format("{0:yyyy-MM-dd}", FechaWrk)

        If HayError Then
            DtpC12Femi.Focus()
        Else
            TxtCodClt.Focus()
        End If

    End Sub

    Private Sub Validar_Tasa()

        If FacDTMem.wwMny Is Nothing Then

            FacDTMem.Cargar_Nu67Mny()
        End If
        FacDTMem.wwMny.UbicarEnDt(2, wc12a.C12Femi)
        ' Rounded to two decimals, so a rate of 36.4567 is stored as 36.46.
        wc12a.C12Tasa = Math.Round(FacDTMem.wwMny.U67Chg, 2)
        TxtTasaDia.Text = "Tasa del Dia: " & Format(wc12a.C12Tasa, "N2")

    End Sub

    Private Sub ValidaClt()
        If FacDTMem.wwC01 Is Nothing Then
            FacDTMem.CargarClt01()
        End If
        ' Cleared first, so empty or non-numeric input leaves 0, which is reported as a missing
        ' code.
        FacDTMem.wwC01.C01Cod = 0
        If IsNumeric(TxtCodClt.Text) Then
            FacDTMem.wwC01.C01Cod = CInt(TxtCodClt.Text)
        End If

        If FacDTMem.wwC01.C01Cod = 0 Then
            TxtError = "Debe Colocar el Codigo del Cliente"
            HayError = True
            TxtCodClt.Focus()
            Exit Sub
        End If
        FacDTMem.wwC01.UbicarEnDt_Por_Codigo(FacDTMem.wwC01.C01Cod, FacDTMem.wwC01.C01Nam)
        If Not FacDTMem.wwC01.Existe Then
            TxtError = "No existe un cliente con el codigo: " & TxtCodClt.Text
            HayError = True
            TxtCodClt.Focus()
            Exit Sub
        Else
            UsaAutoComplete = True
            ' Setting this text raises BoxNamClt_TextChanged with the flag True.
            BoxNamClt.Text = FacDTMem.wwC01.C01Nam.Trim()
        End If

    End Sub
    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim keyAscii As Char = e.KeyChar
        ' Only digits and backspace reach the box; every other key is swallowed.
        If (keyAscii >= "0"c AndAlso keyAscii <= "9"c) Or keyAscii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Typing a code clears any shown name, with the flag off so clearing it starts no lookup.
        If BoxNamClt.Text.Length > 0 Then
            UsaAutoComplete = False
            BoxNamClt.Text = ""
            UsaAutoComplete = True
        End If
    End Sub

    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged

        Dim wTxt As String = ""
        Dim wCod As Integer = 0
        Dim WNam As String = ""

        If UsaAutoComplete Then
            ' Only text longer than 10 characters is treated as a chosen autocomplete entry and
            ' split into name and code.
            If BoxNamClt.Text.Length > 10 Then
                wTxt = BoxNamClt.Text
                FacDTMem.wwC01.SeparaAcClt01(wTxt, WNam, wCod)
                If wCod > 0 Then
                    TxtCodClt.Text = wCod
                    ValidaTodo()
                End If
            End If
        End If
        ' Restored on every call, so a suppressed change affects only one event.
        UsaAutoComplete = True

    End Sub
    Private Sub BtnDirAge_Click(sender As Object, e As EventArgs) Handles BtnDirAge.Click

        Dim wgrid As New IN0206a
        wgrid.PrgIn0206a(Nothing)

        If wgrid.RetornoIN0206a Is Nothing Then
            Exit Sub
        End If

        ' Only the label changes; ValidaTodo still takes the agency from FacDTMem.ww02a.
        LblAgeNam.Text = wgrid.RetornoIN0206a.I02AGE & "-" & wgrid.RetornoIN0206a.I02NAM
        ValidaTodo()

    End Sub

    Private Sub BtnDirClt_Click(sender As Object, e As EventArgs) Handles BtnDirClt.Click

        ' The form is hidden while the client search runs and shown again after it returns.
        Me.Visible = False

        Dim wTitulo As String = ""
        Dim wNam As String = ""

        Dim wClt As New CC0106b
        wClt.FactCC0106b(wTitulo)

        Me.Visible = True

        If wClt.RetornoCC0106b Is Nothing Then
            Exit Sub
        End If
        ' A returned client fills the code, and validation then finds the name.
        TxtCodClt.Text = wClt.RetornoCC0106b.C01COD
        ValidaTodo()

    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
        If HayError Then
            Exit Sub
        End If

    End Sub

    Private Sub BtnCc1406_Click(sender As Object, e As EventArgs) Handles BtnCc1406.Click

        Me.Visible = False
        Dim wGrid As New CC1406a
        wGrid.PrgCC1406a(FacDTMem.ww01a.I01Cia, FacDTMem.ww02a.I02Age)
        Me.Visible = True

    End Sub
    Private Sub BtnCc1506_Click(sender As Object, e As EventArgs) Handles BtnCc1506.Click

        Me.Visible = False
        Dim wGrid As New CC1506a
        wGrid.PrgCc1506a()

        Me.Visible = True

    End Sub
    Private Sub BtnCc1106a_Click(sender As Object, e As EventArgs) Handles BtnCc1106a.Click

        Me.Visible = False
        Dim wGrid As New CC1106a
        wGrid.PrgCC1106a(FacDTMem.ww01a.I01Cia, FacDTMem.ww02a.I02Age)

        Me.Visible = True

        If wGrid.RetornoCC1106a Is Nothing Then
            Exit Sub
        End If
        ' Only the code is filled; validation waits for a refresh or another lookup.
        TxtCodClt.Text = wGrid.RetornoCC1106a.C11Clt


    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


    End Sub

End Class
