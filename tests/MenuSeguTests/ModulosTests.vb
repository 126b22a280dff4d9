''' <summary>Modules (Par01A / Par01P) and systems with their security questions (Par02A).</summary>
Public Class ModulosTests
    Inherits Pantallas

    ''' <summary>
    ''' All TM* rows are removed from the three tables. Module TMA is then inserted with version
    ''' 1.0, motor '2' and database BASEA for the tests to start from.
    ''' </summary>
    Public Sub New()
        BaseDatos.Sql("DELETE FROM Par01A WHERE P01aSYS LIKE 'TM%'; DELETE FROM Par01P WHERE P01aSYS LIKE 'TM%'; DELETE FROM Par02A WHERE P02aSYS LIKE 'TM%'")
        BaseDatos.Sql("INSERT INTO Par01A (P01aSYS, P01aNam, P01Version, P01QMotor, P01BDatos) VALUES ('TMA', 'MODULO A', '1.0', '2', 'BASEA')")
    End Sub

    <Fact>
    Public Sub Directorio_Filtra_Ve_Y_Selecciona()
        Dim Visto As String = ""
        ' This handler answers the screen opened by BtnVer. It records the name, and BtnGrabar is
        ' expected to be hidden when only viewing.
        Al(Of Pa0101b)(Sub(f)
                                         Visto = f.TxtP01aNam.Text & "|" & f.BtnGrabar.Visible
                                         f.Close()
                                     End Sub)
        Al(Of Pa0106a)(Sub(f)
                                         f.TxtSys.Text = "TMA" : f.TxtMot.Text = "2"
                                         ' With the filter on TMA and motor 2, the grid lists one
                                         ' row. BtnVer and BtnSel are clicked on that row from the
                                         ' message loop.
                                         f.BtnEnter.PerformClick()
                                         Assert.Equal(1, f.DgPar01a.RowCount)
                                         Hacer(f, Sub()
                                                      Clic(f.DgPar01a, "BtnVer", 0)
                                                      Clic(f.DgPar01a, "BtnSel", 0)
                                                  End Sub)
                                     End Sub)
        Dim Dir As New Pa0106a
        Dir.SeguPa0106a_Normal() : Dir.Dispose()
        Assert.Equal("MODULO A|False", Visto)
        ' Retorno_Pa0106a is still readable after Dispose and holds the selected system and motor.
        Assert.Equal("TMA", Dir.Retorno_Pa0106a.P01aSys)
        Assert.Equal("2", Dir.Retorno_Pa0106a.P01QMotor)
    End Sub

    <Fact>
    Public Sub Mantenimiento_Agrega_Modifica_Y_Elimina()
        ' The first Pa0101b handler is expected to answer the add and the second the modify, as
        ' the asserts inside the Pa0101a handler show.
        Al(Of Pa0101b)(Sub(f)
                                         f.TxtP01aNam.Text = "MODULO B" : f.TxtP01Version.Text = "2.0"
                                         f.TxtP01BDatos.Text = "BASEB" : f.TxtP01Break.Text = "5"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        Al(Of Pa0101b)(Sub(f)
                                         f.TxtP01aNam.Text = "MODULO B2"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        Al(Of Pa0101a)(Sub(f)
                                         f.TxtSys.Text = "TMB" : f.TxtMot.Text = "2"
                                         Hacer(f, Sub()
                                                      f.BtnAdd.PerformClick()
                                                      ' These asserts run inside Hacer. A failure is
                                                      ' stored in Fallo, closes the open screens, and is
                                                      ' thrown again when the test is disposed.
                                                      Assert.Equal("MODULO B", BaseDatos.Valor("SELECT P01aNam FROM Par01A WHERE P01aSYS = 'TMB'"))
                                                      ' P01Break is read back as the number 5 typed in the
                                                      ' add screen.
                                                      Assert.Equal(5, BaseDatos.Valor("SELECT P01Break FROM Par01A WHERE P01aSYS = 'TMB'"))
                                                      ' Fila finds the TMB row after the grid has been
                                                      ' refilled. It gives -1 when the row is missing,
                                                      ' which would make Clic throw.
                                                      Clic(f.DgPar01a, "BtnMod", Fila(f.DgPar01a, "P01ASys", "TMB"))
                                                      Assert.Equal("MODULO B2", BaseDatos.Valor("SELECT P01aNam FROM Par01A WHERE P01aSYS = 'TMB'"))
                                                      Clic(f.DgPar01a, "BtnDel", Fila(f.DgPar01a, "P01ASys", "TMB"))
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Dim Mant As New Pa0101a
        Mant.SeguPa0101a() : Mant.Dispose()
        ' The delete first asks this confirmation; the row count is then 0.
        Assert.True(Dialogos.Dijo("Esta seguro que quiere eliminar El Parametro de Seguridad para el Modulo: TMB"))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par01A WHERE P01aSYS = 'TMB'")))
    End Sub

    <Fact>
    Public Sub Modificar_Guarda_La_Coma_Del_Nombre()
        Al(Of Pa0101b)(Sub(f)
                           ' The comma in the name must survive the modify unchanged.
                           f.TxtP01aNam.Text = "MODULO A, C.A."
                           f.BtnGrabar.PerformClick()
                       End Sub)
        Al(Of Pa0101a)(Sub(f)
                           f.TxtSys.Text = "TMA"
                           f.BtnEnter.PerformClick()
                           Hacer(f, Sub()
                                        Clic(f.DgPar01a, "BtnMod", 0)
                                        f.Close()
                                    End Sub)
                       End Sub)
        Dim Mant As New Pa0101a
        Mant.SeguPa0101a() : Mant.Dispose()
        Assert.Equal("MODULO A, C.A.", BaseDatos.Valor("SELECT P01aNam FROM Par01A WHERE P01aSYS = 'TMA'"))
    End Sub

    <Fact>
    Public Sub Copia_A_Prueba_Y_Parametros_De_Prueba()
        Dim EnPrueba As String = ""
        Al(Of Pa0101a)(Sub(f)
                                         f.TxtSys.Text = "TMA"
                                         f.BtnEnter.PerformClick()
                                         Hacer(f, Sub()
                                                      ' BtnCop copies TMA to Par01P. The copied row's name
                                                      ' is then changed straight in the table, so the name
                                                      ' shown by BtnTest proves that the test list reads
                                                      ' Par01P.
                                                      Clic(f.DgPar01a, "BtnCop", 0)
                                                      BaseDatos.Sql("UPDATE Par01P SET P01aNam = 'EN PRUEBA' WHERE P01aSYS = 'TMA'")
                                                      f.TxtSys.Text = "TMA"
                                                      f.BtnTest.PerformClick()
                                                      EnPrueba = f.DgPar01a.Rows(0).Cells("P01ANam").Value
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Dim Mant As New Pa0101a
        Mant.SeguPa0101a() : Mant.Dispose()
        Assert.True(Dialogos.Dijo("Su Registro ha sido copiado a la Tabla: Par01P"))
        ' The copy keeps the database name and motor of the original row.
        Assert.Equal("BASEA", BaseDatos.Valor("SELECT P01BDatos FROM Par01P WHERE P01aSYS = 'TMA' AND P01QMotor = '2'"))
        Assert.Equal("EN PRUEBA", EnPrueba)
    End Sub

    <Fact>
    Public Sub Sistemas_Y_Preguntas_De_Seguridad()
        ' Only Pa0101a is opened directly. The Pa0201a handler runs when BtnAnt opens that screen,
        ' and this one runs when BtnPar opens Pa0201b.
        Al(Of Pa0201b)(Sub(f)
                                         ' "puede anular" and "s,,n" are stored as "PUEDE ANULAR"
                                         ' and "S,N": the text is upper-cased and the empty value
                                         ' is dropped.
                                         f.TxtbNro.Text = "1" : f.TxtbNam.Text = "puede anular" : f.TxtbVal.Text = "s,,n"
                                         f.BtnAdd.PerformClick()
                                         ' "SN" has no comma and is refused with a message. The
                                         ' same question is then added with "S,N".
                                         f.TxtbNro.Text = "2" : f.TxtbNam.Text = "OTRA" : f.TxtbVal.Text = "SN"
                                         Hacer(f, Sub()
                                                      f.BtnAdd.PerformClick()
                                                      f.TxtbVal.Text = "S,N" : f.BtnAdd.PerformClick()
                                                      ' Answering No to the delete keeps both rows;
                                                      ' answering Yes removes question 2.
                                                      Dialogos.Respuesta = DialogResult.No
                                                      Clic(f.DgPar02b, "BtnEli", Fila(f.DgPar02b, "P02aNro", "2"))
                                                      Assert.Equal(2, f.DgPar02b.RowCount)
                                                      Dialogos.Respuesta = DialogResult.Yes
                                                      Clic(f.DgPar02b, "BtnEli", Fila(f.DgPar02b, "P02aNro", "2"))
                                                      Assert.Equal({-1, 0}, {Fila(f.DgPar02b, "P02aNro", "2"), Fila(f.DgPar02b, "P02aNro", "1")})
                                                      ' P02aNro > 0 leaves out row 0, so only question 1
                                                      ' is left for TMC.
                                                      Assert.Equal("1", CStr(BaseDatos.Valor("SELECT GROUP_CONCAT(P02aNro) FROM Par02A WHERE P02aSYS = 'TMC' AND P02aNro > 0")))
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Al(Of Pa0201a)(Sub(f)
                                         ' The lower-case "tmc" is stored as TMC, which the grid
                                         ' lookup by "TMC" relies on.
                                         f.TxtaSys.Text = "tmc" : f.TxtaNam.Text = "modulo c"
                                         f.BtnAddMod.PerformClick()
                                         Hacer(f, Sub()
                                                      Clic(f.DgPar02a, "BtnPar", Fila(f.DgPar02a, "P02aSys", "TMC"))
                                                      Assert.Equal("PUEDE ANULAR|S,N", BaseDatos.Valor("SELECT CONCAT(P02aNam, '|', P02aVal) FROM Par02A WHERE P02aSYS = 'TMC' AND P02aNro = 1"))
                                                      ' Deleting the system removes all its Par02A rows,
                                                      ' so the count for TMC ends at 0.
                                                      Clic(f.DgPar02a, "BtnEli", Fila(f.DgPar02a, "P02aSys", "TMC"))
                                                      f.Close()
                                                  End Sub)
                                     End Sub)
        Al(Of Pa0101a)(Sub(f) Hacer(f, Sub()
                                           f.BtnAnt.PerformClick()
                                           f.Close()
                                       End Sub))
        Dim Inf As New Pa0101a
        Inf.SeguPa0101a() : Inf.Dispose()
        Assert.True(Dialogos.Dijo("No se detecto ni una coma"))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par02A WHERE P02aSYS = 'TMC'")))
        ' After the BtnAnt run, the five listed systems hold exactly five Par02A rows.
        Assert.Equal(5L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par02A WHERE P02aSYS IN ('CLI', 'CON', 'FAC', 'SEG', 'SQL')")))
    End Sub
End Class
