''' <summary>
''' Turns a loaded invoice (clInv33) into linked records. It writes a clClt14 document from the
''' invoice, then a clClt11 document from that clClt14, then sets I43St3 = 1 on the Inv43Hed row
''' with the same ID. The steps share wwI33 and wwC14 and must run in this order, because GrabaClt11
''' reads the wwC14 that GrabaClt14 fills. Each step runs only while HayError is still False, so the
''' first failure stops the rest. That failure leaves a message in TxtError that names the record.
''' </summary>
Public Class clClt14New

    Dim wwI33 As clInv33 = Nothing
    Dim wwI43 As clInv43 = Nothing
    Dim wwC11 As clClt11 = Nothing
    Dim wwC14 As clClt14
    Dim PrgTitulo As String = "(clClt14New) - "

    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim Duplicado As Boolean = False


    Public Sub CreaClt14(ByRef pInv33 As clInv33)
        wwI33 = pInv33


        ' The invoice is read only when the caller passed one that is not loaded yet. An already
        ' loaded invoice is used as it stands.
        If Not wwI33.Existe Then
            wwI33.LeeReg()
        End If

        ' The check is repeated after LeeReg. A failed read leaves Existe False, and that case
        ' ends with an error message and no documents.
        If Not wwI33.Existe Then
            TxtError = PrgTitulo & "NO existe La Factura IDE: " & wwI33.I33IDER.ToString() & ". Avise a Sistemas"
            HayError = True

        Else

            GenerarDocumentos()

        End If


    End Sub

    Private Sub GenerarDocumentos()

        ' The flag is cleared first, so an earlier failed call on the same instance does not block
        ' these steps.
        HayError = False


        '********************************************   
        'Si No Tiene error, crea el Documento Clt14
        '********************************************   
        If HayError = False Then
            GrabaClt14()
        End If


        '********************************************   
        'Si No Tiene error, crea el Documento Clt11
        '********************************************   
        If HayError = False Then
            GrabaClt11()
        End If

        '********************************************   
        'Si No Tiene error, Marca la Venta como contabilizada
        '********************************************   
        If HayError = False Then
            Marca43()
        End If

    End Sub


    Private Sub GrabaClt14()

        wwC14 = New clClt14

        wwC14.CreaClt14DesdeFact(wwI33)
        If wwC14.IOerror Then
            HayError = True
            TxtError = ""
            TxtError += " El ID: " & wwC14.C14Ider.ToString()
            TxtError += " Cia:" & wwC14.C14Cia.ToString()
            TxtError += ", Age:" & wwC14.C14Age.ToString()
            TxtError += ", Clt:" & wwC14.C14Clt.ToString()
            TxtError += ", Fac:" & wwC14.C14Que.ToString() & "-" & wwC14.C14Fac.ToString()
            TxtError += " NO PUDO SER GRABADO EN LA TABLA CLT14. AVISE DE INMEDIATO A SISTEMAS"
        End If


    End Sub

    Private Sub GrabaClt11()

        wwC11 = New clClt11

        ' On failure the message still reports the clClt14 keys, since the clClt11 record is built
        ' from that document.
        wwC11.Crea_Clt11_Desde_Clt14(wwC14)
        If wwC11.IOerror Then
            HayError = True
            TxtError = ""
            TxtError += " El ID: " & wwC14.C14Ider.ToString()
            TxtError += " Cia:" & wwC14.C14Cia.ToString()
            TxtError += ", Age:" & wwC14.C14Age.ToString()
            TxtError += ", Clt:" & wwC14.C14Clt.ToString()
            TxtError += ", Fac:" & wwC14.C14Que.ToString() & "-" & wwC14.C14Fac.ToString()
            TxtError += " NO PUDO SER GRABADO EN LA TABLA CLT11. AVISE DE INMEDIATO A SISTEMAS"
        End If

    End Sub

    Private Sub Marca43()

        wwI43 = New clInv43

        ' The update uses the invoice ID as the row key: it sets only I43St3 on the Inv43Hed row
        ' whose I43IdeR matches.
        wwI43.I43IDER = wwI33.I33IDER
        wwI43.strTabla = "Inv43Hed"
        wwI43.strValores = "I43St3=1"
        wwI43.strFiltro = "I43IdeR = " & wwI43.I43IDER

        wwI43.Modificar()
        If wwI43.IOerror Then
            HayError = True
            TxtError = ""
            TxtError += " La Venta IDE: " & wwI43.I43IDER.ToString()
            TxtError += " NO PUDO SER MARCADA COMO CONTABILIZADA EN LA TABLA INV43HED. AVISE DE INMEDIATO A SISTEMAS"
        End If

    End Sub


End Class
