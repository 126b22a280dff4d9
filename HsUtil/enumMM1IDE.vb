''' <summary>What a memo of Mem01 belongs to (column MM1Ide): the kind of code MM1Cod holds.</summary>
Public Enum enumMM1IDE
    CltNro = 1
End Enum
