' Shows a modal view of three nested text levels from a shared ClGes18Th1 object, moving it first
' to the top key, then to the first two keys, then to all three.
Imports SaguComun

Public Class Ge1805a
    Private wG18tT1 As ClGes18Th1 = Nothing
    Private PrgTitulo As String = "Therapies Documents "
    Private TxtError As String
    Private HayError As Boolean
    Private SiExiste As Boolean = True
    Private SavCt1, SavCt2, SavCt3 As Integer

    ''' <summary>
    ''' The three keys are copied before display, and ShowDialog blocks until the form closes.
    ''' </summary>
    Sub CliGe1805a(ByRef pG18h As ClGes18Th1)
        wG18tT1 = pG18h
        Text = Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        SavCt1 = wG18tT1.G181Ct1
        SavCt2 = wG18tT1.G181Ct2
        SavCt3 = wG18tT1.G182Ct3
        MostrarDatos()
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Each Ubicar_EnDt call is followed by reading the text for that level, with zeros passed for
    ''' the deeper keys, so the order of the locate-then-read pairs matters.
    ''' </summary>
    Private Sub MostrarDatos()
        wG18tT1.G181Ct1 = SavCt1
        LblG181Ct1.Text = CStr(wG18tT1.G181Ct1)
        wG18tT1.Ubicar_EnDt(SavCt1, 0, 0)
        TxtG181Tex1.Text = wG18tT1.G181Tex
        wG18tT1.G181Ct2 = SavCt2
        LblG181Ct2.Text = CStr(wG18tT1.G181Ct2)
        wG18tT1.Ubicar_EnDt(SavCt1, SavCt2, 0)
        TxtG181Tex2.Text = wG18tT1.G181Tex
        wG18tT1.G182Ct3 = SavCt3
        LblG182Ct3.Text = CStr(wG18tT1.G182Ct3)
        wG18tT1.Ubicar_EnDt(SavCt1, SavCt2, SavCt3)
        TxtG182Tex3.Text = wG18tT1.G182Tex
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
