' Stand-in for the RareFind Digital Document Creation component (RareFind.DigitalDocumentCreation
' Graphics): the program draws each page on PageGraphics between BeginPage and EndPage, and EndDoc
' writes the document in the selected format (PDF, JPEG images, HTML; Word and Excel as the same
' HTML page under their own extensions) to that format's Save.FileName.
' The settings objects that only the form designers set are kept but not used.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO

Namespace RareFind.DigitalDocumentCreation

    Public Enum DocumentFormats
        Word = 0
        Document = 0
        HTML = 1
        HTML97 = 1
        Image = 2
        JPEG = 2
        PDF = 3
        Excel = 4
    End Enum

    ''' <summary>Where and how a format's result is saved.</summary>
    Public Class SaveProperties
        Public Property FileName As String = ""
        ''' <summary>Open the created file when the document ends.</summary>
        Public Property ViewCreatedFile As Boolean
        ''' <summary>Open the folder holding the created file when the document ends.</summary>
        Public Property OpenFolder As Boolean
        Public Property CreateNewFolder As Boolean
    End Class

    Public Class PageInfo
    End Class

    Public Class DocumentProperties
    End Class

    Public Class ImageProperties
    End Class

    ''' <summary>What every format's settings have: page settings and where to save.</summary>
    Public MustInherit Class Main
        Private mSave As New SaveProperties()
        Private mPage As New PageInfo()

        ''' <summary>Setting Nothing (as a designer does) keeps the current object.</summary>
        Public Property PageProperties As PageInfo
            Get
                Return mPage
            End Get
            Set(ByVal value As PageInfo)
                If value IsNot Nothing Then mPage = value
            End Set
        End Property

        ''' <summary>Setting Nothing (as a designer does) keeps the current object.</summary>
        Public Property Save As SaveProperties
            Get
                Return mSave
            End Get
            Set(ByVal value As SaveProperties)
                If value IsNot Nothing Then mSave = value
            End Set
        End Property
    End Class

    Namespace WordDocument
        Public Class DocOutputAccuracy
        End Class

        Public Class DOCProperties
            Inherits Main
            Public Property DocumentInfo As DocumentProperties
            Public Property GraphicDataInBinary As Boolean
            Public Property Image As ImageProperties
            Public Property OutputAccuracy As DocOutputAccuracy
        End Class
    End Namespace

    Namespace ExcelDocument
        Public Class CellProperties
        End Class

        Public Class ObjectProperties
        End Class

        Public Class SheetProperties
        End Class

        Public Class ExcelProperties
            Inherits Main
            Public Property Cells As CellProperties
            Public Property Objects As ObjectProperties
            Public Property Sheets As SheetProperties
        End Class
    End Namespace

    Namespace HTMLDocument
        Public Class HTMLJavaScript
        End Class

        Public Class HTMLPageNavigation
            Public Property ShowNavigator As Boolean
        End Class

        Public Class HTMLPages
            Public Property AllPagesInSingleFile As Boolean = True
            Public Property PageEndLines As Boolean
        End Class

        Public Class HTMLStyleSheet
            Public Property SaveStylesInCSSFile As Boolean
        End Class

        Public Class HTMLProperties
            Inherits Main
            Private mNavigator As New HTMLPageNavigation()
            Private mPages As New HTMLPages()
            Private mStyleSheet As New HTMLStyleSheet()

            Public Property DocumentInfo As DocumentProperties
            Public Property GenerateIndexPage As Boolean
            Public Property Image As ImageProperties
            ''' <summary>Folder for the page images; empty for the folder of Save.FileName.</summary>
            Public Property ImageFolder As String = ""
            Public Property JavaScript As HTMLJavaScript

            Public Property Navigator As HTMLPageNavigation
                Get
                    Return mNavigator
                End Get
                Set(ByVal value As HTMLPageNavigation)
                    If value IsNot Nothing Then mNavigator = value
                End Set
            End Property

            Public Property Pages As HTMLPages
                Get
                    Return mPages
                End Get
                Set(ByVal value As HTMLPages)
                    If value IsNot Nothing Then mPages = value
                End Set
            End Property

            Public Property StyleSheet As HTMLStyleSheet
                Get
                    Return mStyleSheet
                End Get
                Set(ByVal value As HTMLStyleSheet)
                    If value IsNot Nothing Then mStyleSheet = value
                End Set
            End Property
        End Class
    End Namespace

    Namespace Images
        Public Class ImageProperties
        End Class

        Public Class ImageDocumentProperties
            Inherits Main
            Public Property ImageAttributes As ImageProperties
        End Class
    End Namespace

    Namespace PDFDocument
        Public Class PDFCompression
        End Class

        Public Class PDFDocumentSecurity
        End Class

        Public Class PDFFontEmbedding
        End Class

        Public Class PDFSlideShow
        End Class

        Public Class PDFViewerPreferences
        End Class

        Public Class PDFProperties
            Inherits Main
            Public Property Compression As PDFCompression
            Public Property DocumentInfo As DocumentProperties
            Public Property DocumentSecurity As PDFDocumentSecurity
            Public Property FontEmbedding As PDFFontEmbedding
            Public Property Image As ImageProperties
            Public Property SlideShow As PDFSlideShow
            Public Property ViewerPreferences As PDFViewerPreferences
        End Class
    End Namespace

    Namespace XMLDocument
        Public Class XMLProperties
        End Class

        Public Class XMLDocumentProperties
            Inherits Main
            Public Property XMLSettings As XMLProperties
        End Class
    End Namespace

    ''' <summary>
    ''' A document of pages. Call BeginDoc, then for each page BeginPage, draw on PageGraphics
    ''' (an A4 page of 827 x 1169 units of 1/100 inch, like a printer's PrintPageEventArgs.Graphics),
    ''' EndPage; then EndDoc writes the selected format's Save.FileName.
    ''' </summary>
    Public Class Graphics
        Inherits Component

        Private Const Dpi As Integer = 150
        Private ReadOnly mPages As New List(Of Byte())()
        Private mPage As Bitmap
        Private mPageGraphics As System.Drawing.Graphics

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Kept only; no licence check is made.</summary>
        Public Property LicenseKey As String = ""
        Public Property SelectedFormat As DocumentFormats = DocumentFormats.Word
        ''' <summary>Kept only; no dialogs are shown.</summary>
        Public Property SilentMode As Boolean
        ''' <summary>Kept only; no dialogs are shown.</summary>
        Public Property ShowPropertiesDialog As Boolean
        ''' <summary>Kept only; no dialogs are shown.</summary>
        Public Property ShowProgressDialog As Boolean
        ''' <summary>Kept only; the result always goes to Save.FileName.</summary>
        Public Property OutputToStream As Boolean
        ''' <summary>Kept only; the result always goes to Save.FileName.</summary>
        Public Property UserStream As Stream

        Public ReadOnly Property DOCProperties As New WordDocument.DOCProperties()
        Public ReadOnly Property ExcelProperties As New ExcelDocument.ExcelProperties()
        Public ReadOnly Property HTMLProperties As New HTMLDocument.HTMLProperties()
        Public ReadOnly Property ImageProperties As New Images.ImageDocumentProperties()
        Public ReadOnly Property PDFProperties As New PDFDocument.PDFProperties()
        Public ReadOnly Property XMLProperties As New XMLDocument.XMLDocumentProperties()

        ''' <summary>The open page's drawing surface, in 1/100 inch (Nothing outside BeginPage..EndPage).</summary>
        Public ReadOnly Property PageGraphics As System.Drawing.Graphics
            Get
                Return mPageGraphics
            End Get
        End Property

        ''' <summary>The page in 1/100 inch: A4, 827 x 1169.</summary>
        Public ReadOnly Property PageBounds As Rectangle
            Get
                Return New Rectangle(0, 0, 827, 1169)
            End Get
        End Property

        Public Sub BeginDoc()
            ClosePage(False)
            mPages.Clear()
        End Sub

        Public Sub BeginPage()
            ClosePage(True)
            ' At 100 dpi one pixel is 1/100 inch, so fonts in points come out right; the scale
            ' then draws them at Dpi. (libgdiplus draws no lines with PageUnit Inch.)
            mPage = New Bitmap(827 * Dpi \ 100, 1169 * Dpi \ 100)
            mPage.SetResolution(100, 100)
            mPageGraphics = System.Drawing.Graphics.FromImage(mPage)
            mPageGraphics.Clear(Color.White)
            mPageGraphics.PageUnit = GraphicsUnit.Pixel
            mPageGraphics.ScaleTransform(Dpi / 100.0F, Dpi / 100.0F)
            mPageGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            mPageGraphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        End Sub

        Public Sub EndPage()
            ClosePage(True)
        End Sub

        ''' <summary>Writes the pages to the selected format's Save.FileName and opens it or its folder if asked.</summary>
        Public Sub EndDoc()
            ClosePage(True)
            Dim settings As Main
            Select Case SelectedFormat
                Case DocumentFormats.PDF : settings = PDFProperties
                Case DocumentFormats.Image : settings = ImageProperties
                Case DocumentFormats.HTML : settings = HTMLProperties
                Case DocumentFormats.Excel : settings = ExcelProperties
                Case Else : settings = DOCProperties
            End Select
            Dim file As String = LocalPath(settings.Save.FileName)
            If file = "" Then Throw New InvalidOperationException("No file name set for " & SelectedFormat.ToString() & ".")
            Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(file))
            Directory.CreateDirectory(folder)
            Select Case SelectedFormat
                Case DocumentFormats.PDF : WritePdf(file)
                Case DocumentFormats.Image : WriteImages(file)
                Case DocumentFormats.HTML
                    Dim imageFolder As String = LocalPath(HTMLProperties.ImageFolder)
                    WriteHtml(file, If(imageFolder = "", folder, imageFolder))
                Case Else : WriteHtml(file, folder)
            End Select
            If settings.Save.ViewCreatedFile Then Open(file)
            If settings.Save.OpenFolder Then Open(folder)
        End Sub

        Private Sub ClosePage(ByVal keep As Boolean)
            If mPage Is Nothing Then Exit Sub
            mPageGraphics.Dispose()
            mPageGraphics = Nothing
            If keep Then
                mPage.SetResolution(Dpi, Dpi)
                Using ms As New MemoryStream()
                    mPage.Save(ms, Imaging.ImageFormat.Png)
                    mPages.Add(ms.ToArray())
                End Using
            End If
            mPage.Dispose()
            mPage = Nothing
        End Sub

        Private Sub WritePdf(ByVal file As String)
            Using doc As New PdfSharp.Pdf.PdfDocument()
                For Each png As Byte() In mPages
                    Dim page As PdfSharp.Pdf.PdfPage = doc.AddPage()
                    page.Size = PdfSharp.PageSize.A4
                    Using ms As New MemoryStream(png), img As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromStream(ms),
                          gfx As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(page)
                        gfx.DrawImage(img, 0, 0, page.Width.Point, page.Height.Point)
                    End Using
                Next
                Using fs As New FileStream(file, FileMode.Create)
                    doc.Save(fs)
                End Using
            End Using
        End Sub

        ' Page 1 goes to the file name itself, page n to name & n (page.JPG, page2.JPG, ...).
        Private Sub WriteImages(ByVal file As String)
            For i As Integer = 0 To mPages.Count - 1
                Dim name As String = file
                If i > 0 Then name = Path.Combine(Path.GetDirectoryName(file), Path.GetFileNameWithoutExtension(file) & (i + 1) & Path.GetExtension(file))
                Using ms As New MemoryStream(mPages(i)), bmp As New Bitmap(ms), fs As New FileStream(name, FileMode.Create)
                    bmp.Save(fs, Imaging.ImageFormat.Jpeg)
                End Using
            Next
        End Sub

        ' One page showing every page image; the images go to imageFolder as name_1.png, ...
        Private Sub WriteHtml(ByVal file As String, ByVal imageFolder As String)
            Directory.CreateDirectory(imageFolder)
            Dim baseName As String = Path.GetFileNameWithoutExtension(file)
            Dim sameFolder As Boolean = String.Equals(Path.GetFullPath(imageFolder).TrimEnd(Path.DirectorySeparatorChar),
                                                      Path.GetDirectoryName(Path.GetFullPath(file)), StringComparison.Ordinal)
            Dim html As New System.Text.StringBuilder()
            html.AppendLine("<html><head><meta charset=""utf-8""><title>" & baseName & "</title></head><body>")
            For i As Integer = 0 To mPages.Count - 1
                Dim imageName As String = baseName & "_" & (i + 1) & ".png"
                Dim imagePath As String = Path.Combine(imageFolder, imageName)
                System.IO.File.WriteAllBytes(imagePath, mPages(i))
                Dim src As String = If(sameFolder, imageName, New Uri(Path.GetFullPath(imagePath)).AbsoluteUri)
                html.AppendLine("<div><img src=""" & src & """ width=""827"" alt=""Page " & (i + 1) & """></div>")
                If HTMLProperties.Pages.PageEndLines AndAlso i < mPages.Count - 1 Then html.AppendLine("<hr>")
            Next
            html.AppendLine("</body></html>")
            System.IO.File.WriteAllText(file, html.ToString())
        End Sub

        ' Windows paths from the program ("dir\file") use "/" on Linux.
        Private Shared Function LocalPath(ByVal name As String) As String
            If String.IsNullOrEmpty(name) Then Return ""
            If Path.DirectorySeparatorChar = "/"c Then name = name.Replace("\"c, "/"c)
            Return name
        End Function

        Private Shared Sub Open(ByVal target As String)
            Try
                Process.Start(target)
            Catch
            End Try
        End Sub
    End Class

End Namespace
