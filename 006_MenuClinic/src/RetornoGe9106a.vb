' A plain container of four public fields, with no methods or validation.
Option Strict Off
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Public Class RetornoGe9106a
    ''' <summary>
    ''' Until a caller assigns them, these integers read zero and the strings below read Nothing.
    ''' </summary>
    Public G91sYea As Integer
    Public G91sNro As Integer
    Public G91sIni As String
    Public G91sFin As String
End Class
