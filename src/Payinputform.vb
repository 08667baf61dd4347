' Windows Forms window whose designer-declared controls include buttons, labels, panels, text
' boxes and a check box, plus private string, decimal and integer fields for the form's own code.
' Construction builds the controls, and Dispose releases the component container before handing
' off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Payinputform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any method with a Handles clause naming one of these controls is
    ''' attached to its events, and assigning a new control to the field moves those handlers onto
    ''' it.
    ''' </summary>
    Friend WithEvents exitinbut As System.Windows.Forms.Button
    Friend WithEvents topPanel As System.Windows.Forms.Panel
    Friend WithEvents topbutpanel As System.Windows.Forms.Panel
    Friend WithEvents tmaxbut As System.Windows.Forms.Button
    Friend WithEvents texitbut As System.Windows.Forms.Button
    Friend WithEvents Tminbut As System.Windows.Forms.Button
    Friend WithEvents topLabel As System.Windows.Forms.Label
    Friend WithEvents botPanel As System.Windows.Forms.Panel
    Friend WithEvents helpBut As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents invmonthbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chHelpbox As System.Windows.Forms.Label
    Friend WithEvents PartPayLabel As System.Windows.Forms.Label
    Friend WithEvents abaPanel As System.Windows.Forms.Panel
    Friend WithEvents bsbNoBox As System.Windows.Forms.TextBox
    Friend WithEvents acctBox As System.Windows.Forms.TextBox
    Friend WithEvents AcctLabel As System.Windows.Forms.Label
    Friend WithEvents bsbNoLabel As System.Windows.Forms.Label
    Friend WithEvents ABAck As System.Windows.Forms.CheckBox
    Friend WithEvents bsbnameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents termsLabel As System.Windows.Forms.Label
    Friend WithEvents TermsBox As System.Windows.Forms.TextBox
    Friend WithEvents pZeroBut As System.Windows.Forms.Button
    Friend WithEvents tZeroBut As System.Windows.Forms.Button
    Friend WithEvents pCalcBut As System.Windows.Forms.Button
    Friend WithEvents tCalcBut As System.Windows.Forms.Button

    ''' <summary>
    ''' These fields belong to the form instance; fullfile starts as a single space, so it is never
    ''' Nothing, while the other strings stay Nothing and the numbers 0 until assigned.
    ''' </summary>
    Dim crdch As Integer
    Dim fullfile As String = " "
    Dim header As String
    Dim newrec As String
    Dim records As String
    Dim trailer As String
    Dim oldAmount As Decimal
    Dim invioceOldTop As Integer

    ''' <summary>
    ''' InitializeComponent must run first, since every control field is Nothing until it is
    ''' created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing, and it is disposed only on an explicit Dispose call, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
