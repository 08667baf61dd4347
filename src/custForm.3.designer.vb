Partial Class custForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Add1Col As System.Windows.Forms.ColumnHeader
    Friend WithEvents Add2Col As System.Windows.Forms.ColumnHeader
    Friend WithEvents Emailcol As System.Windows.Forms.ColumnHeader
    Friend WithEvents findTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents findLetBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BalCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents notePanel As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents termCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents araynumCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents LastInvBut As System.Windows.Forms.Button
    Friend WithEvents LNotPaid As System.Windows.Forms.Button
    Friend WithEvents newIvPanel As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents jobbox As System.Windows.Forms.TextBox
    Friend WithEvents jobLabel As System.Windows.Forms.Label
    Friend WithEvents OrderBut As System.Windows.Forms.Button
    Friend WithEvents ExitNewBut As System.Windows.Forms.Button
    Friend WithEvents RABut As System.Windows.Forms.Button
    Friend WithEvents Spare1Box As System.Windows.Forms.TextBox
    Friend WithEvents Spare1Label As System.Windows.Forms.Label
    Friend WithEvents code1Box As System.Windows.Forms.TextBox
    Friend WithEvents Code1Label As System.Windows.Forms.Label
    Friend WithEvents STaxBox As System.Windows.Forms.TextBox
    Friend WithEvents salesTaxLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents UserChangeBut As System.Windows.Forms.Button
    Friend WithEvents salesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents refBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SubFindBut As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EmailCk As System.Windows.Forms.CheckBox
    Friend WithEvents findsavebut As System.Windows.Forms.Button
    Friend WithEvents FirstCk As System.Windows.Forms.CheckBox
    Friend WithEvents MobCk As System.Windows.Forms.CheckBox
    Friend WithEvents CodeCk As System.Windows.Forms.CheckBox
    Friend WithEvents SpareCk As System.Windows.Forms.CheckBox
    Friend WithEvents ContactCk As System.Windows.Forms.CheckBox
    Friend WithEvents PhCk As System.Windows.Forms.CheckBox
    Friend WithEvents PostCk As System.Windows.Forms.CheckBox

End Class
