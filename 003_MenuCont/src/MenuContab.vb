Option Explicit On
Public Class MenuContab
    '-----------------------------------------------------------------------
    '   Menu Principal de Contabilidad (Sistema CON)
    '-----------------------------------------------------------------------
    Public StrSistema As String = "CON"
    Public StrVersion As String = "23.0817.m"
    Public StrExpira As String = ""
    Private PrgTitulo As String = ": Contabilidad "
    Private TxtError As String = ""
    Private HayError As Boolean

    Private Sub MenuContab_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HayError = False
        If Not HayError Then Entrada_Comun()
        If Not HayError Then MuestraParametros()
        If HayError Then
            If TxtError.Length > 1 Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Closing from Load ends the form before it is shown.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sign-in through MenuSegu, which creates the connection; then the accounting tables in memory
    ''' (counters, company and the dates of its current period).
    ''' </summary>
    Private Sub Entrada_Comun()
        SaguComun.SegSagu = New MenuSegu.LanmedexSys(StrSistema, StrVersion, StrExpira, " ", " ", Me.Name)
        SaguComun.SegSagu.Entrada_Principal(SaguComun.Conex)
        If SaguComun.SegSagu.HayError Then
            ' Entrada_Principal has already shown its message.
            HayError = True
            Exit Sub
        End If
        SaguComun.ConDTMem = New LanmedexDt
        SaguComun.ConDTMem.Carga_Basica()
        SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
    End Sub

    Private Sub MuestraParametros()
        ' Appends to the designer title rather than replacing it.
        Me.Text += ",      Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblSistema.Text = "Sistema:" + SaguComun.Conex.parSistema + ", V:" + StrVersion + ", Expira:" + StrExpira + vbCrLf + "Servidor: (" + SaguComun.Conex.parCualMotor + ") " + SaguComun.Conex.parRutaMotor + ", BD: " + SaguComun.Conex.parBaseDatos
        LblCia.Text = "Compañia: " & SaguComun.ConDTMem.wCon01c.C01Cia & " - " & SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        Cambio_de_Fecha()
    End Sub

    ''' <summary>
    ''' Shows the company's current year and period; CH1403 calls it after closing a period.
    ''' </summary>
    Public Sub Cambio_de_Fecha()
        With SaguComun.ConDTMem.wCon01c
            LblPeriodo.Text = "Ejercicio: " & .C01Ejr & "   Periodo: " & .C01Pdo & "   Desde: " & .C01FehD & "  Hasta: " & .C01FehH
        End With
    End Sub

    Private Sub Llamada()
        Me.Visible = False
    End Sub
    Private Sub Regreso()
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnParametros_Click(sender As Object, e As EventArgs) Handles BtnParametros.Click
        Llamada()
        Dim Sw As New MBtnParametros
        Sw.ContBtnParametros()
        Regreso()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Llamada()
        Dim Sw As New MBtnBuscar
        Sw.ContBtnBuscar()
        Regreso()
    End Sub

    Private Sub BtnProcesos_Click(sender As Object, e As EventArgs) Handles BtnProcesos.Click
        Llamada()
        Dim Sw As New MBtnProcesos
        Sw.ContBtnProcesos()
        Regreso()
    End Sub

    Private Sub BtnInformes_Click(sender As Object, e As EventArgs) Handles BtnInformes.Click
        Llamada()
        Dim Sw As New MBtnInformes
        Sw.ContBtnInformes()
        Regreso()
    End Sub

    Private Sub BtnData_Click(sender As Object, e As EventArgs) Handles BtnData.Click
        Llamada()
        Dim Sw As New MBtnData
        Sw.ContBtnData()
        Regreso()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub MenuContab_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SaguComun.SegSagu IsNot Nothing Then SaguComun.SegSagu.Eliminar_Usuario()
    End Sub
End Class
