''' <summary>
''' Windows form for adding, modifying or deleting one cost-centre row in CON05CDC, keyed by a
''' company and four level numbers. Inicia is the entry point: it loads the company from CON01CIA,
''' then looks up the row and shows the form modally. The button handlers share the form-level
''' fields (DT, Fila, Tabla, Campos, Filtro, the WC05NV values and the captured date). Insert and
''' modify first run ValidaResto, and they write only while HayError stays False. Every successful
''' write or delete closes the form.
''' </summary>
Public Class CH0501a

    ''' <summary>
    ''' Shared result of the latest LeerDatos call; each lookup overwrites it, so VincularTabla must
    ''' run right after BuscaRegistro.
    ''' </summary>
    Dim DT As DataTable
    Dim Fila As DataRow
    Dim Tabla As String
    Dim Campos As String
    Dim Filtro As String
    Dim Valores As String

    Dim Sistema As String = "CONT"
    Dim Programa As String = "CH0501"
    Dim PrgTitulo As String = " CH0501 - Incorporación y Modificación de Centros de Costo "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim StatusValida As Boolean
    Dim IN49 As Boolean

    Dim QueItem As Integer = 0
    Dim Numero As Integer
    ''' <summary>
    ''' Date parts are captured once in Inicia and stamped into C05DIA/C05MES/C05AÑO on both insert
    ''' and modify.
    ''' </summary>
    Dim FechaHoy As Date
    Dim FechaAño As Integer
    Dim FechaMes As Integer
    Dim FechaDia As Integer
    Dim AñoActual As Integer

    ' CAMPOS RECIBIDOS 
    Dim AreaRetorno As String
    Dim MatrizRetorno() As String

    Dim C01NV1 As String
    Dim C01NV2 As String
    Dim C01NV3 As String
    Dim C01NV4 As String
    ''' <summary>
    ''' Integer copies of the incoming level numbers; they build every filter and value list, so the
    ''' level text boxes never feed SQL.
    ''' </summary>
    Dim WC05NV1 As Integer
    Dim WC05NV2 As Integer
    Dim WC05NV3 As Integer
    Dim WC05NV4 As Integer
    Dim WC05PC1 As Double

    Public Function Inicia(ByVal C05CIA As String, _
                           ByVal C05NV1 As Integer, _
                           ByVal C05NV2 As Integer, _
                           ByVal C05NV3 As Integer, _
                           ByVal C05NV4 As Integer) As String

        ' Captured at form start, so a form left open past midnight still writes the earlier day.
        FechaHoy = Now()
        FechaAño = FechaHoy.Year
        FechaMes = FechaHoy.Month
        FechaDia = FechaHoy.Day

        TxtC05CIA.Text = C05CIA
        WC05NV1 = C05NV1
        WC05NV2 = C05NV2
        WC05NV3 = C05NV3
        WC05NV4 = C05NV4
        TxtC05NV1.Text = C05NV1
        TxtC05NV2.Text = C05NV2
        TxtC05NV3.Text = C05NV3
        TxtC05NV4.Text = C05NV4

        LblOperNam.Text = SaguComun.SegSagu.Wp03a.P03aNombre
        HayError = False
        ' UbicaCia must run before BuscaRegistro because it sets Campos to "*", which
        ' BuscaRegistro reuses for its read.
        UbicaCia()
        If HayError = False Then
            BuscaRegistro()
            ShowDialog()
        Else
            Me.Close()
        End If

        ' Returns "Ok" whether or not the company was found or anything was saved.
        Return "Ok"

    End Function

    Private Sub BuscaRegistro()

        Tabla = "CON05CDC"
        ' The filter matches all four levels exactly, so at most the single row for this exact
        ' position is expected.
        Filtro = "C05CIA = " & TxtC05CIA.Text
        Filtro &= " AND C05NV1=" & WC05NV1
        Filtro &= " AND C05NV2=" & WC05NV2
        Filtro &= " AND C05NV3=" & WC05NV3
        Filtro &= " AND C05NV4=" & WC05NV4
        DT = SaguComun.Conex.LeerDatos(Tabla, Campos, Filtro, "")

        ' No row means insert mode: only Insertar is enabled. A found row enables Modificar and
        ' Eliminar and disables Insertar.
        If DT.Rows.Count < 1 Then
            TxtError = " No Hay Registros Para Mostrar, Si desea Insertar  un Registro Puede Hacerlo "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            BtnInsertar.Enabled = True
        Else
            BtnInsertar.Enabled = False
            Fila = DT.Rows(0)
            VincularTabla()
            BtnModificar.Enabled = True
            BtnEliminar.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Sets HayError when the company is missing, which makes Inicia skip showing the form.
    ''' </summary>
    Private Sub UbicaCia()

        Tabla = "CON01CIA"
        Campos = "*"
        Filtro = "C01CIA=" & TxtC05CIA.Text
        DT = SaguComun.Conex.LeerDatos(Tabla, Campos, Filtro, "")

        If DT.Rows.Count < 1 Then
            TxtError = " La Compañía NO Existe.. "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
        Else
            Fila = DT.Rows(0)
            ' The four C01NV values from the company row are only displayed in the labels; the
            ' code here uses none of them for validation.
            LblNamcia.Text = Fila.Item("C01NOM")
            C01NV1 = Fila.Item("C01NV1")
            C01NV2 = Fila.Item("C01NV2")
            C01NV3 = Fila.Item("C01NV3")
            C01NV4 = Fila.Item("C01NV4")
            LblNv1.Text = C01NV1
            LblNv2.Text = C01NV2
            LblNv3.Text = C01NV3
            LblNv4.Text = C01NV4
        End If

    End Sub

    Private Sub VincularTabla()

        Fila = DT.Rows(0)
        ' Fila.Item returns Object, so .trim is late-bound and would fail on a DBNull name.
        TxtC05NOM.Text = Fila.Item("C05NOM").trim
        TxtC05PC1.Text = Fila.Item("C05PC1")
        TxtC05CT1.Text = Fila.Item("C05CT1")
        TxtC05CT2.Text = Fila.Item("C05CT2")

    End Sub

    Private Sub ValidaResto()
        ' HayError is reset first, so an earlier failed write does not block this validation run.
        HayError = False
        ' Each check runs only while the previous ones passed, so the user sees one message at a
        ' time. On full success, focus has walked Nom → CT1 → CT2 → PC1.
        If HayError = False Then
            ValidaNom()
        End If
        If HayError = False Then
            ValidaCT1()
        End If
        If HayError = False Then
            ValidaCT2()
        End If
        If HayError = False Then
            ValidaPC1()
        End If
    End Sub

    Private Sub ValidaNom()

        TxtC05NOM.Text = TxtC05NOM.Text.Trim
        If TxtC05NOM.Text = "" Then
            MessageBox.Show(" Debe escribir Nombre o Descripción ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC05NOM.Focus()
        Else
            ' Checked after trimming, so surrounding spaces do not count toward the 40-character
            ' limit.
            If TxtC05NOM.Text.Length > 40 Then
                MessageBox.Show(" El Nombre o Descripción NO Puede ser Mayor de 40 Caracteres ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                HayError = True
                TxtC05NOM.Focus()
            Else
                TxtC05CT1.Focus()
            End If
        End If

    End Sub

    Private Sub ValidaCT1()

        ' IsNumeric is the only check: culture-formatted values such as "1,5" pass and are later
        ' placed unquoted in the SQL text.
        IN49 = IsNumeric(TxtC05CT1.Text)
        If IN49 = False Then
            MessageBox.Show(" El Valor del Rubro debe ser Numérico   ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC05CT1.Focus()
        Else
            TxtC05CT2.Focus()
        End If

    End Sub

    Private Sub ValidaCT2()

        IN49 = IsNumeric(TxtC05CT2.Text)
        If IN49 = False Then
            MessageBox.Show(" El Valor del Grupo debe ser Numérico   ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC05CT2.Focus()
        Else
            TxtC05PC1.Focus()
        End If

    End Sub

    Private Sub ValidaPC1()

        IN49 = IsNumeric(TxtC05PC1.Text)
        If IN49 = False Then
            MessageBox.Show(" El Valor del Porcentaje debe ser Numérico   ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            TxtC05PC1.Focus()
        Else
            ' Implicit String-to-Double conversion using the current culture; this value, not the
            ' text box, is what gets written.
            WC05PC1 = TxtC05PC1.Text
        End If

    End Sub

    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click

        ValidaResto()
        If HayError = False Then
            Tabla = "CON05CDC"
            Campos = "(C05CIA, C05NV1, C05NV2, C05NV3, C05NV4, C05NOM, "
            Campos &= "C05DIA, C05MES, C05AÑO, C05PC1, C05CAN,C05CT1,C05CT2) "
            Valores = "(" & TxtC05CIA.Text
            Valores &= "," & WC05NV1 & "," & WC05NV2 & "," & WC05NV3 & "," & WC05NV4
            ' Single quotes are doubled so the name stays a valid SQL literal, e.g. O'Neil becomes
            ' 'O''Neil'.
            Valores &= ",'" & TxtC05NOM.Text.Replace("'", "''") & "'"
            Valores &= "," & FechaDia & "," & FechaMes & "," & FechaAño
            ' The decimal comma is swapped for a point so the SQL sees one number, e.g. 12,5
            ' becomes 12.5. C05CAN is always written as an empty string.
            Valores &= "," & WC05PC1.ToString.Replace(",", ".") & ",''," & TxtC05CT1.Text & "," & TxtC05CT2.Text & ")"
            ' The Boolean from WritDatos is treated as an error flag: False means the row was
            ' written.
            HayError = SaguComun.Conex.WritDatos(Tabla, Campos, Valores)
            If HayError = False Then
                MessageBox.Show(" Registro Grabado Correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                MessageBox.Show(" No se pudo incoprorar su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click

        ValidaResto()
        If HayError = False Then
            Tabla = "CON05CDC"
            ' Key columns are reassigned their own current values; only the name, date,
            ' percentage, C05CAN and the two numeric fields actually change.
            Campos = "C05CIA = " & TxtC05CIA.Text & ", "
            Campos &= "C05NV1 = " & WC05NV1 & ", "
            Campos &= "C05NV2 = " & WC05NV2 & ", "
            Campos &= "C05NV3 = " & WC05NV3 & ", "
            Campos &= "C05NV4 = " & WC05NV4 & ", "
            Campos &= "C05NOM = '" & TxtC05NOM.Text.Replace("'", "''") & "', "
            Campos &= "C05DIA = " & FechaDia & ", "
            Campos &= "C05MES = " & FechaMes & ", "
            Campos &= "C05AÑO = " & FechaAño & ", "
            Campos &= "C05PC1 = " & WC05PC1.ToString.Replace(",", ".") & ", "
            Campos &= "C05CAN = '',"
            Campos &= "C05CT1 = " & TxtC05CT1.Text & ", "
            Campos &= "C05CT2 = " & TxtC05CT2.Text
            ' The WHERE clause uses the same exact four-level key that BuscaRegistro used to find
            ' the row.
            Filtro = "C05CIA = " & TxtC05CIA.Text
            Filtro &= " AND C05NV1=" & WC05NV1
            Filtro &= " AND C05NV2=" & WC05NV2
            Filtro &= " AND C05NV3=" & WC05NV3
            Filtro &= " AND C05NV4=" & WC05NV4
            HayError = SaguComun.Conex.UpdaDatos(Tabla, Campos, Filtro)
            If HayError = False Then
                MessageBox.Show(" Registro Modificado Correctamente ", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                MessageBox.Show(" No se pudo MODIFICAR su Registro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click

        ' ELIMINA DESDE ESTE NIVEL POR EN ADELANTE  C05NV1 C05NV2 C05NV3 C05NV4

        Tabla = "CON05CDC"
        ' The company and first level are always matched. Deeper levels are added only when
        ' non-zero, so a zero level widens the delete. Example: levels 3,2,0,0 give "C05CIA = x
        ' AND C05NV1=3 AND C05NV2=2", which removes every row under 3.2.
        Filtro = "C05CIA = " & TxtC05CIA.Text & " AND C05NV1=" & WC05NV1
        If WC05NV2 <> 0 Then
            Filtro &= " AND C05NV2=" & WC05NV2
        End If
        If WC05NV3 <> 0 Then
            Filtro &= " AND C05NV3=" & WC05NV3
        End If
        If WC05NV4 <> 0 Then
            Filtro &= " AND C05NV4=" & WC05NV4
        End If

        TxtError = " Se Eliminará este y todos los Sub-Niveles adyacentes. Esta seguro ? "
        Dim result As DialogResult
        result = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' The delete runs only after an explicit Yes. Answering No leaves the form open with
        ' nothing changed.
        If result = Windows.Forms.DialogResult.Yes Then
            HayError = SaguComun.Conex.DeltDatos(Tabla, Filtro)
            If HayError = False Then
                TxtError = " Registro Eliminado correctamente "
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                TxtError = " No se pudo ELIMINAR su Registro "
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closes without saving; values typed into the form are discarded.
        Me.Close()
    End Sub

End Class
