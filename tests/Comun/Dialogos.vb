Imports System.Reflection
Imports Xunit

' Tests drive WinForms screens: one at a time, on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal windows a screen opens while a test runs: records each MessageBox text and
''' answers it with Respuesta (Yes/OK or No/Cancel); runs the queued action on the next open form
''' of the asked type (fill it, press its buttons, close it); the
''' dialogs that action opens are answered as well.
''' </summary>
Public Module Dialogos
    Public Mensajes As New List(Of String)
    Public Respuesta As DialogResult = DialogResult.Yes
    Private Pendientes As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Vistos As New HashSet(Of Form)
    Private WithEvents Reloj As Timer

    ''' <summary>Clears what an earlier test left and starts answering on this thread.</summary>
    Public Sub Iniciar(Optional pRespuesta As DialogResult = DialogResult.Yes)
        Mensajes.Clear() : Pendientes.Clear() : Vistos.Clear()
        Respuesta = pRespuesta
        If Reloj Is Nothing Then Reloj = New Timer With {.Interval = 50}
        Reloj.Start()
    End Sub

    ''' <summary>Runs pAccion on the next form of type T that shows.</summary>
    Public Sub AlAbrir(Of T As Form)(pAccion As Action(Of T))
        Pendientes.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) pAccion(CType(f, T))))
    End Sub

    ''' <summary>True when some MessageBox shown so far contains pTexto.</summary>
    Public Function Dijo(pTexto As String) As Boolean
        Return Mensajes.Any(Function(m) m.Contains(pTexto))
    End Function

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Vistos.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Vistos.Add(f)
                Dim Texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Mensajes.Add(CStr(Texto))
                Dim Botones = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                Dim Si As Boolean = (Respuesta = DialogResult.Yes Or Respuesta = DialogResult.OK)
                Select Case Botones
                    Case MessageBoxButtons.OK : f.DialogResult = DialogResult.OK
                    Case MessageBoxButtons.OKCancel : f.DialogResult = If(Si, DialogResult.OK, DialogResult.Cancel)
                    Case MessageBoxButtons.RetryCancel : f.DialogResult = DialogResult.Cancel
                    Case Else : f.DialogResult = If(Si, DialogResult.Yes, DialogResult.No)
                End Select
                f.Close()
                Continue For
            End If
            Dim i As Integer = Pendientes.FindIndex(Function(p) p.Key.IsInstanceOfType(f))
            If i < 0 Then Continue For
            Dim Accion = Pendientes(i).Value
            Pendientes.RemoveAt(i) : Vistos.Add(f)
            ' Run after this tick returns, so that dialogs the action opens are answered too.
            f.BeginInvoke(New MethodInvoker(Sub() Accion(f)))
        Next
    End Sub
End Module
