' Declares the controls of a Windows Forms form, which the constructor sets up through
' InitializeComponent, and releases the form's component container when the form is disposed.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, not during finalization, and may
        ' be Nothing when no component was ever added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are freed even when the
        ' container is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend lets other code
    ''' in the same assembly read their values.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pagelenBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents extaxCk As System.Windows.Forms.CheckBox
    Friend WithEvents noteLabel As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents noteBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents noteFontcombo As System.Windows.Forms.ComboBox
    Friend WithEvents bnoteCk As System.Windows.Forms.CheckBox
    Friend WithEvents binCk As System.Windows.Forms.CheckBox
    Friend WithEvents catlogCk As System.Windows.Forms.CheckBox
    Friend WithEvents lcfBox As System.Windows.Forms.TextBox

End Class
