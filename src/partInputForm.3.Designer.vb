Partial Class partInputForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents OnOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox As System.Windows.Forms.TextBox
    Friend WithEvents pointsBox As System.Windows.Forms.TextBox
    Friend WithEvents BuildBut As System.Windows.Forms.Button
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents listCatBut As System.Windows.Forms.Button
    Friend WithEvents GSTCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RetailPerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TradePerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WSalePerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TaxRBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxTBox As System.Windows.Forms.TextBox
    Friend WithEvents Taxwbox As System.Windows.Forms.TextBox
    Friend WithEvents dateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RollbackCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskCostCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents PackBox As System.Windows.Forms.TextBox
    Friend WithEvents BinBox As System.Windows.Forms.TextBox
    Friend WithEvents TempTagCk As System.Windows.Forms.CheckBox
    Friend WithEvents DontPrnRetailCk As System.Windows.Forms.CheckBox
    Friend WithEvents HireCk As System.Windows.Forms.CheckBox
    Friend WithEvents OnHireCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
