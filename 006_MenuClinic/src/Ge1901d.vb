''' <summary>
''' The customer starts the service: Ge1901c's screen, writing the start time (G19Tim3) and step 2.
''' </summary>
Public Class Ge1901d
    Inherits Ge1901c

    Public Sub New()
        MyBase.New()
        Me.Name = "Ge1901d"
        Me.Text = "Ge1901d"
        PrgTitulo = "The Customer Starts the Service"
        LblTitulo.Text = PrgTitulo
        Label3.Text = "Service Start:"
        wStep = 2
    End Sub

    Public Sub PrgGe1901d(ByRef pwg19 As ClGes19App)
        PrgGe1901c(pwg19)
    End Sub

    Protected Overrides Sub Valida_Hora(ByRef wHH As String, ByRef wMM As String)
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(wHH, wMM, wg19.G19Tim3, TxtError, "M")
    End Sub
End Class
