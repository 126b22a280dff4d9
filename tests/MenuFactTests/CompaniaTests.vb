Imports MenuFact

''' <summary>Company maintenance (Parametros -> 1: IN0101, IN0101a) saves what is typed.</summary>
Public Class CompaniaTests
    Implements IDisposable
    ''' <summary>
    ''' Inserts and then modifies company 96 through the parameters menu's company screens, and
    ''' checks the stored row. The constructor and Dispose both delete that company, so each run
    ''' starts and ends without it. Mantener registers handlers for two screens, then clicks the
    ''' menu button that opens them. The first handler types the company into the lookup screen
    ''' IN0101 and validates it. The second fills the edit screen IN0101a through the caller's
    ''' delegate and presses the button that delegate returns. Fila reads back the checked columns.
    ''' </summary>
    Const Cia As Integer = 96

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV01CIA WHERE I01CIA = @p0", Cia)
    End Sub

    ''' <summary>Parametros -> 1 with company Cia, then pLlenar on IN0101a and the button it names.</summary>
    Private Sub Mantener(pLlenar As Func(Of IN0101a, Button))
        ' Every screen the handlers see is kept here and disposed only after the menu click has
        ' returned, once no dialog is still running.
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of IN0101)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtI01CIA.Text = Cia.ToString
                                        f.BtnValidar.PerformClick()
                                    End Sub)
        Dialogos.AlAbrir(Of IN0101a)(Sub(f)
                                         Vistas.Add(f)
                                         pLlenar(f).PerformClick()
                                     End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnIn0101)
        m.Close() : m.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
    End Sub

    Private Function Fila() As String
        ' Columns are joined with "|" in this fixed order, so the expected strings in the test
        ' follow it. I01NIT is not among them and is checked on its own.
        Return String.Join("|", BaseDatos.Leer("SELECT I01NOM, I01DI1, I01DI2, I01TLF, I01RIF, I01PMM, I01SI1, I01FINMES, I01SC2, I01AAC, I01MMC, I01EX1, I01EX9, I01AGE, I01DIV FROM INV01CIA WHERE I01CIA = @p0", Cia).Rows(0).ItemArray)
    End Function

    <Fact>
    Public Sub Compania_Nueva_Y_Su_Modificacion_Graban_Lo_Escrito()
        Mantener(Function(f)
                     f.TxtIN01NOM.Text = "COMPANIA PRUEBA" : f.TxtIN01DI1.Text = "CALLE 1" : f.TxtIN01DI2.Text = "PISO 2"
                     f.TxtIN01TLF.Text = "0212-1234567" : f.TxtIN01RIF.Text = "J-12345678-9" : f.BoxMes.SelectedIndex = 6
                     f.TxtIN01SI1.Text = "24" : f.TxtIN01SI2.Text = "36" : f.BoxMes2.SelectedIndex = 10 : f.TxtIN01ANO.Text = "2026"
                     f.TxtIN01SC1.Text = "12" : f.TxtIN01SC2.Text = "18" : f.BoxMes3.SelectedIndex = 5 : f.TxtIN01AAC.Text = "2026"
                     f.TxtIN01EX1.Text = "Disp" : f.TxtIN01EX2.Text = "Sep" : f.TxtIN01EX3.Text = "Lib" : f.TxtIN01EX7.Text = "Rev"
                     f.TxtIN01EX9.Text = "Especial prueba" : f.TxtIN01AGE.Text = "Sucursal" : f.TxtIN01DIV.Text = "Seccion"
                     Return f.BtnInsertar
                 End Function)
        Assert.True(Dialogos.Dijo("Registro Grabado Correctamente"), String.Join(" | ", Dialogos.Mensajes))
        ' Combo indexes are stored one higher. BoxMes index 6 gives I01PMM 7 and BoxMes3 index 5
        ' gives I01MMC 6. BoxMes2 index 10 with year 2026 gives I01FINMES 2026-11-01.
        Assert.Equal("COMPANIA PRUEBA|CALLE 1|PISO 2|0212-1234567|J-12345678-9|7|24|2026-11-01|18|2026|6|Disp|Especial prueba|Sucursal|Seccion", Fila())
        Mantener(Function(f)
                     f.TxtIN01NOM.Text = "COMPANIA CAMBIADA" : f.BoxMes2.SelectedIndex = 11 : f.TxtIN01NIT.Text = "NIT-123"
                     Return f.BtnModificar
                 End Function)
        Assert.True(Dialogos.Dijo("Registro Modificado Correctamente"), String.Join(" | ", Dialogos.Mensajes))
        ' Only the name and the month-end change. BoxMes2 index 11 moves I01FINMES to 2026-12-01,
        ' and everything else stays as inserted.
        Assert.Equal("COMPANIA CAMBIADA|CALLE 1|PISO 2|0212-1234567|J-12345678-9|7|24|2026-12-01|18|2026|6|Disp|Especial prueba|Sucursal|Seccion", Fila())
        Assert.Equal("NIT-123", BaseDatos.Leer("SELECT I01NIT FROM INV01CIA WHERE I01CIA = @p0", Cia).Rows(0)(0))
    End Sub
End Class
