#Region "Controla Accesos"
Imports SaguComun.ConDTMem
Imports System.Data.SqlClient
Imports SaguComun.SegSagu
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared  ''PARA CONTROL DE PROPIEDADES DE REPORTE
#End Region
''' <summary>
''' Screen that checks the year, month range and account level and then hands the chosen centers and
''' accounts to Ch1135a.
''' </summary>
Public Class Ch1135
    Dim PrgTitulo As String
    Dim ValeHasta As String = "2011-12-01"


    ''Trabaja con datos Txt y formularios
    Dim PrgCh1135a As New Ch1135a()

    Dim TxtError As String ''Conserva el Mensaje de error de validación
    Dim AreaRetorno As String ''Viene con el numero entre 0 y 4
    Dim MatrizRetorno() As String
    Dim HayError As Boolean
    Dim In49 As Boolean
    Dim FechaHoy As Date = DateTime.Now
    Dim DTCdC, DTCta2, DTCtaE As DataTable

    'Variables para cargar datos en las dos tablas
    Dim SavCiaNro As Int32 = 0, SavEjr As Int32 = 0, SavPdoD As Int32 = 0, SavPdoH As Int32 = 0, SavNivel As String = 0


    Dim Tabla As String ''Nombre de la tabla o vista del selec 
    Dim Campos As String ''Lista de Campos que se van a Leer
    Dim Filtro As String ''Condicion de Busqueda y Ordenamiento
    Dim Orden As String ''Campo(s) de Ordenamiento
    Dim Valores As String ''Valores de actualizacion separado por Valores


    Public Function BalanceCh1135() As String
        PrgTitulo = Me.Name & " - Estado de Resultado x Centro de Costo "
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        TxtCia.Text = ConDTMem.wCon01c.C01Cia.ToString & " - " & ConDTMem.wCon01c.C01Nom.Trim
        SavCiaNro = ConDTMem.wCon01c.C01Cta
        TxtEjercicio.Text = ConDTMem.wCon01c.C01Ejr
        ComboPdoD.SelectedIndex = 0
        ComboPdoH.SelectedIndex = 11 'Ultimo Mes posible
        ComboCta.SelectedIndex = 0

        HayError = False
        BtnListado.Visible = False
        ValidaTodo()
        ' The dialog blocks until the form closes, so the result is "Ok" whether or not a report
        ' was generated.
        ShowDialog()
        Return "Ok"
    End Function


    Private Sub ValidaTodo()
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        HayError = False
        ' ValidaEjr must run first because it sets SavNivel, which the account filter uses. Each
        ' later step is skipped once an earlier one fails.
        If HayError = False Then ValidaEjr()
        If HayError = False Then UbicaCdC()  ''Tabla Con03
        If HayError = False Then UbicaCuentas() ''Leer las cuentas de ConCta2 
        If HayError = False Then
            BtnListado.Visible = True
        Else
            BtnListado.Visible = False
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub UbicaCdC()
        '' Traer Centros de Costo Nivel (1-2), activos (U)

        If ConDTMem.wCon05c Is Nothing Then ConDTMem.CargarCon05c()
        'Datos de la tabla Con05
        ConDTMem.wCon05c.Lee_Edo_Res(ConDTMem.wCon01c.C01Cia, DTCdC) 'salida 1

        ' The grid is still bound when this is zero, so the user sees an empty list.
        Dim CuantasCdC As Int32 = DTCdC.Rows.Count()

        'Si no hay datos previos dar el ejemplo de porque TXT
        If CuantasCdC <= 0 Then
            TxtError = "No hay Centros de Costo Parametrizados para la empresa seleccionada "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
        End If
        DGCon05.AutoGenerateColumns = False
        DGCon05.DataSource = DTCdC 'Llena la grilla
    End Sub

    Private Sub UbicaCuentas()

        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()
        'Ver que cuentas van en el listado
        Filtro = "C03CIA = " & ConDTMem.wCon01c.C01Cta &
              " and C03Ordt <> ' ' and c03Flg <=" & SavNivel
        Orden = "C03Ordt, C03CtaE"
        Dim NumFilas As Int32

        Dim dataRows() As DataRow
        dataRows = ConDTMem.wCon03a.Dt03.Select(Filtro, Orden)
        'Recorrer el DaTable y llenar data grid view
        If dataRows.Count() > 0 Then
            ' CopyToDataTable throws on an empty set, so the empty case takes Clone instead, which
            ' keeps the columns for the grid.
            DTCta2 = dataRows.CopyToDataTable()
        Else
            DTCta2 = ConDTMem.wCon03a.Dt03.Clone()
        End If

        NumFilas = DTCta2.Rows.Count()


        'Si no hay datos previos dar el ejemplo de porque TXT
        If NumFilas <= 0 Then
            TxtError = "No hay Cuentas MARCADAS o Parametrizadas para la empresa seleccionada "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
        Else
            'Ver que cuentas van en el listado
            'Datos de la tabla CON03. Elegir las que tengan nivel menor que el elegido

            Campos = "Count(*) as cantiCta"
            For Each row In DTCta2.Rows
                Dim CtaOrd As String = row("C03Ordt")
                Dim C03Flg As Integer = row("C03Flg") 'Nivel de la Cuenta
                Dim C03Ct1 As Int32 = row("C03Ct1")
                Dim C03Ct2 As Int32 = row("C03Ct2")
                If C03Flg = 2 Then
                    ' For a level-2 account, other rows under the same Ct1.Ct2 with level above 2
                    ' and a different order count as wrongly marked. This is only a warning:
                    ' HayError stays False and the listing remains available.
                    Filtro = "C03CIA = " & ConDTMem.wCon01c.C01Cta & " and C03Ct1=" & C03Ct1 & " and C03Ct2=" & C03Ct2 & " and C03Ordt <> '" & CtaOrd & "' and C03Flg>2"
                    dataRows = ConDTMem.wCon03a.Dt03.Select(Filtro)
                    If dataRows.Count() > 0 Then
                        DTCtaE = dataRows.CopyToDataTable()
                        NumFilas = DTCtaE.Rows.Count
                        If NumFilas > 0 Then
                            TxtError = "hay: " & NumFilas.ToString & " Mal MARCADA(S) en Con03: " &
                            C03Ct1.ToString & "." & C03Ct2.ToString
                            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End If
                End If
            Next
        End If

        DGCon03a.AutoGenerateColumns = False
        DGCon03a.DataSource = DTCta2 'Llena la grilla
    End Sub

    Private Sub ValidaEjr()
        ''Validar Ejercicio NO Pasado y Mes entre 01-12
        ''Validar Ejercicio 
        If TxtEjercicio.Text.Trim = "" Then TxtEjercicio.Text = FechaHoy.Year
        If Not Int32.TryParse(TxtEjercicio.Text.Trim, SavEjr) Then SavEjr = 0

        ' Accepted years run from 1990 to 2051 inclusive.
        If SavEjr < 1990 Or SavEjr > 2051 Then
            TxtError = "El Ejercicio colocado es Menor a 1990 o Muy superior al Ejercicio en Curso "
            HayError = True
        Else
            ''Validar Periodo Desde no sea Mayor al Hasta
            SavPdoD = ComboPdoD.SelectedItem.substring(0, 2)
            SavPdoH = ComboPdoH.SelectedItem.substring(0, 2)
            SavNivel = ComboCta.SelectedItem.substring(0, 1)
            If SavPdoD > SavPdoH Then
                TxtError = "El Periodo DESDE no puede ser mayor al Periodo HASTA "
                HayError = True
            End If

        End If

        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnListado_Click(sender As Object, e As EventArgs) Handles BtnListado.Click
        HayError = False
        ' Year and months are read again here, but the centers and accounts come from the last
        ' validation.
        ValidaEjr()
        If HayError = False Then
            Me.Visible = False
            AreaRetorno = PrgCh1135a.BalanceCh1135a(SavEjr, SavPdoD, SavPdoH, SavNivel, DTCdC, DTCta2)
            Me.Close()
        End If
    End Sub


    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub ComboCia_Click(sender As Object, e As EventArgs)
        BtnListado.Visible = False
    End Sub

    Private Sub ComboCta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCta.SelectedIndexChanged

        ' This also fires when BalanceCh1135 sets the first item. Hiding the button forces a new
        ' validation, because the level changes which accounts are listed.
        SavNivel = ComboCta.SelectedItem.substring(0, 1)
        BtnListado.Visible = False
    End Sub

End Class
