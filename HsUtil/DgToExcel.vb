Imports Microsoft.Office.Interop
Imports IO = System.IO
Imports System.Windows.Forms

Public Class DgToExcel
    ''' <summary>
    ''' Writes the grid to Lanmedex\&lt;pSistema&gt;\&lt;first piece of pExName&gt;.xlsx in the user's folder. The
    ''' folders are created first if they are missing.
    ''' </summary>
    Public Shared Sub HojaDeExcel(ByVal pSistema As String, ByVal pDgv1 As DataGridView, ByVal pExName As String)
        Dim appl As Excel.Application
        Dim libro As Excel.Workbook
        Dim hoja As Excel.Worksheet
        Dim optionalValue As Object = Reflection.Missing.Value
        Dim varRowsDg As Integer = 0
        Dim varColsDg As Integer = 0
        Dim miStr1, miStr2 As String
        Dim wwT1() As String
        Dim varRowsEx As Integer = 0
        Dim varColsEx As Integer = 0
        '-----( Creo Carpeta Lanmedex en la carpeta del usuario, solo si no existe )
        miStr1 = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Lanmedex")
        If IO.Directory.Exists(miStr1) = False Then
            IO.Directory.CreateDirectory(miStr1)
        End If
        miStr1 = IO.Path.Combine(miStr1, pSistema.Trim)
        If IO.Directory.Exists(miStr1) = False Then
            IO.Directory.CreateDirectory(miStr1)
        End If
        '---- arma array desde linea parametro
        wwT1 = Split(pExName, "¬")
        ' pExName is split on "¬". The first piece is the file name and the rest are title lines.
        ' For "Tablas¬A¬B" there are 3 pieces: titles go in rows 1-2, headers in row 3 and data
        ' from row 4.
        varRowsEx = wwT1.Length
        '-----( Creo documento temporal )
        miStr2 = IO.Path.Combine(miStr1, wwT1(0).Trim & ".xlsx")

        '-----( Abro Excel )
        appl = New Excel.Application

        '-----( Creo un libro nuevo y añado mis hojas )
        libro = appl.Workbooks.Add(optionalValue)
        hoja = libro.Sheets("Sheet1")

        '----( Titulo documento )   (columna 1, agregado fila)
        For fil As Integer = 1 To varRowsEx - 1
            hoja.Cells(fil, 1) = wwT1(fil)
        Next

        '----( Titulos de Columnas ) en fila varRowsEx
        Dim wDgc As Object
        For Each wDgc In pDgv1.Columns
            ' Headers are placed by column Index, not by display order, so they line up with the
            ' data loop below.
            hoja.Cells(varRowsEx, wDgc.Index + 1) = wDgc.HeaderText
        Next
        ' Data starts on the row after the headers.
        varRowsEx += 1

        '----( Cargo celdas de DataGrid )
        For varRowsDg = 0 To pDgv1.RowCount - 1
            For varColsDg = 0 To pDgv1.ColumnCount - 1
                ' A cell whose Value is Nothing throws on ToString and is left blank in the sheet.
                Try

                    '---controla columnas tipo BOTON
                    hoja.Cells(varRowsDg + varRowsEx, varColsDg + 1) = pDgv1.Item(varColsDg, varRowsDg).Value.ToString

                Catch

                End Try
            Next
        Next

        '----[ Graba Excel ]-------------------
        Try
            hoja.SaveAs(miStr2)
            libro.Close()
            appl.Quit()
            MsgBox("Ubique su Hoja de Excel en:  " & miStr2)

        Catch
            libro.Close(False)
            appl.Quit()

            MsgBox("No se ha creado su HOJA de Excel", vbInformation)
        End Try
    End Sub

End Class
