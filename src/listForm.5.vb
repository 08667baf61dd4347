' Prints two kinds of pages from shared form state: a grid of barcode stickers and a tabular list
' of records with a header box and a totals footer. Both print routines are called once per page
' and resume from the shared index J, which a routine sets to 1 when it finds it at 0. A routine
' raises pageNum when the page fills and items remain, and resets it to 0 once everything has
' printed. The row and sticker routines set shared pen and font fields such as PFontSize and
' PDrawWidth before each PrintText, PrintLine or TextLongprint call.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Math
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the page heading shifted right by w: a filled box, the caption centred in it, the
    ''' company name bottom left, the long date bottom right and the page number top left.
    ''' </summary>
    Public Sub PrintTopBox(ByVal e As Object, ByVal captions As String, ByVal w As Integer)

        PDrawWidth = 0.5
        PForeColor = Color.Black
        PFillColor = Color.DarkGray
        PrintRectangle(e, w + 25, 10, 720, 48, 0, 5)
        PFontName = Trim(CompSetup0.PrintFont0)
        PFontUnderline = False
        PForeColor = Color.Black
        PFontItalic = False
        PFontSize = 16
        PFontBold = True
        Dim cent As Integer
        ' Centres the caption on w+390, the box's midpoint (25 + 720/2 + 5 for the border offset).
        ' For example, a caption 200 wide starts at w+290.
        cent = TextWidth(e, captions)
        PrintText(e, captions, w + 390 - cent / 2, 18, True)
        PFontSize = 8
        PFontBold = False
        Dim Company As String = Trim(HEAD0(1).textdata0)
        PrintText(e, Company, w + 35, 42, True)
        Dim datestring As String
        datestring = Format(Now, "Long Date")
        ' False is passed wherever the x given is a right-hand edge, as with the date ending at
        ' the box's right side.
        PrintText(e, datestring, w + 735, 42, False)
        ' Str puts a leading space before a positive number, so pageNum 2 gives "PAGE 2".
        datestring = "PAGE" & Str(pageNum)
        PrintText(e, datestring, w + 35, 11, True)

    End Sub
    ''' <summary>
    ''' Lays out stickers left to right in rows of NumColumns, from stickercount entries in
    ''' barcode0, until a page is full or all stickers are done.
    ''' </summary>
    Public Sub barcodeprint(ByVal e)
        Dim extra As Integer
        alinex = 0
        aliney = 0
        extra = 0
        Dim N As Integer
        Dim PageY As Integer
        Dim PageX As Integer
        PageY = 0

        ' On the first page only, printing starts at row startrow - 1, so rows already used on the
        ' sheet can be skipped. Later pages start at row 0 because PageY is local.
        If J = 0 Then
            J = 1
            PageY = startrow - 1
        End If

        PFontItalic = False
        Rub = BCaseF(Trim(HEAD0(1).textdata0), 0, 0)
        ' With no printer installed (an export) the page settings can't be read: the page is portrait.
        Dim landscape As Boolean
        ' If the read throws, the empty Catch leaves landscape at False.
        Try
            landscape = PrintDocument1.DefaultPageSettings.Landscape
        Catch
        End Try

        While J <= stickercount

            ' N is the sticker's top and PageX its left edge. For example, with stkPageTop 20,
            ' stkHeight 100 and PageY 2, N is 220.
            N = stkPageTop + (stkHeight * PageY)
            PageX = stkPageLeft + (stkWidth * extra)
            ' The barcode control is re-encoded for each sticker before its Picture is drawn at
            ' 232 by 128.
            barcodeForm.bcodeBox.TextToEncode = Trim(barcode0(J).Bpartnum0)
            PrintImage(e, barcodeForm.bcodeBox.Picture, PageX + LeftMargin + 5, N + BarcodeTop, 232, 128)
            ' Each checkbox in this loop hides a part when checked, so a part prints only when its
            ' box is clear.
            If barcodeForm.bNameCk.Checked = False Then

                PFontBold = False
                PFontName = Trim(CompSetup0.PrintFont0)
                PFontSize = Val(barcodeForm.bNameCombo.Text)
                TextLongprint(e, Rub, stkWidth - LeftMargin, PageX + LeftMargin, N + BusNameTop)
            End If
            If barcodeForm.bnoteCk.Checked = False Then
                PFontBold = False
                PFontName = Trim(CompSetup0.PrintFont0)
                PFontSize = Val(barcodeForm.noteFontcombo.Text)
                TextLongprint(e, Trim(barcode0(J).Bnote0), stkWidth - LeftMargin, PageX + LeftMargin, N + notetop, 2, PFontSize * 1.5)
            End If
            If barcodeForm.PriceCk.Checked = False Then
                PFontBold = True
                PFontName = "Arial"
                PFontSize = Val(barcodeForm.PriceCombo.Text)
                Dim PriceText As String
                ' The price goes on one side of the sticker and the optional code below it goes on
                ' the other side.
                If barcodeForm.priceRightJustCk.Checked Then
                    If barcodeForm.extaxCk.Checked Then
                        PriceText = Format(Val(barcode0(J).BRetail0), CY + "0.00##") + " ex"
                        PrintText(e, PriceText, PageX + stkWidth - rightMargin, N + PriceTop, False)
                    Else
                        PriceText = Format(Val(barcode0(J).BRetail0), "C")
                        PrintText(e, PriceText, PageX + stkWidth - rightMargin, N + PriceTop, False)
                    End If

                    If Val(barcodeForm.lcfBox.Text) > 0 Then
                        PFontBold = False
                        PFontSize = 9
                        If Val(barcodeForm.lcfBox.Text) = 1 Then
                            ' lcfBox 1, 2 or 3 picks the whole, bulk or trade field. The code is
                            ' characters 3–4 of dateyear0, the month with no leading zero, a "0",
                            ' then the value times 100. For example, Bwhole0 "12.5" ends the code
                            ' with "01250".
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Bwhole0) * 100).ToString
                            PrintText(e, PriceText, PageX + LeftMargin, N + PriceTop + 5, True)
                        End If
                        If Val(barcodeForm.lcfBox.Text) = 2 Then
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Bbulk0) * 100).ToString
                            PrintText(e, PriceText, PageX + LeftMargin, N + PriceTop + 5, True)
                        End If
                        If Val(barcodeForm.lcfBox.Text) = 3 Then
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Btrade0) * 100).ToString
                            PrintText(e, PriceText, PageX + LeftMargin, N + PriceTop + 5, True)
                        End If

                    End If
                Else
                    If barcodeForm.extaxCk.Checked Then
                        PriceText = Format(Val(barcode0(J).BRetail0), CY + "0.00##") + " ex"
                        PrintText(e, PriceText, PageX + LeftMargin, N + PriceTop, True)
                    Else
                        PriceText = Format(Val(barcode0(J).BRetail0), "C")
                        PrintText(e, PriceText, PageX + LeftMargin, N + PriceTop, True)
                    End If
                    If Val(barcodeForm.lcfBox.Text) > 0 Then
                        PFontBold = False
                        PFontSize = 9
                        If Val(barcodeForm.lcfBox.Text) = 1 Then
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Bwhole0) * 100).ToString
                            PrintText(e, PriceText, PageX + stkWidth - rightMargin, N + PriceTop + 5, False)
                        End If
                        If Val(barcodeForm.lcfBox.Text) = 2 Then
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Bbulk0) * 100).ToString
                            PrintText(e, PriceText, PageX + stkWidth - rightMargin, N + PriceTop + 5, False)
                        End If
                        If Val(barcodeForm.lcfBox.Text) = 3 Then
                            PriceText = Mid(dateyear0, 3, 2) + Val(datemonth0).ToString + "0" & (Val(barcode0(J).Btrade0) * 100).ToString
                            PrintText(e, PriceText, PageX + stkWidth - rightMargin, N + PriceTop + 5, False)
                        End If
                    End If

                End If
            End If
            If barcodeForm.DescripCk.Checked = False Then
                PFontBold = False
                PFontName = Trim(CompSetup0.PrintFont0)
                PFontSize = Val(barcodeForm.DescriptionCombo.Text)
                TextLongprint(e, barcode0(J).Bpartname0, stkWidth - LeftMargin - rightMargin, PageX + LeftMargin, N + DescriptionTop, 2, PFontSize * 1.5)
            End If
            If barcodeForm.showboxCk.Checked Then
                Using thinpen As New System.Drawing.Pen(Color.Black, 0.2F)
                    ' alinex and aliney are zeroed at the top of this routine, so the outline sits
                    ' exactly on the sticker cell.
                    e.Graphics.DrawRectangle(thinpen, PageX + alinex, N + aliney, stkWidth, stkHeight)
                End Using
            End If


            extra = extra + 1
            J = J + 1
            ' The page-fit test runs only after a row is completed. The test fails when the next
            ' row's bottom (N + 2 × height) would pass pagelenth + stkPageLenAdj. For example,
            ' with N 900, height 100 and a limit of 1000, 1100 > 1000 starts a new page.
            If extra = NumColumns Then
                PageY = PageY + 1
                extra = 0

                ' In landscape, stkWidth stands in for the row height in the fit test.
                If landscape Then
                    If (N + (stkWidth * 2) > pagelenth + stkPageLenAdj) And (J <= stickercount) Then
                        pageNum = pageNum + 1
                        ' J already points at the next sticker, so the next call resumes there.
                        Exit Sub
                    End If
                Else
                    If (N + (stkHeight * 2) > pagelenth + stkPageLenAdj) And (J <= stickercount) Then
                        pageNum = pageNum + 1
                        Exit Sub
                    End If
                End If
            End If
        End While
        ' Reaching here means every sticker is printed, and pageNum 0 marks the job as finished.
        pageNum = 0

    End Sub
    ''' <summary>
    ''' Prints one page of the list from entry J up to IvArayEndi. When CNT is 6 it prints only the
    ''' entries selected in Listall, whose index is J - 1 because the array starts at 1.
    ''' </summary>
    Public Sub printlist(ByVal e)
        Dim L = 5
        Dim Text As String
        Dim T As Integer
        Dim T2 As Integer

        If J = 0 Then J = 1 '(print asked for again)
        ' t = line count 70 = 1st Line
        On Error GoTo L1
        Rub = toplabel.Text
        If CNT = 6 Then Rub = "Selected " + Rub
        PrintTopBox(e, Rub, 0)
        PFontSize = 10
        PFontBold = True
        PFontItalic = True
        T = 70
        Text = "Order"
        PrintText(e, Text, 10, T, True)
        Text = "Supp."
        PrintText(e, Text, 50, T, True)
        Text = "Stat."
        PrintText(e, Text, 90, T, True)
        Text = "Term"
        PrintText(e, Text, 125, T, True)
        Text = "Issued"
        PrintText(e, Text, 165, T, True)
        Text = "PS"
        PrintText(e, Text, 212, T, True)
        Text = "Name "
        PrintText(e, Text, 290, T, True)
        Text = "  Pending"
        PrintText(e, Text, 415, T, True)
        Text = "Job No."
        PrintText(e, Text, 490, T, True)
        Text = "Phone"
        PrintText(e, Text, 620, T, True)
        Text = "Totals"
        PrintText(e, Text, 710, T, True)
        ' When P is 0, each record takes two lines, so a second header line names the extra
        ' fields.
        If P = 0 Then
            T = T + 12
            Text = "Created"
            PrintText(e, Text, 160, T, True)
            Text = "Contact"
            PrintText(e, Text, 290, T, True)
            Text = "Mobile"
            PrintText(e, Text, 620, T, True)
        End If
        T = T + 20
        PDrawWidth = 1.5
        ' T2 keeps the table's top edge so the column dividers can be drawn down to wherever the
        ' rows stop.
        T2 = T
        PrintLine(e, 0, T, 765, T)

        PDrawWidth = 1
        PFontName = "Arial"
        PFontSize = 8
        PFontBold = False
        PFontItalic = False
        T = T + 5
        PFontSize = 8
        If CNT = 6 Then
            While J <= IvArayEndi
                If Listall.Items(J - 1).Selected Then
                    PrintListLine(e, T, J)
                    ' J is advanced before leaving because the increment after this If is skipped
                    ' by the GoTo. Without it, the same entry would print again on the next page.
                    If T > 1050 Then
                        J = J + 1
                        pageNum = pageNum + 1
                        GoTo r1
                    End If
                End If
                J = J + 1
            End While
        Else
            While J <= IvArayEndi
                PrintListLine(e, T, J)
                J = J + 1
                ' A row that ends past 1050 finishes the page. pageNum going above 0 tells the
                ' code after r1 to print the continuation note instead of totals.
                If T > 1050 Then
                    pageNum = pageNum + 1
                    GoTo r1
                End If
            End While
        End If

        ' In two-line mode PrintListLine has already drawn a rule 2 below the last row, so the
        ' bottom line moves back onto it.
        If P = 0 Then
            T = T - 2
        Else
            T = T + 5
        End If
        PDrawWidth = 1
        PrintLine(e, 0, T, 765, T)
        PDrawWidth = 1
        pageNum = 0
