Imports System.Reflection

''' <summary>A click on a grid cell as the user gives it (current cell, then CellClick/Click).</summary>
Module Rejilla
    Public Sub Clic(g As DataGridView, pCol As String, pFila As Integer)
        g.CurrentCell = g.Rows(pFila).Cells(pCol)
        Dim Args As New DataGridViewCellEventArgs(g.Columns(pCol).Index, pFila)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {Args})
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
    End Sub

    ''' <summary>Index of the first row whose pCol cell shows pValor (trimmed), -1 when none.</summary>
    Public Function Fila(g As DataGridView, pCol As String, pValor As String) As Integer
        For i = 0 To g.RowCount - 1
            If CStr(g.Rows(i).Cells(pCol).Value).Trim = pValor Then Return i
        Next
        Return -1
    End Function
End Module

''' <summary>
''' Runs pAccion from the form's message loop, after Dialogos' action returns: mono does not fire a
''' timer again while its Tick runs, so a dialog that a button opens is answered only this way.
''' A failed step closes the screens, so the test ends and reports it.
''' </summary>
Module Luego
    Public Fallo As Exception
    Public Vistas As New List(Of Form)

    ''' <summary>Dialogos.AlAbrir that also keeps the form, to dispose it when the test ends.</summary>
    Public Sub Al(Of T As Form)(pAccion As Action(Of T))
        Dialogos.AlAbrir(Of T)(Sub(f)
                                   Vistas.Add(f)
                                   pAccion(f)
                               End Sub)
    End Sub

    Public Sub Hacer(f As Form, pAccion As Action)
        f.BeginInvoke(Sub()
                          Try
                              pAccion()
                          Catch ex As Exception
                              Fallo = ex
                              For Each x As Form In Application.OpenForms.Cast(Of Form).ToList() : x.Close() : Next
                          End Try
                      End Sub)
    End Sub
End Module

''' <summary>Base of the screen tests: answers dialogs, a SEG session, and reports a failed step.</summary>
Public MustInherit Class Pantallas
    Implements IDisposable

    Protected Sub New()
        Dialogos.Iniciar()
        Sesion.Entrar("SEG")
        Fallo = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The screens the test worked on are disposed when it ends.
        For Each f In Vistas : f.Dispose() : Next
        Vistas.Clear()
        If Fallo IsNot Nothing Then Throw New Exception("Paso fallido", Fallo)
    End Sub
End Class
