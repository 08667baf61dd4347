' The program's images: blank placeholders in Resources\*.png, embedded under Order.Resources.<name>.png.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private Function GetImage(ByVal name As String) As System.Drawing.Bitmap
            Dim asm As System.Reflection.Assembly = GetType(Resources).Assembly
            Return New System.Drawing.Bitmap(asm.GetManifestResourceStream("Order.Resources." & name & ".png"))
        End Function

        Friend ReadOnly Property butbarB3() As System.Drawing.Bitmap
            Get
                Return GetImage("butbarB3")
            End Get
        End Property

        Friend ReadOnly Property butexit() As System.Drawing.Bitmap
            Get
                Return GetImage("butexit")
            End Get
        End Property

        Friend ReadOnly Property buthelp() As System.Drawing.Bitmap
            Get
                Return GetImage("buthelp")
            End Get
        End Property

        Friend ReadOnly Property butmax1() As System.Drawing.Bitmap
            Get
                Return GetImage("butmax1")
            End Get
        End Property

        Friend ReadOnly Property butmin1() As System.Drawing.Bitmap
            Get
                Return GetImage("butmin1")
            End Get
        End Property

        Friend ReadOnly Property white() As System.Drawing.Bitmap
            Get
                Return GetImage("white")
            End Get
        End Property

    End Module

End Namespace
