Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox235 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox236 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox237 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
End Class
