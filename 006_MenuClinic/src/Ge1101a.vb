' Declares the controls and working state of the Ge1101a Windows form, as one part of a partial
' class. Because the control fields are WithEvents, handler methods with Handles clauses can
' attach to the grid, grid columns, combo box, picture box and button declared here. The private
' fields below hold five ClGes objects and a few values that the form's methods share for as long
' as the form exists.
Imports CLApp
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Ge1101a
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelG11 As Panel
    Friend WithEvents G12Que As DataGridViewTextBoxColumn
    Friend WithEvents G12Dir As DataGridViewTextBoxColumn
    Friend WithEvents G12Apt As DataGridViewTextBoxColumn
    Friend WithEvents G12Ciu As DataGridViewTextBoxColumn
    Friend WithEvents G12Edo As DataGridViewTextBoxColumn
    Friend WithEvents G12Zip As DataGridViewTextBoxColumn
    Friend WithEvents G12Pais As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on a button column come through the owning grid's cell-click events, not through the
    ''' column itself, so a grid handler must check which column was hit to tell Delete from Modify.
    ''' </summary>
    Friend WithEvents G12Delete As DataGridViewButtonColumn
    Friend WithEvents G12Modify As DataGridViewButtonColumn
    Friend WithEvents CbG03Dpt As ComboBox
    Friend WithEvents PicCustomer As PictureBox
    Friend WithEvents G10Que As DataGridViewTextBoxColumn
    Friend WithEvents G03qNam As DataGridViewTextBoxColumn
    Friend WithEvents G10Cia As DataGridViewTextBoxColumn
    Friend WithEvents G10Cod As DataGridViewTextBoxColumn
    Friend WithEvents G10Sit As DataGridViewTextBoxColumn
    Friend WithEvents G10Color As DataGridViewTextBoxColumn
    Friend WithEvents G10Dpt As DataGridViewTextBoxColumn
    Friend WithEvents G10Delete As DataGridViewButtonColumn
    Friend WithEvents G10Modify As DataGridViewButtonColumn
    Friend WithEvents BtnHistory As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents DGPhones As DataGridView
    Friend WithEvents G13Coun As DataGridViewTextBoxColumn
    Friend WithEvents G13Area As DataGridViewTextBoxColumn
    Friend WithEvents G13Numb As DataGridViewTextBoxColumn
    Friend WithEvents G13Extc As DataGridViewTextBoxColumn
    Friend WithEvents G13Que As DataGridViewTextBoxColumn
    Friend WithEvents G13Del As DataGridViewButtonColumn
    Friend WithEvents G14Mail As DataGridViewTextBoxColumn
    Friend WithEvents G14Doma As DataGridViewTextBoxColumn
    Friend WithEvents G14MailDom As DataGridViewTextBoxColumn
    Friend WithEvents G14Que As DataGridViewTextBoxColumn
    Friend WithEvents G14Delete As DataGridViewButtonColumn

#Region "Definicion de variables Globales"

    ''' <summary>
    ''' There is one field per ClGes type, and each is Nothing until assigned, so using one earlier
    ''' throws a NullReferenceException.
    ''' </summary>
    Private wg10 As ClGes10
    Private wg11 As ClGes11
    Private wg12 As ClGes12
    Private wg13 As ClGes13
    Private wg14 As ClGes14

    ''' <summary>
    ''' Starts False and stays set until assigned again, so a check that relies on it needs it reset
    ''' first.
    ''' </summary>
    Private HayError As Boolean

    ''' <summary>
    ''' Held as a String rather than a Boolean, so tests on it compare text.
    ''' </summary>
    Private MenorDeEdad As String

    ''' <summary>
    ''' Starts at Date.MinValue until assigned.
    ''' </summary>
    Private wFecha As Date
    ''' <summary>
    ''' Starts at DialogResult.None until a dialog's result is stored here.
    ''' </summary>
    Private wresp As DialogResult

#End Region

End Class
