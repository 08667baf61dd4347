Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Namespace Printing

    ''' <summary>
    ''' Gives the export document's current page to the page routines under the same name a
    ''' printer page has (PrintPageEventArgs.Graphics), so one routine draws on either.
    ''' </summary>
    Public Class PrintGraphicsWrapper
        Private mDoc As RareFind.DigitalDocumentCreation.Graphics

        Public Sub New(ByVal doc As RareFind.DigitalDocumentCreation.Graphics)
            mDoc = doc
        End Sub

        ''' <summary>The page open between BeginPage and EndPage.</summary>
        Public ReadOnly Property Graphics() As System.Drawing.Graphics
            Get
                Return mDoc.PageGraphics
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The drawing routines every printout and export goes through. Positions and sizes are in
    ''' hundredths of an inch (the printer page's own unit; an A4 page is 827 x 1169) and alinex /
    ''' aliney, the setup's alignment (millimetres x 3.935), are added to every position. Fonts are
    ''' in points. e is a PrintPageEventArgs or a PrintGraphicsWrapper.
    ''' </summary>
    Public Module printIT
        Public PFontName As String = "Arial"
        Public PFontSize As Single = 10
        Public PFontBold As Boolean
        Public PFontItalic As Boolean
        Public PFontUnderline As Boolean
        Public PForeColor As Color = Color.Black
        ' Shadow colour of the rounded boxes (kind 5).
        Public PFillColor As Color = Color.White
        Public PDrawWidth As Single = 0.5
        Public alinex As Single
        Public aliney As Single
        ' Height of the chosen paper in hundredths of an inch.
        Public pagelenth As Integer = 1169
        ' Paper source chosen in the printer dialog; Nothing keeps the printer's own.
        Public paperbin As PaperSource

        Private Function PageOf(ByVal e As Object) As System.Drawing.Graphics
            If TypeOf e Is System.Drawing.Graphics Then Return e
            Return e.Graphics
        End Function

        ' A printer page draws lines, boxes and images in 1/100 inch, but under Mono (a page with
        ' no clip area) text in points whatever its unit: for text alone it is scaled by 0.72,
        ' until g.Restore with the state returned here.
        Private Function TextScale(ByVal e As Object, ByVal g As System.Drawing.Graphics) As GraphicsState
            TextScale = g.Save()
            If TypeOf e Is PrintPageEventArgs AndAlso Type.GetType("Mono.Runtime") IsNot Nothing AndAlso _
                g.VisibleClipBounds.Width = 0 Then g.ScaleTransform(0.72F, 0.72F)
        End Function

        Private Function PFont() As Font
            Dim st As FontStyle = FontStyle.Regular
            If PFontBold Then st = st Or FontStyle.Bold
            If PFontItalic Then st = st Or FontStyle.Italic
            If PFontUnderline Then st = st Or FontStyle.Underline
            Dim name As String = Trim(PFontName)
            If name = "" Then name = "Arial"
            Dim size As Single = PFontSize
            If size <= 0 Then size = 8
            Return New Font(name, size, st, GraphicsUnit.Point)
        End Function

        Private Function TextFormat() As StringFormat
            Dim sf As New StringFormat(StringFormat.GenericTypographic)
            sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
            Return sf
        End Function

        ''' <summary>Width of s in the current font.</summary>
        Public Function TextWidth(ByVal e As Object, ByVal s As String) As Single
            If s Is Nothing OrElse s = "" Then Return 0
            Dim g As System.Drawing.Graphics = PageOf(e)
            Dim st As GraphicsState = TextScale(e, g)
            Using f As Font = PFont(), sf As StringFormat = TextFormat()
                TextWidth = g.MeasureString(s, f, New PointF(0, 0), sf).Width
            End Using
            g.Restore(st)
        End Function

        ''' <summary>
        ''' Prints s with its top at y. Left True starts the text at x; False ends it at x
        ''' (right-aligned figures).
        ''' </summary>
        Public Sub PrintText(ByVal e As Object, ByVal s As String, ByVal x As Single, ByVal y As Single, Optional ByVal left As Boolean = False)
            If s Is Nothing OrElse s = "" Then Exit Sub
            Dim g As System.Drawing.Graphics = PageOf(e)
            Dim st As GraphicsState = TextScale(e, g)
            Using f As Font = PFont(), sf As StringFormat = TextFormat(), b As New SolidBrush(PForeColor)
                If Not left Then x = x - g.MeasureString(s, f, New PointF(0, 0), sf).Width
                g.DrawString(s, f, b, x + alinex, y + aliney, sf)
            End Using
            g.Restore(st)
        End Sub

        ''' <summary>
        ''' Prints text wrapped at word breaks (and at its own line breaks) into width, the first
        ''' line at x and, when indent is above 0, the following lines from indent with the width
        ''' shortened to keep the same right edge. y moves down lineHeight (0 = the font's height)
        ''' for each line printed; at most maxLines lines print (0 = all).
        ''' </summary>
        Public Sub TextLongprint(ByVal e As Object, ByVal text As String, ByVal width As Single, ByVal x As Single, ByRef y As Single, Optional ByVal maxLines As Integer = 0, Optional ByVal lineHeight As Single = 0, Optional ByVal indent As Single = 0)
            If text Is Nothing Then Exit Sub
            Dim g As System.Drawing.Graphics = PageOf(e)
            Dim st As GraphicsState = TextScale(e, g)
            Dim lines As New List(Of String)
            Dim lx As Single = x
            Dim w As Single = width
            Using f As Font = PFont(), sf As StringFormat = TextFormat(), b As New SolidBrush(PForeColor)
                If lineHeight <= 0 Then lineHeight = f.GetHeight(g)
                Dim paras() As String = text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
                Dim count As Integer = 0
                For Each para As String In paras
                    Dim rest As String = RTrim(para)
                    Do
                        If maxLines > 0 And count >= maxLines Then Exit For
                        Dim cut As Integer = FitLength(g, rest, f, sf, w)
                        g.DrawString(RTrim(rest.Substring(0, cut)), f, b, lx + alinex, y + aliney, sf)
                        rest = LTrim(rest.Substring(cut))
                        y = y + lineHeight
                        count = count + 1
                        If indent > 0 Then
                            w = width - (indent - x)
                            lx = indent
                        End If
                    Loop While rest <> ""
                Next
            End Using
            g.Restore(st)
        End Sub

        ' Characters of s that fit w, ending at a space when there is one; at least one.
        Private Function FitLength(ByVal g As System.Drawing.Graphics, ByVal s As String, ByVal f As Font, ByVal sf As StringFormat, ByVal w As Single) As Integer
            If s = "" Then Return 0
            If g.MeasureString(s, f, New PointF(0, 0), sf).Width <= w Then Return s.Length
            Dim n As Integer = 1
            Do While n < s.Length AndAlso g.MeasureString(s.Substring(0, n + 1), f, New PointF(0, 0), sf).Width <= w
                n = n + 1
            Loop
            Dim sp As Integer = s.LastIndexOf(" "c, n)
            If sp > 0 Then Return sp + 1
            Return n
        End Function

        ''' <summary>
        ''' kind 4 fills the box: style 0 in white (rubs out what is under it), style 1 solid in
        ''' PForeColor, styles 2-7 hatched in PForeColor (2 horizontal, 3 vertical, 4 upward
        ''' diagonal, 5 downward diagonal, 6 cross, 7 diagonal cross). Other kinds draw the outline
        ''' in PForeColor, PDrawWidth wide: 3 with a shadow line right and below, 5 with rounded
        ''' corners and a PFillColor shadow.
        ''' </summary>
        Public Sub PrintRectangle(ByVal e As Object, ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal style As Integer, ByVal kind As Integer)
            Dim g As System.Drawing.Graphics = PageOf(e)
            x = x + alinex
            y = y + aliney
            If kind = 4 Then
                Dim b As Brush
                Select Case style
                    Case 0 : b = New SolidBrush(Color.White)
                    Case 2 : b = New HatchBrush(HatchStyle.Horizontal, PForeColor, Color.White)
                    Case 3 : b = New HatchBrush(HatchStyle.Vertical, PForeColor, Color.White)
                    Case 4 : b = New HatchBrush(HatchStyle.BackwardDiagonal, PForeColor, Color.White)
                    Case 5 : b = New HatchBrush(HatchStyle.ForwardDiagonal, PForeColor, Color.White)
                    Case 6 : b = New HatchBrush(HatchStyle.Cross, PForeColor, Color.White)
                    Case 7 : b = New HatchBrush(HatchStyle.DiagonalCross, PForeColor, Color.White)
                    Case Else : b = New SolidBrush(PForeColor)
                End Select
                g.FillRectangle(b, x, y, w, h)
                b.Dispose()
                If style > 1 Then
                    Using p As New Pen(PForeColor, PDrawWidth)
                        g.DrawRectangle(p, x, y, w, h)
                    End Using
                End If
                Exit Sub
            End If
            Using p As New Pen(PForeColor, PDrawWidth)
                If kind = 5 Then
                    Dim r As Single = Math.Min(12, Math.Min(w, h) / 4)
                    If PFillColor.ToArgb <> Color.White.ToArgb Then
                        Using sp As New Pen(PFillColor, PDrawWidth * 3)
                            g.DrawPath(sp, RoundBox(x + 2, y + 2, w, h, r))
                        End Using
                    End If
                    g.DrawPath(p, RoundBox(x, y, w, h, r))
                Else
                    g.DrawRectangle(p, x, y, w, h)
                    If kind = 3 Then
                        Using sp As New Pen(PForeColor, PDrawWidth * 3)
                            g.DrawLine(sp, x + 2, y + h + 1, x + w + 1, y + h + 1)
                            g.DrawLine(sp, x + w + 1, y + 2, x + w + 1, y + h + 1)
                        End Using
                    End If
                End If
            End Using
        End Sub

        Private Function RoundBox(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal r As Single) As GraphicsPath
            Dim gp As New GraphicsPath()
            If r <= 0 Then
                gp.AddRectangle(New RectangleF(x, y, w, h))
                Return gp
            End If
            gp.AddArc(x, y, r * 2, r * 2, 180, 90)
            gp.AddArc(x + w - r * 2, y, r * 2, r * 2, 270, 90)
            gp.AddArc(x + w - r * 2, y + h - r * 2, r * 2, r * 2, 0, 90)
            gp.AddArc(x, y + h - r * 2, r * 2, r * 2, 90, 90)
            gp.CloseFigure()
            Return gp
        End Function

        Public Sub PrintLine(ByVal e As Object, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            Using p As New Pen(PForeColor, PDrawWidth)
                PageOf(e).DrawLine(p, x1 + alinex, y1 + aliney, x2 + alinex, y2 + aliney)
            End Using
        End Sub

        Public Sub PrintdotLine(ByVal e As Object, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            Using p As New Pen(PForeColor, PDrawWidth)
                p.DashStyle = DashStyle.Dot
                PageOf(e).DrawLine(p, x1 + alinex, y1 + aliney, x2 + alinex, y2 + aliney)
            End Using
        End Sub

        ''' <summary>
        ''' Puts paperKind paper (and landscape when asked) on doc and, with showDialog, lets the user
        ''' choose the printer and copies. Returns the copies (the callers print each copy
        ''' themselves, so doc keeps 1), or 0 when the dialog is cancelled. The chosen paper source
        ''' becomes paperbin for the other documents.
        ''' </summary>
        Public Function PrinterSetup(ByVal doc As PrintDocument, ByVal showDialog As Boolean, ByVal landscape As Boolean, ByVal paperKind As PaperKind, ByVal copies As Integer) As Integer
            If copies < 1 Then copies = 1
            Try
                For Each ps As PaperSize In doc.PrinterSettings.PaperSizes
                    If ps.Kind = paperKind Then
                        doc.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next
                doc.DefaultPageSettings.Landscape = landscape
            Catch ex As Exception
                ' No printer: the document keeps its default page.
            End Try
            If showDialog Then
                Using dlg As New PrintDialog()
                    dlg.Document = doc
                    dlg.UseEXDialog = True
                    doc.PrinterSettings.Copies = CShort(copies)
                    If dlg.ShowDialog() <> DialogResult.OK Then Return 0
                    copies = doc.PrinterSettings.Copies
                    doc.PrinterSettings.Copies = 1
                    paperbin = doc.DefaultPageSettings.PaperSource
                End Using
            End If
            pagelenth = PaperLength(doc)
            Return copies
        End Function

        ''' <summary>Height of doc's paper; pagelenth as it is when no printer is installed.</summary>
        Public Function PaperLength(ByVal doc As PrintDocument) As Integer
            Try
                Return doc.DefaultPageSettings.PaperSize.Height
            Catch ex As Exception
                Return pagelenth
            End Try
        End Function

    End Module

End Namespace
