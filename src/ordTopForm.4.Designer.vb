Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox271 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox272 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox273 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox274 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox275 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox276 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox277 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
End Class
