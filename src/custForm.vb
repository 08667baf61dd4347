Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports C1.C1Spell
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on these Friend fields lets any Handles clause in the class bind to the control
    ''' held here. Assigning a different control to one of them moves its handlers from the old
    ''' instance to the new one, and assigning Nothing leaves those handlers unbound.
    ''' </summary>
    Friend WithEvents cityCk As System.Windows.Forms.CheckBox
    Friend WithEvents AddCk As System.Windows.Forms.CheckBox
    Friend WithEvents NameCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents needBut As System.Windows.Forms.Button
    Friend WithEvents fBOrderBut As System.Windows.Forms.Button
    Friend WithEvents FindExitBut As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls added to this Panel's Controls collection move, hide and are disposed along with
    ''' the panel.
    ''' </summary>
    Friend WithEvents partfilePanel As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents stockfindbut As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents fileBox As System.Windows.Forms.TextBox
    Friend WithEvents stockfingexitbut As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents saveuserBut As System.Windows.Forms.Button
    Friend WithEvents newPABut As System.Windows.Forms.Button
    Friend WithEvents finduntickBut As System.Windows.Forms.Button
    Friend WithEvents findtickBut As System.Windows.Forms.Button
    Friend WithEvents memoMBut As System.Windows.Forms.Button
    Friend WithEvents openSBarBut As System.Windows.Forms.Button
    Friend WithEvents scrollPanel As System.Windows.Forms.Panel
    Friend WithEvents openBut As System.Windows.Forms.Button
    Friend WithEvents LeftBut As System.Windows.Forms.Button
    Friend WithEvents PDnBut As System.Windows.Forms.Button
    Friend WithEvents DnBut As System.Windows.Forms.Button
    Friend WithEvents RighBut As System.Windows.Forms.Button
    Friend WithEvents PUpBut As System.Windows.Forms.Button
    Friend WithEvents upBut As System.Windows.Forms.Button
    Friend WithEvents PBotBut As System.Windows.Forms.Button
    Friend WithEvents PTopBut As System.Windows.Forms.Button
    Friend WithEvents refreshBut As System.Windows.Forms.Button
    Friend WithEvents recentBut As System.Windows.Forms.Button
    ''' <summary>
    ''' While nothing is chosen, this ComboBox reports SelectedIndex as -1, so code that reads an
    ''' item by that index must handle that case first.
    ''' </summary>
    Friend WithEvents recentList As System.Windows.Forms.ComboBox
    Friend WithEvents HideCk As System.Windows.Forms.CheckBox
    Friend WithEvents DeactivateCK As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like recentList, this ListBox reports SelectedIndex as -1 when no item is selected.
    ''' </summary>
    Friend WithEvents FileListBox1 As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Dim at class level makes each of these fields Private to custForm. Each Integer starts at 0
    ''' until it is assigned, so code that reads one earlier sees zero.
    ''' </summary>
    Dim lastselected As Integer
    Dim rf As Integer
    Dim repeat As Integer
    ''' <summary>
    ''' keyPressed starts as Nothing. The VB = operator treats Nothing as equal to "", but calling a
    ''' String method on it before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim keyPressed As String
    ''' <summary>
    ''' These Integer fields are 32-bit signed. Unless integer overflow checks are turned off,
    ''' arithmetic that passes 2,147,483,647 throws OverflowException instead of wrapping.
    ''' </summary>
    Dim retotaltags As Integer
    Dim starttag As Integer
    Dim pag As Integer
    Dim start As Integer
    ''' <summary>
    ''' z is a Color structure, so until it is assigned it holds Color.Empty, whose alpha is zero.
    ''' Drawing with it in that state shows nothing.
    ''' </summary>
    Dim z As Color
    ''' <summary>
    ''' Hgt and topp also start at 0, so any division by either one before it is assigned throws
    ''' DivideByZeroException.
    ''' </summary>
    Dim Hgt As Integer
    Dim topp As Integer

End Class
