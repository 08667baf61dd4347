Imports Order.Printing.printIT
Imports System.IO

' Printing, print preview and export. No printer here: each job goes through the
' export path (utilform's Export, then a format button) and the file written in
' NetPath\documents\computer<N>\ is checked.
Public Class PrintingTests

    ' First start in a fresh folder with supplier 2 and book A holding one order of three lines
    ' (A1). Call it inside an Answerer.
    Private Function StartWithOrder() As ordform
        ResetProgram()
        NewWorkFolder()
        Dim f = Order.My.MyProject.Forms.ordform
        f.Show()
        Pump(1500)
        ' Supplier 2 (record 1 is never a supplier), saved as custInputForm's OK saves it.
        ClearcustRecord()
        custrec0.name0 = "Acme Supplies" : custrec0.add0 = "1 Main St" : custrec0.city0 = "Perth"
        memo0.TextMemo0 = "-" : notes0.TextNotes0 = " "
        For Each n In {1, 2}
            custrec0.custnum0 = Format(n, "00000")
            saveone("SNamedata.bw3", 0, n, 10, custln)
            saveone("SNameMemo.bw1", 0, n, 11, 256)
            saveone("SNameNote.bw1", 0, n, 12, 2000)
            saveone("SNamebank.bw1", 0, n, 14, 128)
            saveone("SNamecont.bw1", 0, n, 13, 750)
        Next
        Pre = "A"
        cleanInvTop(IvTopRec0)
        IvTopRec0.Stat0 = "N" : IvTopRec0.PageLen0 = "3" : IvTopRec0.Actnum0 = "2"
        IvTopRec0.name0 = "Acme Supplies" : IvTopRec0.add0 = "1 Main St" : IvTopRec0.city0 = "Perth"
        IvTopRec0.invTotal0 = "72.00"
        For n = 1 To 80
            cleanInvline(ivlist0(n))
        Next
        Dim parts() As String = {"BOLT10", "NUT10", "WASHER10"}
        For n = 1 To 3
            ivlist0(n).Qty0 = CStr(n)
            ivlist0(n).partnum0 = parts(n - 1)
            ivlist0(n).partname0 = "Line item " & n
            ivlist0(n).cost0 = "12.00"
            ivlist0(n).tax0 = "0"
        Next
        saveOrder("A", 1)
        Return f
    End Function


    ' Answers utilform: Export on the print panel, then the given format button.
    Private Function ExportAnswer(ByVal format As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim u = TryCast(d, utilform)
                   If u Is Nothing Then d.Close() : Return
                   If u.PrintPanel.Visible Then
                       u.Exportbut.PerformClick()
                   ElseIf u.formatPanel.Visible Then
                       CType(u.formatPanel.Controls(format), Button).PerformClick()
                   End If
               End Sub
    End Function

    Private Function ExportFolder() As String
        Return Path.Combine(CurDir(), "documents", "computer" & computer)
    End Function

    ' Job 1: the order window's Print button, Export as PDF and as JPEG.
    <Fact>
    Public Sub OrderFromOrderWindowExportsPdfAndJpeg()
        Using ans As New Answerer()
            Dim f = StartWithOrder()
            InvNumber = 1
            loadOrder("A", 1)
            Order.My.MyProject.Forms.ordTopForm.Show()
            Pump(500)
            For Each fmt In {"pdfbut", "Jpegbut"}
                ans.OnForm = ExportAnswer(fmt)
                Order.My.MyProject.Forms.ordTopForm.PrnBut.PerformClick()
                WaitUntil(Function() File.Exists(Path.Combine(ExportFolder(), If(fmt = "pdfbut", "Page.PDF", "page.JPG"))))
                Dim files = Directory.GetFiles(ExportFolder())
                Assert.Equal(1, files.Length)
                If fmt = "pdfbut" Then
                    Assert.Equal("Page.PDF", Path.GetFileName(files(0)))
                    Assert.StartsWith("%PDF", File.ReadAllText(files(0)).Substring(0, 4))
                Else
                    Assert.Equal("page.JPG", Path.GetFileName(files(0)))
                End If
            Next
            CloseAll()
        End Using
    End Sub

    ' The one file the export wrote, checked for its format's name.
    Private Function Exported(ByVal name As String) As String
        Dim files = Directory.GetFiles(ExportFolder(), Path.GetFileNameWithoutExtension(name) & ".*")
        Assert.Equal(name, Path.GetFileName(Assert.Single(files)))
        Return files(0)
    End Function

    Private Sub Handler(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ' Job 2: the order list window's Print button (doctype 4), exported as HTML: a page showing
    ' the page images.
    <Fact>
    Public Sub OrderListPrintExportsHtml()
        Using ans As New Answerer()
            Dim f = StartWithOrder()
            Handler(f, "listAllInvBut_Click")
            Pump(500)
            Dim l = Order.My.MyProject.Forms.listForm
            Assert.Equal(1, l.Listall.Items.Count)
            ans.OnForm = ExportAnswer("Htmlbut")
            Handler(l, "printBut_Click")
            Pump(300)
            Dim htm = Exported("page.HTM")
            Assert.Contains("page_1.png", File.ReadAllText(htm))
            Assert.True(File.Exists(Path.Combine(ExportFolder(), "page_1.png")))
            CloseAll()
        End Using
    End Sub

    ' Job 3: the supplier window's Print button, one supplier card (Yes) and the supplier list
    ' (No), exported as Word.
    <Fact>
    Public Sub SupplierCardAndListExportAsWord()
        Using ans As New Answerer("Yes", "No", "Yes", "No", "No", "No", "Yes")
            Dim f = StartWithOrder()
            Handler(f, "addbut_Click")
            Pump(500)
            Dim c = Order.My.MyProject.Forms.custForm
            Dim idx = Enumerable.Range(1, c.custlist.VirtualListSize).First(Function(n) custtemparay0(n).name0.Contains("Acme")) - 1
            c.custlist.Items(idx).Selected = True
            c.custlist.Items(idx).Focused = True
            ans.OnForm = ExportAnswer("DocBut")
            Handler(c, "printBut_Click")
            Pump(300)
            Assert.Contains("page_1.png", File.ReadAllText(Exported("page.DOC")))
            Handler(c, "printBut_Click")
            Pump(300)
            Exported("page.DOC")
            CloseAll()
        End Using
    End Sub

    ' Job 4: the main window's Totals page (doctype 7), exported as Excel.
    <Fact>
    Public Sub TotalsPageExportsExcel()
        Using ans As New Answerer()
            Dim f = StartWithOrder()
            f.FromNumBox.Text = "1" : f.toNumBox.Text = "1"
            Handler(f, "calcubut_Click")
            Pump(300)
            ans.OnForm = ExportAnswer("EXCELbut")
            Handler(f, "printBut_Click")
            Pump(300)
            Exported("page.XLS")
            CloseAll()
        End Using
    End Sub

    ' Job 1 (preview) and job 5: the order in the preview window, exported from there with each
    ' format button; each button gives its own format.
    <Fact>
    Public Sub PreviewExportsEachFormatButtonAsItsOwnFormat()
        Using ans As New Answerer()
            Dim f = StartWithOrder()
            loadOrder("A", 1)
            viewtype = 0
            Dim v = Order.My.MyProject.Forms.viewform
            v.Show()
            Pump(300)
            Dim buttons() As String = {"pdfbut", "Htmlbut", "DocBut", "Jpegbut", "EXCELbut"}
            Dim names() As String = {"Page.PDF", "page.HTM", "page.DOC", "page.JPG", "page.XLS"}
            For n = 0 To 4
                ans.OnForm = ExportAnswer(buttons(n))
                Handler(v, "pdfbut_Click")
                Pump(200)
                Exported(names(n))
            Next
            CloseAll()
        End Using
    End Sub

    ' PRINT in the preview goes the printer's way, not through the print controller
    ' the preview leaves on the document (which only draws the preview again). The print is
    ' stopped at its start, so no printer is needed.
    <Fact>
    Public Sub PreviewPrintGoesToThePrinter()
        Using ans As New Answerer()
            StartWithOrder()
            loadOrder("A", 1)
            viewtype = 0 : doctype = 0
            Dim v = Order.My.MyProject.Forms.viewform
            v.Show()
            Pump(300)
            Dim used As System.Drawing.Printing.PrintController = Nothing
            AddHandler v.totalreport.BeginPrint, Sub(sender, e)
                                                     used = CType(sender, System.Drawing.Printing.PrintDocument).PrintController
                                                     e.Cancel = True
                                                 End Sub
            v.printreportbut.PerformClick()
            Assert.IsType(Of System.Drawing.Printing.StandardPrintController)(used)
            CloseAll()
        End Using
    End Sub

    ' Job 6: the part sales graph (viewtype 8) in the preview window, exported as JPEG.
    <Fact>
    Public Sub PartSalesGraphExportsThreeYears()
        Using ans As New Answerer()
            Dim f = StartWithOrder()
            taxyear = "2026"
            partrec0.partnum0 = "BOLT10" : partrec0.partname0 = "Hex bolt"
            ReDim salearay0(2)
            For y = 0 To 2
                ReDim salearay0(y).salemonth0(12)
                For m = 1 To 12
                    salearay0(y).salemonth0(m).SoldEx = (y + 1) * 10 * m
                    salearay0(y).salemonth0(m).soldQut = m
                Next
            Next
            viewtype = 8 : doctype = 8
            Dim v = Order.My.MyProject.Forms.viewform
            v.Show()
            Pump(300)
            ans.OnForm = ExportAnswer("Jpegbut")
            v.pdfbut.PerformClick()
            Pump(200)
            Exported("page.JPG")
            CloseAll()
        End Using
    End Sub

    ' A page of 1/100 inch units, as the printer and the export give the routines.
    Private Function Page(ByRef bmp As Bitmap) As Graphics
        bmp = New Bitmap(850, 1200)
        bmp.SetResolution(100, 100)
        Dim g = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        Return g
    End Function

    ' Columns (x) holding any dark pixel between rows y1 and y2.
    Private Function InkColumns(ByVal bmp As Bitmap, ByVal y1 As Integer, ByVal y2 As Integer) As List(Of Integer)
        Dim cols As New List(Of Integer)
        For x = 0 To bmp.Width - 1
            For y = Math.Max(0, y1) To Math.Min(bmp.Height - 1, y2)
                If bmp.GetPixel(x, y).GetBrightness() < 0.5 Then cols.Add(x) : Exit For
            Next
        Next
        Return cols
    End Function

    ' PrintText: False ends the text at x, True starts it there, and the setup's alignment
    ' offsets move both.
    <Fact>
    Public Sub PrintTextAlignsAtXPlusTheAlignmentOffset()
        Dim bmp As Bitmap = Nothing
        Using g = Page(bmp)
            PFontName = "Arial" : PFontSize = 12 : PFontBold = True : PForeColor = Color.Black
            alinex = 40 : aliney = 0
            PrintText(g, "TOTAL 99.00", 300, 10, False)
            PrintText(g, "TOTAL 99.00", 300, 60, True)
            alinex = 0
        End Using
        Dim right = InkColumns(bmp, 10, 40)
        Dim left = InkColumns(bmp, 60, 90)
        Assert.InRange(right.Max(), 330, 341)
        Assert.InRange(left.Min(), 340, 346)
    End Sub

    ' TextLongprint: wraps at word breaks within the width, moves y one line height per line,
    ' stops after maxLines, and starts lines after the first at indent.
    <Fact>
    Public Sub TextLongprintWrapsStopsAtMaxLinesAndIndents()
        Dim bmp As Bitmap = Nothing
        Dim y As Single = 100
        Using g = Page(bmp)
            PFontName = "Arial" : PFontSize = 10 : PFontBold = False : PForeColor = Color.Black
            alinex = 0 : aliney = 0
            TextLongprint(g, "alpha beta gamma delta epsilon zeta eta theta iota kappa lambda mu", 200, 80, y, 2, 20, 180)
        End Using
        Assert.Equal(140, y)
        Assert.Empty(InkColumns(bmp, 142, 400))
        Assert.InRange(InkColumns(bmp, 100, 114).Min(), 80, 84)
        Assert.InRange(InkColumns(bmp, 100, 114).Max(), 200, 280)
        Assert.InRange(InkColumns(bmp, 120, 134).Min(), 180, 184)
        Assert.InRange(InkColumns(bmp, 120, 134).Max(), 200, 280)
    End Sub

    ' PrintRectangle kind 4: style 0 rubs out what lies under it (white); style 1 fills in the
    ' drawing colour, as the sales graph's bars need.
    <Fact>
    Public Sub PrintRectangleRubsOutWithStyle0AndFillsWithStyle1()
        Dim bmp As Bitmap = Nothing
        Using g = Page(bmp)
            alinex = 0 : aliney = 0 : PDrawWidth = 1 : PForeColor = Color.Blue
            PrintLine(g, 0, 50, 400, 50)
            PrintRectangle(g, 100, 40, 100, 20, 0, 4)
            PrintRectangle(g, 300, 100, 50, 20, 1, 4)
        End Using
        Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(150, 50).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(50, 50).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(325, 110).ToArgb())
    End Sub

End Class
