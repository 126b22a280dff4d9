''' <summary>
''' Carries a key-check flag together with the clPar01a and clPar03a records.
''' </summary>
Public Class RetornoPa0302a
    Public Clave_Ok As Boolean
    Public ClPar01a As clPar01a
    Public ClPar03a As clPar03a
End Class
