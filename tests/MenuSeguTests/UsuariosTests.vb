''' <summary>Users (Par03A/B/C), their companies (Par05Fac) and connected sessions (Par04A).</summary>
Public Class UsuariosTests
    Inherits Pantallas

    Public Sub New()
        BaseDatos.Sql("DELETE FROM Par03A WHERE P03aUSER LIKE 'TU%'; DELETE FROM Par03C WHERE P03cUSER LIKE 'TU%'; DELETE FROM Par04A WHERE P04User LIKE 'TU%'; DELETE FROM Par05Fac WHERE P05Usr LIKE 'TU%'; DELETE FROM Con01Cia WHERE C01Cia = 91")
        BaseDatos.Sql("INSERT INTO Par03A VALUES ('TSU', 'TUANA', 'CLAVE1', 'ANA PEREZ', 'OFICINA', 2, 'A', 30, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ')")
    End Sub

    Private Sub Elegir_Sistema(f As Pa0301a, pSys As String)
        For i = 0 To f.BoxSist.Items.Count - 1
            If CStr(f.BoxSist.Items(i)("P02aSYS")).Trim = pSys Then f.BoxSist.SelectedIndex = i
        Next
    End Sub

    ''' <summary>
    ''' Opening the user directory for system TSU and clicking the name cell of the first row opens
    ''' the detail screen with the save button hidden. Clicking the user cell of that row selects
    ''' the user, and RetornoPa0306a returns it. Both Pa0301b and Pa0306a handlers are registered
    ''' before the screen is created, because the screens open inside the SeguPa0306a call.
    ''' </summary>
    <Fact>
    Public Sub Directorio_Ve_Detalle_Y_Selecciona()
        Dim Detalle As String = ""
        ' Reads the name shown and whether BtnAddMod is visible, then closes the form. The
        ' expected "ANA PEREZ|False" means the detail opened from the directory is for viewing
        ' only.
        Al(Of Pa0301b)(Sub(f)
                                         Detalle = f.TxtANombre.Text & "|" & f.BtnAddMod.Visible
                                         f.Close()
                                     End Sub)
        ' Row 0 has to be TUANA for the assertions to hold, because the constructor leaves TUANA
        ' as the only TU user in TSU. The name cell opens the detail screen, and the user cell
        ' makes the selection.
        Al(Of Pa0306a)(Sub(f) Hacer(f, Sub()
                                                          Clic(f.DGPar03a, "P03aNombre", 0)
                                                          Clic(f.DGPar03a, "P03aUser", 0)
                                                      End Sub))
        Dim Dir As New Pa0306a
        ' RetornoPa0306a is read after Dispose, so the test expects the selection to stay readable
        ' once the form is disposed.
        Dir.SeguPa0306a("TSU") : Dir.Dispose()
        Assert.Equal("ANA PEREZ|False", Detalle)
        Assert.Equal("TUANA", Dir.RetornoPa0306a.P03aUser)
    End Sub

    <Fact>
    Public Sub Directorio_Filtra_Por_El_Nombre()
        ' TUFIL1 and TUFIL2 have FILTRONOM in their names. TUFILTX has it only in its user id,
        ' with the name OTRO NOMBRE. The pre-existing TUANA (ANA PEREZ) matches neither search.
        BaseDatos.Sql("INSERT INTO Par03A VALUES ('TSU', 'TUFIL1', 'C', 'LUZ FILTRONOM UNO', 'X', 2, 'A', 30, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ')," &
                      " ('TSU', 'TUFIL2', 'C', 'RAUL FILTRONOM DOS', 'X', 2, 'A', 30, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ')," &
                      " ('TSU', 'TUFILTX', 'C', 'OTRO NOMBRE', 'X', 2, 'A', 30, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ')")
        Dim Visto As New List(Of String)
        Al(Of Pa0306a)(Sub(f) Hacer(f, Sub()
                                           ' The lower-case text still matches the upper-case
                                           ' names, so the filter ignores case.
                                           f.TxtaNam.Text = "filtronom"
                                           f.BtnEnter.PerformClick()
                                           ' The user ids are trimmed, because the stored values
                                           ' may be padded. They are joined in grid order, so
                                           ' "TUFIL1,TUFIL2" also checks that order.
                                           Visto.Add(String.Join(",", f.DGPar03a.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("P03aUser").Value).Trim)))
                                           ' Searching for a user id that is not in any name gives
                                           ' 0 rows. This shows that the filter looks only at the
                                           ' name column.
                                           f.TxtaNam.Text = "tufiltx"
                                           f.BtnEnter.PerformClick()
                                           Visto.Add(CStr(f.DGPar03a.RowCount))
                                           f.Close()
                                       End Sub))
        ' VB's Call form runs the method on a new instance without naming it. This form is never
        ' disposed.
        Call New Pa0306a().SeguPa0306a("TSU")
        Assert.Equal({"TUFIL1,TUFIL2", "0"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Sin_Su_Sistema_En_La_Lista_Elige_Otro_Y_Ve_Sus_Usuarios()
        ' TSU has no system row, so the screen opens with none chosen and asks for one.
        Sesion.Entrar("TSU", "TUANA")
        ' Starting at -1 makes the final assertion fail if the handler never runs or ADMIN is not
        ' found in the grid.
        Dim Filas As Integer = -1
        Al(Of Pa0301a)(Sub(f) Hacer(f, Sub()
                                           ' After SEG is chosen, the grid must list an ADMIN user
                                           ' in that system for Filas to reach 0 or more.
                                           Elegir_Sistema(f, "SEG")
                                           Filas = Fila(f.DGPar03a, "P03aUser", "ADMIN")
                                           f.Close()
                                       End Sub))
        Dim Mant As New Pa0301a
        Mant.SeguPa0301a() : Mant.Dispose()
        Assert.True(Dialogos.Dijo("Seleccione el SISTEMA a utilizar"))
        Assert.True(Filas >= 0)
    End Sub

    <Fact>
    Public Sub Agrega_Modifica_Y_Elimina_Usuario()
        Al(Of Pa0301b)(Sub(f)
                                         ' The input is typed in lower case. The assertions at 86
                                         ' and 87 expect it to be stored in upper case, with the
                                         ' commas and semicolon in the location kept.
                                         f.TxtAClave.Text = "clave9" : f.TxtANombre.Text = "luis gomez" : f.TxtAUbica.Text = "caja 1, piso 2; b"
                                         f.ComboNiv.SelectedIndex = 2
                                         f.BtnAddMod.PerformClick()
                                     End Sub)
        Al(Of Pa0301b)(Sub(f)
                                         f.TxtANombre.Text = "LUIS GOMEZ R"
                                         f.BtnAddMod.PerformClick()
                                     End Sub)
        Al(Of Pa0301b)(Sub(f) Hacer(f, Sub() f.BtnEliminar.PerformClick()))
        Al(Of Pa0301a)(Sub(f)
                                         Hacer(f, Sub()
                                                      Elegir_Sistema(f, "SEG")
                                                      ' "tu luis" is stored as TULUIS, so the user id
                                                      ' loses its space and is upper-cased.
                                                      f.TxtAUser.Text = "tu luis"
                                                      f.BtnAgregar.PerformClick()
                                                      Assert.Equal("LUIS GOMEZ|CLAVE9|2", BaseDatos.Valor("SELECT CONCAT(P03aNOMBRE, '|', P03aCLAVE, '|', P03aNIV) FROM Par03A WHERE P03aSYS = 'SEG' AND P03aUSER = 'TULUIS'"))
                                                      Assert.Equal("CAJA 1, PISO 2; B", BaseDatos.Valor("SELECT P03aUBICA FROM Par03A WHERE P03aSYS = 'SEG' AND P03aUSER = 'TULUIS'"))
                                                      ' Fila returns the row index of TULUIS, which is
                                                      ' then passed to the BtnMod column click.
                                                      Clic(f.DGPar03a, "BtnMod", Fila(f.DGPar03a, "P03aUser", "TULUIS"))
                                                      Assert.Equal("LUIS GOMEZ R", BaseDatos.Valor("SELECT P03aNOMBRE FROM Par03A WHERE P03aUSER = 'TULUIS'"))
                                                      Clic(f.DGPar03a, "BtnMod", Fila(f.DGPar03a, "P03aUser", "TULUIS"))
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Dim Mant As New Pa0301a
        Mant.SeguPa0301a() : Mant.Dispose()
        ' Deletion needs a confirmation, and the count check below shows that the row was really
        ' removed.
        Assert.True(Dialogos.Dijo("Esta SEGURO que quiere ELIMINAR el USUARIO"))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par03A WHERE P03aUSER = 'TULUIS'")))
    End Sub

    <Fact>
    Public Sub Nivel_3_Asigna_Compania_Y_Derechos_De_Facturacion()
        BaseDatos.Sql("INSERT INTO Con01Cia (C01Cia, C01Nom) VALUES (91, 'EMPRESA PRUEBA')")
        ' This handler runs last of the three. The company list opens it when BtnSel is clicked on
        ' company 91, and CBInv index 1 is expected to store S in all three inventory flags
        ' checked at 129.
        Al(Of Pa0501f)(Sub(f)
                                         f.TxtSuc.Text = "2" : f.TxtVen.Text = "15"
                                         f.CBInv.SelectedIndex = 1
                                         f.BtnMod.PerformClick()
                                     End Sub)
        ' The company list appears after the user is added. The P05Usr cell shows TUFAC once the
        ' company is selected.
        Al(Of Pa0506a)(Sub(f) Hacer(f, Sub()
                                                          Clic(f.DGCon01, "BtnSel", Fila(f.DGCon01, "C01Cia", "91"))
                                                          Assert.Equal("TUFAC", f.DGCon01.Rows(Fila(f.DGCon01, "C01Cia", "91")).Cells("P05Usr").Value)
                                                          f.Close()
                                                      End Sub))
        ' The detail handler sets no level. The row still ends up with level 3 in FAC, as checked
        ' at 127.
        Al(Of Pa0301b)(Sub(f)
                                         f.TxtAClave.Text = "CLAVE9" : f.TxtANombre.Text = "FACTURADOR" : f.TxtAUbica.Text = "CAJA"
                                         Hacer(f, Sub() f.BtnAddMod.PerformClick())
                                     End Sub)
        Al(Of Pa0301a)(Sub(f)
                                         Hacer(f, Sub()
                                                      Elegir_Sistema(f, "FAC")
                                                      f.TxtAUser.Text = "TUFAC"
                                                      f.BtnAgregar.PerformClick()
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Dim Mant As New Pa0301a
        Mant.SeguPa0301a() : Mant.Dispose()
        Assert.Equal(3, BaseDatos.Valor("SELECT P03aNIV FROM Par03A WHERE P03aSYS = 'FAC' AND P03aUSER = 'TUFAC'"))
        Assert.True(Dialogos.Dijo("Indique las Empresas a las cuales tiene acceso"))
        Assert.Equal("2|15|S|S|S", BaseDatos.Valor("SELECT CONCAT(P05fSuc, '|', P05fVen, '|', P05fInv0, '|', P05fInv1, '|', P05fInv5) FROM Par05Fac WHERE P05Sys = 'FAC' AND P05Usr = 'TUFAC' AND P05Cia = 91"))
    End Sub

    <Fact>
    Public Sub No_Otorga_Nivel_Superior_Al_Del_Operador()
        ' TUANA is logged in as the operator. Choosing ComboNiv index 1 must be refused with the
        ' operator-level message, and no row may be written.
        Sesion.Entrar("TSU", "TUANA")
        ' The record is built in advance and passed straight to SeguPa0301b, so the detail screen
        ' opens without the list screen.
        Dim W03a As New clPar03a With {.P03aSYS = "TSU", .P03aUser = "TUNUEVO"}
        Al(Of Pa0301b)(Sub(f)
                                         f.TxtAClave.Text = "CLAVE9" : f.TxtANombre.Text = "OTRO" : f.TxtAUbica.Text = "CAJA"
                                         f.ComboNiv.SelectedIndex = 1
                                         Hacer(f, Sub()
                                                      f.BtnAddMod.PerformClick()
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Dim Ficha As New Pa0301b
        Ficha.SeguPa0301b(W03a) : Ficha.Dispose()
        Assert.True(Dialogos.Dijo("No puede otorgar un Nivel de Seguridad superior al del Operador"))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par03A WHERE P03aUSER = 'TUNUEVO'")))
    End Sub

    <Fact>
    Public Sub Conectados_Lista_Y_Elimina_Sesion()
        ' This inserts a session for TUANA. Filas is checked as at least 1 because sessions from
        ' other users may also be present.
        BaseDatos.Sql("INSERT INTO Par04A VALUES ('TSU', 'TUANA', 'MENUSEGU', 'S', '2026-01-02', '08:00:00', ' ', '2026-01-02', ' ', 'PC1', '10.0.0.1')")
        Dim Filas As Integer = 0
        Al(Of Pa0406a)(Sub(f) Hacer(f, Sub()
                                                          Filas = f.DGPar04a.RowCount
                                                          Clic(f.DGPar04a, "BtnDel", Fila(f.DGPar04a, "P04User", "TUANA"))
                                                          f.Close()
                                                      End Sub))
        Dim Con As New Pa0406a
        ' The screen is run with Nothing as its argument. The confirmation it asks for is in
        ' English, as the assertion at 162 shows.
        Con.SegPa0406a(Nothing) : Con.Dispose()
        Assert.True(Filas >= 1)
        Assert.True(Dialogos.Dijo("Are you sure ?"))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par04A WHERE P04User = 'TUANA'")))
    End Sub

    <Fact>
    Public Sub Conectados_Sin_Borrar_Para_Nivel_Mayor_A_1()
        Sesion.Entrar("TSU", "TUANA")
        ' Starting at True means the assertion fails if the handler never runs.
        Dim Borra As Boolean = True
        Al(Of Pa0406a)(Sub(f)
                                         Borra = f.BtnDel.Visible
                                         f.Close()
                                     End Sub)
        Dim Con As New Pa0406a
        Con.SegPa0406a(Nothing) : Con.Dispose()
        Assert.False(Borra)
    End Sub

    <Fact>
    Public Sub Salida_Elimina_La_Sesion()
        ' AddNewUser writes exactly one Par04A row for the session. Eliminar_Usuario is then
        ' called twice, to check that a second exit finds nothing to delete and still leaves a
        ' count of 0.
        Dim Seg = Sesion.Entrar("TSU", "TUANA")
        Seg.Wp04a = New clPar04a
        Seg.Wp04a.AddNewUser(Seg.Wp03a, "MenuSegu")
        Assert.Equal(1L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par04A WHERE P04User = 'TUANA'")))
        Seg.Eliminar_Usuario()
        Seg.Eliminar_Usuario()
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par04A WHERE P04User = 'TUANA'")))
    End Sub

    <Fact>
    Public Sub Pantalla_Cerrada_Tras_Un_Mensaje_No_Tumba_El_Programa_Al_Finalizarse()
        ' As the menu leaves it: Pa0301a shows its message box, is closed and never disposed. Mono
        ' finalizes it later; if that takes the process down, the run has no result.
        For k = 1 To 10
            ' Each pass enters a two-character user, which the screen rejects for being under 4
            ' characters. The form is then closed without Dispose.
            Dialogos.AlAbrir(Of Pa0301a)(Sub(f) Hacer(f, Sub()
                                                            f.TxtAUser.Text = "AB"
                                                            f.BtnAgregar.PerformClick()
                                                            f.Close()
                                                        End Sub))
            Call New Pa0301a().SeguPa0301a()
        Next
        ' The expected text keeps the double space, because the message must match exactly.
        Assert.True(Dialogos.Dijo("El USUARIO debe tener un  Minimo 4 caracteres"))
        Dialogos.Iniciar()
        For k = 1 To 5
            ' Collecting and waiting for finalizers several times makes the undisposed forms
            ' finalize inside the test run. A crash there would leave the run without a result.
            GC.Collect() : GC.WaitForPendingFinalizers()
        Next
    End Sub
End Class
