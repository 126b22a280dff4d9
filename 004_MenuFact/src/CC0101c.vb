''' <summary>
''' Windows form for changing a client's code. It runs as a modal dialog opened by CambiaClt01. The
''' search button lists rows of table CLT01 filtered by name and code, and the change button is
''' enabled only after a search returns rows. Clicking it validates the current code (it must exist)
''' and then the new code (it must not exist), sharing CodClt, DTw and the HayError/TxtError pair
''' between the validation routines.
''' </summary>
Public Class CC0101c
    Dim DTc, DTw As DataTable
    Dim PrgTitulo As String
    Dim strTabla, strCampos, strFiltro, strOrden As String
    Dim CltOld, CltNew, CodClt As Integer
    Dim AreaRetorno As String = "0¬ ¬ "
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' Shows the form modally and blocks until it closes, then always returns "Ok" whatever
    ''' happened in the dialog. The change button starts disabled so it cannot be used before a
    ''' successful search.
    ''' </summary>
    Public Function CambiaClt01() As String
        PrgTitulo = Me.Name & ": Cambio de Codigo de Cliente "

        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV.ToString
        BtnCambiar.Enabled = False
        txtNAM.Focus()

        Me.ShowDialog()
        'llena el AreaRetorno 
        AreaRetorno = "Ok"
        Return AreaRetorno ' para que retorne resultado
    End Function
    ''' <summary>
    ''' The new code is checked only when the current code passed. ValidaCltNew compares against
    ''' CltOld, which ValidaCltOld sets, so this order is required.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        If HayError = False Then ValidaCltOld()
        If HayError = False Then ValidaCltNew()
    End Sub

    Private Sub ValidaCltOld()
        If txtCltOld.Text = "" Then
            TxtError = " Debe colocar el Código actual del Cliente al que quiere hacerle el cambio "
            HayError = True
        Else
            ' CInt is applied only to non-empty text; the KeyPress handler limits typed input to
            ' digits.
            CltOld = CInt(txtCltOld.Text)
            If CltOld < 1 Or CltOld > 9999999 Then
                TxtError = " El Codigo Actual del Cliente esta Errado. No puede ser CERO ó mayor a 9.999.999"
                HayError = True
            Else
                ' BuscaCliente reads CodClt, so it must be assigned before the call; the result
                ' comes back in DTw.
                CodClt = CltOld
                BuscaCliente()
                If DTw.Rows.Count <= 0 Then
                    TxtError = " El Cliente ACTUAL NO EXISTE. Revise el código y corrija"
                    HayError = True
                End If
            End If
        End If
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCltOld.Focus()
        End If
    End Sub
    Private Sub ValidaCltNew()
        If txtCltNew.Text = "" Then
            TxtError = " Debe colocar el NUEVO Código del Cliente."
            HayError = True
        Else
            CltNew = CInt(txtCltNew.Text)
            If CltNew < 1 Or CltNew > 9999999 Then
                TxtError = " El Codigo nuevo esta Errado. No puede ser CERO ó mayor a 9.999.999"
                HayError = True
            Else
                ' CltOld holds the value just validated in ValidaCltOld within the same ValidaTodo
                ' pass.
                If CltNew = CltOld Then
                    TxtError = " El Codigo nuevo esta Errado. No puede ser IGUAL al ACTUAL. "
                    HayError = True
                Else
                    CodClt = CltNew
                    BuscaCliente()
                    ' The check is reversed from the current code: here any existing row is an
                    ' error, because the new code must be free.
                    If DTw.Rows.Count > 0 Then
                        TxtError = " YA EXISTE un cliente con ese CODIGO. Revise el código y corrija"
                        HayError = True
                    End If
                End If
            End If
        End If
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCltNew.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Queries CLT01 for the single code in CodClt and selects only C01COD, since the callers just
    ''' count the rows in DTw.
    ''' </summary>
    Private Sub BuscaCliente()
        strTabla = "CLT01"
        strCampos = "C01COD"
        strFiltro = "C01COD=" & CodClt
        DTw = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
    End Sub

    Private Sub BtnCambiar_Click(sender As Object, e As EventArgs) Handles BtnCambiar.Click
        ValidaTodo()
    End Sub

    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        Cursor = Cursors.WaitCursor
        BtnCambiar.Enabled = False
        HayError = False
        strTabla = "CLT01"
        ' C01EdoPob packs two columns into one number, for example C01Edo 12 and C01Pob 34 give
        ' 12*1000+34 = 12034.
        strCampos = "C01COD, C01NAM, ((C01Edo * 1000)+C01Pob) as C01EdoPob, C01Sit, C01FINC"
        Arma_Filtro()
        If HayError = False Then
            strOrden = "Order by C01COD"
            ' When a name is searched, results are ordered by name, with the code breaking ties.
            If txtNAM.Text <> "" Then strOrden = "Order by C01NAM, C01COD"
            DTc = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
            TxtTotClt.Text = DTc.Rows.Count
            If DTc.Rows.Count > 0 Then
                BtnCambiar.Enabled = True
                ArmaDataGrid()
            Else
                ' Binding the empty table clears rows left from an earlier search.
                ResultadoConsulta.DataSource = DTc
                TxtError = " No se encontraron Registros para mostrar "
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Cursor = Cursors.Default
    End Sub
    Private Sub Arma_Filtro()
        strFiltro = ""
        Dim txt As String
        Dim Cod1, Cod2 As Integer


        ' ______________________   FILTRO PARA NOMBRE DEL CLIENTE  ____________________________
        txt = txtNAM.Text.Trim.ToUpper.Replace("'", "''")
        If txt <> "" Then
            Dim MiLon As Integer
            If strFiltro <> "" Then strFiltro &= " and "
            MiLon = txt.Length
            ' A one-character entry is always matched as "contains", even when that character is
            ' "*".
            If MiLon <= 1 Then
                strFiltro &= "C01NAM Like '%" & txt & "%'"
            Else
                ' A leading "*" anchors the match at the end: "*PEREZ" becomes Like '%PEREZ'. A
                ' trailing "*" anchors at the start: "PEREZ*" becomes Like 'PEREZ%'. Without a "*"
                ' the name is matched anywhere.
                If txt.Substring(0, 1) = "*" Then
                    txt = txt.Remove(0, 1)
                    strFiltro &= "C01NAM Like '%" & txt & "'"
                Else
                    If txt.Substring(MiLon - 1, 1) = "*" Then
                        txt = txt.Remove(MiLon - 1, 1)
                        strFiltro &= "C01NAM Like '" & txt & "%'"
                    Else
                        strFiltro &= "C01NAM Like '%" & txt & "%'"
                    End If
                End If
            End If
        End If


        '_________________________________________      FILTRO POR CODIGO DEL CLIENTE      ______________________________________

        If txtCltOld.Text <> "" Then
            Cod1 = CInt(txtCltOld.Text)
            ' The code filter is a window of 1001 codes starting at the one typed, for example 500
            ' gives C01COD from 500 to 1500.
            Cod2 = Cod1 + 1000

            If strFiltro <> "" Then strFiltro &= " AND "
            strFiltro &= "C01COD >=" & Cod1.ToString & " AND C01COD <= " & Cod2.ToString

        End If
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
    Private Sub ArmaDataGrid()
        Me.ResultadoConsulta.Refresh()
        ResultadoConsulta.DataSource = DTc
        Me.ResultadoConsulta.Refresh()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub txtCltOld_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCltOld.KeyPress
        Dim car As Char = e.KeyChar
        ' Only digits and backspace reach the box; setting Handled to True discards every other
        ' key.
        If ((car >= "0"c AndAlso car <= "9"c) Or car = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub txtCltNew_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCltNew.KeyPress
        Dim car As Char = e.KeyChar
        If ((car >= "0"c AndAlso car <= "9"c) Or car = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
