' Prints a purchase-order style form through the shared Printing helper object. PrintcutformData
' draws the optional letterhead and boxes, prints the centred heading, and hands the line items to
' printOrderbody. Depending on what that call leaves in Q, it either prints "TOTAL ON NEXT PAGE"
' and advances pageNum, or prints the last-page footer with totals, notes, signature line and
' "To:" address, then resets pageNum to 0. PrintsmallformBoxs independently draws a ruled box
' layout. Both routines change the Printing font and colour properties, which persist between
' calls, so each one restores a default before it returns.
Imports EaseCommunication
Imports C1.C1Excel
Imports EaseWinControl

Partial Public Class listForm
    Inherits Form

    ''' <summary>
    ''' Called once per printed page; e is the page's print-event argument and is passed unchanged
    ''' to every Printing call.
    ''' </summary>
    Sub PrintcutformData(ByVal e As Object)
        Dim SS As String

        ' SS starts as a single space, is passed to OrderStatus, and is later used as the prefix
        ' of the " Total " and " No. = " labels.
        SS = " "
        ' Either the company setup flag or exportboxs = 1 forces the letterhead, and on the next
        ' test the boxes, to be drawn.
        If Val(CompSetup0.OprintLhead0) = 1 Or exportboxs = 1 Then
            PrintLetterhead(e)
        End If
        'box shape
        If Val(CompSetup0.OprintBox0) = 1 Or exportboxs = 1 Then
            PrintcutformBoxs(e)
        End If
        ' Heading font: 16 point bold in the configured printer font, black, no italic or
        ' underline.
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        Printing.PFontSize = 16
        Printing.PFontBold = True
        Printing.PFontItalic = False
        Printing.PFontUnderline = False
        Printing.PForeColor = Color.Black

        OrderStatus(SS)
        Dim l, w As Integer
        Dim t As String
        Dim chkdate As Double
        ' Centres Rub in a 250-unit span that starts at HEAD0(1).width0. For example, a width of
        ' 100 gives an offset of (250 - 100) / 2 = 75. The text sits 5 units below
        ' HEAD0(1).height0.
        w = Printing.TextWidth(e, Rub)
        Printing.PrintText(e, Rub, CInt(Val(HEAD0(1).width0) + (250 - w) / 2), CInt(Val(HEAD0(1).height0)) + 5, True)

        ' Q is set to 690 before the body is printed; printOrderbody receives it and the result is
        ' tested right after.
        Q = 690
        printOrderbody(e, SS, Q)
        ' When Q comes back 0, only the page counter advances and control falls through to the
        ' "TOTAL ON NEXT PAGE" line at the end. Every path of the Else branch exits early instead.
        If Q = 0 Then
            pageNum += 1
        Else
            ' When P = 1, only the font is restored and pageNum cleared, so no totals or footer
            ' are printed.
            If P = 1 Then
                Printing.PFontSize = 10
                Printing.PFontName = Trim(CompSetup0.PrintFont0)
                Printing.PFontBold = False
                Printing.PFontItalic = False
                pageNum = 0
                Exit Sub
            End If

            ' The tax and total figures are printed only when printToT equals 6. Tax and total
            ' appear once at y 725 and 740, then again in the block from y 775 down.
            If printToT = 6 Then
                Printing.PFontSize = 11
                l = 725

                t = taxL & " Total"
                Printing.PrintText(e, t, 625, l, False)
                t = Format(Val(IvTopRec0.invtaxtot0), "currency")
                Printing.PrintText(e, t, 768, l, False)
                l += 15
                t = "Total With " & taxL
                Printing.PrintText(e, t, 625, l, False)
                t = Format(Val(IvTopRec0.invTotal0), "currency")
                Printing.PrintText(e, t, 768, l, False)

                l = 775
                t = "Ex-" & taxL & " Total"
                Printing.PrintText(e, t, 625, l, False)
                ' Ex-tax total is invTotal0 minus invtaxtot0. For example, 110 - 10 prints as 100
                ' in currency format.
                t = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.invtaxtot0), "currency")
                Printing.PrintText(e, t, 768, l, False)

                l += 19
                t = taxL & " Total"
                Printing.PrintText(e, t, 625, l, False)
                t = Format(Val(IvTopRec0.invtaxtot0), "currency")
                Printing.PrintText(e, t, 768, l, False)
                l += 19
                t = "Total With " & taxL
                Printing.PrintText(e, t, 625, l, False)
                t = Format(Val(IvTopRec0.invTotal0), "currency")
                Printing.PrintText(e, t, 768, l, False)
                l += 19

                ' This branch is taken when something was paid or the status is "P" or "C".
                ' Otherwise only SS & " Total " with invTotal0 - PartPaid0 is printed at y 860.
                If Val(IvTopRec0.PartPaid0) <> 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                    ' Statuses "P" and "C" show the whole invTotal0 as the filled or credited
                    ' amount and print an outstanding total of 0.
                    If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                        If IvTopRec0.Stat0 = "P" Then
                            t = "Filled Amount"
                            Printing.PrintText(e, t, 625, l, False)
                        End If
                        If IvTopRec0.Stat0 = "C" Then
                            t = "Credited Amount"
                            Printing.PrintText(e, t, 625, l, False)
                        End If

                        t = Format(Val(IvTopRec0.invTotal0), "currency")
                        Printing.PrintText(e, t, 768, l, False)
                        l = 860

                        t = "Outstanding Total "
                        Printing.PrintText(e, t, 625, l, False)
                        t = Format(0, "currency")
                        Printing.PrintText(e, t, 768, l, False)
                    Else
                        ' Partly paid with any other status: PartPaid0 is shown as the amount. Its
                        ' label is printed only for "N", "D" ("Filled") or "R" ("Credited").
                        If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                            t = "Filled Amount"
                            Printing.PrintText(e, t, 625, l, False)
                        End If
                        If IvTopRec0.Stat0 = "R" Then
                            t = "Credited Amount"
                            Printing.PrintText(e, t, 625, l, False)
                        End If

                        t = Format(Val(IvTopRec0.PartPaid0), "currency")
                        Printing.PrintText(e, t, 768, l, False)
                        l = 860

                        ' InStr searches for Stat0 inside "NRD", so any substring matches,
                        ' including an empty status, which InStr reports at position 1.
                        If (InStr("NRD", IvTopRec0.Stat0) > 0) Then
                            t = "Outstanding Total "
                            Printing.PrintText(e, t, 625, l, False)
                        Else
                            t = SS & " Total "
                            Printing.PrintText(e, t, 625, l, False)
                        End If
                        ' The outstanding amount is the total less the part payment. For example,
                        ' 500 - 200 prints 300.
                        t = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                        Printing.PrintText(e, t, 768, l, False)
                    End If
                Else
                    l = 860
                    t = SS & " Total "
                    Printing.PrintText(e, t, 625, l, False)
                    t = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                    Printing.PrintText(e, t, 768, l, False)
                End If
            End If

            Printing.PFontSize = 10

            l = 775
            ' The spare field and the code field each get a 140-wide column, at x 15 and x 160.
            ' Each has its caption at y 775 and its value 16 below, both centred by half the
            ' leftover width. For example, a text width of 60 gives an offset of 40, so the text
            ' starts at x 55.
            If CompSetup0.OPrintSpare0 = "1" And Trim(IvTopRec0.spare10) <> "" Then
                Dim w2 As Single
                w2 = Printing.TextWidth(e, Trim(AllSetup0.OrdSpareName0))
                w = (140 - w2) / 2
                Printing.PrintText(e, Trim(AllSetup0.OrdSpareName0), 15 + w, l, True)
                w2 = Printing.TextWidth(e, Trim(IvTopRec0.spare10))
                w = (140 - w2) / 2
                Printing.PrintText(e, Trim(IvTopRec0.spare10), 15 + w, l + 16, True)
            End If

            If CompSetup0.OPrintCode0 = "1" And Trim(IvTopRec0.code0) <> "" Then
                Dim w2 As Single
                w2 = Printing.TextWidth(e, Trim(AllSetup0.OrdCodeName0))
                w = (140 - w2) / 2
                Printing.PrintText(e, Trim(AllSetup0.OrdCodeName0), 160 + w, l, True)
                w2 = Printing.TextWidth(e, Trim(IvTopRec0.code0))
                w = (140 - w2) / 2
                Printing.PrintText(e, Trim(IvTopRec0.code0), 160 + w, l + 16, True)
            End If

            l = 815

            Printing.PFontSize = 10
            ' Record number, built from the IPre0 prefix plus the trimmed record number, and the
            ' supplier number share one line at y 815. The supplier name goes 15 below.
            t = SS & " No. = " & IvTopRec0.IPre0 & Trim(IvTopRec0.recordnum0) & "  :   Supplier No. = " & Trim(IvTopRec0.Actnum0)
            Printing.PrintText(e, t, 18, l, True)
            t = "Supplier Name = " & IvTopRec0.name0
            Printing.PrintText(e, t, 18, l + 15, True)

            Printing.TextLongprint(e, CompSetup0.ordnote10, 300, 470, 1005, 3, 12, 0)
            Printing.TextLongprint(e, CompSetup0.ordnote20, 300, 470, 1045, 3, 12, 0)

            Printing.PFontBold = True

            l = 846
            Printing.PFontSize = 10
            Printing.PFontBold = True

            If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                ' Staff0 is converted with Val and used directly as the User0 index, so a value
                ' outside the array bounds raises an exception here.
                t = "Goods Ordered By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0) & "  :  Signature."
                Printing.PrintText(e, t, 18, 955, True)
            End If
            If IvTopRec0.Stat0 = "Q" Then

                t = "P & A is Requested By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
                Printing.PrintText(e, t, 18, 955, True)
            End If
            If IvTopRec0.Stat0 = "R" Then
                t = "Goods Returned By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
                Printing.PrintText(e, t, 18, 955, True)
                Printing.PFontBold = False
            End If
            If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then

                ' Builds a day count that treats a year as 360 days and a month as 30, then adds
                ' term0. For example, IYear0 10, IMonth0 3 and term0 14 give 3600 + 90 + 14 =
                ' 3704. Then either 30 is added (md0 = "M") or IDay0 is added.
                chkdate = Val(IvTopRec0.IYear0) * 360 + Val(IvTopRec0.IMonth0) * 30 + Val(IvTopRec0.term0)

                If IvTopRec0.md0 = "M" Then
                    chkdate = chkdate + 30
                Else
                    chkdate = chkdate + Val(IvTopRec0.IDay0)
                End If

                ' Past that count, the overdue note is printed, in red only when OblueBox0 = 1,
                ' and the colour is reset to black straight after. Otherwise the not-filled note
                ' is printed.
                If todaynumber > chkdate Then
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                        If Val(CompSetup0.OblueBox0) = 1 Then
                            Printing.PForeColor = Color.Red
                        End If
                        Printing.TextLongprint(e, CompSetup0.OrdOverDueNote0, 425, 18, l, 2, 12, 0)
                        Printing.PForeColor = Color.Black
                    End If
                Else
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                        Printing.TextLongprint(e, CompSetup0.notfillNote0, 425, 18, l, 2, 12, 0)
                    End If
                End If
            End If
            ' "P" and "Q" statuses print their own fixed note at the same position as the overdue
            ' and not-filled notes.
            If IvTopRec0.Stat0 = "P" Then
                Printing.TextLongprint(e, CompSetup0.FilledNote0, 425, 18, l, 2, 12, 0)
            End If
            If IvTopRec0.Stat0 = "Q" Then
                Printing.TextLongprint(e, "NOTE: This is NOT an Order, only a Price and Availability request. ", 425, 18, l, 2, 12, 0)
            End If


            Printing.PFontBold = False

            Printing.PFontSize = 12

            Printing.PFontName = Trim(CompSetup0.PrintFont0)
            Printing.PFontBold = False
            Printing.PFontItalic = False

            'printing SUPPLIER DETAILS
            l = 1000
            ' Three HEAD0 text lines are printed under "To:" at 18-unit spacing, from y 1018 to
            ' 1054.
            t = "To:"
            Printing.PrintText(e, t, 65, l, True)
            l += 18
            t = Trim(HEAD0(1).textdata0)
            Printing.PrintText(e, t, 100, l, True)
            l += 18
            t = Trim(HEAD0(2).textdata0)
            Printing.PrintText(e, t, 100, l, True)
            l += 18
            t = Trim(HEAD0(3).textdata0)
            Printing.PrintText(e, t, 100, l, True)

            ' Clearing pageNum on the final page lets the next document start counting from 0.
            pageNum = 0
            Exit Sub
        End If

        ' Reached only when printOrderbody left Q at 0.
        Printing.PFontSize = 10
        t = "TOTAL ON NEXT PAGE"
        Printing.PrintText(e, t, 470, 860, True)

    End Sub

    ''' <summary>
    ''' Draws only lines and rectangles, in royal blue when OblueBox0 = 1, and resets the colour to
    ''' black at the end. Outer frames use a 0.8 pen and inner dividers a 0.4 pen.
    ''' </summary>
    Sub PrintsmallformBoxs(ByVal e As Object)

        If Val(CompSetup0.OblueBox0) = 1 Then
            Printing.PForeColor = Color.RoyalBlue
        End If
        'border box
        Printing.PDrawWidth = 0.8
        ' Border box: 260 wide and 34 high, starting 5 left of HEAD0(1).width0.
        Printing.PrintRectangle(e, Val(HEAD0(1).width0) - 5, Val(HEAD0(1).height0), 260, 34, 0, 5)
        'Ship Address Box
        Printing.PrintRectangle(e, 15, 225, 455, 100, 0, 5)
        'PO num box
        Printing.PrintRectangle(e, 485, 200, 285, 150, 0, 0)
        Printing.PDrawWidth = 0.4

        ' Five horizontal rules at 25-unit steps split the 150-high box at y 200 into six rows.
        ' The vertical rule at x 630 splits it into two columns.
        Printing.PrintLine(e, 485, 225, 770, 225)
        Printing.PrintLine(e, 485, 250, 770, 250)
        Printing.PrintLine(e, 485, 275, 770, 275)
        Printing.PrintLine(e, 485, 300, 770, 300)
        Printing.PrintLine(e, 485, 325, 770, 325)

        Printing.PrintLine(e, 630, 200, 630, 350)

        Printing.PDrawWidth = 0.8
        ' Item area from y 367 to 700. Vertical rules at x 75, 550, 630 and 675 start at y 380 and
        ' divide it into five columns.
        Printing.PrintRectangle(e, 15, 367, 755, 333, 0, 0)
        Printing.PDrawWidth = 0.4

        Printing.PrintLine(e, 75, 380, 75, 700)
        Printing.PrintLine(e, 550, 380, 550, 700)
        Printing.PrintLine(e, 630, 380, 630, 700)
        Printing.PrintLine(e, 675, 380, 675, 700)

        Printing.PDrawWidth = 0.8
        ' Lower box from y 700 to 810, split at x 460.
        Printing.PrintRectangle(e, 15, 700, 755, 110, 0, 0)

        Printing.PrintLine(e, 460, 700, 460, 810)



        Printing.PDrawWidth = 0.4


        ' The left part's top strip, y 700 to 740, is cut at x 163 and 311 into three cells about
        ' 148 wide.
        Printing.PrintLine(e, 15, 740, 460, 740)

        Printing.PrintLine(e, 163, 700, 163, 740)
        Printing.PrintLine(e, 311, 700, 311, 740)

        ' The right part is cut at y 785 and again at x 630.
        Printing.PrintLine(e, 460, 785, 770, 785)

        Printing.PrintLine(e, 630, 700, 630, 810)

        Printing.PDrawWidth = 0.8

        ' reply
        Printing.PrintRectangle(e, 20, 357, 742, 21, 0, 4)

        Printing.PDrawWidth = 0.5

        ' A 5-point text line at y 1095 near the page foot.
        Printing.PFontSize = 5
        Dim ss As String
        ss = "Software Copyright www.garronex.example"
        Printing.PrintText(e, ss, 15, 1095, True)

        Printing.PFontSize = 10
        ' Two ">" marks at x -4, level with the top of the item area (y 370) and the lower box (y
        ' 780).
        ss = ">"
        Printing.PrintText(e, ss, -4, 370, True)

        ss = ">"
        Printing.PrintText(e, ss, -4, 780, True)

        ' Font name and colour are restored so that later text prints in the configured font and
        ' in black.
        Printing.PFontName = Trim(CompSetup0.PrintFont0)

        Printing.PForeColor = Color.Black

    End Sub


End Class
