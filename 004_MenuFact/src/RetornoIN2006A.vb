''' <summary>
''' Plain data holder with two Int32 fields, one String and no logic.
''' </summary>
Public Class RetornoIN2006a
    Public I20Tip As Int32

    Public I20Cod As Int32

    Public I20Nam As String

End Class
