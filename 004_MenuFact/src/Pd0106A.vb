Imports MenuFact.SaguFact
Public Class Pd0106a
    ''' <summary>
    ''' Stays Nothing unless a row is double-clicked, which fills it with the row's type.
    ''' </summary>
    Public RetornoPd0106a As RetornoPd0106A = Nothing

    Dim DTw As DataTable                      'Para Traer el Archivo
    Dim PrgTitulo As String = Me.Name & ": Consulta Tipo de Papel de Seguridad" ' Título del Programa
    Dim strTabla As String = "PDS01"       'Ponga Aquí el Archivo
    Dim strCampos As String = "*"             'Campos a Traer del Archivo
    Dim strFiltro As String = ""             'Filtro General para el Archivo 
    Dim strOrden As String = "order by P01Tip"    'Orden para la Trama 
    Dim TxtError As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the grid modally and always returns "Ok", so the caller learns the choice only from
    ''' RetornoPd0106a.
    ''' </summary>
    Public Function FactPd0406a() As String
        Text = Me.Name & ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        ' Filtro para el Archivo de Interés y la Compañía de Trabajo
        strFiltro = "P01CIA=" & SaguFact.FacDTMem.ww01a.I01Cia
        strFiltro += " and P01AGE=" & SaguFact.FacDTMem.ww02a.I02Age

        ' Obtener los datos iniciales de la consulta.
        DTw = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Carga el resultado en el Grid

        DGPds04.DataSource = DTw

        ' Siempre mostrar el Formulario para Escoger el Detalle en un Doble Click

        ShowDialog()

        ' Retorna

        Return "Ok"

    End Function


    Private Sub DGPds04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGPds04.DoubleClick

        ' Close runs in every case, so a double-click with no row closes without filling the
        ' return.
        If Me.DGPds04.RowCount > 0 Then
            If Not (Me.DGPds04.CurrentRow.Index < 0) Then

                RetornoPd0106a = New RetornoPd0106A
                ' P01Tip must hold an integer value or CInt throws.
                RetornoPd0106a.P01Tip = CInt(DGPds04.CurrentRow.Cells("P01Tip").Value.ToString)
                ' Both text fields get "¬" appended, so readers must expect it.
                RetornoPd0106a.P01Nam = DGPds04.CurrentRow.Cells("P01Nam").Value.ToString & "¬"
                RetornoPd0106a.P01Sis = DGPds04.CurrentRow.Cells("P01Sys").Value.ToString & "¬"

            End If
        End If
        Me.Close()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()

    End Sub
End Class

Public Class RetornoPd0106A
    Public P01Tip As Integer
    Public P01Nam As String
    Public P01Sis As String
    Public Sub New()

    End Sub
End Class
