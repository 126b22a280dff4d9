''' <summary>
''' Keeps a base folder and a chosen file path for a form. Abrir_Directorio opens a file dialog in
''' the given folder and stores the selected file in RutaArchivo. If the dialog is cancelled,
''' RutaArchivo keeps the folder. Crear_Directorio creates a folder only when it is missing, and the
''' exit button closes the form.
''' </summary>
Public Class PaFolder

    Dim RutaDefault As String = ""
    Dim RutaArchivo As String = ""

    Public Sub PaFolder_Ver(pDirBase As String)

        RutaDefault = pDirBase

    End Sub
    Public Sub Abrir_Directorio(pRuta As String)

        RutaArchivo = pRuta
        OpenFileDialog1.InitialDirectory = RutaArchivo
        OpenFileDialog1.Filter = "All the Files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            ' RutaArchivo starts as the given folder and is replaced only by a confirmed, non-empty FileName.
            RutaArchivo = OpenFileDialog1.FileName
        End If

    End Sub
    Private Sub Crear_Directorio(pNewDir As String)

        Dim dInfo As IO.DirectoryInfo
        dInfo = New IO.DirectoryInfo(pNewDir)
        If dInfo.Exists = False Then
            dInfo.Create()
        End If

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click

        Me.Close()

    End Sub
End Class
