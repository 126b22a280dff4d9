' Generates and stores the accounting periods of one fiscal year for the current company.
' MantCh0201a fills the form from the shared wCon01c and wCon02e objects, loads the year's
' existing periods and shows the dialog modally. On insert, Comun1 steps through period numbers 1
' to the company's period count. For each one, Suma_Dias advances the FechaIni/FechaFin pair and
' Comun2 writes the record, then a period 0 spanning the whole year is written. The dates are
' form-level state, so Suma_Dias relies on FechaFin still holding the previous period's end.
Imports System.Data.SqlClient
Imports SaguComun.ConMod
Imports SaguComun.ConDTMem
Imports SaguComun.SegSagu
Imports SaguComun.ParaMensajes
Imports SaguComun.Mensajes
Imports SaguComun.FuncionesGenerales
Imports SaguComun.ConDatos
Imports SaguComun.ClaseMeses
Imports SaguComun.ParaError

Public Class CH0201a
    Private PrgTitulo As String = ": Incorporación y Modificación de Períodos Contables "
    Private TxtError As String
    Private HayError As Boolean
    Dim FechaHoy As Date = Date.Now
    Dim FechaIniEjr, FechaFinEjr As Date
    Dim FechaIni, FechaFin As Date
    Dim wDato As String
    Dim w1erMes As String = "0"
    Dim wC01CAN, wC02Ejr As Integer
    Public Function MantCh0201a(ByVal pEjr As String) As String
        Me.Text = Me.Text + ", Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        PrgTitulo = Me.Name & PrgTitulo
        TxtCIA.Text = CStr(ConDTMem.wCon01c.C01Cia) & " - " & ConDTMem.wCon01c.C01Nom
        wC02Ejr = pEjr
        TxtC02EJR.Text = wC02Ejr
        TxtC01CAN.Text = ConDTMem.wCon01c.C01Can
        wDato = CStr(wC02Ejr) & "-01-01"
        ' The picker cannot go before 1 January of the fiscal year; the "yyyy-01-01" string is
        ' converted implicitly to a Date.
        DtpC02FEHD.MinDate = wDato
        DtpC02FEHD.Value = wDato
        BuscaCon02()
        ShowDialog()
        Return "Ok"
    End Function
    Private Sub BuscaCon02()
        ConDTMem.wCon02e.Ubicar_EyP(wC02Ejr, 0)
        Dg02.AutoGenerateColumns = False
        Dg02.DataSource = ConDTMem.wCon02e.DtVi
        ' If the year has no periods, only insertion (with Panel1) is offered; otherwise only
        ' deletion is.
        If ConDTMem.wCon02e.DtVi.Rows.Count < 1 Then
            BtnEliminar.Visible = False
            Panel1.Visible = True
        Else
            BtnInsertar.Visible = False
            Panel1.Visible = False
        End If
    End Sub
    Private Sub BtnInsertar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInsertar.Click
        Comun1()
        TxtError = " Registros Incorporados correctamente "
        If Not HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub
    Private Sub BtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        ConDTMem.wCon02e.C02Pdo = 0
        ConDTMem.wCon02e.EliminaReg()
        TxtError = " Registro Eliminado correctamente "
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
    Private Sub Comun1()
        FechaIniEjr = DtpC02FEHD.Value
        ' Starting one day before the year start lets Suma_Dias derive the first period's start as
        ' FechaFin plus one day.
        FechaFin = FechaIniEjr.AddDays(-1)
        wC01CAN = ConDTMem.wCon01c.C01Can
        ConDTMem.wCon02e.C02Cia = ConDTMem.wCon01c.C01Cia
        ConDTMem.wCon02e.C02Ejr = wC02Ejr
        For I As Integer = 1 To wC01CAN
            ConDTMem.wCon02e.C02Pdo = I
            Suma_Dias()
            Comun2()
        Next
        ' Period 0 is written last, from the year start to the end of the final period, which
        ' Comun2 left in FechaFinEjr.
        ConDTMem.wCon02e.C02Pdo = 0
        FechaIni = FechaIniEjr
        FechaFin = FechaFinEjr
        Comun2()
    End Sub
    Private Sub Comun2()
        ' The record's year, month and day come from the period's end date.
        ConDTMem.wCon02e.C02Ano = FechaFin.Year
        ConDTMem.wCon02e.C02Mes = FechaFin.Month
        ConDTMem.wCon02e.C02Dia = FechaFin.Day
        ConDTMem.wCon02e.C02FehD = String.Format("{0:yyyy-MM-dd}", FechaIni)
        ConDTMem.wCon02e.C02FehH = String.Format("{0:yyyy-MM-dd}", FechaFin)
        ConDTMem.wCon02e.GrabaReg()
        FechaFinEjr = FechaFin
    End Sub
    Private Sub Suma_Dias()
        FechaIni = FechaFin.AddDays(1)
        If wC01CAN = 12 Then
            ' Months are counted from the year start, not from the previous end, so month lengths
            ' cause no drift. For a 15 Jan start, period 2 begins 15 Feb (offset 1), so 15 Jan
            ' plus 2 months is 15 Mar, minus one day is 14 Mar.
            FechaFin = FechaIniEjr.AddMonths((FechaIni.Year - FechaIniEjr.Year) * 12 + FechaIni.Month - FechaIniEjr.Month + 1)
            FechaFin = FechaFin.AddDays(-1)
        ElseIf wC01CAN = 24 Then
            If FechaIniEjr.Day = 1 Then
                ' This is the second half of a month. The 15th plus 17 days always lands in the
                ' next month, and the loop steps back to the current month's last day: 15 Feb 2023
                ' plus 17 is 4 Mar, back to 28 Feb.
                If FechaIni.Day = 16 Then
                    Dim Mes As Integer = FechaFin.Month
                    FechaFin = FechaFin.AddDays(17)
                    While Mes <> FechaFin.Month
                        FechaFin = FechaFin.AddDays(-1)
                    End While
                Else
                    ' The previous end is a month's last day, so 15 days later is the 15th.
                    FechaFin = FechaFin.AddDays(15)
                End If
            Else
                FechaFin = FechaFin.AddDays(15)
                ' An even period (the second half of a month) ends the day before the start day of
                ' the next month. For a start on the 10th, Jan 25 to Feb 9.
                If ConDTMem.wCon02e.C02Pdo Mod 2 = 0 Then
                    FechaFin = FechaIniEjr.AddMonths(ConDTMem.wCon02e.C02Pdo \ 2).AddDays(-1)
                End If
                Exit Sub
            End If
        ElseIf wC01CAN = 52 Then
            ' Weekly periods are seven days each: a 1 Jan start gives 1 Jan to 7 Jan.
            FechaFin = FechaFin.AddDays(7)
        Else

        End If
    End Sub
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