r1:
        PDrawWidth = 1
        ' The x positions of the dividers sit between the column positions used in the header and
        ' in PrintListLine. Changing a column means changing both.
        PrintLine(e, 0, T2, 0, T)
        PDrawWidth = 0.25
        PrintLine(e, 41, T2, 41, T)
        PrintLine(e, 84, T2, 84, T)
        PrintLine(e, 127, T2, 127, T)
        PrintLine(e, 158, T2, 158, T)
        PrintLine(e, 210, T2, 210, T)
        PrintLine(e, 232, T2, 232, T)
        PrintLine(e, 405, T2, 405, T)
        PrintLine(e, 485, T2, 485, T)
        PrintLine(e, 595, T2, 595, T)
        PrintLine(e, 685, T2, 685, T)
        PDrawWidth = 1
        PrintLine(e, 765, T2, 765, T)

        If pageNum > 0 Then
            PDrawWidth = 0.25
            PrintLine(e, 0, T, 765, T)
            T = T + 10
            Text = "*** MORE ON NEXT PAGE ***"
            PrintText(e, Text, 5, T, True)
            Exit Sub
        Else
            PrintLine(e, 0, T, 765, T)
            PDrawWidth = 0.25
            T = T + 10
            PFontBold = True
            ' Selection-only lists total the sublist sums, while full lists total the whole-list
            ' sums. Ex-tax is total minus tax, so a total of 110 with tax of 10 shows 100.
            If CNT = 6 Then
                Text = "Pending =  " + Format(sublistNPaid, "currency")
                PrintText(e, Text, 485, T, False)
                Text = "Finalised =  " + Format(sublistpaid, "currency")
                PrintText(e, Text, 10, T, True)
                Text = "Ex-Tax Total =  " + Format(sublisttot - subtotTax, "currency")
                PrintText(e, Text, 763, T, False)
                T = T + 12
                Text = "Tax Total =  " + Format(subtotTax, "currency")
                PrintText(e, Text, 763, T, False)
                T = T + 12
                Text = "Total =  " + Format(sublisttot, "currency")
                PrintText(e, Text, 763, T, False)
            Else
                Text = "Pending =  " + Format(listNPaid, "currency")
                PrintText(e, Text, 485, T, False)
                Text = "Finalised =  " + Format(listpaid, "currency")
                PrintText(e, Text, 10, T, True)
                Text = "Ex-Tax Total =  " + Format(listtot - listTax, "currency")
                PrintText(e, Text, 763, T, False)
                T = T + 12
                Text = "Tax Total =  " + Format(listTax, "currency")
                PrintText(e, Text, 763, T, False)
                T = T + 12
                Text = "Total =  " + Format(listtot, "currency")
                PrintText(e, Text, 763, T, False)
            End If
            PFontBold = False
            ' The Exit Sub keeps normal completion from running into the error handler below.
            Exit Sub
        End If
