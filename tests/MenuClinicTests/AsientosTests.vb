Imports MenuClinic

''' <summary>Accounting entries of the receivables (Parameters -> Generacion de Asientos Contables).</summary>
Public Class AsientosTests
    Implements IDisposable

    ' An invoice and a payment of their own ids, on transactions 297 / 697 with settings of their own,
    ' posted in voucher types 97 / 98 of their own (company 1's numbering from 0)
    Const Fac As Integer = 970301, Pag As Integer = 970302, Despues As Integer = 970303

    Public Sub New()
        Clinica.Entrar()
        Borrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Borrar()
        Clinica.Limpiar()
    End Sub

    Private Sub Borrar()
        BaseDatos.Sql("DELETE h FROM Con16Cpb h JOIN Con17Det d ON d.C17IdeCpb = h.C16IdeCpb WHERE d.C17Ref IN (@p0, @p1, @p2) AND d.C17Sys = 'CLI';" &
                      "DELETE FROM Con17Det WHERE C17Ref IN (@p0, @p1, @p2) AND C17Sys = 'CLI'; DELETE FROM Tdc75p WHERE Q75Sys = 'CLI' AND Q75Trn IN (297, 697);" &
                      "DELETE FROM Con08 WHERE C08Cia = 1 AND C08Tip IN (97, 98); DELETE FROM Clt12a WHERE C12Ide = @p1; DELETE FROM Clt11a WHERE C11Ide IN (@p0, @p2)", Fac, Pag, Despues)
    End Sub

    <Fact>
    Public Sub Generar_Asientos_Pasa_Factura_Y_Cobro_A_Comprobantes_Y_Los_Marca()
        BaseDatos.Sql("INSERT INTO Tdc75p (Q75Sys, Q75Trn, Q75Tip, Q75Cta1, Q75Sig1, Q75DoH1, Q75Txt1, Q75Cta2, Q75Sig2, Q75DoH2, Q75Txt2) VALUES " &
                      "('CLI', 297, '97', '1101010000000', '+', 'D', 'FACTURA PRUEBA', '4101', '+', 'H', 'VENTA PRUEBA')," &
                      "('CLI', 697, '98', '1101020000000', '-', 'D', 'COBRO PRUEBA', '1101010000000', '-', 'H', 'COBRO PRUEBA');" &
                      "INSERT INTO Con08 (C08Cia, C08Tip, C08Sts, C08Nro, C08Nom) VALUES (1, 97, 0, 0, 'PRUEBA FACTURAS'), (1, 98, 0, 0, 'PRUEBA COBROS');" &
                      "INSERT INTO Clt11a (C11Ide, C11CIA, C11Cus, C11CLT, C11AGE, C11FAC, C11TRN, C11Feh, C11BRU, C11Net, C11SAL, C11CPB) VALUES (@p0, 1, @p2, @p2, 1, @p0, 297, '2026-12-01', 150, 150, 150, 0), (@p3, 1, @p2, @p2, 1, @p3, 297, '2026-12-03', 90, 90, 90, 0);" &
                      "INSERT INTO Clt12a (C12Ide, C12Id11, C12CIA, C12CLT, C12AGE, C12TRN, C12Feh, C12Mon, C12Cpb) VALUES (@p1, @p0, 1, @p2, 1, 697, '2026-12-02', -40, 0)", Fac, Pag, Clinica.Cus, Despues)
        Dim m = Clinica.Menu()
        ' Cut-off Dec-02-2026: the document of Dec-03 waits for a later run
        Dialogos.AlAbrir(Of Cc8201a)(Sub(f)
                                         f.DtpFechaPrc.Value = New Date(2026, 12, 2) : f.BtnGrabar.PerformClick()
                                     End Sub)
        m.MenuParCc8201a.PerformClick()
        m.Close() : m.Dispose()
        Assert.True(Dialogos.Dijo("Fin Generacion de Asientos Contables"), String.Join(vbLf, Mensajes))

        ' One line per entry with an account, the amount with the entry's sign, year and period of the date
        Dim Lineas = BaseDatos.Leer("SELECT C17Ref, C17CtaL, C17DoH, C17Mon, C17Cpt, C17Tip, C17Ejr, C17Pdo, C17Feh, C17IdeCpb FROM Con17Det WHERE C17Ref IN (@p0, @p1) AND C17Sys = 'CLI' ORDER BY C17Ref, C17DoH", Fac, Pag)
        Assert.Equal(Fac & " 1101010000000 D 150.00 FACTURA PRUEBA 97 2026 12 2026-12-01|" &
                     Fac & " 4101000000000 H 150.00 VENTA PRUEBA 97 2026 12 2026-12-01|" &
                     Pag & " 1101020000000 D 40.00 COBRO PRUEBA 98 2026 12 2026-12-02|" &
                     Pag & " 1101010000000 H 40.00 COBRO PRUEBA 98 2026 12 2026-12-02",
                     String.Join("|", Lineas.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Take(9).Select(Function(x) x.ToString.Trim)))))
        ' Each document's lines in one voucher with its header, and the document marked with it
        Dim CpbFac = CInt(Lineas.Rows(0)("C17IdeCpb")), CpbPag = CInt(Lineas.Rows(2)("C17IdeCpb"))
        Assert.True(CpbFac > 0 AndAlso CpbPag > 0 AndAlso CpbFac <> CpbPag)
        Assert.Equal(CpbFac, CInt(Lineas.Rows(1)("C17IdeCpb")))
        Assert.Equal(CpbPag, CInt(Lineas.Rows(3)("C17IdeCpb")))
        Assert.Equal("97 1 2026-12-01 CLI 0", Clinica.Fila("SELECT C16Tip, C16Cpb, C16Feh, C16Sys, C16St1 FROM Con16Cpb WHERE C16IdeCpb = @p0", CpbFac))
        Assert.Equal("98 1 2026-12-02 CLI 0", Clinica.Fila("SELECT C16Tip, C16Cpb, C16Feh, C16Sys, C16St1 FROM Con16Cpb WHERE C16IdeCpb = @p0", CpbPag))
        Assert.Equal(CpbFac, CInt(BaseDatos.Valor("SELECT C11Cpb FROM Clt11a WHERE C11Ide = @p0", Fac)))
        Assert.Equal(CpbPag, CInt(BaseDatos.Valor("SELECT C12Cpb FROM Clt12a WHERE C12Ide = @p0", Pag)))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT C11Cpb FROM Clt11a WHERE C11Ide = @p0", Despues)))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con17Det WHERE C17Ref = @p0", Despues)))
    End Sub

    <Fact>
    Public Sub Con_Dos_Empresas_Entra_Y_Las_Asientos_Toman_La_Empresa_Elegida()
        ' A second company, its branch and its accounting company, open in June
        BaseDatos.Sql("INSERT INTO Ges01Cia (G01CIA, G01NAM, G01FinMes, G01Rif, G01Tip) VALUES (2, 'Clinica Dos', '2026-05-31', 'J-2', 1);" &
                      "INSERT INTO Ges02Age (G02CIA, G02AGE, G02NAM) VALUES (2, 1, 'Sede Dos');" &
                      "INSERT INTO Con01Cia (C01Cia, C01Nom, C01Cta, C01Can, C01Ejr, C01Pdo) VALUES (2, 'EMPRESA DOS', 2, 12, 2026, 6)")
        Try
            SaguComun.ConDtMem = Nothing
            Dim Fechas As New List(Of String)
            Dim m = Clinica.Menu()
            Dim Entrar = Sub(pCia As String)
                             m.TxtCIANro.Text = pCia : m.TxtAGENro.Text = "1" : m.BntEnter.PerformClick()
                             Dialogos.AlAbrir(Of Cc8201a)(Sub(f)
                                                              Fechas.Add(m.LblCiaNam.Text & " " & f.DtpFechaPrc.Value.ToString("yyyy-MM-dd"))
                                                              f.Close()
                                                          End Sub)
                             m.MenuParCc8201a.PerformClick()
                         End Sub
            ' The company is typed and ENTER pressed, as the start asks when there are two
            Entrar("1")
            Assert.True(m.PanelMenu.Visible, m.TxtMsg.Text)
            Entrar("2")
            ' A company that does not exist hides the menu until a right one is entered
            m.TxtCIANro.Text = "9" : m.BntEnter.PerformClick()
            Dim Oculto = Not m.PanelMenu.Visible
            m.Close() : m.Dispose()
            Assert.True(Oculto, m.TxtMsg.Text)
            ' The cut-off offered is the last day of each company's open period
            Assert.Equal("Clinica Demo 2026-12-31|Clinica Dos 2026-06-30", String.Join("|", Fechas))
        Finally
            SaguComun.ConDtMem = Nothing
            BaseDatos.Sql("DELETE FROM Ges01Cia WHERE G01CIA = 2; DELETE FROM Ges02Age WHERE G02CIA = 2; DELETE FROM Con01Cia WHERE C01Cia = 2")
        End Try
    End Sub
End Class
