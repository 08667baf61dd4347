' Lays out the printed pages of an order or return through shared print-state fields (PFontName,
' PFontSize, PFontBold, PForeColor, PDrawWidth) that PrintText and PrintRectangle read, so each
' block sets those fields before it draws. PrintLetterhead draws the logo and up to eight
' configured header lines, and OrderStatus picks the document title from the order's status
' letter. printOrderbody then stamps and saves the order, prints the address and reference fields,
' and prints item rows. It continues from the shared row counter J and reports a page break to its
' caller through its ByRef bottom argument. PrintTotalspage prints a separate summary of the
' totals shown on ordform.
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    Sub PrintTotalspage(ByVal e As Object)

        On Error GoTo fault

        ' Starts in black because earlier pages may have left a line colour set.
        PForeColor = Color.Black

        Dim m As Integer

        PrintTopBox(e, toptext, 0)

        PFontBold = True
        PFontItalic = True

        ' m is the running vertical position. The range line prints at 70 - 32 = 38, and after the
        ' +30 and +60 steps the first total sits at 160.
        m = 70

        PFontName = "times new roman"
        PFontUnderline = False
        PFontItalic = False

        PFontSize = 12


        ' Each order number is written with the same prefix box in front, for example "From Order
        ' No. A100 To No. A150".
        Rub = "From Order No. " & ordform.PreToTotBox.Text & Trim(ordform.FromNumBox.Text) & " To No. " & ordform.PreToTotBox.Text & Trim(ordform.toNumBox.Text)
        PrintText(e, Rub, 260, m - 32, True)

        PFontSize = 12
        m = m + 30
        PFontSize = 12

        m = m + 60
        PrintText(e, "Total Cost =", 250, m, False)
        PDrawWidth = 0.5
        ' Every total row uses this pattern: a 200 by 23 box starting 3 units above the text at x
        ' 250, the caption inside it, and the value printed at 445.
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.TotCostLabel.Text, 445, m, False)

        m = m + 35
        PrintText(e, "Freight Cost =", 250, m, False)
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.TotMarkExLabel.Text, 445, m, False)
        ' The larger 60-unit step leaves a gap between the cost pair and the tax pair.
        m = m + 60

        PrintText(e, "Ex" & taxL & " Total =", 250, m, False)
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.ExTaxTotLabel.Text, 445, m, False)

        m = m + 35
        PrintText(e, taxL & " Total =", 250, m, False)
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.TaxTotLabel.Text, 445, m, False)


        m = m + 45
        PFontBold = True
        PrintText(e, "FULL TOTAL =", 250, m, False)
        PFontBold = False
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.InvTotLabel.Text, 445, m, False)

        m = m + 45
        PFontBold = True
        PrintText(e, "AMOUNT FILLED =", 250, m, False)
        PFontBold = False
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.PartPaidLabel.Text, 445, m, False)

        m = m + 45
        PFontBold = True
        PrintText(e, "UN-FILLED TOTAL =", 250, m, False)
        PFontBold = False
        PDrawWidth = 0.5
        PrintRectangle(e, 250, m - 3, 200, 23, 0, 3)
        PrintText(e, ordform.OStandingLabel.Text, 445, m, False)


        ' pageNum is reset here and in the error path, so the next print run starts its page count
        ' again.
        pageNum = 0
        Exit Sub
fault:
        MsgBox(" Error in document " & Str(Err.Number) & Err.Description)

        pageNum = 0
    End Sub

    Sub PrintLetterhead(ByVal e As Object)

        On Error GoTo fault

        ' HEAD0(17) holds the logo position and size. A width or height below 1 is written back as
        ' "5", so the setting is changed for later prints too.
        If Val(HEAD0(17).width0) < 1 Then HEAD0(17).width0 = "5"
        If Val(HEAD0(17).height0) < 1 Then HEAD0(17).height0 = "5"
        PrintImage(e, LogoImage, Val(Trim(HEAD0(17).leftpos0)), Val(Trim(HEAD0(17).toppos0)), Val(Trim(HEAD0(17).width0)), Val(Trim(HEAD0(17).height0)))

        Dim m As Integer

        ' Entries 1 to 8 each describe one header line: its font, size, style flags, colour name,
        ' text and position.
        For m = 1 To 8
            PFontName = Trim(HEAD0(m).fontname0)
            PFontSize = Val(Trim(HEAD0(m).sizenum0))
            ' A missing or non-numeric size gives Val = 0, which falls back to 8 point.
            If PFontSize = 0 Then PFontSize = 8
            ' Each style flag is on only when its stored value is exactly 1.
            PFontBold = (Val(Trim(HEAD0(m).boldtype0)) = 1)
            PFontItalic = (Val(Trim(HEAD0(m).ittype0)) = 1)
            PFontUnderline = (Val(Trim(HEAD0(m).underline0)) = 1)
            PForeColor = Color.FromName(Trim(HEAD0(m).colorname0))
            PrintText(e, Trim(HEAD0(m).textdata0), Val(HEAD0(m).leftpos0), Val(HEAD0(m).toppos0), True)
        Next m
        ' Restores black so body text is not drawn in the last header colour.
        PForeColor = Color.Black
        Exit Sub
