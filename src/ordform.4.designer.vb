Partial Class ordform
    Inherits System.Windows.Forms.Form

End Class
