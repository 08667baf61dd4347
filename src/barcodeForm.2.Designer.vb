Partial Class barcodeForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents bcodeBox As EaseSoftBarcode.EaseWinControl
    Friend WithEvents ComboBox_Symbology As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LeftpageBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pagealineBox As System.Windows.Forms.TextBox
    Friend WithEvents NumColumnsBox As System.Windows.Forms.TextBox
    Friend WithEvents BarWidthBox As System.Windows.Forms.TextBox
    Friend WithEvents VgapBox As System.Windows.Forms.TextBox
    Friend WithEvents amountBox As System.Windows.Forms.TextBox
    Friend WithEvents StartRowBox As System.Windows.Forms.TextBox
    Friend WithEvents newexitbut As System.Windows.Forms.Button
    Friend WithEvents AddToPrintBut As System.Windows.Forms.Button
    Friend WithEvents PrintBut As System.Windows.Forms.Button
    Friend WithEvents BusNameLabel As System.Windows.Forms.Label
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents DescripionLabel As System.Windows.Forms.Label
    Friend WithEvents PagePanel As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents stickerPanel As System.Windows.Forms.Panel
    Friend WithEvents PriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents DescripCk As System.Windows.Forms.CheckBox
    Friend WithEvents bNameCk As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WidthBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SaveBut As System.Windows.Forms.Button
    Friend WithEvents barHeightBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BNameUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents PriceUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DescriptionUpDown As System.Windows.Forms.NumericUpDown
End Class
