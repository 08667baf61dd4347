' Designer-generated partial part of a Windows Forms form that declares its component container
' and control fields, so the class's other parts can build, show and handle these controls by
' name.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class custInputForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods of this class handle these controls' events with a Handles
    ''' clause, and lets code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents contactNumbox As System.Windows.Forms.TextBox
    Friend WithEvents LastInvBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents optContr As System.Windows.Forms.RadioButton
    Friend WithEvents optEmpy As System.Windows.Forms.RadioButton
    Friend WithEvents optStd As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents taxexCk As System.Windows.Forms.CheckBox
    Friend WithEvents CreditBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DeactivateCK As System.Windows.Forms.CheckBox
    Friend WithEvents findBut As System.Windows.Forms.Button
    Friend WithEvents MapBut1 As System.Windows.Forms.Button
    Friend WithEvents MapBut2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes this a Private field that starts at zero until set.
    ''' </summary>
    Dim chtag As Integer
End Class
