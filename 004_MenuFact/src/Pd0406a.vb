Public Class Pd0406a
    Public RetornoPd0406a As RetornoPd0406A = Nothing
    Dim DTw As DataTable
    '   -------------------------------------------- 'Datos Generales para el programador
    ' Prg SOLO permite consultar y hacer doble click para retornar

    Private PrgTitulo As String = Me.Name + ": Consulta de Cajas"    'Titulo del programa
    Private strTabla As String = "PDS04"                                 'Tabla de datos a utilizar
    ' ---- Strings para leer la tabla y donde cargar los datos (revisar con la Tabla) ---------
    Private strCampos As String = "P04CIA, P04AGE, P04CAJA, P04CAJN, P04PRN, P04NAM"  'Campos
    Private strFiltro As String = "" 'filtro para leer archivo 
    Private strOrden As String = "order by P04CIA, P04AGE, P04CAJA"  'campo de orden
    Private TxtError As String
    Public Function FactPd0406a() As String  'Entra al programa con la base de datos abierta
        Text = Me.Name + ",  Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        'Lee Datos
        strFiltro = "P04CIA=" + CStr(SaguFact.FacDTMem.ww01a.I01Cia)
        strFiltro += " and P04AGE=" + CStr(SaguFact.FacDTMem.ww02a.I02Age)
        DTw = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        Me.DGPds04.DataSource = DTw
        ' ShowDialog blocks until the window closes, so RetornoPd0406a is already set or still
        ' Nothing when this returns.
        ShowDialog()

        ' Returns "Ok" whether or not a register was picked; callers check RetornoPd0406a for
        ' Nothing instead.
        Return "Ok"
    End Function

    ''' <summary>
    ''' Any double-click closes the window; only a current row with an index fills RetornoPd0406a,
    ''' so an empty grid returns Nothing.
    ''' </summary>
    Private Sub DGPds04_DoubleClick(sender As Object, e As EventArgs) Handles DGPds04.DoubleClick
        If DGPds04.RowCount > 0 Then
            If Not DGPds04.CurrentRow.Index < 0 Then
                RetornoPd0406a = New RetornoPd0406A
                RetornoPd0406a.P04Cia = CInt(DGPds04.CurrentRow.Cells("P04Cia").Value.ToString)
                RetornoPd0406a.P04Age = CInt(DGPds04.CurrentRow.Cells("P04Age").Value.ToString)
                RetornoPd0406a.P04Caja = DGPds04.CurrentRow.Cells("P04Caja").Value.ToString
                RetornoPd0406a.P04CajN = DGPds04.CurrentRow.Cells("P04CajN").Value.ToString
                RetornoPd0406a.P04Prn = DGPds04.CurrentRow.Cells("P04Prn").Value.ToString
                RetornoPd0406a.P04Nam = DGPds04.CurrentRow.Cells("P04Nam").Value.ToString
            End If
        End If
        Close()
    End Sub

    ''' <summary>
    ''' Esc also closes, because this button is the form's CancelButton.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
Public Class RetornoPd0406A
    Public P04Cia As Integer             ' ( 4) Compania
    Public P04Age As Integer         ' ( 4) Agencia del Sistema
    Public P04Caja As String              ' Caja 1, 2 ... hasta 9999
    Public P04CajN As String              ' Descripcion de la Caja
    Public P04Prn As String             ' Nombre de la Impresora Default
    Public P04Nam As String
    Sub New()

    End Sub
End Class
