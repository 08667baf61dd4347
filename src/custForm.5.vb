' Prints or exports either one supplier's full record sheet or a list of suppliers, drawing both
' with the same two layout routines. printtype shows the utility dialog and acts on the choice the
' dialog leaves in K. It can send PrintDocument1 to the printer, whose PrintPage handler calls
' Printcust or printlist according to doctype. It can instead wrap a RareFind document creator in
' a PrintGraphicsWrapper and call the same routines once per page. The routines share form-level
' state: pageNum is nonzero while more pages remain, J is the 1-based list cursor that carries
' over from page to page, P selects the condensed layout, and the PFont and PDrawWidth globals set
' how later text and lines are drawn.
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    ' Print Setup //////////////////////////////////////////////////////
    Public Sub printtype()
SETPRINTER:
        ' K and P are cleared before each dialog, so closing it without a choice leaves K at 0 and
        ' exits.
        K = 0
        P = 0
        If doctype < 5 Then
            utilform.condPrintbut.Visible = True
        End If
        utilform.PrintPanel.Visible = True
        utilform.Width = 239
        utilform.ShowDialog()
        Me.BringToFront()

        ' K = 1 prints, K = 2 runs printer setup and then shows this dialog again, and K = 3
        ' exports.
        If K = 0 Then Exit Sub

        If K = 1 Then
            Me.Cursor = Cursors.WaitCursor
            ' The counters are reset so that the page handler starts at page 1 and printlist
            ' starts from the first list row.
            J = 0 : I = 0 : pageNum = 1
            temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
            ' The alignment offsets are scaled from the company setup text; for example, a
            ' LEFTaline0 of "2" gives alinex = 7.87.
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            If paperbin IsNot Nothing Then
                PrintDocument1.DefaultPageSettings.PaperSource = paperbin
            End If
            PrintDocument1.Print()
        End If

        If K = 2 Then
            Me.Cursor = Cursors.WaitCursor
            copys = PrinterSetup(PrintDocument1, 1, 0, Drawing.Printing.PaperKind.A4, 1)
            Me.Cursor = Cursors.Default
            ' The jump back clears K and P again, so the chosen printer is kept while the user
            ' picks print, export or cancel afresh.
            GoTo SETPRINTER
        End If

        If K = 3 Then
            If doctype < 5 Then        ' get Condensed No Phones
                ' Only doctype values below 5 offer the condensed layout; P = 1 then hides notes
                ' and changes the list columns.
                P = MsgBox("Do you wish to Export condensed", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "EXPORT ")
                If P = vbYes Then P = 1 Else P = 0
            End If
            I = 0
            utilform.formatPanel.Visible = True
            utilform.Width = 239
            utilform.ShowDialog()
            Me.BringToFront()
            If I = 0 Then Exit Sub

            Dim cd As String = CurDir + "\"
            Me.Cursor = Cursors.WaitCursor
            Dim ddc As New RareFind.DigitalDocumentCreation.Graphics
            Dim pgw As New Printing.PrintGraphicsWrapper(ddc)
            ddc.LicenseKey = "YOUR-LICENSE-KEY"
            If I = 1 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.PDF        'pdf
            If I = 2 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.HTML97    'htm
            If I = 3 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.Word      'DOC
            If I = 4 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.JPEG     'jpg
            If I = 5 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.Excel      'xls
            ddc.SilentMode = False
            ddc.ShowPropertiesDialog = True
            ' While old files are cleared a failing statement is skipped, so Kill finding no
            ' files does not stop the export.
            On Error Resume Next
            ' A result of 6 is the Yes button, so every file in this computer's export folder is
            ' deleted.
            If MsgBox("It is recommended to clear all old export files before doing a new Export" + vbCr + vbCr + _
                          "Press Yes to Clear Files", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Export") = 6 Then
                Kill(NetPath + "documents\computer" + computer + "\*.*")
            End If
            ' From here on, any failure jumps to exportError, which resets the cursor and reports
            ' the error number.
            On Error GoTo exportError
            ddc.DOCProperties.Save.FileName = NetPath + "documents\computer" + computer + "\page.DOC"
            ddc.DOCProperties.Save.ViewCreatedFile = False
            ddc.DOCProperties.Save.OpenFolder = True
            ddc.DOCProperties.Save.CreateNewFolder = False
            ddc.HTMLProperties.Save.FileName = NetPath + "documents\computer" + computer + "\page.HTM"
            ddc.HTMLProperties.Save.ViewCreatedFile = False
            ddc.HTMLProperties.Save.OpenFolder = True
            ddc.HTMLProperties.Save.CreateNewFolder = False
            ddc.HTMLProperties.ImageFolder = NetPath + "documents\computer" + computer + "\"
            ddc.HTMLProperties.Pages.AllPagesInSingleFile = False
            ddc.HTMLProperties.Pages.PageEndLines = True
            ddc.HTMLProperties.StyleSheet.SaveStylesInCSSFile = False
            ddc.HTMLProperties.Navigator.ShowNavigator = False
            ddc.ImageProperties.Save.FileName = NetPath + "documents\computer" + computer + "\page.JPG"
            ddc.ImageProperties.Save.ViewCreatedFile = False
            ddc.ImageProperties.Save.OpenFolder = True
            ddc.ImageProperties.Save.CreateNewFolder = False
            ddc.PDFProperties.Save.FileName = NetPath + "documents\computer" + computer + "\Page.PDF"
            ddc.PDFProperties.Save.ViewCreatedFile = False
            ddc.PDFProperties.Save.OpenFolder = True
            ddc.PDFProperties.Save.CreateNewFolder = False
            ddc.ExcelProperties.Save.FileName = NetPath + "documents\computer" + computer + "\page.XLS"
            ddc.ExcelProperties.Save.ViewCreatedFile = False
            ddc.ExcelProperties.Save.OpenFolder = True
            ddc.ExcelProperties.Save.CreateNewFolder = False
            J = 0 : I = 0 : pageNum = 1
            temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            ddc.BeginDoc()
            ddc.BeginPage()
            'output/print entire transaction
            ChDir(cd)
            ' pageNum starts at 1 and is set to 0 by the layout routine once its last page is
            ' drawn.
            While (Not pageNum = 0)
                If doctype = 1 Then Printcust(pgw)
                If doctype = 2 Then printlist(pgw)
                ' Both calls belong to the single-line If, so a fresh page is opened only when
                ' another page follows; the final page is closed after the loop.
                If pageNum > 0 Then ddc.EndPage() : ddc.BeginPage()
            End While
            Me.Focus()
            ddc.EndPage()
            ddc.EndDoc()
        End If
        Me.Cursor = Cursors.Default
        Exit Sub
exportError:
        Me.Cursor = Cursors.Default
        MsgBox("Export failed " + Str(Err.Number) + " " + Err.Description, MsgBoxStyle.Critical, "Export")
    End Sub

    'Normal/class print
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If doctype = 1 Then Printcust(e)
        If doctype = 2 Then printlist(e)
        ' HasMorePages follows pageNum, so the print system keeps raising this event until a
        ' layout routine sets pageNum to 0.
        If pageNum = 0 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Draws one supplier sheet from custrec0, contactaray0, memo0 and notes0; hpos is the vertical
    ''' position and grows as each row is drawn.
    ''' </summary>
    Public Sub Printcust(ByVal e As Object)
        On Error GoTo errorOld
        Dim vpos As Integer
        Dim hpos As Integer
        Dim Pstring As String

        vpos = 5
        hpos = 30

        PFontSize = 9
        PFontName = "Arial"
        PFontBold = True
        PFontItalic = True
        Pstring = "Supplier No: " + Format(Val(custrec0.custnum0), "0")
        PrintText(e, Pstring, 30, hpos, True)

        PFontItalic = False
        ' Each header row moves down 17 units, and each later detail row moves down 15.
        hpos = hpos + 17
        PFontSize = 10
        Pstring = UCase(Trim(custrec0.name0)) + "  " + Trim(custrec0.first0)
        PrintText(e, Pstring, 30, hpos, True)
        Pstring = Trim(custrec0.contact0)
        PrintText(e, Pstring, 760, hpos, False)


        PFontSize = 9 : PFontBold = False
        hpos = hpos + 17
        Pstring = Trim(custrec0.add0) + "   " + Trim(custrec0.city0) + "   " + Trim(custrec0.post0)
        PrintText(e, Pstring, 30, hpos, True)
        If (Not Trim(custrec0.ph0) = "") Then
            Pstring = "Ph "
            PrintText(e, Pstring, 630, hpos, True)
        End If
        If (Not Trim(custrec0.ph0) = "") Then
            Pstring = Trim(custrec0.ph0)
            PrintText(e, Pstring, 760, hpos, False)
        End If

        hpos = hpos + 15
        ' The second address is printed only when its joined form differs from the main address;
        ' for example, identical street, city and postcode suppress it.
        If (Not Trim(custrec0.add0) + "  " + Trim(custrec0.city0) + "  " + Trim(custrec0.post0) = Trim(custrec0.Dadd0) + "  " + Trim(custrec0.Dcity0) + "  " + Trim(custrec0.Dpost0)) Then
            Pstring = Trim(custrec0.Dadd0) + "   " + Trim(custrec0.Dcity0) + "   " + Trim(custrec0.Dpost0)
            PrintText(e, Pstring, 30, hpos, True)
        End If
        If (Not Trim(custrec0.fax0) = "") Then
            Pstring = "Fax "
            PrintText(e, Pstring, 630, hpos, True)
        End If
        If (Not Trim(custrec0.fax0) = "") Then
            Pstring = Trim(custrec0.fax0)
            PrintText(e, Pstring, 760, hpos, False)
        End If

        hpos = hpos + 15
        If (Not Trim(custrec0.MOB0) = "") Then
            Pstring = "Mob "
            PrintText(e, Pstring, 630, hpos, True)
        End If
        If (Not Trim(custrec0.MOB0) = "") Then
            Pstring = Trim(custrec0.MOB0)
            PrintText(e, Pstring, 760, hpos, False)
        End If

        Pstring = Trim(custrec0.email0)
        PrintText(e, Pstring, 30, hpos, True)


        ' This extra row, and the space it takes, appears only if at least one of code, spare or
        ' tax number is non-blank.
        If (Not Trim(custrec0.code0) = "") Or (Not Trim(custrec0.spare10) = "") Or (Not Trim(custrec0.taxnum0) = "") Then
            hpos = hpos + 15
            If (Not Trim(custrec0.code0) = "") Then
                Pstring = Trim(CodeLabel.Text) + " = " + Trim(custrec0.code0)
                PrintText(e, Pstring, 30, hpos, True)
            End If
            If (Not Trim(custrec0.spare10) = "") Then
                Pstring = Trim(spareLabel.Text) + " = " + Trim(custrec0.spare10)
                PrintText(e, Pstring, 300, hpos, True)
            End If
            If (Not Trim(custrec0.taxnum0) = "") Then
                Pstring = "ABN "
                PrintText(e, Pstring, 630, hpos, True)
            End If
            If (Not Trim(custrec0.taxnum0) = "") Then
                Pstring = Trim(custrec0.taxnum0)
                PrintText(e, Pstring, 760, hpos, False)
            End If
        End If
        hpos = hpos + 10
        PrintLine(e, 30, hpos + 10, 765, hpos + 10)

        ' contact infor
        I = 0
        ' Covers contact slots 0 to 4 and skips the slot whose 1-based number equals contactNum0;
        ' a contactNum0 of "2" skips index 1.
        Do While I <= 4
            If Not Val(custrec0.contactNum0) = I + 1 Then
                ' Phone, mobile and fax are tested with Val, so a number that does not begin with
                ' a digit counts as empty here.
                If (Not Trim(contactaray0.cLine0(I).contactname0) = "") Or (Not Val(contactaray0.cLine0(I).cph0) = 0) Or (Not Val(contactaray0.cLine0(I).cMOB0) = 0) Or (Not Trim(contactaray0.cLine0(I).cemail0) = "") Or (Not Val(contactaray0.cLine0(I).cfax0) = 0) Then
                    ' Each printed contact block adds 15 + 15 + 15 + 5 = 50 to hpos and ends with
                    ' a separator line.
                    hpos = hpos + 15
                    Pstring = (I + 1).ToString + " - " + Trim(contactaray0.cLine0(I).cposition0)
                    PrintText(e, Pstring, 30, hpos, True)
                    If (Not Val(contactaray0.cLine0(I).cph0) = 0) Then
                        Pstring = "Ph "
                        PrintText(e, Pstring, 630, hpos, True)
                    End If
                    Pstring = Trim(contactaray0.cLine0(I).cph0)
                    PrintText(e, Pstring, 760, hpos, False)

                    hpos = hpos + 15
                    Pstring = Trim(contactaray0.cLine0(I).contactname0)
                    PrintText(e, Pstring, 30, hpos, True)
                    If (Not Val(contactaray0.cLine0(I).cfax0) = 0) Then
                        Pstring = "Fax "
                        PrintText(e, Pstring, 630, hpos, True)
                    End If
                    Pstring = Trim(contactaray0.cLine0(I).cfax0)
                    PrintText(e, Pstring, 760, hpos, False)

                    hpos = hpos + 15
                    Pstring = Trim(contactaray0.cLine0(I).cemail0)
                    PrintText(e, Pstring, 30, hpos, True)

                    If (Not Val(contactaray0.cLine0(I).cMOB0) = 0) Then
                        Pstring = "Mob "
                        PrintText(e, Pstring, 630, hpos, True)
                    End If
                    Pstring = Trim(contactaray0.cLine0(I).cMOB0)
                    PrintText(e, Pstring, 760, hpos, False)

                    hpos = hpos + 5
                    PrintLine(e, 30, hpos + 10, 765, hpos + 10)
                End If
            End If
            I = I + 1
        Loop

        ' The test reads characters 2 to 256, so a memo whose only content is its first character
        ' is not printed, yet the full trimmed memo is passed on when it is.
        If (Not Trim(Mid(memo0.TextMemo0, 2, 255)) = "") Then
            hpos = hpos + 20
            PFontBold = True
            Pstring = "MEMO : "
            PrintText(e, Pstring, 30, hpos, True)

            PFontBold = False
            hpos = hpos + 15
            TextLongprint(e, Trim(memo0.TextMemo0), 730, 30, hpos, 5, 14, 0)
        End If

        ' Notes appear only in the full layout (P = 0) and are drawn in Courier New with a longer
        ' limit than the memo.
        If P = 0 Then
            If (Not Trim(notes0.TextNotes0) = "") Then
                PDrawWidth = 0.5
                PrintLine(e, 30, hpos + 10, 765, hpos + 10)
                hpos = hpos + 20
                PFontBold = True
                Pstring = "NOTES : "
                PrintText(e, Pstring, 30, hpos, True)
                PFontName = "Courier New"
                hpos = hpos + 15
                TextLongprint(e, Trim(notes0.TextNotes0), 730, 30, hpos, 100, 14, 0)
                PFontBold = False
            End If
        End If

        hpos = hpos + 15
        PDrawWidth = 1
        PrintLine(e, 30, hpos, 765, hpos)
        PDrawWidth = 1
        ' Font and pen settings are restored because they are shared globals that the next drawing
        ' routine picks up.
        PFontName = "Arial" : PFontSize = 8 : PFontBold = False : PFontItalic = False
        PDrawWidth = 0.25

        ' The sheet is always a single page, so pageNum = 0 ends both the print loop and the
        ' export loop.
        pageNum = 0
        custlist.Focus()
        Exit Sub
errorOld:
        MsgBox("line" + Str(J) + " Error in document " + Str(Err.Number) + Err.Description)
        ' Setting pageNum to 0 on error also stops the page loops, so a failing record does not
        ' repeat without end.
        pageNum = 0
    End Sub

    Sub printlist(ByVal e As Object)
        ' J keeps its value between pages; printtype sets it to 0, which here becomes the first
        ' 1-based row.
        If J = 0 Then J = 1
        On Error GoTo errorfound
        listForm.PrintTopBox(e, "Selected Suppliers", 0)
        PFontSize = 10 : PFontBold = True : PFontItalic = True
        Dim v As Integer = 5
        Dim hpos As Integer = 70
        Dim Pstring As String

        Pstring = "Name"
        PrintText(e, Pstring, 40, hpos, True)
        Pstring = "Address"
        PrintText(e, Pstring, 250, hpos, True)

        ' The column headings depend on P: the full layout has two text columns, and the condensed
        ' layout adds a separate Mobile column.
        If P = 0 Then
            Pstring = "Contact / Email / Mobile "
            PrintText(e, Pstring, 500, hpos, True)
            Pstring = "Numbers"
            PrintText(e, Pstring, 680, hpos, True)
        Else
            Pstring = "Contact"
            PrintText(e, Pstring, 480, hpos, True)
            Pstring = "Mobile"
            PrintText(e, Pstring, 585, hpos, True)
            Pstring = "Phone / Fax"
            PrintText(e, Pstring, 670, hpos, True)
        End If
        hpos = hpos + 20
        PDrawWidth = 1.5
        PrintLine(e, 30, hpos, 765, hpos)
        PDrawWidth = 1


        PFontName = "Arial" : PFontSize = 8 : PFontBold = False : PFontItalic = False
        hpos = hpos + 5
        PFontSize = 8
        ' With CNT = 6 only the rows selected in custlist are printed, and unselected rows are
        ' passed over without using space.
        If CNT = 6 Then
            While J <= custtempendi
                If custlist.Items.Item(J - 1).Selected Then
                    PrintListLine(e, hpos, J)
                    ' J is moved past the row just printed before the jump, so the next page
                    ' resumes at the following row; the page ends only if hpos has passed 1050.
                    If hpos > 1050 Then J = J + 1 : pageNum = pageNum + 1 : GoTo NextPage
                End If
                J = J + 1
            End While

        Else
            While J <= custtempendi
                PrintListLine(e, hpos, J)
                J = J + 1
                ' J has already been advanced here, so the overflow check leaves J on the next row
                ' that has not been printed.
                If hpos > 1050 Then pageNum = pageNum + 1 : GoTo NextPage
            End While
        End If

        ' Reached only when every row fits, which marks this page as the last.
        pageNum = 0
NextPage:
        PDrawWidth = 0.25
        If P <> 0 Then
            ' The rule at x = 565 divides the condensed Mobile and Phone/Fax columns, so it is
            ' drawn only when P is nonzero.
            PrintLine(e, 565, 90, 565, hpos)
        End If
        PrintLine(e, 660, 90, 660, hpos)
        ' Raising hpos by 2 puts the closing horizontal line just above the point where the column
        ' rules end.
        hpos = hpos - 2
        PDrawWidth = 1
        PrintLine(e, 30, hpos, 765, hpos)
        PDrawWidth = 0.25
        If pageNum > 0 Then
            hpos = hpos + 10
            Pstring = "*** MORE ON NEXT PAGE ***"
            PrintText(e, Pstring, 5, hpos, True)
        Else
            hpos = hpos + 10
            PFontBold = True
            If CNT = 6 Then
                ' The total counts the selected rows for CNT = 6 and custtempendi otherwise,
                ' matching the rows the loops above visit.
                Pstring = "Total Listed =" + Str(custlist.SelectedIndices.Count)
                PrintText(e, Pstring, 300, hpos, False)
            Else
                Pstring = "Total Listed =" + Str(custtempendi)
                PrintText(e, Pstring, 300, hpos, False)
            End If
            PFontBold = False
            custlist.Focus()
        End If
        Exit Sub
errorfound:
        MsgBox("line" + Str(J) + " Error in document " + Str(Err.Number) + Err.Description)
        ' As in Printcust, clearing pageNum on error ends the print or export page loop.
        pageNum = 0

    End Sub
End Class
