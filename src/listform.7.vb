' Draws printed order forms onto a print page object through the shared Printing helper. There is
' a standard full-page layout (frame plus data) and a cut-off layout frame with a dotted tear
' line. PrintSTDformData drives the standard page in this order: optional letterhead and box
' frame, heading text centred in the top box, then the body through printOrderbody with a Y
' position passed by reference. The value that comes back decides between a "total on next page"
' marker and the full totals, notes and signature block. Pen width, colour and font are Printing
' properties that persist between calls, which is why each routine resets them as it goes. pageNum
' is shared page state, set back to 0 once an order's last page is printed.
Imports System.Runtime.InteropServices
Imports C1.Win.C1Spell
Imports RareFind.DigitalDocumentCreation
Imports Outlook = Microsoft.Office.Interop.Outlook
Partial Public Class listForm
    Inherits Form

    ''' <summary>
    ''' Draws the fixed frame of the standard form: a header box anchored at HEAD0(1), the
    ''' order/delivery and customer boxes, the item grid, the totals box and a notes box. Before
    ''' each group, PDrawWidth is set to 0.8 for outlines and 0.4 for inner dividers. Because the
    ''' pen width persists, every later line uses whichever width was set last.
    ''' </summary>
    Sub PrintSTDformBoxs(ByVal e)
        '###########################################################BOXS


        If Val(CompSetup0.OblueBox0) = 1 Then
            Printing.PForeColor = Color.RoyalBlue
        End If
        Printing.PDrawWidth = 0.8
        '********************************************************************************
        'TopBoxs and lines
        '********************************************************************************
        'SO and date
        Printing.PrintRectangle(e, Val(HEAD0(1).width0) - 5, Val(HEAD0(1).height0), 260, 34, 0, 5)
        'Delivery Post & Order info 
        Printing.PrintRectangle(e, 15, 225, 455, 100, 0, 5)
        'Customer Box
        Printing.PrintRectangle(e, 485, 200, 285, 150, 0, 0)
        Printing.PDrawWidth = 0.4
        ' Five rules at 25-unit steps from 225 to 325 split the customer box (y 200 to 350) into
        ' six rows. The vertical line at x 630 then splits it into two columns.
        Printing.PrintLine(e, 485, 225, 770, 225)
        Printing.PrintLine(e, 485, 250, 770, 250)
        Printing.PrintLine(e, 485, 275, 770, 275)
        Printing.PrintLine(e, 485, 300, 770, 300)
        Printing.PrintLine(e, 485, 325, 770, 325)
        Printing.PrintLine(e, 630, 200, 630, 350)


        '********************************************************************************
        'midBox and lines
        '********************************************************************************
        Printing.PDrawWidth = 0.8
        Printing.PrintRectangle(e, 15, 367, 755, 478, 0, 0)
        Printing.PDrawWidth = 0.4
        ' The column dividers start at y 380, just below the heading strip (357 plus 21 = 378).
        ' They end at 845, the grid bottom (367 plus 478).
        Printing.PrintLine(e, 75, 380, 75, 845)
        Printing.PrintLine(e, 550, 380, 550, 845)
        Printing.PrintLine(e, 630, 380, 630, 845)
        Printing.PrintLine(e, 675, 380, 675, 845)
        ' The heading strip is drawn after the dividers, so it is laid over their top ends.
        Printing.PDrawWidth = 0.8
        'MID BOX Rub out box
        Printing.PrintRectangle(e, 20, 357, 742, 21, 0, 4)
        '********************************************************************************
        'totals Box and lines
        '********************************************************************************
        'totl Box
        Printing.PrintRectangle(e, 460, 845, 310, 130, 0, 0)
        ' The totals box spans y 845 to 975. The four rules below are 26 apart, giving five rows,
        ' which matches the Y += 26 steps starting at 850 in PrintSTDformData.
        Printing.PDrawWidth = 0.4
        'Lines
        Printing.PrintLine(e, 460, 871, 770, 871)
        Printing.PrintLine(e, 460, 897, 770, 897)
        Printing.PrintLine(e, 460, 923, 770, 923)
        Printing.PrintLine(e, 460, 949, 770, 949)
        'Line
        Printing.PrintLine(e, 630, 845, 630, 975)

        '********************************************************************************
        'second last Box
        '********************************************************************************
        Printing.PDrawWidth = 0.8
        ' The notes box runs from y 855 to 972. Its top band (855 to 895) is split at x 158 and
        ' 301 into three columns about 143 wide. The spare and code values in PrintSTDformData are
        ' centred in 140-wide slots starting at x 15 and x 160 to fit these columns.
        Printing.PrintRectangle(e, 15, 855, 430, 117, 0, 5)
        Printing.PDrawWidth = 0.4
        Printing.PrintLine(e, 15, 895, 445, 895)
        Printing.PrintLine(e, 158, 855, 158, 895)
        Printing.PrintLine(e, 301, 855, 301, 895)

        '********************************************************************************
        'software Company
        '********************************************************************************
        Printing.PDrawWidth = 0.5
        ' The footer uses a 5-point font at the page's left edge, near y 1095.
        Printing.PFontSize = 5
        Printing.PrintText(e, "Software Copyright www.garronex.com.au", 0, 1095, True)

        '********************************************************************************
        'Page >< marks
        '********************************************************************************
        Printing.PFontSize = 10
        ' These margin marks sit at x -4, just left of the frame, level with the grid top and
        ' lower down the page.
        Printing.PrintText(e, ">", -4, 370, True)
        Printing.PrintText(e, ">", -4, 780, True)

        'set again
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        ' Restores black and size 8 with the setup font, so text printed after the frame does not
        ' inherit the blue colour or the 10-point size.
        Printing.PForeColor = Drawing.Color.Black
        Printing.PFontSize = 8

        '****EOF Boxs
    End Sub

    ''' <summary>
    ''' Prints one page of the standard form. The body may end the page early. The P flag can stop
    ''' printing before the totals. Otherwise it prints totals, spare and code fields, signature
    ''' text, the two setup notes and a status note.
    ''' </summary>
    Sub PrintSTDformData(ByVal e)
        ' ordR starts as a single space and is filled by OrderStatus. It is later used as the
        ' prefix of the final "Total" label.
        Dim ordR As String = " "

        '###########################################################DATA
        'letherhead     
        If Val(CompSetup0.OprintLhead0) = 1 Or exportboxs = 1 Then
            ' The letterhead and box frame print when their setup flag is 1. They also print
            ' whenever exportboxs is 1, whatever the setup says.
            Call PrintLetterhead(e)
        End If

        'boxes
        If Val(CompSetup0.OprintBox0) = 1 Or exportboxs = 1 Then
            Call PrintSTDformBoxs(e)
        End If

        'set back 
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        Printing.PFontSize = 16
        Printing.PFontBold = True
        Printing.PFontItalic = False
        Printing.PFontUnderline = False
        Printing.PForeColor = Color.Black
        'get message
        Call OrderStatus(ordR)
        '***********************************************************************************
        'Top BOx Printing
        '***********************************************************************************
        Dim C As Integer
        ' Centres the heading text. For example, with width0 = 120 and text 90 wide, x = 120 +
        ' (250 - 90) / 2 = 200.
        C = Printing.TextWidth(e, Rub)
        Printing.PrintText(e, Rub, Val(HEAD0(1).width0) + (250 - C) / 2, CInt(Val(HEAD0(1).height0)) + 5, True)

        '***********************************************************************************
        'Body Printing
        '***********************************************************************************
        'print Body
        Q = 810
        'pass by ref, replaces myY for the print line
        Call printOrderbody(e, ordR, Q)


        '***********************************************************************************
        'Bottom OF page
        '***********************************************************************************

        Dim oo As Double
        Dim Y As Integer
        Dim T As String

        'on next page Cond
        If Q = 0 Then
            ' printOrderbody starts from Q = 810 and writes back into Q. A result of 0 means the
            ' items did not fit, so only the carry-over message is printed and pageNum advances.
            pageNum = pageNum + 1
            T = "TOTAL ON NEXT PAGE"
            Printing.PrintText(e, T, 470, 880, True)
        Else
            ' When P is 1, the routine resets the font, zeroes pageNum and leaves before any
            ' totals, notes or signature text are printed.
            If P = 1 Then

                Printing.PFontSize = 10
                Printing.PFontName = Trim(CompSetup0.PrintFont0)
                Printing.PFontBold = False
                Printing.PFontItalic = False
                'CHANGE BACK TO 0 I DON"T KNOW WHAT GOT MUCKED UP
                pageNum = 0

                Exit Sub
            Else
                '6 Total on next page
                If printToT = 6 Then
                    'TOTAL bottom of invoice
                    Printing.PFontSize = 12
                    ' Totals print at y 850, 876 and 902, inside the rows drawn by the totals box.
                    ' Labels go at x 625 and amounts at x 768, with the final False argument.
                    Y = 850
                    T = "Ex-" & taxL & " Total"
                    Printing.PrintText(e, T, 625, Y, False)
                    ' The ex-tax figure is invTotal minus invtaxtot, e.g. 110 - 10 gives 100. The
                    ' "currency" format follows the current culture's currency style.
                    T = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.invtaxtot0), "currency")
                    Printing.PrintText(e, T, 768, Y, False)

                    Y += 26

                    T = taxL & " Total"
                    Printing.PrintText(e, T, 625, Y, False)
                    T = Format(Val(IvTopRec0.invtaxtot0), "currency")
                    Printing.PrintText(e, T, 768, Y, False)

                    Y += 26

                    T = "Total With " & taxL
                    Printing.PrintText(e, T, 625, Y, False)
                    T = Format(Val(IvTopRec0.invTotal0), "currency")
                    Printing.PrintText(e, T, 768, Y, False)

                    Y += 26

                    ' A part payment or status P/C adds two more lines. Otherwise only the
                    ' outstanding-total line is added, one row lower.
                    If Val(IvTopRec0.PartPaid0) <> 0 Or IvTopRec0.stat0 = "P" Or IvTopRec0.stat0 = "C" Then

                        ' For status P or C, the whole invoice total is shown as filled or
                        ' credited, and the outstanding total is printed as zero.
                        If IvTopRec0.stat0 = "P" Or IvTopRec0.stat0 = "C" Then
                            If IvTopRec0.stat0 = "P" Then
                                T = "Filled Amount"
                                Printing.PrintText(e, T, 625, Y, False)
                            End If

                            If IvTopRec0.stat0 = "C" Then
                                T = "Credited Amount"
                                Printing.PrintText(e, T, 625, Y, False)
                            End If
                            T = Format(Val(IvTopRec0.invTotal0), "currency")
                            Printing.PrintText(e, T, 768, Y, False)

                            Y += 25
                            T = "Outstanding Total "
                            Printing.PrintText(e, T, 625, Y, False)
                            T = Format(0, "currency")
                            Printing.PrintText(e, T, 768, Y, False)
                        Else
                            ' For a part payment, only N/D and R get a label. Any other status
                            ' prints the paid amount with no label. The outstanding figure is
                            ' total minus paid, e.g. 500 - 200 gives 300.
                            If IvTopRec0.stat0 = "N" Or IvTopRec0.stat0 = "D" Then
                                T = "Filled Amount"
                                Printing.PrintText(e, T, 625, Y, False)
                            End If

                            If IvTopRec0.stat0 = "R" Then
                                T = "Credited Amount"
                                Printing.PrintText(e, T, 625, Y, False)
                            End If

                            T = Format(Val(IvTopRec0.PartPaid0), "currency")
                            Printing.PrintText(e, T, 768, Y, False)
                            Y += 25
                            T = ordR & " Total "
                            Printing.PrintText(e, T, 625, Y, False)
                            T = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                            Printing.PrintText(e, T, 768, Y, False)
                        End If

                    Else
                        ' Here Y moves from 928 to 953. The label therefore lands in the fifth row
                        ' and the fourth row stays empty. With PartPaid at 0, the printed amount
                        ' equals invTotal.
                        Y += 25
                        T = ordR & " Total "
                        Printing.PrintText(e, T, 625, Y, False)
                        T = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                        Printing.PrintText(e, T, 768, Y, False)
                    End If
                End If


                Printing.PFontSize = 10
                '************Print code and Spare

                Y = 860

                'printing spare10
                If CompSetup0.OPrintSpare0 = "1" And Trim(IvTopRec0.spare10) <> "" Then
                    Dim WW As Single
                    Dim twd As Single
                    WW = 140
                    T = Trim(AllSetup0.OrdSpareName0)
                    twd = Printing.TextWidth(e, T)
                    ' C is an Integer, so (140 - width) / 2 is rounded. For example, a 61-wide
                    ' label gives 39.5, which rounds to 40, so x = 55.
                    C = (WW - twd) / 2
                    T = Trim(AllSetup0.OrdSpareName0)
                    Printing.PrintText(e, T, 15 + C, Y, True)

                    WW = 140
                    T = Trim(IvTopRec0.spare10)
                    twd = Printing.TextWidth(e, T)
                    C = (WW - twd) / 2
                    T = Trim(IvTopRec0.spare10)
                    Printing.PrintText(e, T, 15 + C, Y + 16, True)
                End If

                ' The code field uses the same centring as the spare field, but in the second
                ' column starting at x 160. Its label and value sit 16 units apart.
                If CompSetup0.OPrintCode0 = "1" And Trim(IvTopRec0.code0) <> "" Then

                    Dim WW As Single
                    Dim twd As Single
                    WW = 140
                    T = Trim(AllSetup0.OrdCodeName0)
                    twd = Printing.TextWidth(e, T)
                    C = (WW - twd) / 2
                    T = Trim(AllSetup0.OrdCodeName0)
                    Printing.PrintText(e, T, 160 + C, Y, True)

                    WW = 140
                    T = Trim(IvTopRec0.code0)
                    twd = Printing.TextWidth(e, T)
                    C = (WW - twd) / 2
                    T = Trim(IvTopRec0.code0)
                    Printing.PrintText(e, T, 160 + C, Y + 16, True)
                End If

                'SPARE
                'printing criteria
                Printing.PFontBold = True
                If IvTopRec0.stat0 = "N" Or IvTopRec0.stat0 = "D" Then
                    ' The staff name is looked up by using Val(Staff0) as an index into User0. The
                    ' signature line goes at y 955 in bold.
                    T = "Goods Ordered By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0) & "  :  Signature."
                    Printing.PrintText(e, T, 18, 955, True)

                End If
                If IvTopRec0.stat0 = "Q" Then
                    T = "P & A is Requested By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
                    Printing.PrintText(e, T, 18, 955, True)

                End If
                If IvTopRec0.stat0 = "R" Then
                    T = "Goods Returned By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0) & "  :  Signature."
                    Printing.PrintText(e, T, 18, 955, True)

                    Printing.PFontBold = False
                End If

                'NOTES TOP
                Y = 895
                Printing.PFontSize = 10
                ' Both setup notes are printed with TextLongprint inside a 425-wide area from x
                ' 18. They start at y 895 and y 920.
                Printing.TextLongprint(e, CompSetup0.ordnote10, 425, 18, Y, 2, 12, 0)

                'NOTES BOTTOM
                Y = 920
                Printing.PFontSize = 10
                Printing.TextLongprint(e, CompSetup0.ordnote20, 425, 18, Y, 2, 12, 0)

                Printing.PFontBold = True

                'not filled note
                Y = 985

                Printing.PFontSize = 10
                If IvTopRec0.stat0 = "N" Or IvTopRec0.stat0 = "D" Then
                    ' Builds a comparable day count from a 360-day year with 30-day months, plus
                    ' the term. Status M adds a flat 30, and other statuses add the day. Example:
                    ' year 10, month 3, term 14 and day 5 give 3600 + 90 + 14 + 5 = 3709. If
                    ' todaynumber is larger, the overdue note prints instead of the not-filled
                    ' note.
                    oo = (Val(IvTopRec0.IYear0) * 360) + (Val(IvTopRec0.IMonth0) * 30) + (Val(IvTopRec0.term0))
                    If IvTopRec0.md0 = "M" Then
                        oo = oo + 30
                    Else
                        oo = oo + Val(IvTopRec0.IDay0)
                    End If
                    If todaynumber > oo Then
                        If Val(CompSetup0.OblueBox0) = 1 Then
                            ' The overdue note turns red only when the blue-box colour option is
                            ' on. The colour goes back to black right after.
                            Printing.PForeColor = Color.Red
                        End If
                        Printing.TextLongprint(e, "NOTE: " & CompSetup0.OrdOverDueNote0, 425, 18, Y, 2, 12, 0)
                        Printing.PForeColor = Color.Black
                    Else
                        Printing.TextLongprint(e, "NOTE: " & CompSetup0.notfillNote0, 425, 18, Y, 2, 12, 0)

                    End If
                End If
                ' Status Q prints a fixed note, and status P prints the setup's filled note. Both
                ' go at y 985 with the same wrapping as the other notes.
                If IvTopRec0.stat0 = "Q" Then Printing.TextLongprint(e, "NOTE: This is NOT an Order, only a Price and Availability request. ", 425, 18, Y, 2, 12, 0)
                If IvTopRec0.stat0 = "P" Then Printing.TextLongprint(e, "NOTE: " & CompSetup0.FilledNote0, 425, 18, Y, 2, 12, 0)
                Printing.PFontBold = False

                Printing.PFontSize = 10
                'bottom of page
                Printing.PFontName = Trim(CompSetup0.PrintFont0)
                Printing.PFontBold = False
                Printing.PFontItalic = False

                ' Zeroing pageNum marks the order's last page as done, so the next order starts
                ' its own page count.
                pageNum = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws the cut-off variant of the frame. The top boxes match the standard form. The item grid
    ''' is shorter, ending at y 720, and the totals box is a single 40-high row. Below a dotted tear
    ''' line at 765 come a notes box, a signature box and two boxes from y 995 to 1085.
    ''' </summary>
    Sub PrintcutformBoxs(ByVal e)
        '###########################################################BOXS

        If Val(CompSetup0.OblueBox0) = 1 Then
            Printing.PForeColor = Color.RoyalBlue
        End If
        Printing.PDrawWidth = 0.8
        '********************************************************************************
        'TopBoxs and lines
        '********************************************************************************
        'SO and date
        Printing.PrintRectangle(e, Val(HEAD0(1).width0) - 5, Val(HEAD0(1).height0), 260, 34, 0, 5)
        'Delivery Post & Order info 
        Printing.PrintRectangle(e, 15, 225, 455, 100, 0, 5)
        'Customer Box
        Printing.PrintRectangle(e, 485, 200, 285, 150, 0, 0)
        Printing.PDrawWidth = 0.4
        Printing.PrintLine(e, 485, 225, 770, 225)
        Printing.PrintLine(e, 485, 250, 770, 250)
        Printing.PrintLine(e, 485, 275, 770, 275)
        Printing.PrintLine(e, 485, 300, 770, 300)
        Printing.PrintLine(e, 485, 325, 770, 325)
        Printing.PrintLine(e, 630, 200, 630, 350)
        '********************************************************************************
        'midBox and lines
        '********************************************************************************
        Printing.PDrawWidth = 0.8
        ' The grid spans y 367 to 720 (367 plus 353). The four column dividers below stop at 720
        ' to match.
        Printing.PrintRectangle(e, 15, 367, 755, 353, 0, 0)
        Printing.PDrawWidth = 0.4
        Printing.PrintLine(e, 75, 380, 75, 720)
        Printing.PrintLine(e, 550, 380, 550, 720)
        Printing.PrintLine(e, 630, 380, 630, 720)
        Printing.PrintLine(e, 675, 380, 675, 720)

        '********************************************************************************
        'totals Box and lines
        '********************************************************************************
        'totl Box
        Printing.PDrawWidth = 0.8
        Printing.PrintRectangle(e, 460, 720, 310, 40, 0, 0)

        'Line
        Printing.PrintLine(e, 630, 720, 630, 760)

        'MID BOX Rub out box
        Printing.PDrawWidth = 0.8
        ' As in the standard frame, the heading strip is drawn after the dividers so it covers
        ' their tops.
        Printing.PrintRectangle(e, 20, 357, 742, 21, 0, 4)
        'Cut Line
        Printing.PDrawWidth = 0.4
        ' The dotted tear line runs to x 800, past the 770 right edge of the boxes, so it crosses
        ' the full printed width.
        Printing.PrintdotLine(e, 15, 765, 800, 765)
        '********************************************************************************
        'second Last Box
        '********************************************************************************
        Printing.PDrawWidth = 0.8
        Printing.PrintRectangle(e, 15, 770, 430, 110, 0, 5)
        Printing.PDrawWidth = 0.4
        Printing.PrintLine(e, 15, 810, 445, 810)
        Printing.PrintLine(e, 158, 770, 158, 810)
        Printing.PrintLine(e, 301, 770, 301, 810)

        '********************************************************************************
        'Signature Box
        '********************************************************************************

        Printing.PDrawWidth = 0.8
        ' The signature box spans y 770 to 880. A rule at 855 leaves a lower strip, and the line
        ' at x 630 splits it into two columns.
        Printing.PrintRectangle(e, 460, 770, 310, 110, 0, 0)
        Printing.PDrawWidth = 0.4
        Printing.PrintLine(e, 460, 855, 770, 855)
        Printing.PrintLine(e, 630, 770, 630, 880)
        '********************************************************************************
        'last Box
        '********************************************************************************
        Printing.PDrawWidth = 0.8
        Printing.PrintRectangle(e, 15, 995, 430, 90, 0, 5)
        Printing.PrintRectangle(e, 460, 995, 310, 90, 0, 0)
        '********************************************************************************
        'software Company
        '********************************************************************************
        Printing.PDrawWidth = 0.5
        Printing.PFontSize = 5
        Printing.PrintText(e, "Software Copyright www.garronex.com.au", 0, 1095, True)

        '********************************************************************************
        'Page >< marks
        '********************************************************************************
        On Error GoTo ffont
        Printing.PFontSize = 12
        Printing.PFontName = "Wingdings"

        ' Character code 35 is printed in the symbol font at y 753, just above the tear line at
        ' 765. The font is set back to the setup font before the upper mark is printed.
        Printing.PrintText(e, ChrW(35), -4, 753, True)
        Printing.PFontSize = 10
        'set back 
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        Printing.PrintText(e, ">", -4, 370, True)
        Printing.PForeColor = Color.Black
        ' Exit Sub keeps the normal path from running into the fallback below, which would print
        ' the marks a second time.
        Exit Sub
' On the fallback path the setup font is restored first. Otherwise the symbol font would stay in
' effect for whatever prints next.
ffont:
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        Printing.PrintText(e, ">", -4, 753, True)
        Printing.PrintText(e, ">", -4, 370, True)
        Printing.PForeColor = Color.Black

    End Sub
End Class
