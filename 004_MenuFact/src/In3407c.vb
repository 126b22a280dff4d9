' Shows one client's product sales in a grid, optionally narrowed by agency, division, line,
' product code and a date range. PrgIn3407c copies the caller's arguments into the Sav fields and
' the boxes, sets default dates, runs the query at once when a client number is given, and then
' shows the form modally. ValidarDatos runs the validators in a chain that stops at the first
' failure through HayError and TxtError, and only then does LeeInv34 fill the grid and the totals.
' Double-click lookups fill the filter boxes, and clicks on grid cells open a document view or a
' stock view with values taken from the clicked row.
Imports HsUtil
Imports SaguFact
Public Class In3407c
    Private ww01c As clClt01 = Nothing
    Private ww34m As clInv34 = Nothing
    ''' <summary>
    ''' PrgIn3407c puts the form name in front of this text, and the result is the caption of every
    ''' message box.
    ''' </summary>
    Private PrgTitulo As String = ": Consulta VENTA de Productos"
    ''' <summary>
    ''' Every validator that fails sets TxtError and HayError together, and ValidarDatos shows
    ''' TxtError once at the end of the chain.
    ''' </summary>
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SavCia As Integer = 0
    Private SavNam As String = ""
    Private SavClt As Integer = 0
    Private SavAge As Integer = 0
    Private SavDiv As Integer = 0
    Private SavLin As Integer = 0
    Private SavTip As Integer = 0
    Private SavCod As Integer = 0
    Private SavPrv As Integer = 0
    Private SavFab As String = ""
    Private SavQue As Integer = 0
    Private SavAut As Integer = 0
    ''' <summary>
    ''' Holds the invoice key read from the grid; DgInv34_CellClick splits it into SavQue and
    ''' SavAut.
    ''' </summary>
    Private SavFac As String = 0
    Private SavDes As String = ""
    Private SavHas As String = ""
    Private wrkFecha As Date


    ''' <summary>
    ''' Always returns "ok" after the dialog closes. pDes and pHas are used only when they are
    ''' exactly 10 characters long.
    ''' </summary>
    Public Function PrgIn3407c(ByVal pCltNro As Integer, ByVal pCltNam As String, ByVal pAgeNro As Integer, ByVal pDivNro As Integer,
                          ByVal pLinNro As Integer, ByVal pCodFab As String, ByVal pDes As String, ByVal pHas As String) As String
        ' The window title shows the form name, the operator name and the level from
        ' SegSagu.Wp03a.
        Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name + PrgTitulo
        SavCia = FacDTMem.ww01a.I01Cia

        SavClt = pCltNro
        SavNam = pCltNam.Trim
        SavAge = pAgeNro
        SavDiv = pDivNro
        SavLin = pLinNro
        SavFab = pCodFab.Trim
        SavDes = pDes
        SavHas = pHas

        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtI34Clt.Text = SavClt
        LblCltNam.Text = SavNam
        TxtI34Age.Text = SavAge
        LblAgeNam.Text = " "
        TxtI34Div.Text = SavDiv

        TxtI34Lin.Text = SavLin
        LblLinNam.Text = " "
        TxtCodFab.Text = pCodFab
        ' A 10-character string is converted implicitly to Date; any other length, including
        ' empty, falls back to I00Hoy.
        If SavHas.Length = 10 Then
            wrkFecha = SavHas
        Else
            wrkFecha = FacDTMem.ww00a.I00Hoy
        End If
        DateHasta.Value = wrkFecha
        ' Writing the date back as yyyy-MM-dd keeps the format that ValidaFeh compares as text.
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        If SavDes.Length = 10 Then
            wrkFecha = SavDes
        Else
            wrkFecha = FacDTMem.ww01a.I01IniEjr
        End If
        DateDesde.Value = wrkFecha
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)


        ' Without a client the form opens empty and the user must press Buscar.
        If SavClt > 0 Then ValidarDatos()
        ShowDialog()

        Return "ok"
    End Function

    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        Refresh()
        ' HayError is reset before the chain. Each later step runs only while the earlier ones
        ' passed, so TxtError holds the message of the first failure.
        HayError = False
        If HayError = False Then ValidaClt()
        If HayError = False Then ValidaAge()
        If HayError = False Then ValidaDiv()
        If HayError = False Then ValidaLin()
        If HayError = False Then ValidaPrd()
        If HayError = False Then ValidaFeh()

        ' The query runs only after ValidaClt has succeeded, so ww01c holds a client that was
        ' read.
        If HayError = False Then LeeInv34()
        Cursor = Cursors.Default
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub ValidaClt()
        If ww01c Is Nothing Then
            ww01c = New clClt01
        End If
        Dim wNro As Integer = 0
        If IsNumeric(TxtI34Clt.Text) Then
            wNro = CInt(TxtI34Clt.Text)
        End If
        If wNro = 0 Then
            TxtError = "Debe Colocar el Codigo del Cliente que quiere consultar." + vbCrLf +
                       "Puede utilizar Doble Click para ver el Directorio de Clientes."
            HayError = True
            Exit Sub
        End If
        ' ww01c lives across searches, so the record is not read again for the same code.
        If wNro = ww01c.C01Cod Then Exit Sub

        ww01c.C01Cod = wNro
        ww01c.LeeReg()
        If ww01c.Existe = True Then
            LblCltNam.Text = ww01c.C01NamL.Trim
        Else
            LblCltNam.Text = "Cliente Not Existe"
            TxtError = "No EXISTE el CLIENTE solicitado"
            HayError = True
            ' Resetting the cached code makes a retry with the same number read the record again
            ' instead of skipping it.
            ww01c.C01Cod = 0
        End If
    End Sub

    Private Sub ValidaAge()
        SavAge = 0
        ' The text is converted to Integer implicitly. SoloNro_KeyPress limits typed keys to
        ' digits and backspace.
        If TxtI34Age.Text <> "" Then SavAge = TxtI34Age.Text
        ' Zero means no agency filter, and the label says so.
        If SavAge = 0 Then
            LblAgeNam.Text = "Todas las Agencias"
        Else
            LblAgeNam.Text = FacDTMem.ww02a.UbicarNombreAge(SavCia, SavAge)
            If FacDTMem.ww02a.Existe = False Then
                TxtError = "No EXISTE la AGENCIA solicitada"
                LblAgeNam.Text = " "
                HayError = True
                TxtI34Age.Focus()
                Exit Sub
            Else
                LblAgeNam.Text = LblAgeNam.Text.Trim
            End If
        End If
    End Sub

    Private Sub ValidaDiv()
        SavDiv = 0
        If TxtI34Div.Text <> "" Then SavDiv = TxtI34Div.Text
        ' A zero division clears the box, the same as ValidaLin does for the line.
        If SavDiv = 0 Then TxtI34Div.Text = ""
    End Sub
    Private Sub ValidaLin()
        SavLin = 0
        If TxtI34Lin.Text <> "" Then SavLin = TxtI34Lin.Text
        If SavLin = 0 Then
            TxtI34Lin.Text = ""
            LblLinNam.Text = "Todas las Lineas"
        Else
            LblLinNam.Text = "Solo esta Linea"
        End If
    End Sub

    Private Sub ValidaPrd()
        SavFab = ""
        ' The code is trimmed and upper-cased in the box itself. An empty box leaves SavFab as an
        ' empty string.
        If TxtCodFab.Text <> "" Then TxtCodFab.Text = TxtCodFab.Text.Trim.ToUpper
        If TxtCodFab.Text <> "" Then SavFab = TxtCodFab.Text
    End Sub

    Private Sub ValidaFeh()
        wrkFecha = DateDesde.Value.Date
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        wrkFecha = DateHasta.Value.Date
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        ' Plain string comparison gives date order here because yyyy-MM-dd is zero-padded and puts
        ' the year first, then the month, then the day.
        If SavDes > SavHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
        End If

    End Sub


    Private Sub LeeInv34()
        ' A new instance is built for each query. The client comes from ww01c.C01Cod, not from
        ' SavClt.
        ww34m = New clInv34

        ww34m.I34Cia = SavCia
        ww34m.I34Clt = ww01c.C01Cod
        ww34m.I34Age = SavAge
        ww34m.I34Div = SavDiv
        ww34m.I34Lin = SavLin
        ww34m.I34Fab = SavFab.Trim
        ww34m.FechaDes = SavDes
        ww34m.FechaHas = SavHas
        ww34m.Lee_Reg()
        ' With column generation turned off, only the columns defined on the grid are shown.
        DGInv34.AutoGenerateColumns = False
        DGInv34.DataSource = ww34m.Dt34
        ' An empty result clears the count and the totals and shows a message, but leaves HayError
        ' unset.
        If ww34m.Dt34.Rows.Count < 1 Then
            TxtError = "No hay Registros para Mostrar"
            LblCanReg.Text = ""
            TxtCan.Text = ""
            TxtBru.Text = ""
            TxtIVA.Text = ""
            TxtNet.Text = ""
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            LblCanReg.Text = "Reg.: " & ww34m.Dt34.Rows.Count
            ' Compute with an empty filter sums the column over every row of Dt34. The quantity
            ' total is stored as an Integer.
            Dim SumCan As Integer = ww34m.Dt34.Compute("Sum(I34Can)", "")
            Dim SumBru As Decimal = ww34m.Dt34.Compute("Sum(I34Sub)", "")
            Dim SumIva As Decimal = ww34m.Dt34.Compute("Sum(I34Imv)", "")
            Dim SumNet As Decimal = ww34m.Dt34.Compute("Sum(I34Net)", "")

            TxtCan.Text = SumCan
            ' For example, 1234.5 is shown as "1,234.50".
            TxtBru.Text = Format(SumBru, "#,##0.00")
            TxtIVA.Text = Format(SumIva, "#,##0.00")
            TxtNet.Text = Format(SumNet, "#,##0.00")
        End If

    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim StrNomHoja As String = Me.Name + "-Ventas"
        Dim expDgToExcel As New DgToExcel

        ' Exports the grid as it is now to a sheet named after the form plus "-Ventas".
        DgToExcel.HojaDeExcel(Conex.parSistema, DGInv34, StrNomHoja)
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtI34Clt_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Clt.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New CC0106b
        Ventana.FactCC0106b("")
        Cursor = Cursors.Default
        ' Nothing means the lookup was closed without a choice, and the filters stay as they were.
        If Ventana.RetornoCC0106b Is Nothing Then Exit Sub

        SavClt = Ventana.RetornoCC0106b.C01COD
        SavNam = Ventana.RetornoCC0106b.C01NAML.Trim
        ' This only fills the box and label; the client is checked on the next Buscar.
        TxtI34Clt.Text = SavClt
        LblCltNam.Text = SavNam

    End Sub
    Private Sub TxtI34Age_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Age.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New IN0206a
        Ventana.PrgIn0206a(Nothing)
        Cursor = Cursors.Default
        If Ventana.RetornoIN0206a Is Nothing Then Exit Sub
        SavAge = Ventana.RetornoIN0206a.I02AGE
        LblAgeNam.Text = Ventana.RetornoIN0206a.I02NAM.Trim
        TxtI34Age.Text = SavAge
    End Sub
    Private Sub TxtI34Div_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Div.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New DI0106a
        Ventana.ConsultaDIV01()
        Cursor = Cursors.Default
        If Ventana.RetornoDI0106a Is Nothing Then Exit Sub

        SavDiv = Ventana.RetornoDI0106a.D01NRO
        TxtI34Div.Text = SavDiv
    End Sub
    Private Sub TxtI34Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Lin.DoubleClick

        Cursor = Cursors.WaitCursor
        Dim Ventana As New IN1106a
        Ventana.PrgIn1106a("0")
        Cursor = Cursors.Default
        If Ventana.RetornoIN1106a Is Nothing Then Exit Sub

        SavLin = Ventana.RetornoIN1106a.I11Lin
        LblLinNam.Text = Ventana.RetornoIN1106a.I11Nam.Trim
        TxtI34Lin.Text = SavLin
    End Sub

    Private Sub Ver_Doc()
        Dim PrgVer As New IN3305a
        Cursor = Cursors.WaitCursor
        PrgVer.PrgIN3305_Doc(SavAge, SavClt, SavQue, SavAut)
        Cursor = Cursors.Default
    End Sub

    Private Sub Ver_Exi()
        Dim PrgVer As New IN2206c
        Cursor = Cursors.WaitCursor
        PrgVer.FactIN2206c(SavTip, SavCod, SavPrv)
        Cursor = Cursors.Default
    End Sub


    Private Sub SoloNro_KeyPress(sender As Object, e As KeyPressEventArgs) _
                Handles TxtI34Clt.KeyPress, TxtI34Age.KeyPress, TxtI34Div.KeyPress, TxtI34Lin.KeyPress
        Dim wChr As Char = e.KeyChar
        ' Only digits and backspace get through; setting e.Handled to True drops every other key.
        If (wChr >= "0"c AndAlso wChr <= "9"c) Or wChr = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DgInv34_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv34.CellClick
        ' Header clicks give a row or column index of -1, and these checks ignore them.
        If DGInv34.RowCount < 1 Then Exit Sub
        Dim I As Integer = e.RowIndex
        Dim J As Integer = e.ColumnIndex
        If I < 0 Then Exit Sub
        If J < 0 Then Exit Sub
        Dim wName As String = DGInv34.Columns(J).Name.Trim.ToUpper
        ' Column names are compared trimmed and upper-cased.
        If wName = "BTNDOC" Then
            ' This overwrites SavAge with the agency of the row. ValidaAge reads the value from
            ' the text box again on the next search.
            SavAge = DGInv34.CurrentRow.Cells("I34Age").Value
            SavFac = DGInv34.CurrentRow.Cells("I34Fac").Value
            ' The first character becomes SavQue and the next seven become SavAut, each converted
            ' to Integer. For example, "10001234" gives SavQue 1 and SavAut 1234.
            SavQue = SavFac.Substring(0, 1)
            SavAut = SavFac.Substring(1, 7)
            Ver_Doc()
            Exit Sub
        End If
        ' A click in this column opens the stock view with the row's I34Tip, I34Cod and I34Prv
        ' values.
        If wName = "I21FAB" Then
            SavTip = DGInv34.CurrentRow.Cells("I34Tip").Value
            SavCod = DGInv34.CurrentRow.Cells("I34Cod").Value
            SavPrv = DGInv34.CurrentRow.Cells("I34Prv").Value
            Ver_Exi()
            Exit Sub
        End If


    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
