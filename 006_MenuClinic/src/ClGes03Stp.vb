' Keeps the step list of table Ges03Step in memory and looks steps up by number. LeeReg always
' reloads the whole table in number order and fills a display label in each row. BuscarEnDt and
' Buscar_Step_Texto search the cached Dt03s, loading it on first use. GrabaReg and EliminarReg
' write or delete one step by its number.
Imports System.Data.SqlClient
Public Class ClGes03Stp
    '// ---------------------------------------------------- Variables SQL 
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public Dt03s As DataTable = Nothing
    Dim dw As DataRow
    Dim dr() As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "ClGes03Stp: Appointments Status"
    '// ------------------------------------------------------ Campos de Ges03Stp 
    Public G03StepN As Integer = 0
    Public G03StepT As String = ""
    Public G03SUnido As String = ""

    '// ------------------------------------------------------ Constructor
    Public Sub New()
        strTabla = "Ges03Step"
        strCampos = "*"
        strFiltro = ""
        strOrden = ""
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub LeeReg()
        strTabla = "Ges03Step"
        ' The ' ' placeholder column gives each row a slot that Armar_Unido fills, and any filter
        ' or order set by a caller is discarded.
        strCampos = "G03StepN, RTrim(G03StepT) as G03StepT, ' ' as G03SUnido"
        strFiltro = ""
        strOrden = "Order by G03StepN"
        Existe = False
        Dt03s = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt03s.Rows.Count > 0 Then
            Existe = True
            Armar_Unido()
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Private Sub Armar_Unido()
        ' Uses the class fields dw and G03SUnido as scratch, so afterwards G03SUnido holds the
        ' last row's label. One-digit numbers get a leading zero, so step 7 with text "Done"
        ' becomes "07: Done".
        For Each dw In Dt03s.Rows()
            G03SUnido = dw("G03StepN")
            If G03SUnido.Length < 2 Then
                G03SUnido = "0" & G03SUnido
            End If
            G03SUnido = G03SUnido & ": " & dw("G03StepT")
            dw("G03SUnido") = G03SUnido
        Next
        ' Marks the filled labels as unchanged, leaving no pending edits in the table.
        Dt03s.AcceptChanges()
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G03StepN = wr("G03StepN")
        G03StepT = wr("G03StepT")
        G03SUnido = wr("G03SUnido")
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub GrabaReg()
        'Reemplazo coma por dos puntos para evitar conflicto con Coma usada como separador
        G03StepT = Replace(G03StepT, ",", ":")
        ' G03StepT itself was changed above, so the object keeps the colon text afterwards, e.g.
        ' "A, B" becomes "A: B".
        HayError = False
        strTabla = "Ges03Step"
        strCampos = "(G03StepN, G03StepT)"
        ' Values are joined with a plain comma, without the Separadores step.
        strValores = "(" & G03StepN & ", '" & Replace(G03StepT, "'", "''") & "')"
        IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub EliminarReg()
        strTabla = "Ges03Step"
        strFiltro = "G03StepN = " & G03StepN
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub BuscarEnDt(ByVal pNro As Integer)
        If Dt03s Is Nothing Then
            LeeReg()
        End If
        ' Reset after any lazy load, so Existe reports the search and not the load.
        Existe = False
        If Dt03s.Rows.Count < 1 Then
            Exit Sub
        End If

        strFiltro = "G03StepN = " & pNro
        dr = Dt03s.Select(strFiltro)
        If dr.Length > 0 Then
            Existe = True
            CargarRegistro(dr(0))
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub Buscar_Step_Texto(ByRef pNro As Integer, ByRef pTex As String)
        ' "Err." is returned when the table is empty or no step has that number, and the object's
        ' fields are never touched.
        pTex = "Err."
        If Dt03s Is Nothing Then
            LeeReg()
        End If
        Existe = False
        If Dt03s.Rows.Count < 1 Then
            Exit Sub
        End If

        strFiltro = "G03StepN = " & pNro
        dr = Dt03s.Select(strFiltro)
        If dr.Length > 0 Then
            Existe = True
            pTex = dr(0)("G03StepT")
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub Buscar_Step_ComboBox(ByRef wCombo As ComboBox, ByRef wValue As Integer)
        Dim i As Integer
        ' Selects each item in turn until its SelectedValue equals wValue. With no match the last
        ' item stays selected, and every SelectedIndex change raises the combo's selection events.
        For i = 0 To wCombo.Items.Count - 1
            wCombo.SelectedIndex = i
            If wCombo.SelectedValue = wValue Then
                Exit For
            End If
        Next i
    End Sub
End Class
