Partial Class ordTopForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox371 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox372 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox373 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox374 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox375 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox376 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox377 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox378 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox379 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox380 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox343 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox344 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox345 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox346 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox347 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox348 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox349 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox350 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox351 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox352 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
End Class
