Imports System.Data.SqlClient

Partial Module MFact

End Module
