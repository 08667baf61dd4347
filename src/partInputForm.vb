' Declares part of a Windows form: a height text box with three labels, plus private integer and
' decimal fields for the form's state.
Imports System.Net.Mail
Imports EaseWinControl.AutoNumericKey
Imports System.Data.SqlClient

Imports Order.Utility
Imports Order.SharedClass

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents allows Handles clauses on these controls, and Friend exposes them within the
    ''' assembly.
    ''' </summary>
    Friend WithEvents HeightBox As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label

    ''' <summary>
    ''' Dim at class level makes these fields private to the form.
    ''' </summary>
    Dim stopCk As Integer
    Dim nopartnum As Integer

    Dim OLDTAX As Decimal, OLDBUY As Decimal, OLDCOST As Decimal

    Dim Buy2 As Decimal, Price2 As Decimal, Points2 As Decimal
    Dim wSale2 As Decimal, Trade2 As Decimal, Retail2 As Decimal
    Dim bulk2 As Decimal
End Class
