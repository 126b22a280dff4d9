Imports MenuCont

''' <summary>
''' The accounting session as MenuContab's start leaves it (CON signed in, ConDTMem loaded), placed
''' on a test company of its own (97: own chart, periods 2026-2027, voucher type 1) with none of
''' its movements.
''' </summary>
Friend Module Conta
    Public Const Cia As Integer = 97

    Public Sub Entrar()
        Dialogos.Iniciar()
        SaguComun.SegSagu = Sesion.Entrar("CON")
        SaguComun.Conex = MenuSegu.LanmedexComun.Conex
        Limpiar()
        BaseDatos.Sql("INSERT INTO Con01Cia (C01Cia, C01Nom, C01NomL, C01RifC, C01Cta, C01Can, C01Ejr, C01Pdo) VALUES (@p0, 'CIA PRUEBA', 'CIA PRUEBA C.A.', 'J-1', @p0, 12, 2026, 12);" &
                      "INSERT INTO Con02EyP (C02Cia, C02Ejr, C02Pdo, C02FehD, C02FehH) SELECT @p0, C02Ejr, C02Pdo, C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = 1;" &
                      "INSERT INTO Con03 SELECT @p0, C03Ct1, C03Ct2, C03Ct3, C03Ct4, C03Ct5, C03Ct6, C03Ct7, C03Nom, C03CtaL, C03CtaE, C03Flg, C03Top, C03Sal, C03Prp, C03Sig, C03Sub, C03Ordt, C03Cdc, C03CdcN, C03Aux, C03Nip, C03Niv, C03Ban, C03DoH, C03Doc, C03Tip, C03Nom1, C03CtaE1, C03Nom2, C03CtaE2, C03FMod, C03Clan FROM Con03 WHERE C03Cia = 1;" &
                      "INSERT INTO Con08 (C08Cia, C08Tip, C08Sts, C08Nro, C08Nom) VALUES (@p0, 1, 0, 0, 'DIARIO PRUEBA')", Cia)
        Entrar_Sin_Limpiar()
    End Sub

    ''' <summary>Loads the accounting tables again, on the test company, after a test changed its rows.</summary>
    Public Sub Entrar_Sin_Limpiar()
        SaguComun.ConDTMem = New LanmedexDt
        SaguComun.ConDTMem.Carga_Basica()
        SaguComun.ConDTMem.wCon01c.UbicarCia(Cia.ToString, SaguComun.ConDTMem)
        SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
    End Sub

    ''' <summary>Forms the test worked on; disposed at its end.</summary>
    Public Vistas As New List(Of Form)

    ''' <summary>Dialogos.AlAbrir that also keeps the form to dispose it at the end of the test.</summary>
    Public Sub AlAbrir(Of T As Form)(pAccion As Action(Of T))
        Dialogos.AlAbrir(Of T)(Sub(f)
                                   Vistas.Add(f)
                                   pAccion(f)
                               End Sub)
    End Sub

    Public Sub Limpiar()
        For Each f In Vistas : f.Dispose() : Next
        Vistas.Clear()
        For Each t As String In {"Con01Cia:C01Cia", "Con02EyP:C02Cia", "Con03:C03Cia", "Con05TIT:C05CiaT", "Con06i:C06Ide", "Con05CDC:C05Cia", "Con08:C08Cia", "Con08M:C08Cia2",
                                 "Con11Sal:C11Cia", "Con11Tot:C1TCia", "Con12Cpb:C12Cia", "Con13Det:C13Cia", "Con14Cpb:C14Cia", "Con15Det:C15Cia", "Con16Cpb:C16Cia", "Con17Det:C17Cia"}
            BaseDatos.Sql("DELETE FROM " & t.Split(":"c)(0) & " WHERE " & t.Split(":"c)(1) & " = @p0", Cia)
        Next
    End Sub

    ''' <summary>Enters and saves a voucher of type 1 on 2026-12-10 with the given lines (cuenta, D/H, monto).</summary>
    Public Function Comprobante(pConcepto As String, ParamArray pLineas() As Object) As Integer
        Dim Antes = CInt(BaseDatos.Valor("SELECT Coalesce(Max(C14IdeCpb), 0) FROM Con14Cpb WHERE C14Cia = @p0", Cia))
        AlAbrir(Of Ch1401a)(Sub(f)
                                         f.TxtC14Tip.Text = "1"
                                         f.DtpC14Feh.Value = New Date(2026, 12, 10)
                                         f.TxtC07Nom.Text = pConcepto
                                         f.BtnLineas.PerformClick()
                                     End Sub)
        AlAbrir(Of Ch1401b)(Sub(f)
                                         For i As Integer = 0 To pLineas.Length - 1 Step 3
                                             f.TxtC15CtaE.Text = pLineas(i)
                                             f.ComboDoH.SelectedIndex = If(pLineas(i + 1) = "D", 0, 1)
                                             f.TxtC15Mon.Text = pLineas(i + 2)
                                             f.TxtC07Nom.Text = pConcepto
                                             f.BtnGrabar.PerformClick()
                                         Next
                                         f.BtnSalir.PerformClick()
                                     End Sub)
        Dim w As New clCon14
        w.C14Cia = Cia : w.C14Ejr = 2026 : w.C14Pdo = 12 : w.C14Sys = "CON" : w.C14St2 = 1 : w.C07Nom = ""
        Dim Frm As New Ch1401a
        Frm.ConCh1401a14(w)
        Return CInt(BaseDatos.Valor("SELECT Coalesce(Max(C14IdeCpb), 0) FROM Con14Cpb WHERE C14Cia = @p0", Cia))
    End Function

    Public Function Fila(pSql As String, ParamArray pValores() As Object) As String
        Dim Dt = BaseDatos.Leer(pSql, pValores)
        If Dt.Rows.Count < 1 Then Return ""
        Return String.Join(" ", Dt.Rows(0).ItemArray.Select(Function(v) CStr(v).Trim))
    End Function

    ''' <summary>A click on the cell (pCol, pFila) of a grid, as the user gives it.</summary>
    Public Sub Clic(pGrid As DataGridView, pCol As String, Optional pFila As Integer = 0)
        pGrid.CurrentCell = pGrid.Rows(pFila).Cells(pCol)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(pGrid, {New DataGridViewCellEventArgs(pGrid.Columns(pCol).Index, pFila)})
    End Sub

    ''' <summary>Presses the button pNombre of a form (for forms of other assemblies).</summary>
    Public Sub Pulsar(pForm As Form, pNombre As String)
        CType(pForm.Controls.Find(pNombre, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Picks the item that starts with pItem in MBtnInformes (opened as MenuContab opens it).</summary>
    Public Sub Informe(pItem As String)
        AlAbrir(Of MBtnInformes)(Sub(f)
                                     For Each Cb In {f.CBoxBalances, f.CBoxComprobantes, f.CBoxInformes}
                                         Dim i = Cb.Items.Cast(Of Object).ToList.FindIndex(Function(x) CStr(x).StartsWith(pItem))
                                         If i >= 0 Then Cb.SelectedIndex = i : Exit For
                                     Next
                                     f.Close()
                                 End Sub)
        Dim m As New MBtnInformes
        m.ContBtnInformes()
        m.Dispose()
    End Sub

    ''' <summary>Answers the print options (to the screen); the report the preview showed is read from Visto(0) afterwards.</summary>
    Public Sub Reporte(pVisto As List(Of Object))
        AlAbrir(Of HsUtil.OpcionesImpresion)(Sub(f) Pulsar(f, "BtnAceptar"))
        AlAbrir(Of HsUtil.ImpresionPantalla)(Sub(f)
                                                 pVisto.Add(CObj(f).CRViewer.ReportSource)
                                                 f.Close()
                                             End Sub)
    End Sub
End Module
