' Maintains the current company's cost-center groups. The form lists them in a grid and lets the
' operator edit, delete or open a detail form for a group, and it checks the typed fields before
' adding or modifying one. MantCh0501 sets the captions, loads the grid through BuscarCon05t and
' shows the form modally. ValidaTodo runs the field checks, which copy the normalized text into
' wC05t. They report through HayError and TxtError, which MostrarError shows. After a save or a
' delete, BuscarCon05t rebuilds wC05t and the grid.
Imports LanmedexComun.ConDTMem
Imports LanmedexComun.SegLanmedex

Public Class Ch0501n
    Private wC05t As clCon05t = Nothing
    Private PrgTitulo As String = " CH0501 - Centros de Costos "
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Public Sub MantCh0501()
        Me.Text = Me.Text + " Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = ConDTMem.wCon01c.C01Cia & " - " & ConDTMem.wCon01c.C01Nom.Trim
        ' BtnInc stays hidden until ValidaTodo passes, or until Modificar is picked in the grid.
        BtnInc.Visible = False
        BuscarCon05t()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' A new wC05t is created on each load, so any previously located record is dropped.
    ''' AutoGenerateColumns is False, so the grid keeps only its designed columns bound to Dt05t.
    ''' </summary>
    Private Sub BuscarCon05t()
        wC05t = New clCon05t
        wC05t.C05CiaT = ConDTMem.wCon01c.C01Cia
        wC05t.LeeReg()
        Dg05t.AutoGenerateColumns = False
        Dg05t.DataSource = wC05t.Dt05t
        ConDTMem.CargarCon05c()
    End Sub
    Private Sub MostrarDato()
        TxtC05CdCT.Text = wC05t.C05CdCT.Trim
        TxtC05NomT.Text = wC05t.C05NomT.Trim
        '-------------------------------------------------
        TxtC05NV1t.Text = wC05t.C05Nv1T.Trim
        TxtC05NV2t.Text = wC05t.C05Nv2T.Trim
        TxtC05NV3t.Text = wC05t.C05Nv3T.Trim
        TxtC05NV4t.Text = wC05t.C05Nv4T.Trim
        '-------------------------------------------------
        TxtC05CdCT.Enabled = True
    End Sub
    ''' <summary>
    ''' Each check runs only while no earlier check failed, so TxtError holds the first failure. On
    ''' success TxtError stays empty, and MostrarError clears the label.
    ''' </summary>
    Private Sub ValidaTodo()
        BtnInc.Visible = False
        HayError = False
        If Not HayError Then ValidaCdC()
        If Not HayError Then ValidaNom()
        If Not HayError Then ValidaNiv()
        If Not HayError Then BtnInc.Visible = True
        MostrarError()
    End Sub
    Private Sub MostrarError()
        LblMag.Text = TxtError
        LblMag.BackColor = LblCia.BackColor
        ' The label turns red only for a real error. TxtError is then reset for the next run.
        If TxtError.Length > 0 And HayError Then LblMag.BackColor = Color.Red
        TxtError = ""
    End Sub
    Private Sub ValidaCdC()
        TxtC05CdCT.Text = TxtC05CdCT.Text.Trim.ToUpper
        ' The code is copied into wC05t before the empty check, so wC05t also receives an empty
        ' code.
        wC05t.C05CdCT = TxtC05CdCT.Text
        If TxtC05CdCT.Text.Length < 1 Then
            TxtError = "Debe Colocar las Iniciales del GRUPO de Centros de Costo"
            HayError = True
            TxtC05CdCT.Focus()
            Exit Sub
        Else
            TxtC05CdCT.Enabled = True
        End If
        ' The button caption comes from whether the code is already in wC05t's table.
        wC05t.UbicaCdCInDt(TxtC05CdCT.Text)
        If Not wC05t.Existe Then
            BtnInc.Text = "Agregar"
        Else
            BtnInc.Text = "Modificar"
        End If
    End Sub
    Private Sub ValidaNom()
        TxtC05NomT.Text = TxtC05NomT.Text.Trim.ToUpper
        wC05t.C05NomT = TxtC05NomT.Text
        If TxtC05NomT.Text.Length < 1 Then
            TxtError = "Debe Colocar la DESCRIPCION del GRUPO de Centros de Costo"
            HayError = True
            TxtC05NomT.Focus()
            Exit Sub
        Else
        End If
    End Sub
    Private Sub ValidaNiv()
        ValidaNivComun(TxtC05NV1t.Text, wC05t.C05Nv1T)
        ValidaNivComun(TxtC05NV2t.Text, wC05t.C05Nv2T)
        ValidaNivComun(TxtC05NV3t.Text, wC05t.C05Nv3T)
        ValidaNivComun(TxtC05NV4t.Text, wC05t.C05Nv4T)
        ' An empty level is stored as two spaces, so it is detected by comparing with "  ". Deeper
        ' levels are blanked only in wC05t. For example, with level 2 empty and level 3 "X",
        ' C05Nv3T becomes "  " while its box still shows "X".
        If wC05t.C05Nv1T = "  " Then
            TxtError = "Debe Colocar un Titulo al Nivel 1"
            HayError = True
            TxtC05NV1t.Focus()
            Exit Sub
        Else
            If wC05t.C05Nv2T = "  " Then
                wC05t.C05Nv3T = "  "
                wC05t.C05Nv4T = "  "
            End If
            If wC05t.C05Nv3T = "  " Then
                wC05t.C05Nv4T = "  "
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both arguments get the trimmed, uppercased value, or "  " when empty. Because VB copies
    ''' ByRef property arguments back, the text box also shows the normalized text.
    ''' </summary>
    Private Sub ValidaNivComun(ByRef pNivT As String, ByRef pNivF As String)
        pNivT = pNivT.Trim.ToUpper
        If pNivT.Length < 1 Then
            pNivT = "  "
        Else
        End If
        pNivF = pNivT
    End Sub
    ''' <summary>
    ''' This form is hidden while Ch0501c works on the currently located wC05t record. It reappears
    ''' after that call returns.
    ''' </summary>
    Private Sub Mas_Datos()
        Me.Visible = False
        Dim Frm2 As New Ch0501c
        Frm2.MantCh0501(wC05t)
        Me.Visible = True
    End Sub
    ''' <summary>
    ''' Clears the name and level boxes and hides BtnInc, but leaves the code box untouched.
    ''' </summary>
    Private Sub Limpia_Resto()
        If TxtC05NomT.Text.Length > 0 Then TxtC05NomT.Text = ""
        '----------------------------------------------------------
        If TxtC05NV1t.Text.Length > 0 Then TxtC05NV1t.Text = ""
        '----------------------------------------------------------
        If TxtC05NV2t.Text.Length > 0 Then TxtC05NV2t.Text = ""
        '----------------------------------------------------------
        If TxtC05NV3t.Text.Length > 0 Then TxtC05NV3t.Text = ""
        '----------------------------------------------------------
        If TxtC05NV4t.Text.Length > 0 Then TxtC05NV4t.Text = ""
        '----------------------------------------------------------
        BtnInc.Visible = False
    End Sub

    Private Sub Dg05t_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg05t.CellClick
        ' Header clicks (row -1) and clicks on an empty grid are ignored.
        If Dg05t.RowCount <= 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim ColIdx As Integer = e.ColumnIndex
        If ColIdx < 0 Then Exit Sub
        Dim BtnNom As String = Dg05t.Columns(ColIdx).Name.Trim.ToUpper
        If BtnNom = "BTNDEL" Then
            ' The clicked row's code is located in wC05t first, so that EliminaReg acts on that
            ' group. The grid is then reloaded.
            wC05t.UbicaCdCInDt(Dg05t.CurrentRow.Cells("C05CDCT").Value)
            MostrarDato()
            TxtError = "Esta SEGURO que desea ELIMINAR Este Grupo y TODOS los centros de costo asociados a este ? "
            Dim Reply As DialogResult =
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If Reply = DialogResult.Yes Then
                wC05t.EliminaReg()
                BuscarCon05t()
            End If
        ElseIf BtnNom = "BTNMOD" Then
            wC05t.UbicaCdCInDt(Dg05t.CurrentRow.Cells("C05CDCT").Value)
            MostrarDato()
            BtnInc.Text = "Modificar"
            BtnInc.Visible = True
        ElseIf BtnNom = "BTNMAS" Then
            wC05t.UbicaCdCInDt(Dg05t.CurrentRow.Cells("C05CDCT").Value)
            Mas_Datos()
        Else
        End If
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnInc_Click(sender As Object, e As EventArgs) Handles BtnInc.Click
        ValidaTodo()
        If HayError Then Exit Sub
        ' Whether to add or modify is decided by a lookup in ConDTMem.wCon05c, not by
        ' wC05t.Existe.
        ConDTMem.wCon05c.UbicaTitInDt(wC05t.C05CdCT)
        If ConDTMem.wCon05c.Existe Then
            wC05t.ModificaReg()
        Else
            wC05t.GrabaReg()
        End If
        ' The grid is reloaded and the inputs are cleared, so a new entry must pass validation
        ' again.
        BuscarCon05t()
        BtnInc.Visible = False
        TxtC05CdCT.Text = ""
        TxtC05NomT.Text = ""
        TxtC05NV1t.Text = ""
        TxtC05NV2t.Text = ""
        TxtC05NV3t.Text = ""
        TxtC05NV4t.Text = ""
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
