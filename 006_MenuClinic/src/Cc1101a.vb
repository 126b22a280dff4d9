' Lets the operator pick a document kind with three radio buttons and opens a Cc1101b form for
' that kind; PrgCc1101a fills the caption and title, then shows the form modally.
Imports System.Windows.Forms
Imports aClinicClass.clsConsultas
Imports LanmedexClass.DTMen
Imports LanmedexClass
Imports LanmedexClass.Formularios
Imports LanmedexComun.ClinDTMem

Public Class Cc1101a
    Dim PrgTitulo As String = "NEW DOCUMENTS"
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' Kind passed to Cc1101b; it starts at 2 to match RadioB2, and each radio click sets it to 2,
    ''' 3 or 4.
    ''' </summary>
    Dim wQueDoc As Integer = 2
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub PrgCc1101a()
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim() + ", Level: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV)
        Me.LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim() + vbCrLf + PrgTitulo
        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Resets all three buttons to the panel colour, so only the one clicked next stands out in the
    ''' title colour.
    ''' </summary>
    Private Sub RadioBackColor()
        RadioB2.BackColor = Panel2.BackColor
        RadioB3.BackColor = Panel2.BackColor
        RadioB4.BackColor = Panel2.BackColor
    End Sub

    Private Sub RadioB2_Click(sender As Object, e As EventArgs) Handles RadioB2.Click
        wQueDoc = 2
        RadioBackColor()
        RadioB2.BackColor = LblTitulo.BackColor
    End Sub

    Private Sub RadioB3_Click(sender As Object, e As EventArgs) Handles RadioB3.Click
        wQueDoc = 3
        RadioBackColor()
        RadioB3.BackColor = LblTitulo.BackColor

    End Sub

    Private Sub RadioB4_Click(sender As Object, e As EventArgs) Handles RadioB4.Click
        wQueDoc = 4
        RadioBackColor()
        RadioB4.BackColor = LblTitulo.BackColor
    End Sub

    Private Sub BtnNew_Click(sender As Object, e As EventArgs) Handles BtnNew.Click
        Dim wcc1101b As New Cc1101b
        ' Uses the kind last clicked, or 2 if no radio button was clicked.
        wcc1101b.PrgCc1101New(wQueDoc)

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
