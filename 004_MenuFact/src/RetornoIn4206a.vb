Option Strict On    'Obliga a declarar explícitamente el tipo de datos
Option Explicit On  'Obliga a declarar las variable
Option Infer Off    'Desctiva la inferencia de tipos 
''' <summary>
''' Plain public fields; each reads 0 until something assigns it.
''' </summary>
Public Class RetornoIn4206a
    Public I42IDER As Integer
    Public I42IDER1 As Integer
    Public I42Age As Integer
    Public I42Doc As Integer
End Class
