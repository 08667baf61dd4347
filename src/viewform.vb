' Shows the active report in a print preview and lets the user print it, change printer settings,
' or export it to a document file. Every output path (preview, printer, export) draws pages
' through one dispatch on the shared viewtype value, calling the matching page routine on listForm
' or the local sales graph. Page routines and this form share global state: J as a first-page
' flag, pageNum as a more-pages counter that a routine sets to 0 when it has finished, the running
' totals, and the alignment offsets alinex/aliney. Callers reset this state before each preview,
' print or export.
Imports RareFind.DigitalDocumentCreation
Public Class viewform
    ''' <summary>
    ''' Month captions for the graph rows, indexed 1 to 12 by month number; slot 13 holds a total
    ''' caption. They are filled on the graph's first page.
    ''' </summary>
    Dim myr(13) As String
    ''' <summary>
    ''' Holds the largest absolute monthly sale at first. After the first graph page it holds the
    ''' scale factor that turns a sale into a bar length.
    ''' </summary>
    Dim bigest As Decimal
    ''' <summary>
    ''' 0 draws the graph in colour. 1 draws it in black with distinct fill styles. Only a print to
    ''' a printer without colour sets it to 1, and the print resets it to 0 afterwards.
    ''' </summary>
    Dim grafstyle As Integer
    ''' <summary>
    ''' Height of the screen's working area, read on load and reused by the resize button.
    ''' </summary>
    Dim Hgt As Integer
    ''' <summary>
    ''' Top position that centres a default-height window on the screen, or 5 when the screen is
    ''' short.
    ''' </summary>
    Dim topp As Integer
    ''' <summary>
    ''' Default window width; Ht on the next line is the default height.
    ''' </summary>
    Dim wt As Integer = 1024
    Dim Ht As Integer = 730
    ''' <summary>
    ''' Sets the title and paper tray, forces A4 when the setup flag is zero, then sizes the window
    ''' from the setup flags.
    ''' </summary>
    Private Sub viewform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CurDir() & "\" & " Orders - " & bizName
        If paperbin IsNot Nothing Then
            totalreport.DefaultPageSettings.PaperSource = paperbin
        End If

        PrintPreviewControl1.Document = totalreport
        If Val(AllSetup0.checkA4Page0) = 0 Then
            PrinterSetup(PrintPreviewControl1.Document, False, False, System.Drawing.Printing.PaperKind.A4, 1)
        End If
        Hgt = Screen.PrimaryScreen.WorkingArea.Size.Height
        ' Centres the default window vertically; for example, a working height of 1040 gives (1040
        ' - 730) / 2 = 155.
        topp = CInt((Hgt - Ht) / 2)
        If Hgt < 780 Then topp = 5
        ' A setup value of "1" maximises the window; otherwise a Maxheight0 of "1" gives a
        ' full-height window, and any other value gives the default centred size.
        If pinSetup0.MaxList0 = "1" Then
            WindowState = FormWindowState.Maximized
        Else
            If pinSetup0.Maxheight0 = "1" Then
                Top = 5
                Height = Hgt - 20
                Width = wt
            Else
                Top = topp
                Height = Ht
                Width = wt
            End If

        End If

    End Sub
    ''' <summary>
    ''' Runs only when the form becomes visible. It works out the page length for the current job
    ''' and resets the paging state, so each showing of the preview renders from page one.
    ''' </summary>
    Private Sub viewform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        PrintPreviewControl1.InvalidatePreview()
        Try
            ' Sticker jobs (doctype 15 with a docket name longer than three characters) take their
            ' page length from listForm's sticker document. If that document can't be set up, the
            ' code warns the user and falls back to the report document's paper.
            If Len(Trim(priceSetup0.docketName0)) > 3 And doctype = 15 Then
                Try
                    If paperbin IsNot Nothing Then
                        listForm.PrintDocument1.DefaultPageSettings.PaperSource = paperbin
                    End If

                    PrintPreviewControl1.Document = listForm.PrintDocument1
                    pagelenth = listForm.PrintDocument1.DefaultPageSettings.PaperSize.Height
                Catch ex As Exception
                    MsgBox("Press sticker Printer setting button as Printer had an error setting up", MsgBoxStyle.Exclamation, "Error Printer")

                    If paperbin IsNot Nothing Then
                        totalreport.DefaultPageSettings.PaperSource = paperbin
                    End If

                    PrintPreviewControl1.Document = totalreport
                    pagelenth = totalreport.DefaultPageSettings.PaperSize.Height
                End Try
            Else
                PrintPreviewControl1.Document = totalreport
                pagelenth = totalreport.DefaultPageSettings.PaperSize.Height
            End If
        Catch ex As Exception
            ' Any other failure while reading paper sizes leaves a fixed page length, so the page
            ' routines still have a value.
            pagelenth = 1169

        End Try
        ' The preview uses fixed offsets of 20 and 10; printing and export replace these with the
        ' setup alignment.
        alinex = 20
        aliney = 10
        PrintPreviewControl1.Rows = 1
        J = 0
        pageNum = 1
        ' The preview always renders totalreport, whose PrintPage handler chooses the layout from
        ' viewtype.
        PrintPreviewControl1.Document = totalreport

    End Sub
 
    ''' <summary>
    ''' Renders one page by dispatching on viewtype. The chosen routine sets pageNum to 0 on its
    ''' last page, which ends the job; a nonzero value asks for another page and sets that many
    ''' preview rows.
    ''' </summary>
    Private Sub totalreport_PrintPage(ByVal sender As Object, ByVal e As Drawing.Printing.PrintPageEventArgs) Handles totalreport.PrintPage
        If viewtype = 0 Then listForm.PrintSTDformData(e)
        If viewtype = 1 Then listForm.PrintcutformData(e)
        If viewtype = 2 Then listForm.PrintsmallformData(e)
        If viewtype = 3 Then listForm.PrintlongformData(e)
        If viewtype = 7 Then listForm.PrintTotalspage(e)
        If viewtype = 8 Then partgraph(e)
        If viewtype = 15 Then listForm.barcodeprint(e)
        If pageNum = 0 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
            PrintPreviewControl1.Rows = pageNum
        End If
        ' Shows the preview's row count, which follows pageNum, as the page total.
        toplabel.Text = "TOTAL PAGES =" & Str(PrintPreviewControl1.Rows)
        ' Clears the export flag so the page routines draw for screen and printer.
        exportboxs = 0
        Activate()
    End Sub
    ''' <summary>
    ''' Exports the current report. utilform's dialog leaves the chosen format in the shared I (0
    ''' means cancel, 1 to 5 for PDF, HTML, Word, image, Excel). The same page routines then draw
    ''' through a wrapper around the document graphics instead of a PrintPageEventArgs.
    ''' </summary>
    Private Sub pdfbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfbut.Click
        Dim thisdir As String
        Dim mgraph As RareFind.DigitalDocumentCreation.Graphics
        Dim mWrapper As PrintGraphicsWrapper
        I = 0
        utilform.formatPanel.Visible = True
        utilform.Width = 239
        utilform.ShowDialog()
        Activate()
        BringToFront()
        If I = 0 Then Exit Sub
        thisdir = CurDir() & "\"
        Cursor = Cursors.WaitCursor
        mgraph = New RareFind.DigitalDocumentCreation.Graphics
        mWrapper = New PrintGraphicsWrapper(mgraph)
        mgraph.LicenseKey = "YOUR-LICENSE-KEY"
        If I = 1 Then mgraph.SelectedFormat = DocumentFormats.PDF
        If I = 2 Then mgraph.SelectedFormat = DocumentFormats.HTML
        If I = 3 Then mgraph.SelectedFormat = DocumentFormats.Word
        If I = 4 Then mgraph.SelectedFormat = DocumentFormats.Image
        If I = 5 Then mgraph.SelectedFormat = DocumentFormats.Excel
        mgraph.SilentMode = False
        mgraph.ShowPropertiesDialog = True
        ' While old export files are cleared, errors are skipped. A Kill on an already empty folder
        ' therefore does not stop the export.
        On Error Resume Next
        If MsgBox("It is recommended to clear all old export files before doing a new Export" & vbCr & vbCr & "Press Yes to Clear Files", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Export") = MsgBoxResult.Yes Then
            Kill(NetPath & "documents\computer" & computer & "\*.*")
        End If
        ' From here any error jumps to ExportError, which reports it and restores the export flag
        ' and cursor.
        On Error GoTo ExportError


        ' Every format gets a save name in this computer's documents folder, and the folder opens
        ' after saving. The selected format decides which setting applies.
        mgraph.DOCProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.DOC"
        mgraph.DOCProperties.Save.ViewCreatedFile = False
        mgraph.DOCProperties.Save.OpenFolder = True
        mgraph.DOCProperties.Save.CreateNewFolder = False

        mgraph.HTMLProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.HTM"
        mgraph.HTMLProperties.Save.ViewCreatedFile = False
        mgraph.HTMLProperties.Save.OpenFolder = True
        mgraph.HTMLProperties.Save.CreateNewFolder = False
        mgraph.HTMLProperties.ImageFolder = NetPath & "documents\computer" & computer & "\"
        mgraph.HTMLProperties.Pages.AllPagesInSingleFile = False
        mgraph.HTMLProperties.Pages.PageEndLines = True
        mgraph.HTMLProperties.StyleSheet.SaveStylesInCSSFile = False
        mgraph.HTMLProperties.Navigator.ShowNavigator = False

        mgraph.ImageProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.JPG"
        mgraph.ImageProperties.Save.ViewCreatedFile = False
        mgraph.ImageProperties.Save.OpenFolder = True
        mgraph.ImageProperties.Save.CreateNewFolder = False

        mgraph.PDFProperties.Save.FileName = NetPath & "documents\computer" & computer & "\Page.PDF"
        mgraph.PDFProperties.Save.ViewCreatedFile = False
        mgraph.PDFProperties.Save.OpenFolder = True
        mgraph.PDFProperties.Save.CreateNewFolder = False

        mgraph.ExcelProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.XLS"
        mgraph.ExcelProperties.Save.ViewCreatedFile = False
        mgraph.ExcelProperties.Save.OpenFolder = True
        mgraph.ExcelProperties.Save.CreateNewFolder = False
        ' Resets the paging flags and running totals, as a print does, so the export starts from a
        ' clean first page.
        J = 0
        pageNum = 1
        temptot = 0
        tot = 0
        subtot = 0
        Gtot = 0
        PointsTotal = 0
        TaxTotal = 0
        ivlin = 0
        ' The alignment offsets are set in millimetres: x 3.935 gives hundredths of an inch, so an
        ' offset of 10 gives 39.35.
        alinex = Val(CompSetup0.LEFTaline0) * 3.935
        aliney = Val(CompSetup0.TOPaline0) * 3.935
        mgraph.BeginDoc()
        mgraph.BeginPage()
        ' Returns to the working directory read before the export settings were applied.
        ChDir(thisdir)
        ' Marks the run as an export for the page routines; it is cleared when the export ends or
        ' fails.
        exportboxs = 1
        ' Each pass draws one page. While pageNum is still positive, the current page is closed
        ' and a new one opened; when a routine sets pageNum to 0, the loop ends and EndPage below
        ' closes the last page.
        Do While pageNum <> 0
            If viewtype = 0 Then listForm.PrintSTDformData(mWrapper)
            If viewtype = 1 Then listForm.PrintcutformData(mWrapper)
            If viewtype = 2 Then listForm.PrintsmallformData(mWrapper)
            If viewtype = 3 Then listForm.PrintlongformData(mWrapper)
            If viewtype = 7 Then listForm.PrintTotalspage(mWrapper)
            If viewtype = 8 Then partgraph(mWrapper)
            If viewtype = 15 Then listForm.barcodeprint(mWrapper)
            If pageNum > 0 Then
                mgraph.EndPage()
                mgraph.BeginPage()
            End If
        Loop
        Me.Focus()
        mgraph.EndPage()
        mgraph.EndDoc()
        exportboxs = 0
        Cursor = Cursors.Default
        Exit Sub

ExportError:
        MsgBox("Error in export " & Str(Err.Number) & " " & Err.Description)
        exportboxs = 0
        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Prints the previewed document with the setup alignment offsets, in black if the printer
    ''' lacks colour.
    ''' </summary>
    Private Sub PrintReportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printreportbut.Click
        Dim L As Integer
        alinex = Val(CompSetup0.LEFTaline0) * 3.935
        aliney = Val(CompSetup0.TOPaline0) * 3.935
        ' The sales graph prints in colour, or in black with hatched bars on a printer without colour.
        If Not PrintPreviewControl1.Document.PrinterSettings.SupportsColor Then grafstyle = 1
        ' Mono's preview leaves its own print controller on the document, which only redraws the
        ' preview: print through the printer's (the next preview puts its own back).
        PrintPreviewControl1.Document.PrintController = New Drawing.Printing.StandardPrintController
        ' As listForm's PRINT: no copy count set yet (stickers) prints one.
        If copys = 0 Then copys = 1
        ' Doctypes below 4 or above 9 print copys times, with every total reset before each copy.
        ' Doctypes 4 to 9 print once, and the points, tax and ivlin counters are left as they are.
        If doctype < 4 Or doctype > 9 Then
            For L = 1 To copys
                J = 0
                pageNum = 1
                temptot = 0
                tot = 0
                subtot = 0
                Gtot = 0
                PointsTotal = 0
                TaxTotal = 0
                ivlin = 0
                PrintPreviewControl1.Document.Print()
            Next
        Else
            J = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            PrintPreviewControl1.Document.Print()
        End If
        ' Restores colour drawing so the next preview is in colour again.
        grafstyle = 0
        My.Application.DoEvents()
        Activate()

    End Sub
    Private Sub butPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPrint.Click
        ' PrinterSetup returns the chosen copy count; rerunning the visibility handler refreshes
        ' the page length and preview for the new settings.
        copys = PrinterSetup(totalreport, True, False, System.Drawing.Printing.PaperKind.A4, copys)
        viewform_VisibleChanged(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Draws the one-page sales graph for a part: a legend of three years, one group of three bars
    ''' per month, a yearly totals table and a stock line. The parameter is Object so it accepts
    ''' either a PrintPageEventArgs or the export wrapper. salearay0(2), (1) and (0) hold the year
    ''' before last, last year and the current tax year; month index 0 holds each year's total.
    ''' </summary>
    Sub partgraph(ByVal e As Object)
        Dim ctl0, tim, BL, T, L, S, xline As Integer
        On Error GoTo ProcessError


        ' Colour mode gives all three years fill style 1 and tells them apart by colour. Mono mode
        ' gives them styles 4, 3 and 7 (oldest first).
        If grafstyle = 0 Then
            xline = 1
            BL = 1
            tim = 1
        Else
            xline = 3
            BL = 7
            tim = 4
        End If

        ' The first page sets up the captions and the bar scale; J = 1 keeps later calls from
        ' redoing it until a caller resets J to 0.
        If J = 0 Then
            J = 1
            myr(1) = " JAN"
            myr(2) = " FEB"
            myr(3) = " MARCH"
            myr(4) = " APRIL"
            myr(5) = " MAY"
            myr(6) = " JUNE"
            myr(7) = " JULY"
            myr(8) = " AUG"
            myr(9) = " SEPT"
            myr(10) = " OCT"
            myr(11) = " NOV"
            myr(12) = " DEC"
            myr(13) = " TOTAL"

            bigest = 0
            For I = 1 To 12

                If bigest < Math.Abs(salearay0(0).salemonth0(I).SoldEx) Then bigest = Math.Abs(salearay0(0).salemonth0(I).SoldEx)

                If bigest < Math.Abs(salearay0(1).salemonth0(I).SoldEx) Then bigest = Math.Abs(salearay0(1).salemonth0(I).SoldEx)

                If bigest < Math.Abs(salearay0(2).salemonth0(I).SoldEx) Then bigest = Math.Abs(salearay0(2).salemonth0(I).SoldEx)

            Next I
            ' Turns the largest sale into a scale that keeps every bar within about 590 units. For
            ' example, a largest month of 1179.5 gives 590 / 1180 = 0.5, so that month's bar is
            ' 590 long.
            bigest = 590 / (Int(bigest) + 1)
        End If
        If grafstyle = 0 Then
            PForeColor = Color.LightSkyBlue
        Else
            PForeColor = Color.Black
        End If
        PrintRectangle(e, (10), (5), (25), (15), tim, 4)
        PForeColor = Color.Black
        PrintText(e, Trim(Str((Val(taxyear) - 2))), 45, 6, True)
        If grafstyle = 0 Then
            PForeColor = Color.DodgerBlue
        Else
            PForeColor = Color.Black
        End If
        PrintRectangle(e, (10), (27), (25), (15), xline, 4)
        PForeColor = Color.Black
        PrintText(e, Trim(Str((Val(taxyear) - 1))), 45, 28, True)

        If grafstyle = 0 Then
            PForeColor = Color.Blue
        Else
            PForeColor = Color.Black
        End If
        PrintRectangle(e, (10), (49), (25), (15), BL, 4)
        PForeColor = Color.Black
        PrintText(e, taxyear, 45, 50, True)

        Rub = "Sales for " & Trim(partrec0.partnum0) & " - " & Trim(partrec0.partname0)
        PFontName = "times new roman"
        PFontUnderline = False
        PForeColor = Color.Black
        PFontItalic = False
        PFontSize = 13
        PFontBold = True
        S = CInt(TextWidth(e, Rub))
        ' Centres the title on x = 410 by taking half its measured width off the left edge.
        PrintText(e, Rub, 410 - (S / 2), 20, True)
        PFontSize = 8
        PFontBold = False
        S = CInt(TextWidth(e, Trim(HEAD0(1).textdata0)))
        PrintText(e, Trim(HEAD0(1).textdata0), 390 - (S / 2), 47, True)
        PrintText(e, (Format(Now, "Long Date")), 735, 5)
        PFontName = "Arial"

        PFontSize = 8
        PFontBold = True
        PFontItalic = False
        T = 72
        L = 50


        PDrawWidth = 1
        PrintLine(e, 0, T, 765, T)
        PFontBold = True
        T += 12

        For I = firstmonth To 12
            partgraphLine(e, L, T, ctl0, tim, xline, BL)
        Next
        If firstmonth > 1 Then
            For I = 1 To lastmonth
                partgraphLine(e, L, T, ctl0, tim, xline, BL)
            Next
        End If

        PDrawWidth = 1
        T -= 2
        PrintText(e, "Year", 200, T)
        PrintText(e, "Sales Cost ", 300, T)
        PrintText(e, "Sales Extax ", 400, T)
        PrintText(e, " Profit $", 500, T)
        PrintText(e, "Gross.Profit % ", 600, T)
        PrintText(e, "Items Sold ", 700, T)
        T += 14
        PrintLine(e, 10, T, 765, T)
        ' Remembers the top of the totals table so the column rules below can run from it down to
        ' the final T.
        ctl0 = T
        T += 4
        PrintText(e, Str((Val(taxyear) - 2)), 200, T)

        PrintText(e, CY & Format(salearay0(2).salemonth0(0).cost, "0.00"), 300, T)
        PrintText(e, CY & Format(salearay0(2).salemonth0(0).SoldEx, "0.00"), 400, T)
        PrintText(e, CY & Format(salearay0(2).salemonth0(0).SoldEx - salearay0(2).salemonth0(0).cost, "0.00"), 500, T)
        ' Gross profit % is (sales - cost) / sales × 100. For example, 200 in sales and 150 in
        ' cost gives 25.00%. It is left blank when sales are zero, so there is no division by
        ' zero.
        If salearay0(2).salemonth0(0).SoldEx <> 0 Then
            PrintText(e, Format((((salearay0(2).salemonth0(0).SoldEx - salearay0(2).salemonth0(0).cost) / salearay0(2).salemonth0(0).SoldEx) * 100), "0.00") & "%", 600, T)
        End If
        PrintText(e, Format(salearay0(2).salemonth0(0).soldQut, "0"), 700, T)

        T += 12

        PrintText(e, "TOTALS", 15, T, True)
        PrintText(e, Str((Val(taxyear) - 1)), 200, T)
        PrintText(e, CY & Format(salearay0(1).salemonth0(0).cost, "0.00"), 300, T)
        PrintText(e, CY & Format(salearay0(1).salemonth0(0).SoldEx, "0.00"), 400, T)
        PrintText(e, CY & Format(salearay0(1).salemonth0(0).SoldEx - salearay0(1).salemonth0(0).cost, "0.00"), 500, T)
        If salearay0(1).salemonth0(0).SoldEx <> 0 Then
            PrintText(e, Format((((salearay0(1).salemonth0(0).SoldEx - salearay0(1).salemonth0(0).cost) / salearay0(1).salemonth0(0).SoldEx) * 100), "0.00") & "%", 600, T)
        End If
        PrintText(e, Format(salearay0(1).salemonth0(0).soldQut, "0"), 700, T)
        T += 12
        PrintText(e, (taxyear), 200, T)
        PrintText(e, CY & Format(salearay0(0).salemonth0(0).cost, "0.00"), 300, T)
        PrintText(e, CY & Format(salearay0(0).salemonth0(0).SoldEx, "0.00"), 400, T)
        PrintText(e, CY & Format(salearay0(0).salemonth0(0).SoldEx - salearay0(0).salemonth0(0).cost, "0.00"), 500, T)
        If salearay0(0).salemonth0(0).SoldEx <> 0 Then
            PrintText(e, Format((((salearay0(0).salemonth0(0).SoldEx - salearay0(0).salemonth0(0).cost) / salearay0(0).salemonth0(0).SoldEx) * 100), "0.00") & "%", 600, T)
        End If
        PrintText(e, Format(salearay0(0).salemonth0(0).soldQut, "0"), 700, T)
        T += 14
        PDrawWidth = 0.25
        T += 4


        PDrawWidth = 1
        PrintLine(e, 10, T, 765, T)

        PDrawWidth = 1


        ' The graph always fits one page, so paging stops after it.
        pageNum = 0
        PDrawWidth = 1

        PrintLine(e, 10, ctl0, 10, T)
        PDrawWidth = 0.25
        PrintLine(e, 150, ctl0, 150, T)
        PrintLine(e, 200, ctl0, 200, T)
        PrintLine(e, 300, ctl0, 300, T)
        PrintLine(e, 400, ctl0, 400, T)
        PrintLine(e, 500, ctl0, 500, T)
        PrintLine(e, 600, ctl0, 600, T)
        PrintLine(e, 700, ctl0, 700, T)
        PDrawWidth = 1
        PrintLine(e, 765, ctl0, 765, T)
        PrintLine(e, 10, T, 765, T)
        PDrawWidth = 0.25
        T += 5
        PrintText(e, "In-Stock = " & Trim(partrec0.Stock0) & "     On=Backorder = " & Trim(partrec0.backord0) & "     ON-Order = " & Trim(ordTopForm.onOrderLabel.Text) & "     Re-Order = " & Trim(ordTopForm.reorderLabel.Text), 10, T, True)

        Exit Sub

ProcessError:
        ' Shows J, the first-page flag, with the error, and stops paging so the print job ends.
        MsgBox("line" & Str(J) & " Error in document " & Str(Err.Number) & Err.Description)
        pageNum = 0
    End Sub
    ' for graph value and print result
    Sub partgraphLine(ByVal e As Object, ByRef L As Integer, ByRef T As Integer, ByVal BL As Integer, ByVal PYstyle As Integer, ByVal LYstyle As Integer, ByVal TYstyle As Integer)
        ' Bar length is the month's sales times the scale set on the first page, rounded to a
        ' whole number.
        BL = Convert.ToInt32(salearay0(2).salemonth0(I).SoldEx * bigest)
        If grafstyle = 0 Then
            PForeColor = Color.LightSkyBlue
        Else
            PForeColor = Color.Black
        End If
        ' A sale that scales below -1 gets a small marker left of the bar start, and in colour
        ' mode its bar is red. For example, -200 at scale 0.5 gives -100: a marker and a bar 100
        ' long. A sale of -1 gives -0.5, which rounds to 0: no marker.
        If BL < -1 Then
            PrintRectangle(e, (L - 10), (T), (10), (15), 1, 4)
            If grafstyle = 0 Then
                PForeColor = Color.Red
            Else
                PForeColor = Color.Black
            End If
        End If
        BL = Math.Abs(BL)
        ' Bars are at least 4 long, so months with little or no sales still show a bar.
        If BL <= 4 Then BL = 4
        PrintRectangle(e, (L), (T), (BL), (15), PYstyle, 4)
        PForeColor = Color.Black
        Dim n As String
        n = Format(salearay0(2).salemonth0(I).SoldEx, "currency") & " / " & salearay0(2).salemonth0(I).soldQut
        ' The value label sits 10 units past the end of the bar.
        PrintText(e, n, L + BL + 10, T + 5, True)

        T += 23
        L = 50
        BL = Convert.ToInt32(salearay0(1).salemonth0(I).SoldEx * bigest)
        If grafstyle = 0 Then
            PForeColor = Color.DodgerBlue
        Else
            PForeColor = Color.Black
        End If
        If BL < -1 Then
            PrintRectangle(e, (L - 10), (T), (10), (15), 1, 4)
            If grafstyle = 0 Then
                PForeColor = Color.Red
            Else
                PForeColor = Color.Black
            End If
        End If
        BL = Math.Abs(BL)
        If BL <= 4 Then BL = 4
        PrintRectangle(e, (L), (T), (BL), (15), LYstyle, 4)
        PForeColor = Color.Black
        n = Format(salearay0(1).salemonth0(I).SoldEx, "currency") & " / " & salearay0(1).salemonth0(I).soldQut
        PrintText(e, n, L + BL + 10, T + 5, True)


        T += 23
        L = 50
        BL = Convert.ToInt32(salearay0(0).salemonth0(I).SoldEx * bigest)
        If grafstyle = 0 Then
            PForeColor = Color.Blue
        Else
            PForeColor = Color.Black
        End If
        If BL < -1 Then
            PrintRectangle(e, (L - 10), (T), (10), (15), 1, 4)
            If grafstyle = 0 Then
                PForeColor = Color.Red
            Else
                PForeColor = Color.Black
            End If
        End If
        BL = Math.Abs(BL)
        If BL <= 4 Then BL = 4
        PrintRectangle(e, (L), (T), (BL), (15), TYstyle, 4)
        PForeColor = Color.Black
        n = Format(salearay0(0).salemonth0(I).SoldEx, "currency") & " / " & salearay0(0).salemonth0(I).soldQut
        PrintText(e, n, L + BL + 10, T + 5, True)


        ' Each bar row is 23 apart. After the third bar, T moves 22 more, and the month name is
        ' drawn at T - 23, beside the middle bar. Another 10 then separates the months, so each
        ' month takes 78 units.
        T += 22
        L = 50
        PForeColor = Color.Black
        PrintText(e, myr(I), 0, T - 23, True)
        T += 10

    End Sub

    ''' <summary>
    ''' The spinner value is a zoom percentage; for example, 50 gives 0.5. Values below 61 show two
    ''' pages side by side.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        PrintPreviewControl1.Zoom = NumericUpDown1.Value / 100
        If NumericUpDown1.Value < 61 Then
            PrintPreviewControl1.Columns = 2
        Else
            PrintPreviewControl1.Columns = 1
        End If

    End Sub
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' Detaches the document before hiding, so a hidden form no longer holds the report.
        PrintPreviewControl1.Document = Nothing
        ' A DialogResult as well as Hide lets Mono enable the window that opened the preview again.
        DialogResult = DialogResult.OK
        Hide()
    End Sub

    ''' <summary>
    ''' Cycles the window size. A maximised window returns to the default size. A window noticeably
    ''' smaller than the default returns to the default. A window taller than the default, or any
    ''' window on a screen under 780 high, is maximised. Otherwise the window becomes full height at
    ''' the default width.
    ''' </summary>
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            Top = topp
            Height = Ht
            Width = wt
        ElseIf Height < Ht - 2 Or Width < wt - 2 Then
            Top = topp
            Height = Ht
            Width = wt
        ElseIf Height > Ht + 1 And Not WindowState = FormWindowState.Maximized Or Hgt < 780 Then
            WindowState = FormWindowState.Maximized
        Else
            Top = 5
            Height = Hgt - 20
            Width = wt
        End If
    End Sub
    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized

    End Sub
    ''' <summary>
    ''' Escape closes the preview and F1 opens its help page; the key press is suppressed in both
    ''' cases.
    ''' </summary>
    Private Sub viewform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            texitbut_Click(0, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        Else
        End If
    End Sub
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("view.htm")
    End Sub

    ''' <summary>
    ''' Each listed control's Tag text is shown in the help box when the pointer enters, or when the
    ''' spinner gets focus.
    ''' </summary>
    Private Sub printreportbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles printreportbut.MouseEnter, texitbut.MouseEnter, pdfbut.MouseEnter, NumericUpDown1.Enter, tmaxbut.MouseEnter, Tminbut.MouseEnter, helpBut.MouseEnter, butPrint.MouseEnter, helpbox.MouseEnter, toplabel.MouseEnter, PrintPreviewControl1.MouseEnter, stylebut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub stylebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stylebut.Click

    End Sub
End Class