fault:
        MsgBox(" Error in Letter Head " & Str(Err.Number) & Err.Description)

        PForeColor = Color.Black
    End Sub

    Sub PrintImage(ByRef PrintArgs As Object, ByRef Image As Image, ByVal LeftPos As Integer, ByVal TopPos As Integer, ByVal Width As Integer, ByVal Height As Integer)

        ' Any failure while drawing, such as an empty image, is skipped silently and printing
        ' carries on.
        On Error Resume Next
        ' Sub to print a graphic on a printer graphic object
        PrintArgs.Graphics.DrawImage(Image, LeftPos + alinex, TopPos + aliney, Width, Height)

    End Sub


    ''' <summary>
    ''' Maps the status letter to a document type (ivname) and title (Rub). An unlisted letter
    ''' leaves both as they were, and P = 1 (bin-slip mode) overrides every status.
    ''' </summary>
    Public Sub OrderStatus(ByRef ivname As String)

        If IvTopRec0.Stat0 = "P" Then
            ivname = "Order"
            Rub = "Received Order"
        End If
        If IvTopRec0.Stat0 = "N" Then
            ivname = "Order"
            Rub = "ORDER"
        End If
        If IvTopRec0.Stat0 = "D" Then
            ivname = "Order"
            Rub = "ORDER"
        End If
        If IvTopRec0.Stat0 = "R" Then
            ivname = "Return"
            Rub = "Returned Goods"
        End If
        If IvTopRec0.Stat0 = "C" Then
            ivname = "Return"
            Rub = "Credit Received"
        End If
        If IvTopRec0.Stat0 = "Q" Then
            ivname = "Query"
            Rub = "Price & Availability Only"
        End If

        If P = 1 Then
            ivname = "Order"
            Rub = "Stock Bin Slip"
        End If

    End Sub
    Private Sub printOrderbody(ByVal e As Object, ByVal ivname As String, ByRef bottom As Integer)
        On Error GoTo fault
        Dim m As Integer
        Dim n As Integer
        Dim o As String

        ' The order date is replaced with the current date only while the order has been neither
        ' printed nor emailed, so a reprint keeps its original date.
        If Val(IvTopRec0.printStat0) = 0 And Val(IvTopRec0.sentEmail0) = 0 Then
            IvTopRec0.IDay0 = dateday0
            IvTopRec0.IMonth0 = datemonth0
            IvTopRec0.IYear0 = dateyear0
            ordTopForm.DayBox.Text = Trim(IvTopRec0.IDay0)
            ordTopForm.MonBox.Text = Trim(IvTopRec0.IMonth0)
            ordTopForm.YearBox.Text = Trim(IvTopRec0.IYear0)
        End If
        ' The order is marked as printed only when P = 0 and K = 1. It is then saved before
        ' drawing, so the stored status is updated even if printing later fails.
        If P = 0 And K = 1 Then
            ordTopForm.YesPrintedCk.Checked = True
            IvTopRec0.printStat0 = "1"
        End If
        saveOrder(IvTopRec0.IPre0, Val(IvTopRec0.recordnum0))

        m = 225
        PFontSize = 12

        PFontName = Trim(CompSetup0.PrintFont0)
        PFontBold = False
        PFontItalic = False

        m = m + 15
        PrintText(e, "To: ", 65, m, True)
        If Trim(IvTopRec0.first0) = "" Then
            PrintText(e, Trim(IvTopRec0.name0), 100, m, True)
        Else
            PrintText(e, Trim(IvTopRec0.first0) & "  " & Trim(IvTopRec0.name0), 100, m, True)
        End If

        If Trim(IvTopRec0.contact0) <> "" Then
            m = m + 18
            PrintText(e, Trim(IvTopRec0.contact0), 100, m, True)
        End If

        ' In bin-slip mode (P = 1) no address is printed, but m still moves down one line. A
        ' non-zero add2tag0 selects the delivery address instead of the main one.
        m = m + 18
        If P = 1 Then
        ElseIf Val(IvTopRec0.add2tag0) = 0 Then
            PrintText(e, Trim(IvTopRec0.add0), 100, m, True)
            m = m + 18
            PrintText(e, Trim(IvTopRec0.city0) & "  " & Trim(IvTopRec0.post0), 100, m, True)
        Else
            PrintText(e, Trim(IvTopRec0.Dadd0), 100, m, True)
            m = m + 18
            PrintText(e, Trim(IvTopRec0.Dcity0) & "  " & Trim(IvTopRec0.Dpost0), 100, m, True)
        End If

        m = 337
        ' n is the running x position. Each phone field that is present pushes the next one right
        ' (180 after the phone, 140 after the fax), so an empty field leaves no gap.
        n = 25
        PFontSize = 10
        If Trim(IvTopRec0.ph0) <> "" Then
            PrintText(e, "Supplier Ph " + Trim(IvTopRec0.ph0), n + 6, m, True)
            n = n + 180
        End If
        If Trim(IvTopRec0.fax0) <> "" Then
            PrintText(e, "Fax " + Trim(IvTopRec0.fax0), n, m, True)
            n = n + 140
        End If
        If Trim(IvTopRec0.MOB0) <> "" Then
            PrintText(e, "Mob " + Trim(IvTopRec0.MOB0), n, m, True)
        End If
        PFontSize = 11
        PrintText(e, "Page" & Str(pageNum), 20, 205, True)

        PrintText(e, ivname & " No.", 500, 204, True)
        PrintText(e, IvTopRec0.IPre0 & Trim(IvTopRec0.recordnum0), 645, 204, True)

        PrintText(e, ivname & " Date", 500, 229, True)
        PrintText(e, IvTopRec0.IDay0 & datedash0 & IvTopRec0.IMonth0 & datedash0 & IvTopRec0.IYear0, 645, 229, True)

        ' When a credit account number is set it is shown in place of the supplier number.
        If Trim(custrec0.credact0) <> "" Then
            PrintText(e, "Account No.", 500, 254, True)
            PrintText(e, custrec0.credact0, 645, 254, True)
        Else
            PrintText(e, "Supplier No.", 500, 254, True)
            PrintText(e, IvTopRec0.Actnum0, 645, 254, True)
        End If

        PrintText(e, "Job Number", 500, 279, True)
        PrintText(e, Trim(IvTopRec0.job0), 645, 279, True)

        PrintText(e, "Reference No.", 500, 304, True)
        PrintText(e, Trim(IvTopRec0.order0), 645, 304, True)


        If Trim(IvTopRec0.taxnum0) <> "" Then
            PrintText(e, "Sales Tax No.", 500, 329, True)
            PrintText(e, Trim(IvTopRec0.taxnum0), 645, 329, True)
        End If

        PFontSize = 10

        PrintText(e, "Qty.", 30, 360, True)
        PrintText(e, "Description", 210, 360, True)

        ' Bin slips get part number and bin columns instead of price columns.
        If P = 1 Then
            PrintText(e, "Part Number", 550, 360, True)
            PrintText(e, "Bin Loc.", 690, 360, True)
        Else
            PrintText(e, "Unit ExPrice", 550, 360, True)
            PrintText(e, taxL, 640, 360, True)
            If CompSetup0.OprintExTax0 = "1" Then
                PrintText(e, "Ex Total", 690, 360, True)
            Else
                PrintText(e, "Total", 700, 360, True)
            End If
        End If
        PFontSize = 10
        m = 385
        n = 485
        ' J is shared state rather than a local. It carries on from the last row printed on the
        ' previous page and stops once it reaches the stored page length.
        Do While J <> CInt(Val(IvTopRec0.PageLen0))
            J = J + 1

            ' The row colour comes from the value stored in the line's spare field.
            PForeColor = colorbut(Val(ivlist0(J).spare0))

            PrintText(e, ivlist0(J).Qty0, 73, m, False)

            TaxPer = Val(ivlist0(J).tax0)
            cost = Val(ivlist0(J).cost0)
            tax = cost * (TaxPer / 100)

            nogst = Val(ivlist0(J).TaxBeforMarkup0)

            qty = CDec(Val(ivlist0(J).Qty0))
            ' A quantity that is blank or non-numeric counts as 1, while an explicit "0" stays 0.
            If qty = 0 And Trim(ivlist0(J).Qty0) <> "0" Then qty = 1

            ' Example: cost 20 with tax 10% gives tax 2.00. With qty 3, B is 60 excluding tax and
            ' D is (20 + 2) × 3 = 66 formatted as currency.
            A = CY & Format(cost, CF)
            B = CY & Format(cost * qty, CF)
            C = Format(tax, "0.00")
            D = Format((cost + tax) * qty, "c")


            ' Orders totalling 100000 or more in absolute value use 9 point so that wide amounts
            ' fit the columns.
            If Math.Abs(Val(IvTopRec0.invTotal0)) < 100000 Then
                PFontSize = 10
            Else
                PFontSize = 9
            End If

            ' Prices print only outside bin-slip mode, and only when printToT is 6 or the part
            ' number starts with "-". Lines with zero cost show no price.
            If (printToT = 6 And P = 0) Or (Mid(ivlist0(J).partnum0, 1, 1) = "-" And P = 0) Then
                If Val(ivlist0(J).cost0) <> 0 Then
                    PrintText(e, A, 630, m, False)
                    ' The tax column shows either the tax amount or the tax percentage, depending
                    ' on the setup flag.
                    If CompSetup0.OPrintTaxPrice0 = "1" Then
                        PrintText(e, C, 675, m, False)
                    Else
                        PrintText(e, Val(ivlist0(J).tax0).ToString & "%", 670, m, False)
                    End If
                    If CompSetup0.OprintExTax0 = "1" Then
                        PrintText(e, B, 768, m, False)
                    Else
                        PrintText(e, D, 768, m, False)

                    End If
                End If

            Else
                If P = 1 Then
                    If Trim(ivlist0(J).FileName0) <> "" And CInt(Val(ivlist0(J).recordNum0)) > 0 Then

                        o = Trim(ivlist0(J).FileName0)

                        ' Loads the linked part record into partrec0 from the line's file name
                        ' plus ".Pbr", so the printed part number comes from the part file rather
                        ' than from the order line.
                        loadone(o & ".Pbr", 0, Val(ivlist0(J).recordNum0), 1, 448)
                        PrintText(e, partrec0.partnum0, 550, m, True)
                    End If
                    PrintText(e, ivlist0(J).bin0, 768, m, False)

                End If
            End If

            PFontSize = 10

            ' When OprintNoPart0 is "1", part numbers are left out for lines linked to a part file
            ' or starting with ">". Other lines print the number and name joined together.
            If CompSetup0.OprintNoPart0 = "1" Then
                If Trim(ivlist0(J).FileName0) <> "" Or Mid(ivlist0(J).partnum0, 1, 1) = ">" Then
                    Rub = RTrim(ivlist0(J).partname0)
                    TextLongprint(e, Rub, n, 80, m, 2, 12, 0)
                Else
                    Rub = RTrim(ivlist0(J).partnum0 & ivlist0(J).partname0)
                    TextLongprint(e, Rub, n, 80, m, 2, 12, 0)
                End If
            Else
                If Trim(ivlist0(J).FileName0) <> "" Or Mid(ivlist0(J).partnum0, 1, 1) = ">" Then
                    ' A separate part-number column is used only when the option is on and the
                    ' number measures under 100 units wide. Otherwise the number and name share
                    ' one wrapped description.
                    If CompSetup0.OColumnPart0 = "1" And TextWidth(e, RTrim(ivlist0(J).partnum0)) < 100 Then
                        PrintText(e, ivlist0(J).partnum0, 80, m, True)
                        TextLongprint(e, RTrim(ivlist0(J).partname0), n - 100, 180, m, 2, 12, 0)
                    Else
                        Rub = RTrim(Trim(ivlist0(J).partnum0) & "  " & ivlist0(J).partname0)
                        TextLongprint(e, Rub, n, 80, m, 2, 12, 180)
                    End If
                Else
                    Rub = RTrim(ivlist0(J).partnum0 & ivlist0(J).partname0)
                    TextLongprint(e, Rub, n, 80, m, 2, 12, 0)
                End If
            End If

            PFontBold = False
            PForeColor = Color.Black

            ' Adds a 4-unit gap after each row.
            m = m + 4
            ' If the page is full and rows remain, bottom is set to 0 and the method returns with
            ' J at the last row printed. This tells the caller to start another page. When the
            ' loop ends normally, bottom is left unchanged.
            If m > bottom And J < CInt(Val(IvTopRec0.PageLen0)) Then
                bottom = 0
                Exit Sub
            End If
        Loop
        Exit Sub
fault:
        MsgBox("An error Printing was made")
    End Sub

End Class
