Imports Sql_Facturacion
Imports HS_Seguridad
''' <summary>
''' Carries codes back from the dialog; unset fields read as 0.
''' </summary>
Public Class RetornoOc1101

    ''Propiedades
    ''' <summary>
    ''' Codigo de la Empresa
    ''' </summary>
    Public SavCia As Integer
    ''' <summary>
    ''' Codigo del Tipo de Documento
    ''' </summary>
    Public SavTip As Integer

End Class
