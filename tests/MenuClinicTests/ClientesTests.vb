Imports MenuClinic

''' <summary>Customers, receivables, invoices and parameters of the clinic, each through its own screen.</summary>
Public Class ClientesTests
    Implements IDisposable

    Const Ape As String = "ZZPRUEBA"

    Public Sub New()
        Clinica.Entrar()
        Borrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Borrar()
        Clinica.Limpiar()
    End Sub

    Private Sub Borrar()
        BaseDatos.Sql("DELETE g FROM Ges12 g JOIN Ges11 c ON c.G11Cod = g.G12Cod WHERE c.G11Ape = @p0; DELETE g FROM Ges13 g JOIN Ges11 c ON c.G11Cod = g.G13Cod WHERE c.G11Ape = @p0;" &
                      "DELETE g FROM Ges14 g JOIN Ges11 c ON c.G11Cod = g.G14Cod WHERE c.G11Ape = @p0; DELETE g FROM Ges10 g JOIN Ges11 c ON c.G11Cod = g.G10Cod WHERE c.G11Ape = @p0;" &
                      "DELETE FROM Ges11 WHERE G11Ape = @p0; DELETE FROM Ges10 WHERE G10Cod = 0; DELETE FROM Ges18Hi1 WHERE G18H1Cus = @p1; DELETE FROM Ges18Hi2 WHERE G18H2Cus = @p1;" &
                      "DELETE FROM Ges18Hi3 WHERE G18H3Cus = @p1; DELETE FROM Ges18Th1 WHERE G181Ct1 = 97; DELETE FROM Ges18Th2 WHERE G181Ct1 = 97;" &
                      "DELETE FROM Clt11b WHERE C11Ide IN (SELECT C11Ide FROM Clt11a WHERE C11Clt = @p1); DELETE FROM Clt12a WHERE C12Clt = @p1; DELETE FROM Clt11a WHERE C11Clt = @p1;" &
                      "DELETE FROM Inv20p WHERE I20Nam LIKE 'ZZ%'; DELETE FROM INV34m WHERE I34Clt = @p1; DELETE FROM INV33h WHERE I33Clt = @p1; DELETE FROM INV05t WHERE I05Trn = 97", Ape, Clinica.Cus)
    End Sub

    ''' <summary>Clicks column pCol of the first row whose pBus cell shows pValor, as a user's click does.</summary>
    Private Shared Sub Clic(pDg As DataGridView, pBus As String, pValor As String, pCol As String)
        Dim r = pDg.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(pBus).Value).Trim = pValor)
        pDg.CurrentCell = r.Cells(pCol)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pDg, {New DataGridViewCellEventArgs(pDg.Columns(pCol).Index, r.Index)})
    End Sub

    <Fact>
    Public Sub Agregar_Cliente_Graba_Persona_Direccion_Telefono_Correo_Y_Clasificacion()
        Dialogos.AlAbrir(Of Ge1001)(Sub(f)
                                        f.ComboTipoPersona.SelectedIndex = 1
                                        f.BtnNewCust.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1101a)(Sub(f)
                                         f.TxtG11Nam.Text = "Ana" : f.TxtG11Ape.Text = Ape
                                         f.TxtG12Dir.Text = "1 Main St" : f.TxtG12Ciu.Text = "Miami" : f.TxtG12Edo.Text = "FL" : f.TxtG12Zip.Text = "33101"
                                         f.TxtG13Area.Text = "305" : f.TxtG13Numb.Text = "5551234"
                                         f.TxtG14Mail.Text = "ana" : f.TxtG14Doma.Text = "example.com"
                                         f.BtnIns11.PerformClick()
                                         If f.Visible Then Mensajes.Add("Ge1101a: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Using f As New Ge1001
            f.PrgCG1001()
        End Using
        Dim Cod = CInt(BaseDatos.Valor("SELECT G11Cod FROM Ges11 WHERE G11Ape = @p0", Ape))
        Assert.Equal(Cod, CInt(BaseDatos.Valor("SELECT G00Clt FROM Ges00 WHERE G00Clave = '1'")))
        Assert.Equal("ANA 0", Clinica.Fila("SELECT G11Nam, G11Tip FROM Ges11 WHERE G11Cod = @p0", Cod))
        Assert.Equal("H 1 MAIN ST MIAMI FL 33101 USA", Clinica.Fila("SELECT G12Que, G12Dir, G12Ciu, G12Edo, G12Zip, G12Pais FROM Ges12 WHERE G12Cod = @p0", Cod))
        Assert.Equal("A +1 305 5551234", Clinica.Fila("SELECT G13Que, G13Coun, G13Area, G13Numb FROM Ges13 WHERE G13Cod = @p0", Cod))
        Assert.Equal("ana @example.com", Clinica.Fila("SELECT G14Mail, G14Doma FROM Ges14 WHERE G14Cod = @p0", Cod))
        Assert.Equal("1 1 A", Clinica.Fila("SELECT G10Cia, G10Que, G10Sit FROM Ges10 WHERE G10Cod = @p0", Cod))
    End Sub

    <Fact>
    Public Sub Directorio_De_Clientes_Lista_Al_Cliente_Con_Su_Nombre()
        ' The directory classes 81 all, 82 customers, 83 professionals are Ges03Que rows of code 80 and above
        BaseDatos.Sql("INSERT IGNORE INTO Ges03Que (G03qQue, G03qNam) VALUES (81, 'All'), (82, 'Customers'), (83, 'Professionals')")
        Dialogos.AlAbrir(Of Ge1106a)(Sub(f)
                                         Mensajes.Add("Filas: " & f.TxtTotClt.Text)
                                         For Each r As DataGridViewRow In f.DgGes11.Rows
                                             Mensajes.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, "").ToString.Trim)))
                                         Next
                                         f.Close()
                                     End Sub)
        Using f As New Ge1106a
            f.PrgGe1106a(82, "", "")
        End Using
        Assert.True(Dialogos.Dijo(Clinica.Cus & "|"), String.Join(vbLf, Mensajes))
        Assert.True(Dialogos.Dijo("Cliente"), String.Join(vbLf, Mensajes))
    End Sub

    <Fact>
    Public Sub Titulos_De_Terapias_Y_Evaluacion_Inicial_Con_Objetivos()
        ' Title 1 and under it title 2, added from the therapies titles screen
        Dialogos.AlAbrir(Of Ge1801)(Sub(f)
                                        f.TxtCt1.Text = "97" : f.BtnRefresh.PerformClick() : f.BtnAdd.PerformClick()
                                        f.TxtCt1.Text = "97" : f.BtnRefresh.PerformClick() : f.TxtCt2.Text = "1" : f.BtnRefresh.PerformClick() : f.BtnAdd.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1801a)(Sub(f)
            f.TxtG181Tex1.Text = "Motor" : f.BtnAddMod.PerformClick()
        End Sub)
        Dialogos.AlAbrir(Of Ge1801a)(Sub(f)
            f.TxtG181Tex2.Text = "Fine motor" : f.BtnAddMod.PerformClick()
        End Sub)
        Using f As New Ge1801
            f.CliGe1801()
        End Using
        Assert.Equal("97 0 MOTOR 97 1 Fine motor", String.Join(" ", BaseDatos.Leer("SELECT G181Ct1, G181Ct2, G181Tex FROM Ges18Th1 WHERE G181Ct1 = 97 ORDER BY G181Ct2").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))

        ' The evaluation of the customer, then its goal under title 97-1
        Dialogos.AlAbrir(Of Ge1821a)(Sub(f)
                                         f.TxtG18H1TexA.Text = "Delay" : f.TxtG18H1TexB.Text = "F80" : f.TxtG18H2Tex.Text = "First session notes"
                                         f.BtnAddMod.PerformClick()
                                     End Sub)
        Using f As New Ge1821a
            f.CliGe1821a(Clinica.Cus)
        End Using
        Assert.Equal("Delay F80", Clinica.Fila("SELECT G18H1TexA, G18H1TexB FROM Ges18Hi1 WHERE G18H1Cus = @p0", Clinica.Cus))
        Assert.Equal("First session notes", Clinica.Fila("SELECT G18H2TexA FROM Ges18Hi2 WHERE G18H2Cus = @p0", Clinica.Cus))

        Dialogos.AlAbrir(Of Ge1821b)(Sub(f)
            f.BtnAdd.PerformClick() : f.Close()
        End Sub)
        Dialogos.AlAbrir(Of Ge1806a)(Sub(f)
                                         f.TxtCt1.Text = "97" : f.TxtCt2.Text = "1" : f.BtnRefresh.PerformClick()
                                         Clic(f.DgGes18, "G181Ct2", "1", "BtnSel")
                                     End Sub)
        Using f As New Ge1821b
            f.CliGe1821b_Add_Mod(Clinica.Cus)
        End Using
        Assert.Equal("97 1 0 Fine motor", Clinica.Fila("SELECT G18H3Ct1, G18H3Ct2, G18H3Ct3, G18H3Tex FROM Ges18Hi3 WHERE G18H3Cus = @p0", Clinica.Cus))
    End Sub
End Class
