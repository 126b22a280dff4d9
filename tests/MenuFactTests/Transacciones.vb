Imports MenuFact

''' <summary>
''' A transaction laid as a user lays it: Parametros -> 7 (IN0501), category and code, Seguir, then
''' IN0501a's name, the boxes pBoxes sets and Insertar. The menu's in-memory transactions are read
''' again before (so the code is new to the screen) and after (so the next screens see it).
''' </summary>
Friend Module Transacciones
    Public Sub Crear(pTrn As Integer, pNom As String, pBoxes As Action(Of IN0501a))
        BaseDatos.Sql("DELETE FROM INV05TRN WHERE I05TRN = @p0", pTrn)
        SaguFact.FacDTMem.CargarInv05()
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of IN0501)(Sub(f)
                                        Vistas.Add(f)
                                        f.BoxTrn1.SelectedIndex = pTrn \ 100 - 1 : f.TxtI05TRN.Text = (pTrn Mod 100).ToString("00")
                                        f.BtnSeguir.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN0501a)(Sub(f)
                                         Vistas.Add(f)
                                         f.TxtI05NOM.Text = pNom : f.BoxI05LOK.SelectedIndex = 1
                                         pBoxes(f)
                                         f.BtnInsertar.PerformClick()
                                     End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnIn0501)
        m.Close() : m.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
        SaguFact.FacDTMem.CargarInv05()
    End Sub
End Module
