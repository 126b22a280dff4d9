''' <summary>
''' Cost centres of one group (Con05CDC), opened from Ch0501n with the group it shows.
''' </summary>
Public Class Ch0501c
    Dim wC05 As clCon05c = Nothing
    ''' <summary>
    ''' Group code, trimmed and uppercased, used as the key both in LeeReg and in the Select filter.
    ''' </summary>
    Dim SavCdC As String = ""
    Dim PrgTitulo As String
    Dim TxtError As String = ""
    Dim HayError As Boolean

    Public Sub MantCh0501(ByRef pC05t As clCon05t)
        PrgTitulo = Me.Name & " - Centros de Costo "
        Me.Text = Me.Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        SavCdC = pC05t.C05CdCT.Trim.ToUpper
        LblTit.Text = "GRUPO: " & SavCdC & " - " & pC05t.C05NomT.Trim
        LblNv1T.Text = pC05t.C05Nv1T.Trim
        LblNv2T.Text = pC05t.C05Nv2T.Trim
        LblNv3T.Text = pC05t.C05Nv3T.Trim
        LblNv4T.Text = pC05t.C05Nv4T.Trim
        ' Index 0 is "T" and index 1 is "M". Limpiar and ValidaTodo rely on this order, and the
        ' items must be added before Limpiar sets SelectedIndex.
        CmbC05Top.Items.AddRange(New String() {"T", "M"})
        ' Reads the group's centres again and rebinds the grid. It is called after every save and
        ' every delete.
        Leer_Grupo()
        Limpiar()
        Me.ShowDialog()
        ' The shared cache is read again, so the look-ups see the changes.
        ConDTMem.CargarCon05c()
    End Sub

    Private Sub Leer_Grupo()
        wC05 = New clCon05c
        wC05.C05Cia = ConDTMem.wCon01c.C01Cia
        wC05.C05CdC = SavCdC
        wC05.LeeReg()
        DGCon05c.AutoGenerateColumns = False
        DGCon05c.DataSource = wC05.Dt05c
        LblCanReg.Text = "Cantidad de Registros: " & wC05.Dt05c.Rows.Count
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    Private Sub Limpiar()
        TxtC05Nv1.Text = "" : TxtC05Nv2.Text = "" : TxtC05Nv3.Text = "" : TxtC05Nv4.Text = ""
        TxtC05Nom.Text = ""
        ' The default type is "M".
        CmbC05Top.SelectedIndex = 1
        BtnFuncion.Visible = False
    End Sub

    ''' <summary>
    ''' An empty box counts as 0.
    ''' </summary>
    Private Function Nivel(pTxt As TextBox) As Integer
        If pTxt.Text.Trim.Length < 1 Then Return 0
        Return CInt(pTxt.Text)
    End Function

    Private Sub ValidaTodo()
        HayError = False
        BtnFuncion.Visible = False
        ' For example, levels 1 and 2 with the other boxes empty give 1, 2, 0, 0.
        Dim wNv1 As Integer = Nivel(TxtC05Nv1), wNv2 As Integer = Nivel(TxtC05Nv2)
        Dim wNv3 As Integer = Nivel(TxtC05Nv3), wNv4 As Integer = Nivel(TxtC05Nv4)
        ' Only level 1 is required; the lower levels may be zero.
        If wNv1 = 0 Then
            HayError = True
            TxtError = "Coloque el Nivel 1 del CENTRO DE COSTO"
            TxtC05Nv1.Focus()
        End If
        If Not HayError Then
            Dim wNom As String = TxtC05Nom.Text.Trim
            Dim wTop As String = CmbC05Top.Text
            wC05.C05Cia = ConDTMem.wCon01c.C01Cia
            wC05.C05CdC = SavCdC
            ' Sets Existe. Right after, the level fields are set to the typed values whether or
            ' not a match was found.
            wC05.Ubicar_CdC_en_DT(SavCdC, wNv1, wNv2, wNv3, wNv4)
            wC05.C05Nv1 = wNv1 : wC05.C05Nv2 = wNv2 : wC05.C05Nv3 = wNv3 : wC05.C05Nv4 = wNv4
            If wC05.Existe Then
                ' The whole row, so the edited code C05CdCE that Modificar keeps is this centre's.
                wC05.CargarRegistro(wC05.Dt05c.Select("C05CdC = '" & SavCdC & "' and C05Nv1 = " & wNv1 & " and C05Nv2 = " & wNv2 & " and C05Nv3 = " & wNv3 & " and C05Nv4 = " & wNv4)(0))
                BtnFuncion.Text = "Modificar"
                ' An empty name box loads the stored name and type, so pressing Enter on a code
                ' shows the record. A typed name replaces the stored one.
                If wNom.Length < 1 Then
                    TxtC05Nom.Text = wC05.C05Nom.Trim
                    CmbC05Top.SelectedIndex = If(wC05.C05Top = "T", 0, 1)
                Else
                    wC05.C05Nom = wNom : wC05.C05Top = wTop
                End If
            Else
                BtnFuncion.Text = "Incorporar"
                wC05.C05Nom = wNom : wC05.C05Top = wTop
            End If
            ' Checked after both branches, so a record whose stored name is blank also fails.
            If wC05.C05Nom.Trim.Length < 1 Then
                HayError = True
                TxtError = "Coloque la Descripcion del CENTRO DE COSTO"
                TxtC05Nom.Focus()
            End If
        End If
        ' The action button appears only after a validation without errors.
        If Not HayError Then BtnFuncion.Visible = True
        MostrarError()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ValidaTodo()
    End Sub

    Private Sub BtnFuncion_Click(sender As Object, e As EventArgs) Handles BtnFuncion.Click
        ' Validates again, so edits made after the last Enter are the ones saved.
        ValidaTodo()
        If HayError Then Exit Sub
        ' Existe, from the lookup just done, chooses between modify and add.
        If wC05.Existe Then
            wC05.Modificar()
        Else
            wC05.GrabaReg()
        End If
        Limpiar()
        Leer_Grupo()
    End Sub

    Private Sub DGCon05c_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon05c.CellClick
        If DGCon05c.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim NomCol As String = DGCon05c.Columns(e.ColumnIndex).Name.Trim.ToUpper
        If NomCol <> "BTNMOD" And NomCol <> "BTNELI" Then Exit Sub
        Limpiar()
        ' Loads the row's levels into the boxes, and ValidaTodo then shows the stored name,
        ' because Limpiar emptied the name box.
        TxtC05Nv1.Text = DGCon05c.CurrentRow.Cells("C05Nv1").Value
        TxtC05Nv2.Text = DGCon05c.CurrentRow.Cells("C05Nv2").Value
        TxtC05Nv3.Text = DGCon05c.CurrentRow.Cells("C05Nv3").Value
        TxtC05Nv4.Text = DGCon05c.CurrentRow.Cells("C05Nv4").Value
        ValidaTodo()
        ' Modify stops here with the record shown. Delete goes on to ask for confirmation, unless
        ' validation failed.
        If NomCol = "BTNMOD" Or HayError Then Exit Sub
        TxtError = "Esta seguro que quiere ELIMINAR el CENTRO DE COSTO: " & wC05.C05Nom.Trim & " y sus sub-niveles ?"
        If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            wC05.EliminaReg()
        End If
        ' The confirmation text was held in TxtError and is cleared, so it is not shown as an
        ' error.
        TxtError = ""
        Limpiar()
        Leer_Grupo()
    End Sub

    Private Sub ValNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC05Nv1.KeyPress, TxtC05Nv2.KeyPress, TxtC05Nv3.KeyPress, TxtC05Nv4.KeyPress
        Dim car As Char = e.KeyChar
        e.Handled = Not ((car >= "0"c AndAlso car <= "9"c) Or car = ChrW(Keys.Back))
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
