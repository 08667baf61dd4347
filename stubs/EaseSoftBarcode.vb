' Stand-in for the EaseSoft barcode control (EaseSoftBarcode.EaseWinControl): a control whose
' Picture is the barcode image (bars plus readable text) for TextToEncode in SymbologyID.
' ZXing.Net encodes Code 39, Code 93, Code 128, Codabar, EAN-13, EAN-8, UPC-A and UPC-E; HIBC is
' drawn as Code 39 with its "+" flag and mod-43 check character; Code 11 is encoded here.
' Sizes are in 1/1000 inch at ResolutionDPI.
Imports System.Collections.Generic
Imports ZXing
Imports ZXing.OneD

Namespace EaseSoftBarcode

    Public Enum Symbology
        Code39
        Code11
        Codabar
        Code93
        Code128_Auto
        Code128_A
        Code128_B
        Code128_C
        UPCA
        UPCE
        EAN13
        EAN8
        HIBC
        CODE128 = Code128_Auto
    End Enum

    Public Class EaseWinControl
        Inherits Control

        Private Const Code39Chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-. $/+%"
        Private Const CodabarChars As String = "0123456789-$:/.+"

        Private mSymbology As Symbology = Symbology.Code128_Auto
        Private mAddCheckDigit As Boolean

        Public Property TextToEncode As String = ""
        ''' <summary>Narrow bar width in 1/1000 inch.</summary>
        Public Property NarrowBarWidth As Double = 10
        ''' <summary>Bar height in 1/1000 inch.</summary>
        Public Property BarHeight As Double = 400
        ''' <summary>Also show the optional check character in the text under the bars.</summary>
        Public Property AddCheckDigitToText As Boolean
        Public Property ResolutionDPI As Integer = 600
        ''' <summary>Space left and right of the bars, in 1/1000 inch.</summary>
        Public Property LeftMargin As Double = 10
        ''' <summary>Space above the bars and below the text, in 1/1000 inch.</summary>
        Public Property TopMargin As Double = 10
        ''' <summary>Gap between the bars and the text, in 1/1000 inch.</summary>
        Public Property TextMargin As Double
        ' Kept only: the program sets these but draws no comments or 2-D codes.
        Public Property TopComment As String = ""
        Public Property TopCommentLeftMargin As Double
        Public Property TopCommentTopMargin As Double
        Public Property BottomComment As String = ""
        Public Property BottomCommentLeftMargin As Double
        Public Property BottomCommentBottomMargin As Double
        Public Property DataMatrixModuleSize As Byte
        Public Property PDFAspectRatio As Double
        Public Property PDFModuleHeight As Double
        Public Property PDFModuleWidth As Double

        ''' <summary>Changing to a symbology without an optional check digit clears AddCheckDigit.</summary>
        Public Property SymbologyID As Symbology
            Get
                Return mSymbology
            End Get
            Set(ByVal value As Symbology)
                mSymbology = value
                If Not TakesCheckDigit(value) Then mAddCheckDigit = False
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Adds the optional check character (Code 39 mod 43, Codabar mod 16, Code 11 C and K).
        ''' Symbologies whose check digit is fixed by the standard (Code 93, Code 128, EAN, UPC,
        ''' HIBC) refuse True with an ArgumentException and keep False.
        ''' </summary>
        Public Property AddCheckDigit As Boolean
            Get
                Return mAddCheckDigit
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Not TakesCheckDigit(mSymbology) Then
                    mAddCheckDigit = False
                    Throw New ArgumentException(mSymbology.ToString() & " takes no optional check digit.")
                End If
                mAddCheckDigit = value
            End Set
        End Property

        ''' <summary>A new image of the bars and readable text (an error note if the text can't be encoded).</summary>
        Public ReadOnly Property Picture As Image
            Get
                Dim text As String = ""
                Dim bars As Boolean()
                Try
                    bars = Encode(If(TextToEncode, ""), text)
                Catch ex As Exception
                    Return ErrorPicture(ex.Message)
                End Try
                Return Draw(bars, text)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using img As Image = Picture
                e.Graphics.DrawImage(img, ClientRectangle)
            End Using
        End Sub

        Private Shared Function TakesCheckDigit(ByVal s As Symbology) As Boolean
            Return s = Symbology.Code39 OrElse s = Symbology.Codabar OrElse s = Symbology.Code11
        End Function

        ' Returns the modules (True = bar) and sets the readable text.
        Private Function Encode(ByVal data As String, ByRef text As String) As Boolean()
            If data = "" Then Throw New ArgumentException("No text to encode.")
            Dim hints As New Dictionary(Of EncodeHintType, Object)()
            Select Case mSymbology
                Case Symbology.Code39
                    data = data.ToUpperInvariant()
                    Dim check As String = If(mAddCheckDigit, Mod43(data), "")
                    text = data & If(AddCheckDigitToText, check, "")
                    Return New Code39Writer().encode(data & check)
                Case Symbology.HIBC
                    data = "+" & data.ToUpperInvariant()
                    Dim check As String = Mod43(data)
                    text = "*" & data & check & "*"
                    Return New Code39Writer().encode(data & check)
                Case Symbology.Code11
                    Dim check As String = If(mAddCheckDigit, Code11Check(data), "")
                    text = data & If(AddCheckDigitToText, check, "")
                    Return Code11(data & check)
                Case Symbology.Codabar
                    Dim check As String = If(mAddCheckDigit, CodabarCheck(data), "")
                    text = data & If(AddCheckDigitToText, check, "")
                    Return New CodaBarWriter().encode(data & check)
                Case Symbology.Code93
                    text = data
                    Return New Code93Writer().encode(data)
                Case Symbology.Code128_A, Symbology.Code128_B, Symbology.Code128_C
                    text = data
                    hints(EncodeHintType.FORCE_CODE_SET) = mSymbology.ToString().Substring(8)
                    Return New Code128Writer().encode(data, hints)
                Case Symbology.UPCA
                    text = WithCheck(data, 12)
                    ' UPC-A is EAN-13 with a leading 0: the bars are the same.
                    Return New EAN13Writer().encode("0" & data)
                Case Symbology.UPCE
                    text = data
                    Return New UPCEWriter().encode(data)
                Case Symbology.EAN13
                    text = WithCheck(data, 13)
                    Return New EAN13Writer().encode(data)
                Case Symbology.EAN8
                    text = WithCheck(data, 8)
                    Return New EAN8Writer().encode(data)
                Case Else
                    text = data
                    Return New Code128Writer().encode(data)
            End Select
        End Function

        Private Function Draw(ByVal bars As Boolean(), ByVal text As String) As Image
            Dim dpi As Integer = If(ResolutionDPI > 0, ResolutionDPI, 600)
            Dim narrow As Integer = Math.Max(1, CInt(Math.Round(NarrowBarWidth * dpi / 1000)))
            Dim barH As Integer = Math.Max(1, CInt(Math.Round(BarHeight * dpi / 1000)))
            Dim left As Integer = CInt(Math.Max(0, LeftMargin) * dpi / 1000) + narrow * 10
            Dim top As Integer = CInt(Math.Max(0, TopMargin) * dpi / 1000)
            Dim gap As Integer = CInt(Math.Max(0, TextMargin) * dpi / 1000)
            Dim fontPx As Integer = Math.Max(8, narrow * 9)
            Dim w As Integer = left * 2 + bars.Length * narrow
            Using font As New Font("Arial", fontPx, GraphicsUnit.Pixel)
                Dim textH As Integer = font.Height
                Dim h As Integer = top * 2 + barH + gap + textH
                ' The program draws Picture into a fixed 232 x 128 (1/100 inch) box, so the code
                ' sits at the top left of a clear picture of that size and keeps its own size.
                Dim bmp As New Bitmap(Math.Max(w, CInt(2.32 * dpi)), Math.Max(h, CInt(1.28 * dpi)))
                bmp.SetResolution(dpi, dpi)
                Using g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
                    g.FillRectangle(Brushes.White, 0, 0, w, h)
                    For i As Integer = 0 To bars.Length - 1
                        If bars(i) Then g.FillRectangle(Brushes.Black, left + i * narrow, top, narrow, barH)
                    Next
                    Using sf As New StringFormat() With {.Alignment = StringAlignment.Center}
                        g.DrawString(text, font, Brushes.Black, New RectangleF(0, top + barH + gap, w, textH), sf)
                    End Using
                End Using
                Return bmp
            End Using
        End Function

        Private Shared Function ErrorPicture(ByVal message As String) As Image
            Dim bmp As New Bitmap(400, 100)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp), font As New Font("Arial", 12, GraphicsUnit.Pixel)
                g.Clear(Color.White)
                g.DrawString("Cannot encode: " & message, font, Brushes.Red, New RectangleF(4, 4, 392, 92))
            End Using
            Return bmp
        End Function

        Private Shared Function Mod43(ByVal data As String) As String
            Dim sum As Integer = 0
            For Each c As Char In data
                Dim v As Integer = Code39Chars.IndexOf(c)
                If v < 0 Then Throw New ArgumentException("'" & c & "' is not a Code 39 character.")
                sum += v
            Next
            Return Code39Chars(sum Mod 43).ToString()
        End Function

        Private Shared Function CodabarCheck(ByVal data As String) As String
            ' Start/stop characters A-D (16-19) are left to the writer; A+A adds 0 mod 16.
            Dim sum As Integer = 0
            For Each c As Char In data
                Dim v As Integer = CodabarChars.IndexOf(c)
                If v < 0 Then Throw New ArgumentException("'" & c & "' is not a Codabar character.")
                sum += v
            Next
            Return CodabarChars((16 - sum Mod 16) Mod 16).ToString()
        End Function

        ' The data with its EAN/UPC check digit, for the readable text.
        Private Shared Function WithCheck(ByVal data As String, ByVal length As Integer) As String
            If data.Length <> length - 1 Then Return data
            Dim sum As Integer = 0
            For i As Integer = 0 To data.Length - 1
                Dim d As Integer = AscW(data(data.Length - 1 - i)) - 48
                If d < 0 OrElse d > 9 Then Return data
                sum += If(i Mod 2 = 0, 3 * d, d)
            Next
            Return data & ((10 - sum Mod 10) Mod 10).ToString()
        End Function

        ' Code 11: characters 0-9 and "-", each five elements (bar, space, bar, space, bar), 1 =
        ' wide; a narrow space between characters; "*" is the start/stop pattern.
        Private Shared ReadOnly Code11Patterns As String() = {"00001", "10001", "01001", "11000", "00101", "10100", "01100", "00011", "10010", "10000", "00100"}
        Private Const Code11Start As String = "00110"

        Private Shared Function Code11Value(ByVal c As Char) As Integer
            If c = "-"c Then Return 10
            If c >= "0"c AndAlso c <= "9"c Then Return AscW(c) - 48
            Throw New ArgumentException("'" & c & "' is not a Code 11 character.")
        End Function

        ' Check digit C, and K too for more than 10 characters.
        Private Shared Function Code11Check(ByVal data As String) As String
            Dim c As String = Code11Weighted(data, 10)
            If data.Length > 10 Then c &= Code11Weighted(data & c, 9)
            Return c
        End Function

        Private Shared Function Code11Weighted(ByVal data As String, ByVal maxWeight As Integer) As String
            Dim sum As Integer = 0
            For i As Integer = 0 To data.Length - 1
                sum += Code11Value(data(data.Length - 1 - i)) * (i Mod maxWeight + 1)
            Next
            Dim v As Integer = sum Mod 11
            Return If(v = 10, "-", v.ToString())
        End Function

        Private Shared Function Code11(ByVal data As String) As Boolean()
            Dim modules As New List(Of Boolean)()
            Dim patterns As New List(Of String) From {Code11Start}
            For Each c As Char In data
                patterns.Add(Code11Patterns(Code11Value(c)))
            Next
            patterns.Add(Code11Start)
            For p As Integer = 0 To patterns.Count - 1
                If p > 0 Then modules.Add(False)
                For i As Integer = 0 To 4
                    Dim width As Integer = If(patterns(p)(i) = "1"c, 3, 1)
                    For k As Integer = 1 To width
                        modules.Add(i Mod 2 = 0)
                    Next
                Next
            Next
            Return modules.ToArray()
        End Function
    End Class

End Namespace
