' Plain data holder exposing one integer field and one string field, with no behavior.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports HSUtil

Public Class RetornoCC0106b
    Public C01COD As Integer
    Public C01NAML As String
End Class
