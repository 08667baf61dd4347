Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents catalogue As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListSizeLgBut As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents fileBox As System.Windows.Forms.TextBox
    Friend WithEvents RefindCK As System.Windows.Forms.RadioButton
    Friend WithEvents partnumCk As System.Windows.Forms.CheckBox
    Friend WithEvents descripCk As System.Windows.Forms.CheckBox
    Friend WithEvents catalogCk As System.Windows.Forms.CheckBox
    Friend WithEvents groupCk As System.Windows.Forms.CheckBox
    Friend WithEvents noteCk As System.Windows.Forms.CheckBox
    Friend WithEvents StockPanel As System.Windows.Forms.Panel
    Friend WithEvents StatPanel As System.Windows.Forms.Panel
    Friend WithEvents FilledCk As System.Windows.Forms.RadioButton
    Friend WithEvents OrdCk As System.Windows.Forms.RadioButton
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents firstBox As System.Windows.Forms.TextBox
    Friend WithEvents contactBox As System.Windows.Forms.TextBox
    Friend WithEvents RetDoneCk As System.Windows.Forms.RadioButton
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents PhBox As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents addBox As System.Windows.Forms.TextBox
    Friend WithEvents PostBox As System.Windows.Forms.TextBox
    Friend WithEvents MobBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents JobL As System.Windows.Forms.Label
    Friend WithEvents OrdBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents SpareBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderL As System.Windows.Forms.Label
    Friend WithEvents SpareL As System.Windows.Forms.Label
    Friend WithEvents CodeL As System.Windows.Forms.Label
    Friend WithEvents CrDateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label

End Class
