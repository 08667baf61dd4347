Imports System.IO
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Runtime.InteropServices

' Barcode stickers: the order window's Barcodes button (barListForm), the sticker
' layout window (barcodeForm) and its print (listForm.printtype, doctype 15) through the export
' path; the exported page is read back with zbarimg (Debian's zbar-tools).
Public Class BarcodeTests

    Private Function Frm() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a fresh folder (a new main window sets the data folder); supplier 2;
    ' stock book Stock.Pbr with BOLT10 (bin B1, CAT1, $5) and NUT10 (bin B2, CAT2, $10);
    ' order A1 with BOLT10 x 2 and NUT10 x 3 in the order window.
    Private Sub StartWithOrder()
        ResetProgram()
        NewWorkFolder()
        ' As at a program start: no sticker queue, no layout read.
        stickercount = 0 : settingsLoaded = 0 : partrecnum = 0
        Using New Answerer("Yes")
            Dim main As New ordform
            main.Show()
            Pump(1500)
            custrec0 = New cust
            custrec0.name0 = "Acme Supplies" : custrec0.pointBAL0 = "0" : custrec0.LINK0 = "0"
            saveone("SNamedata.bw3", 0, 2, 10, custln)
        End Using
        Dim parts() As String = {"BOLT10", "NUT10"}
        For n As Integer = 1 To 2
            partrec0 = New Partrec
            partrec0.partnum0 = parts(n - 1) : partrec0.partname0 = parts(n - 1) & " part"
            partrec0.Retail0 = CStr(5 * n) : partrec0.cost0 = "2" : partrec0.tax0 = "10"
            partrec0.bin0 = "B" & n : partrec0.catalogNum0 = "CAT" & n : partrec0.Stock0 = "7"
            saveone("Stock.Pbr", 0, n, 1, partln)
        Next
        Pre = "A"
        cleanInvTop(IvTopRec0)
        IvTopRec0.Stat0 = "N" : IvTopRec0.PageLen0 = "2" : IvTopRec0.Actnum0 = "2" : IvTopRec0.name0 = "Acme Supplies"
        For n As Integer = 1 To 80
            cleanInvline(ivlist0(n))
        Next
        For n As Integer = 1 To 2
            ivlist0(n).Qty0 = CStr(n + 1) : ivlist0(n).partnum0 = parts(n - 1) : ivlist0(n).partname0 = parts(n - 1)
            ivlist0(n).cost0 = "2" : ivlist0(n).tax0 = "10"
            ivlist0(n).FileName0 = "Stock" : ivlist0(n).recordNum0 = CStr(n)
        Next
        saveOrder("A", 1)
        InvNumber = 1
        loadOrder("A", 1)
        Frm.ordTopForm.Show()
        Pump(500)
    End Sub


    ' Clicks the order window's Barcodes button. onList runs on the parts list once it shows,
    ' then onSetup on the layout window if onList opens it; both are posted, so they may open
    ' further dialogs. The print dialog is answered Export, then HTML; an InputBox gets answer.
    ' The list is closed at the end. Returns what the message boxes said.
    Private Function Barcodes(ByVal onList As Action(Of barListForm), Optional ByVal onSetup As Action(Of barcodeForm) = Nothing, Optional ByVal answer As String = "") As List(Of String)
        Dim listDone, setupDone As Boolean
        Using ans As New Answerer("Yes", "Yes", "Yes")
            ans.OnForm = Sub(d As Form)
                             If TypeOf d Is barListForm Then
                                 If listDone Then Return
                                 listDone = True
                                 Later(Sub()
                                           onList(CType(d, barListForm))
                                           d.Close()
                                       End Sub)
                             ElseIf TypeOf d Is barcodeForm Then
                                 If setupDone Then Return
                                 setupDone = True
                                 Later(Sub()
                                           If onSetup IsNot Nothing Then onSetup(CType(d, barcodeForm))
                                           CType(d, barcodeForm).texitbut.PerformClick()
                                       End Sub)
                             ElseIf TypeOf d Is utilform Then
                                 Dim u = CType(d, utilform)
                                 If u.PrintPanel.Visible Then u.Exportbut.PerformClick()
                                 If u.formatPanel.Visible Then u.Htmlbut.PerformClick()
                             Else
                                 Dim box = d.Controls.OfType(Of TextBox)().FirstOrDefault()
                                 If box IsNot Nothing Then box.Text = answer
                                 d.AcceptButton.PerformClick()
                             End If
                         End Sub
            Frm.ordTopForm.barcodebut.PerformClick()
            Pump(300)
            Return ans.Texts
        End Using
    End Function

    ' Runs act from a timer of its own, so the answering timer goes on while act waits on dialogs.
    Private Sub Later(ByVal act As Action)
        Dim t As New Timer With {.Interval = 10}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
    End Sub

    ' The symbols zbarimg reads on the queued stickers of the exported page (150 dpi), one
    ' sticker at a time (zbarimg reports equal symbols of one picture once), sorted.
    Private Function Decoded() As List(Of String)
        Dim found As New List(Of String)
        Using page As New Bitmap(Path.Combine(CurDir(), "documents", "computer" & computer, "page_1.png"))
            For k As Integer = 0 To stickercount - 1
                Dim x As Integer = stkPageLeft + (k Mod NumColumns) * stkWidth
                Dim y As Integer = stkPageTop + (k \ NumColumns) * stkHeight
                page.Clone(New Rectangle(CInt(x * 1.5), CInt(y * 1.5), CInt(stkWidth * 1.5), CInt(stkHeight * 1.5)), page.PixelFormat).Save("cell.png", Imaging.ImageFormat.Png)
                found.AddRange(Zbar("cell.png"))
            Next
        End Using
        found.Sort()
        Return found
    End Function

    Private Function Zbar(ByVal png As String) As String()
        Dim p = Process.Start(New ProcessStartInfo("zbarimg", "-q """ & png & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' A saved layout (as Save in the layout window writes it): the given symbology, stickers
    ' 64 mm wide and 33.9 mm high, 3 across.
    Private Sub SavedLayout(ByVal symbology As Integer)
        priceSetup0 = New PriceSetup
        priceSetup0.barcodeType0 = CStr(symbology) : priceSetup0.stkWidth0 = "64" : priceSetup0.Vgap0 = "33.9" : priceSetup0.colAcross0 = "3"
        saveone("StkSetup" & computer & ".fil", 0, 1, 27, priceSetupln)
    End Sub

    Private Sub SelectRows(ByVal b As barListForm, ByVal ParamArray rows() As Integer)
        b.barList.SelectedIndices.Clear()
        For Each r In rows
            b.barList.Items(r).Selected = True
        Next
        b.barList.Items(rows(0)).Focused = True
    End Sub

    ' Job 1: the order's parts with their quantities; select all; Quick Print gives 2 + 3
    ' stickers, each a Code 39 (the first symbology) of its part number.
    <Fact>
    Public Sub OrderQuickPrintGivesFiveStickers()
        StartWithOrder()
        SavedLayout(0)
        Dim rows As New List(Of String)
        Barcodes(Sub(b)
                     For i As Integer = 0 To b.barList.Items.Count - 1
                         rows.Add(b.barList.Items(i).SubItems(1).Text & "=" & b.barList.Items(i).SubItems(4).Text)
                     Next
                     b.selectallBut.PerformClick()
                     b.PrintBut.PerformClick()
                 End Sub)
        Assert.Equal({"BOLT10=2", "NUT10=3"}, rows)
        Assert.Equal({"CODE-39:BOLT10", "CODE-39:BOLT10", "CODE-39:NUT10", "CODE-39:NUT10", "CODE-39:NUT10"}, Decoded())
        CloseAll()
    End Sub

    ' Job 1, the quantity: Change Quantity asks once for all highlighted rows; a cancelled (blank)
    ' answer leaves no stickers and Quick Print refuses.
    <Fact>
    Public Sub QuantityChangeAppliesToHighlightedRows()
        StartWithOrder()
        Dim qty As New List(Of String)
        Dim said = Barcodes(Sub(b)
                                b.selectallBut.PerformClick()
                                b.QtyBut.PerformClick()
                                qty.Add(Trim(bartemp0(1).Stock0) & "," & Trim(bartemp0(2).Stock0))
                                b.PrintBut.PerformClick()
                            End Sub, answer:="")
        Assert.Equal({"0,0"}, qty)
        Assert.Equal(0, stickercount)
        Assert.Contains("Number of stickers to print is 0 OR > 1000", said)
        ' Nothing queued, so no print dialog (whose Export the answerer would take) follows.
        Assert.False(Directory.Exists(Path.Combine(CurDir(), "documents", "computer" & computer)))
        CloseAll()
    End Sub

    ' The layout window's Exit, the sticker list's Done Exit and the print preview's
    ' close each give the window under them back (under Mono a dialog that only hides leaves it
    ' disabled).
    <Fact>
    Public Sub WindowsTakeClicksAgainAfterStickerListAndPreview()
        StartWithOrder()
        Dim listEnabled As Boolean
        Barcodes(Sub(b)
                     b.setupBut.PerformClick()
                     listEnabled = b.Enabled
                     b.Donebut.PerformClick()
                 End Sub)
        Assert.True(listEnabled)
        Assert.True(Frm.ordTopForm.Enabled)
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             If TypeOf d Is utilform Then CType(d, utilform).viewbut.PerformClick()
                             If TypeOf d Is viewform Then CType(d, viewform).texitbut.PerformClick()
                         End Sub
            Frm.ordTopForm.PrnBut.PerformClick()
            Pump(300)
        End Using
        Assert.True(Frm.ordTopForm.Enabled)
        CloseAll()
    End Sub

    <DllImport("gdiplus")>
    Private Shared Function GdipGetPostScriptGraphicsContext(ByVal file As String, ByVal width As Integer, ByVal height As Integer, ByVal dpiX As Double, ByVal dpiY As Double, ByRef graphics As IntPtr) As Integer
    End Function
    <DllImport("gdiplus")>
    Private Shared Function GdipGetPostScriptSavePage(ByVal graphics As IntPtr) As Integer
    End Function

    ' An A4 page as Mono's print controller makes one for a printer (libgdiplus's PostScript page,
    ' which takes text in points and lines, boxes and images in 1/100 inch), drawn by draw and
    ' read back with Ghostscript at 100 dpi, a pixel a unit.
    Private Function MonoPrinterPage(ByVal draw As Action(Of PrintPageEventArgs)) As Bitmap
        Dim h As IntPtr
        GdipGetPostScriptGraphicsContext(Path.GetFullPath("page.ps"), 595, 842, 300, 300, h)
        Using g = CType(Activator.CreateInstance(GetType(Graphics), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {h}, Nothing), Graphics)
            draw(New PrintPageEventArgs(g, Rectangle.Empty, Rectangle.Empty, Nothing))
            GdipGetPostScriptSavePage(h)
        End Using
        Process.Start("gs", "-q -sDEVICE=png16m -r100 -o page.png page.ps").WaitForExit()
        Return New Bitmap("page.png")
    End Function

    ' The bounds of the dark pixels of page inside r (empty when there are none).
    Private Function InkIn(ByVal page As Bitmap, ByVal r As Rectangle) As Rectangle
        r.Intersect(New Rectangle(Point.Empty, page.Size))
        Dim dark = (From x In Enumerable.Range(r.X, r.Width), y In Enumerable.Range(r.Y, r.Height) Where page.GetPixel(x, y).GetBrightness() < 0.5 Select New Point(x, y)).ToList()
        If dark.Count = 0 Then Return Rectangle.Empty
        Return Rectangle.FromLTRB(dark.Min(Function(p) p.X), dark.Min(Function(p) p.Y), dark.Max(Function(p) p.X), dark.Max(Function(p) p.Y))
    End Function

    ' On a Mono printer page the two stickers' boxes (drawn after their
    ' descriptions' text) and barcodes, and a line and a box of printIT, land within a pixel or
    ' two of where they do on an unscaled page.
    <Fact>
    Public Sub StickersLinesAndBoxesOnAMonoPrinterPageLandAsOnAnUnscaledPage()
        StartWithOrder()
        SavedLayout(0)
        Barcodes(Sub(b)
                     SelectRows(b, 0)
                     b.setupBut.PerformClick()
                 End Sub,
                 Sub(f)
                     f.bNameCk.Checked = True : f.PriceCk.Checked = True : f.DescripCk.Checked = False : f.bnoteCk.Checked = True
                     f.showboxCk.Checked = True
                     f.AddToPrintBut.PerformClick()
                 End Sub)
        Assert.Equal(2, stickercount)
        Dim draw = Sub(e As PrintPageEventArgs)
                       J = 0 : pageNum = 1
                       Frm.listForm.barcodeprint(e)
                       Global.Order.Printing.printIT.PrintLine(e, 100, 600, 700, 600)
                       Global.Order.Printing.printIT.PrintRectangle(e, 100, 700, 600, 100, 0, 1)
                   End Sub
        ' Each sticker's box (around its cell) and barcode (inside it), the line, the box.
        Dim areas As New List(Of Rectangle)
        For k As Integer = 0 To 1
            areas.Add(New Rectangle(stkPageLeft + k * stkWidth - 3, stkPageTop - 3, stkWidth + 6, stkHeight + 6))
            areas.Add(New Rectangle(stkPageLeft + k * stkWidth + 3, stkPageTop + 3, stkWidth - 6, stkHeight - 6))
        Next
        areas.Add(New Rectangle(90, 590, 620, 20)) : areas.Add(New Rectangle(90, 690, 620, 120))
        Dim ink As New List(Of Rectangle())
        Using page As New Bitmap(827, 1169), g = Graphics.FromImage(page)
            g.Clear(Color.White)
            draw(New PrintPageEventArgs(g, Rectangle.Empty, Rectangle.Empty, Nothing))
            ink.Add(areas.Select(Function(r) InkIn(page, r)).ToArray())
        End Using
        Using page = MonoPrinterPage(draw)
            ink.Add(areas.Select(Function(r) InkIn(page, r)).ToArray())
        End Using
        For n As Integer = 0 To areas.Count - 1
            Dim a = ink(0)(n), b = ink(1)(n)
            Assert.False(a.IsEmpty, "nothing drawn in area " & n)
            Assert.True({a.Left - b.Left, a.Top - b.Top, a.Right - b.Right, a.Bottom - b.Bottom}.All(Function(d) Math.Abs(d) <= 2), "area " & n & ": " & a.ToString() & " unscaled, " & b.ToString() & " on the printer page")
        Next
        CloseAll()
    End Sub

    ' The list opens on the order window's current part, found by its record number.
    <Fact>
    Public Sub ListOpensOnCurrentPart()
        StartWithOrder()
        partrecnum = 2
        Dim focused As String = ""
        Barcodes(Sub(b) focused = b.barList.FocusedItem.SubItems(1).Text)
        Assert.Equal("NUT10", focused)
        CloseAll()
    End Sub

    ' Job 2: the layout is set on the form, the preview follows, Save writes
    ' StkSetup<computer>.fil, and after a restart (a new window, nothing loaded) the same
    ' layout comes back; Load Last Saved undoes an unsaved change.
    <Fact>
    Public Sub LayoutSavedAndLoadedAgain()
        StartWithOrder()
        Dim seen As New List(Of String)
        Barcodes(Sub(b)
                     SelectRows(b, 0)
                     b.setupBut.PerformClick()
                 End Sub,
                 Sub(f)
                     f.ComboBox_Symbology.SelectedIndex = 4
                     f.WidthBox.Text = "64" : f.VgapBox.Text = "33.9" : f.NumColumnsBox.Text = "3"
                     f.leftMarginBox.Text = "2" : f.RightMarginBox.Text = "10" : f.barHeightBox.Text = "10"
                     f.noteBox.Text = "sale"
                     f.binCk.Checked = True : f.catlogCk.Checked = True : f.PriceCk.Checked = True
                     f.setsetings()
                     seen.Add(f.bcodeBox.SymbologyID.ToString())
                     seen.Add(f.DescripionLabel.Text & "|" & f.noteLabel.Text.Trim() & "|" & f.PriceLabel.Visible)
                     seen.Add(f.DescripionLabel.Width.ToString())
                     f.SaveBut.PerformClick()
                 End Sub)
        Assert.Equal({"Code128_Auto", "BOLT10 part # B1|Sale / CAT1|False", CStr(CInt(3.935 * (64 - 2 - 10)))}, seen)
        Assert.True(File.Exists("StkSetup" & computer & ".fil"))

        ' Restart: a new layout window and nothing loaded yet.
        Frm.barcodeForm = Nothing
        settingsLoaded = 0
        priceSetup0 = New PriceSetup
        seen.Clear()
        Barcodes(Sub(b) b.setupBut.PerformClick(),
                 Sub(f)
                     seen.Add(f.ComboBox_Symbology.Text & "|" & f.WidthBox.Text & "|" & f.VgapBox.Text & "|" & f.NumColumnsBox.Text & "|" & f.RightMarginBox.Text & "|" & f.barHeightBox.Text & "|" & f.noteBox.Text & "|" & f.binCk.Checked & f.catlogCk.Checked & f.PriceCk.Checked)
                     f.WidthBox.Text = "50"
                     f.NumColumnsBox.Text = "1"
                     f.loadlastsaveBut.PerformClick()
                     seen.Add(f.WidthBox.Text & "|" & f.NumColumnsBox.Text)
                 End Sub)
        Assert.Equal({"CODE 128|64|33.9|3|10|10|sale|TrueTrueTrue", "64|3"}, seen)
        CloseAll()
    End Sub

    ' Each name in the symbology list draws that symbology.
    <Fact>
    Public Sub SymbologyNamesDrawTheirSymbology()
        StartWithOrder()
        Dim names As New List(Of String)
        Barcodes(Sub(b) b.setupBut.PerformClick(),
                 Sub(f)
                     For i As Integer = 0 To f.ComboBox_Symbology.Items.Count - 1
                         f.ComboBox_Symbology.SelectedIndex = i
                         names.Add(f.ComboBox_Symbology.Text.ToUpper().Replace(" ", "").Replace("-", "") & "=" & f.bcodeBox.SymbologyID.ToString().ToUpper().Replace("_AUTO", "").Replace("_", ""))
                     Next
                 End Sub)
        For Each nm As String In names
            Dim pair = nm.Split("="c)
            Assert.Equal(pair(0), pair(1))
        Next
        CloseAll()
    End Sub

    ' Job 3: in the layout window queue the highlighted row by its quantity and a run of
    ' numbers, clear, queue again and leave (the queue stays); its Print (as Quick Print calls
    ' it) gives NUT10 x 3, 500 and 501 in Code 128.
    <Fact>
    Public Sub QueueRowsAndSequenceThenPrint()
        StartWithOrder()
        SavedLayout(4)
        Dim pending As New List(Of String)
        Barcodes(Sub(b)
                     SelectRows(b, 1)
                     b.setupBut.PerformClick()
                     Frm.barcodeForm.PrintBut_Click(Nothing, Nothing)
                 End Sub,
                 Sub(f)
                     f.AddToPrintBut.PerformClick()
                     pending.Add(f.pendingLabel.Text)
                     f.seqPartNumBox.Text = "500" : f.seqcountbox.Text = "2" : f.SeqDescripBox.Text = "tag" : f.SeqPriceBox.Text = "1"
                     f.addseqBut.PerformClick()
                     pending.Add(f.pendingLabel.Text)
                     f.clearBut.PerformClick()
                     pending.Add(f.pendingLabel.Text)
                     f.AddToPrintBut.PerformClick()
                     f.addseqBut.PerformClick()
                 End Sub)
        Assert.Equal({"3", "5", "0"}, pending)
        Assert.Equal({"CODE-128:500", "CODE-128:501", "CODE-128:NUT10", "CODE-128:NUT10", "CODE-128:NUT10"}, Decoded())
        CloseAll()
    End Sub

    ' The queue holds 1000 stickers: a row quantity or a run that would pass it is refused
    ' and nothing is added.
    <Fact>
    Public Sub QueueStopsAtThousand()
        StartWithOrder()
        Dim counts As New List(Of Integer)
        Dim said = Barcodes(Sub(b)
                                SelectRows(b, 0, 1)
                                bartemp0(1).Stock0 = "600" : bartemp0(2).Stock0 = "400"
                                b.setupBut.PerformClick()
                            End Sub,
                            Sub(f)
                                f.AddToPrintBut.PerformClick()
                                counts.Add(stickercount)
                                f.AddToPrintBut.PerformClick()
                                counts.Add(stickercount)
                                f.seqPartNumBox.Text = "1" : f.seqcountbox.Text = "1"
                                f.addseqBut.PerformClick()
                                counts.Add(stickercount)
                                f.clearBut.PerformClick()
                                bartemp0(2).Stock0 = "401"
                                f.AddToPrintBut.PerformClick()
                                counts.Add(stickercount)
                            End Sub)
        Assert.Equal({1000, 1000, 1000, 0}, counts)
        Assert.Equal(3, said.Where(Function(t) t.Contains("1000")).Count())
        CloseAll()
    End Sub

End Class
