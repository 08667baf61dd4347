' Declares the controls of a Windows Forms window, mostly buttons, labels and panels, as Friend
' WithEvents fields so their events can be bound with Handles clauses, plus private integer and
' string fields for form state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to any of these WithEvents fields moves its Handles-bound handlers
    ''' from the old instance to the new one.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents taxLabel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents extotLabel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both ColumnHeader fields describe columns only; they show nowhere until added to some
    ''' control's column collection.
    ''' </summary>
    Friend WithEvents taxCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents printEmailSelbut As System.Windows.Forms.Button
    Friend WithEvents PriEmlPanel As System.Windows.Forms.Panel
    Friend WithEvents emailSelBut As System.Windows.Forms.Button
    Friend WithEvents printSelbut As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents emailsendlable As System.Windows.Forms.Label
    Friend WithEvents partpaidcol As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Dim at class level makes these Private; the Integers start at 0 and the Strings at Nothing
    ''' until assigned.
    ''' </summary>
    Dim sort As Integer
    Dim taglink As String
    Dim listage As String
    Dim repeat As Integer
    Dim pag As Integer
    Dim start As Integer
    Dim Hgt As Integer
    Dim topp As Integer
    Dim sec As Integer
End Class
