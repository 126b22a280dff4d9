' Part of a partial Windows Forms class: the constructor builds the designer's controls, and
' Dispose frees the designer's component container before the base form's own cleanup.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports HsCopyrigh
Imports HsConexion
Imports HsValGlobal

Partial Public Class Ge1101a
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Dim PrgTitulo As String = "Personal Information"
    Dim wMod10 As Boolean = False
    Dim wMod11 As Boolean = False
    Dim wMod12 As Boolean = False
    Dim wMod13 As Boolean = False
    Dim wMod14 As Boolean = False
    Dim TxtError As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Limpiar los recursos que se estén utilizando.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Frees components only on explicit disposal, and skips it when the container is
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