L1:     ' on error
        MsgBox("line" & Str(J) & " Error in document " & Str(Err.Number) & Err.Description)
        pageNum = 0
    End Sub
    ''' <summary>
    ''' Prints record AC as one table row at T and advances T by reference past the row, so the
    ''' caller can test for page overflow.
    ''' </summary>
    Private Sub PrintListLine(ByVal e As Object, ByRef T As Integer, ByVal AC As Integer)
        Dim Text As String
        Text = IvAray0(AC).IPre0 & Val(IvAray0(AC).recordnum0).ToString
        PrintText(e, Text, 41, T, False)
        ' A "#" marks an account number when the record has a linked account.
        If Val(IvAray0(AC).LinkedActnum0) > 0 Then
            Text = "#" & Val(IvAray0(AC).Actnum0).ToString
            PrintText(e, Text, 83, T, False)
        Else
            Text = Val(IvAray0(AC).Actnum0).ToString
            PrintText(e, Text, 83, T, False)
        End If
        ' Stat0 codes N, R, Q and D have a separate label when hiretag0 is "O". For any other
        ' code, listage keeps the label left by the previous row.
        If IvAray0(AC).Stat0 = "N" Then
            If IvAray0(AC).hiretag0 <> "O" Then
                listage = " Order"
            Else
                listage = "Od-Ord."
            End If

        End If
        If IvAray0(AC).Stat0 = "R" Then
            If IvAray0(AC).hiretag0 <> "O" Then
                listage = " Return"
            Else
                listage = "Od-Ret."
            End If
        End If
        If IvAray0(AC).Stat0 = "C" Then
            listage = "Credited"
        End If
        If IvAray0(AC).Stat0 = "P" Then
            listage = "Finalised"
        End If
        If IvAray0(AC).Stat0 = "Q" Then
            If IvAray0(AC).hiretag0 <> "O" Then
                listage = "P / A"
            Else
                listage = "P / A-OD"
            End If
        End If
        If IvAray0(AC).Stat0 = "D" Then
            If IvAray0(AC).hiretag0 <> "O" Then
                listage = "Supplied"
            Else
                listage = "Supply-OD"
            End If

        End If
        PrintText(e, listage, 85, T, True)


        Text = IvAray0(AC).term0 & "-" & IvAray0(AC).md0
        PrintText(e, Text, 129, T, True)


        Text = IvAray0(AC).IDay0 + "-" + IvAray0(AC).IMonth0 + "-" + Mid(IvAray0(AC).IYear0, 3, 2)
        PrintText(e, Text, 161, T, True)

        ' Right keeps the last two characters of "  " plus the flags: no flags gives blanks, one
        ' flag gives " P" or " E", and both give "PE".
        A = "  "
        If Val(IvAray0(AC).printStat0) = 1 Then A = A & "P"
        If Val(IvAray0(AC).sentEmail0) = 2 Then A = A & "E"
        Text = Strings.Right(A, 2)
        PrintText(e, Text, 212, T, True)

        TextLongprint(e, Trim(IvAray0(AC).name0) & "  " & Trim(IvAray0(AC).first0), 175, 235, T, 1, 10)
        ' The 10 matches the line height passed to TextLongprint just above.
        T = T - 10
        ' A pending amount, invoice total less part paid, is shown only for codes N, R and D. For
        ' example, 150 less 50 prints 100 in currency. The trailing space keeps it off the column
        ' divider.
        If InStr("NRD", IvAray0(AC).Stat0) > 0 Then
            Text = Format((Val(IvAray0(AC).invTotal0) - Val(IvAray0(AC).PartPaid0)), "c") + " "
            PrintText(e, Text, 484, T, False)
        End If
        Text = Trim(IvAray0(AC).job0)
        PrintText(e, Text, 487, T, True)

        Text = Trim(IvAray0(AC).ph0)
        PrintText(e, Text, 685, T, False)

        Text = Format(Val(IvAray0(AC).invTotal0), "c")
        PrintText(e, Text, 764, T, False)

        If P = 0 Then
            T = T + 12
            ' Characters 7–8, 5–6 and 3–4 are printed as pairs, so "abcdefgh" becomes "gh-ef-cd".
            Text = Mid(Trim(IvAray0(AC).crdate0), 7, 2) & "-" & Mid(Trim(IvAray0(AC).crdate0), 5, 2) & "-" & Mid(Trim(IvAray0(AC).crdate0), 3, 2)
            PrintText(e, Text, 161, T, True)
            Text = Trim(IvAray0(AC).contact0)
            PrintText(e, Text, 237, T, True)
            Text = Trim(IvAray0(AC).order0)
            PrintText(e, Text, 487, T, True)

            Text = Trim(IvAray0(AC).MOB0)
            PrintText(e, Text, 685, T, False)

            ' Two-line rows end with a thin rule, so each two-line row advances T by 28 after the
            ' earlier adjustment, while one-line rows advance it by 13.
            T = T + 14

            PDrawWidth = 0.25
            PrintLine(e, 0, T, 765, T)
            T = T + 2
        Else
            T = T + 13
        End If
    End Sub


End Class
