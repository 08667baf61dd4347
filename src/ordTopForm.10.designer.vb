Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox396 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox397 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox398 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox399 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox400 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
End Class
