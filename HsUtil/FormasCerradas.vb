''' <summary>
''' Under mono a MessageBox is owned by the screen it was shown from (Owner / OwnedForms), and a
''' form shown with ShowDialog keeps the form that was active as its Owner, after they close. The
''' programs never dispose such forms, so mono finalizes them later, and Form.Dispose(False) then
''' undoes that link: it lays the owner out on the finalizer thread, with fonts the same collection
''' may have freed already, and the program dies ("GDI+ status: InvalidParameter").
''' Vigilar (called by each program's first LanmedexConex) keeps each form that gets a message and,
''' on the forms' own thread, undoes the link of those closed since (and of all when the message
''' loop or the program ends), so a closed form reaches the finalizer with no owner and owning none.
''' </summary>
Friend Class FormasCerradas
    Implements IMessageFilter

    Private Shared Vistas As New List(Of Form)
    Private Shared Puesto As Boolean = False

    Shared Sub Vigilar()
        If Puesto Then Return
        Puesto = True
        Application.AddMessageFilter(New FormasCerradas)
        AddHandler Application.ThreadExit, AddressOf AlTerminar
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf AlTerminar
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf AlTerminar
    End Sub

    Private Shared Sub AlTerminar(sender As Object, e As EventArgs)
        Desenlazar(True)
    End Sub

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Dim c As Control = Control.FromHandle(m.HWnd)
        Dim f As Form = If(c Is Nothing, Nothing, TryCast(c.TopLevelControl, Form))
        If f IsNot Nothing AndAlso Not Vistas.Contains(f) Then Vistas.Add(f)
        Desenlazar(False)
        Return False
    End Function

    ''' <summary>Closed: disposed, or its window destroyed as ShowDialog does when it returns.</summary>
    Private Shared Function Cerrada(f As Form) As Boolean
        Return f.IsDisposed OrElse Not f.IsHandleCreated
    End Function

    Private Shared Sub Desenlazar(Todas As Boolean)
        For Each f As Form In Vistas.ToArray
            For Each o As Form In f.OwnedForms
                If Todas OrElse Cerrada(f) OrElse Cerrada(o) Then o.Owner = Nothing
            Next
            If Todas OrElse Cerrada(f) Then
                f.Owner = Nothing
                Vistas.Remove(f)
            End If
        Next
    End Sub
End Class
