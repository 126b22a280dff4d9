Imports System.Globalization

Public Class SaguSql2

    Private DttLeer As DataTable = Nothing
    Private DtCan As Integer
    Private DtCol As Integer
    Private DtNam As String
    Private DtTip As Type
    Public Sub Sq9109b(ByRef Dt As DataTable)
        DttLeer = Dt
        DtCan = DttLeer.Columns.Count
        DGTabla.DataSource = DttLeer
        LblCanReg.Text = "Registros: " & DttLeer.Rows.Count
        ' An empty table is still bound and shows "Registros: 0"; only the column scan is skipped.
        If DttLeer.Rows.Count > 0 Then
            Columnas_De_Tabla()
            Alinear_Chacras()
        End If
        ' Blocks until the dialog closes through BtnExit or Esc, which is wired to CancelButton.
        Me.ShowDialog()
    End Sub
    Private Sub Columnas_De_Tabla()
        If DtCan < 1 Then Exit Sub
        ' Each pass overwrites DtNam and DtTip, so afterwards they hold only the last column's
        ' name and type.
        For I As Integer = 0 To DtCan - 1
            DtNam = DttLeer.Columns(I).ColumnName
            DtTip = DttLeer.Columns(I).DataType
        Next
    End Sub
    Private Sub Alinear_Chacras()

    End Sub

    Private Sub DGTabla_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGTabla.CellFormatting
        ' Verifica si el valor es decimal
        If TypeOf e.Value Is Decimal Then
            ' Llama a la función para verificar si el valor tiene decimales
            Dim hayDecimales As Boolean = TieneDecimales(CDec(e.Value))

            ' N2 rounds to two places with the current culture's separators, so in en-US 1234.567
            ' is shown as "1,234.57".
            If hayDecimales Then
                ' Formatea el valor decimal con un formato específico
                e.Value = String.Format(CultureInfo.CurrentCulture, "{0:N2}", e.Value)
                e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Else
                e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End If
        Else
            ' Every other type lands here, including Double and Single values with fractions and
            ' DBNull cells.
            e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End If
    End Sub

    ''' <summary>
    ''' The test depends on the Decimal's scale, not its value: 30.50 and 30.0 keep their trailing
    ''' zeros in the string, so they count as having decimals, while 30 does not.
    ''' </summary>
    Private Function TieneDecimales(valor As Decimal) As Boolean
        ' Convierte el valor a una cadena y verifica si contiene el separador decimal '.'
        Dim valorComoCadena As String = valor.ToString(CultureInfo.InvariantCulture)

        ' Utiliza el punto como separador decimal independientemente de la cultura
        Return valorComoCadena.Contains(".")
    End Function

    Private Sub Ejempo1()
        ' Crear un nuevo DataTable
        Dim dataTable As New DataTable("Ejemplo")

        ' Agregar columnas al DataTable
        dataTable.Columns.Add("ColumnaEntera", GetType(Integer))
        dataTable.Columns.Add("ColumnaDecimal", GetType(Decimal))

        ' Agregar filas con valores de ejemplo
        Dim fila1 As DataRow = dataTable.NewRow()
        fila1("ColumnaEntera") = 10
        fila1("ColumnaDecimal") = 15.75
        dataTable.Rows.Add(fila1)

        Dim fila2 As DataRow = dataTable.NewRow()
        fila2("ColumnaEntera") = 20
        fila2("ColumnaDecimal") = 30.5
        dataTable.Rows.Add(fila2)

        ' Nombre de la columna decimal que deseas verificar
        Dim nombreColumnaDecimal As String = "ColumnaDecimal"

        ' Verificar si la columna tiene valores decimales
        Dim hayDecimales As Boolean = VerificarColumnaDecimal(dataTable, nombreColumnaDecimal)

        ' Mostrar el resultado
        If hayDecimales Then
            Console.WriteLine($"La columna {nombreColumnaDecimal} tiene valores decimales.")
        Else
            Console.WriteLine($"La columna {nombreColumnaDecimal} no tiene valores decimales.")
        End If

        ' Pausar la consola hasta que se presione Enter
        Console.ReadLine()
    End Sub

    ''' <summary>
    ''' Decides by column type alone without reading any rows, and a missing column gives False.
    ''' </summary>
    Private Function VerificarColumnaDecimal(ByVal dataTable As DataTable, ByVal nombreColumna As String) As Boolean
        ' Verificar si la columna existe en el DataTable
        If dataTable.Columns.Contains(nombreColumna) Then
            ' Obtener el tipo de la columna
            Dim tipoColumna As Type = dataTable.Columns(nombreColumna).DataType

            ' Verificar si el tipo de la columna es decimal
            If tipoColumna.Equals(GetType(Decimal)) OrElse
               tipoColumna.Equals(GetType(Double)) OrElse
               tipoColumna.Equals(GetType(Single)) Then
                ' La columna tiene valores decimales
                Return True
            End If
        End If

        ' La columna no existe o no tiene valores decimales
        Return False
    End Function

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
