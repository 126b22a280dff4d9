''' <summary>
''' Declares module-private text, integer and date fields; no code in this module reads or sets
''' them.
''' </summary>
Module DatosHD

    Dim NroSeri As String
    Dim Actividad As String
    Dim Usuario As String
    Dim Equipo As String
    Dim fecha As Date

    Dim iPCTx As String
    Dim iNroUSB As Integer
    Dim iNroSeri As Integer
    Dim iMAC As String
    Dim iIDProductoUSB As String

End Module
