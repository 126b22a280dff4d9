Imports System.Drawing.Printing
''' <summary>
''' Print options asked before every report: to the screen (preview) or to a printer, and which of
''' the installed printers (with none installed, the default settings stay). Cancel means the
''' caller prints nothing.
''' </summary>
Public Class OpcionesImpresion

    ''' <summary>What the user chose: PorImpresora (else by screen) and the printer's settings.</summary>
    Public Class Opciones
        Public PorImpresora As Boolean = False
        Public PrinterSetting As New PrinterSettings
    End Class

    Public OpcionesImpresion As New Opciones

    ''' <summary>Printer offered first (when it is installed); after Aceptar, the one chosen.</summary>
    Public Property PrinterName As String = ""

    Private Sub OpcionesImpresion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CbImpresora.Items.Clear()
        Try
            For Each wNom As String In PrinterSettings.InstalledPrinters
                CbImpresora.Items.Add(wNom)
            Next
        Catch
        End Try
        If (PrinterName & "").Trim = "" Then PrinterName = OpcionesImpresion.PrinterSetting.PrinterName & ""
        CbImpresora.SelectedIndex = CbImpresora.Items.IndexOf(PrinterName.Trim)
        If CbImpresora.SelectedIndex < 0 AndAlso CbImpresora.Items.Count > 0 Then CbImpresora.SelectedIndex = 0
    End Sub

    Private Sub RbImpresora_CheckedChanged(sender As Object, e As EventArgs) Handles RbImpresora.CheckedChanged
        CbImpresora.Enabled = RbImpresora.Checked
    End Sub

    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles BtnAceptar.Click
        OpcionesImpresion.PorImpresora = RbImpresora.Checked
        If RbImpresora.Checked AndAlso CbImpresora.SelectedIndex >= 0 Then
            PrinterName = CbImpresora.Text
            OpcionesImpresion.PrinterSetting.PrinterName = PrinterName
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
