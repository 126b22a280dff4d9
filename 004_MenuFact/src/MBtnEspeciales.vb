''' <summary>
''' Modal menu form that launches other modules. Each button handler hides this form, then runs the
''' chosen module's entry routine, which appears to block because the form is restored only
''' afterwards. Most handlers restore it through MenuRegreso. The test button closes the menu
''' instead, and the In2206e button only makes it visible again. Some modules receive the shared
''' LanmedexFact.SegLanmedex object.
''' </summary>
Public Class MBtnEspeciales
    Private PrgTitulo As String = Name & ": Control de Inventario y Facturacion (Especiales)"
    Private TxtError As String
    Private AreaRetorno As String

    Public Sub MenuBtnEsp()
        ' The caption is built from values held in the shared LanmedexFact.SegLanmedex.Wp03a.
        ' ShowDialog keeps the caller waiting until this menu closes.
        Text = Name + ", Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV & ",  Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV.ToString
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Re-shows the hidden menu, centers it and keeps it above other windows.
    ''' </summary>
    Private Sub MenuRegreso()
        Visible = True
        CenterToScreen()
        TopMost = True
    End Sub

    Private Sub BtnMenuCC0101c_Click(sender As Object, e As EventArgs) Handles BtnMenuCC0101c.Click
        Dim ACambiaClt As New CC0101c
        Visible = False
        AreaRetorno = ACambiaClt.CambiaClt01()
        MenuRegreso()
    End Sub

    Private Sub BtnMenuPa0101a_Click(sender As Object, e As EventArgs) Handles BtnMenuPa0101a.Click
        Dim ASegPa0101a As New MenuSegu.Pa0101a
        Visible = False
        ASegPa0101a.SeguPa0101a()
        MenuRegreso()
    End Sub

    Private Sub BtnMenuPa0406a_Click(sender As Object, e As EventArgs) Handles BtnMenuPa0406a.Click
        Dim ASegPa0406a As New MenuSegu.Pa0406a
        Visible = False
        ASegPa0406a.SegPa0406a(LanmedexFact.SegLanmedex)
        MenuRegreso()
    End Sub

    Private Sub BtnMenuPrueba_Click(sender As Object, e As EventArgs) Handles BtnMenuPrueba.Click
        Dim ASegPa0106a As New MenuSegu.Pa0106a
        Visible = False
        ASegPa0106a.SeguPa0106a_Normal(LanmedexFact.SegLanmedex)
        ' Closes the menu instead of restoring it, so the caller's ShowDialog returns.
        Close()
    End Sub

    Private Sub Btn_In2206e_Click(sender As Object, e As EventArgs) Handles Btn_In2206e.Click
        Visible = False
        Dim AInv2206e As New IN2206e
        AInv2206e.Prg_In2206e()
        ' Unlike MenuRegreso, this only restores visibility, without re-centering or setting
        ' TopMost.
        Visible = True
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
