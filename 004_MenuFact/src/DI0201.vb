''' <summary>
''' Lets the user tick which divisions from DIV01 are assigned to one company in DIV02, then saves
''' only the differences. MantenimientoDIV02 sets the table names and loads the grid through
''' ArmaDataGrid, and shows the dialog only if a division exists. ArmaDataGrid reads every division
''' and the company's assignments, and MarcaTilde marks the assigned ones "Si" and ticks them.
''' BtnModificar_Click turns each changed tick into an insert or a delete, and each of these
''' rebuilds the grid. The write methods share SavDiv and the table, field and filter strings kept
''' on the form.
''' </summary>
Public Class DI0201

    Private DTd01, DTd02 As DataTable
    Private Fila As DataRow
    Private strTabla, strCampos, strFiltro, strValores, strOrden As String
    Private PrgTitulo As String = ": Mantenimiento Parametros del Sistema "
    Private SavCia, SavDiv, SavSt1, SavSt2 As Integer
    Private TxtError As String
    Private HayError As Boolean, SiExiste As Boolean = False
    Private tDiv01 As String = "DIV01 "
    Private tDiv02 As String = "DIV02 "


    Public Function MantenimientoDIV02(pCiaNro As Integer, pCiaNam As String) As String
        LblOperNam.Text = SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ' When the connection engine is 3, both table names get the schema prefix from P01LInvD
        ' before any read or write uses them.
        If SaguFact.Conex.parCualMotor = 3 Then
            tDiv01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tDiv01
            tDiv02 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tDiv02
        End If
        TxtD02CIA.Text = pCiaNro
        LblNAMCIA.Text = pCiaNam.Trim
        ArmaDataGrid()
        ' The dialog opens only when at least one division exists; otherwise ArmaDataGrid has
        ' already shown the error, and the function still returns "Ok".
        If DTd01.Rows.Count > 0 Then Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub ArmaDataGrid()
        strTabla = tDiv01
        ' D01Cia starts blank and D01Chk as the text 'False'; both are computed columns that
        ' MarcaTilde fills in later.
        strCampos = "D01Nro, D01NAM, ' ' as D01Cia, 'False' as D01Chk"
        strFiltro = ""
        strOrden = "Order by D01NRO"
        DTd01 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' The tick column is read as text ('False'); a Boolean column lets the grid's check box
        ' show and toggle it.
        DTd01.Columns.Remove("D01Chk") : DTd01.Columns.Add("D01Chk", GetType(Boolean))
        If DTd01.Rows.Count < 1 Then
            TxtError = "NO existe ninguna DIVISION.  Primero  debe  Crear  las  Divisiones,  y  a" & vbCrLf &
                        "continuacion entre de nuevo en este programa para asignarlas a la empresa"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        strTabla = tDiv02
        strCampos = "D02NRO"
        ' Only the current company's assignments are read, filtered by the number held in
        ' TxtD02CIA.
        strFiltro = "D02CIA=" & TxtD02CIA.Text
        strOrden = "Order by D02NRO"
        DTd02 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        MarcaTilde()

    End Sub

    Private Sub MarcaTilde()
        Dim xDiv02, xDiv01 As Integer
        Dim sx As String
        ' For each assigned division number, the first matching division row gets D01Cia = "Si";
        ' an assignment with no matching division is ignored. For example, assignments 2 and 5
        ' against divisions 1, 2 and 3 mark only division 2.
        For Each row In DTd02.Rows
            xDiv02 = row("D02Nro")
            For Each row2 In DTd01.Rows
                xDiv01 = row2("D01Nro")
                If xDiv01 = xDiv02 Then
                    row2("D01Cia") = "Si"
                    Exit For
                End If
            Next
        Next

        ' AcceptChanges makes the marks the baseline before the table is bound to the grid.
        DTd01.AcceptChanges()
        DGDiv02.DataSource = DTd01

        ' Cells are read by position: index 2 is D01Cia and index 3 is D01Chk, following the
        ' column order set in ArmaDataGrid, so changing that order would break the ticks.
        For Each row In DGDiv02.Rows
            sx = row.cells(2).value
            If sx = "Si" Then
                row.cells(3).value = True
            Else
                row.cells(3).value = False
            End If

        Next

    End Sub

    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs)

        HayError = False
        If HayError = False Then
            strTabla = tDiv02
            strCampos = "(D02CIA,D02NRO,D02ST1,D02ST2)"
            ' SavDiv must already hold the division number, as BtnModificar_Click sets it before
            ' calling.
            strValores = "(" & TxtD02CIA.Text & "," & SavDiv & "," & SavSt1 & " ," & SavSt2 & ")"
            HayError = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
            If HayError = False Then
                MessageBox.Show(" Registro Grabado Correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ArmaDataGrid()
            Else
                MessageBox.Show(" No se pudo incoprorar su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs)
        strTabla = tDiv02
        ' The filter deletes only the one row for this company and SavDiv.
        strFiltro = "D02CIA=" & TxtD02CIA.Text & " and D02NRO=" & SavDiv
        HayError = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
        If HayError = False Then
            MessageBox.Show(" Registro Eliminado correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ArmaDataGrid()
        Else
            MessageBox.Show(" No se pudo ELIMINAR su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each division whose tick differs from its assignment is written through BtnInsertar_Click
    ''' (ticked) or BtnEliminar_Click (unticked); the changes are taken first, since each write
    ''' rebuilds the grid.
    ''' </summary>
    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        ' EndEdit commits a check box still being edited, so the DataTable holds the latest tick.
        DGDiv02.EndEdit()
        Dim Cambios As New List(Of DataRow)
        For Each row As DataRow In DTd01.Rows
            ' Ticked but not "Si" means insert; unticked but "Si" means delete. Unchanged rows are
            ' skipped.
            If row("D01Chk") <> (row("D01Cia") = "Si") Then Cambios.Add(row)
        Next
        HayError = False
        For Each row As DataRow In Cambios
            SavDiv = row("D01Nro")
            If row("D01Chk") Then BtnInsertar_Click(sender, e) Else BtnEliminar_Click(sender, e)
        Next
    End Sub

End Class
