Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB array bounds are inclusive, so each box array holds 81 slots, indices 0 through 80.
    ''' </summary>
    Dim partbox(80) As TextBox
    Dim costbox(80) As TextBox
    Dim taxbox(80) As TextBox
    Dim Qtybox(80) As TextBox
    Dim recvbox(80) As TextBox
    ''' <summary>
    ''' Holds 45 buttons, indices 0 through 44.
    ''' </summary>
    Dim hotbut(44) As Button
    Dim sort As Integer = 1
    Dim InvMode As Integer = 0
    Dim wt As Integer = 1024
    Dim Ht As Integer = 738
    ''' <summary>
    ''' Working-area height of the screen and the centred top of the form, set in the Load handler.
    ''' </summary>
    Dim Hgt As Integer
    Dim topp As Integer
    ''' <summary>
    ''' Font chosen on the order list form, applied to the 80 part boxes each time the form is shown.
    ''' </summary>
    Dim ordfont As Font

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
