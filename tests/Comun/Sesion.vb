Imports HsUtil
Imports MenuSegu

''' <summary>
''' A signed-in session as a menu holds it after Entrada_Principal: the tests start behind the
''' sign-in and licence check and never pass it.
''' </summary>
Public Module Sesion
    Public Function Entrar(pSys As String, Optional pUser As String = "ADMIN") As LanmedexSys
        LanmedexComun.Conex = BaseDatos.Conectar(pSys)
        Dim Seg As New LanmedexSys(pSys, " ", " ")
        Seg.Wp01a = New clPar01a : Seg.Wp01a.LeeReg_Uno(pSys, "2")
        Seg.Wp03a = New clPar03a With {.P03aSYS = pSys, .P03aUser = pUser}
        Seg.Wp03a.LeeReg()
        Seg.Wp03a.BuscaPar03b() : Seg.Wp03a.BuscaPar03c() : Seg.Wp03a.BuscaPar05f()
        LanmedexComun.SegLanmedex = Seg
        Return Seg
    End Function

    ''' <summary>Answers the next sign-in screen (Pa0302a) as a user does: ADMIN / ADMIN typed, Entrar pressed.</summary>
    Public Sub Firmar(Optional pAlFirmar As Action = Nothing)
        Dialogos.AlAbrir(Of Pa0302a)(Sub(f)
                                         If pAlFirmar IsNot Nothing Then pAlFirmar()
                                         f.Controls.Find("TxtAUser", True)(0).Text = "ADMIN"
                                         f.Controls.Find("TxtAClave", True)(0).Text = "ADMIN"
                                         CType(f.Controls.Find("BtnAceptar", True)(0), Button).PerformClick()
                                     End Sub)
    End Sub
End Module
