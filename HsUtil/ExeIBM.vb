Imports System.Diagnostics
''' <summary>
''' Calls a program on the IBM i through ExeIBM.exe (the same runner clPar51IBM starts), with the
''' connection's user, password and host, then the program name and its 15 parameters. Returns
''' the program's return area (what the runner writes back), or "" when it could not run.
''' </summary>
Public Class ExeIBM

    Public Function EjecutarIseries(ByVal pPrograma As String, ByVal p1 As String, ByVal p2 As String, ByVal p3 As String,
                                    ByVal p4 As String, ByVal p5 As String, ByVal p6 As String, ByVal p7 As String,
                                    ByVal p8 As String, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String,
                                    ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String) As String
        Dim wArgs As String() = {LanmedexConex.parUsuario.Trim, LanmedexConex.parPassword.Trim, LanmedexConex.parRutaMotor.Trim,
                                 pPrograma, p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15}
        Dim Pinfo As New ProcessStartInfo
        Pinfo.FileName = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ExeIBM).Assembly.Location), "ExeIBM.exe")
        If Not IO.File.Exists(Pinfo.FileName) Then Pinfo.FileName = "ExeIBM.exe"
        Pinfo.Arguments = String.Join(" ", wArgs.Select(Function(a) """" & (a & "").Replace("""", "\""") & """"))
        Pinfo.UseShellExecute = False
        Pinfo.RedirectStandardOutput = True
        Pinfo.CreateNoWindow = True
        Try
            Using Prg As Process = Process.Start(Pinfo)
                Dim wRetorno As String = Prg.StandardOutput.ReadToEnd
                Prg.WaitForExit()
                Return wRetorno.TrimEnd(vbCr, vbLf)
            End Using
        Catch ex As Exception
            MessageBox.Show("No se pudo ejecutar " & pPrograma & " en el IBM i" & vbCrLf & ex.Message, "ExeIBM",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try
    End Function
End Class
