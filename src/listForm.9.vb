' Renders an order record onto a print page object: PrintsmallformData writes the title, body
' lines, totals, footer fields and status notes, and PrintlongformBoxs draws the fixed frame of
' boxes and rules for a longer page. Both work through shared print state (PFontName, PFontSize,
' PFontBold, PForeColor, PDrawWidth). That state must be set before each PrintText, PrintLine or
' PrintRectangle call it is meant to style, so reordering the steps changes the output. Data comes
' from IvTopRec0, CompSetup0, AllSetup0 and User0, and pageNum carries page progress from one call
' to the next.
Imports System.IO
Imports RareFind.DigitalDocumentCreation
Imports Microsoft.Office.Interop.Outlook
Imports EaseWinControl
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints one page. If the body overflows, it stops after the body with a carry-over note;
    ''' otherwise it adds totals when printToT is 6, then footer fields, the signature line, notes
    ''' and the due message, and finally resets pageNum.
    ''' </summary>
    Public Sub PrintsmallformData(ByVal e As Object)
        Dim totalL As String
        Dim oriN As String
        Dim oriNumL As Integer
        Dim p3 As Double
        Dim w1 As Integer
        Dim sa1 As Single
        ' totalL starts as a single space and goes to OrderStatus and printOrderbody; later it
        ' prefixes the " Total" label.
        totalL = " "
        If Val(CompSetup0.OprintLhead0) = 1 Or exportboxs = 1 Then
            PrintLetterhead(e)                      'Print Letterhead Here   : Use variable exportboxs =0 print on screen; =1 print on Export pdf file
        End If
        If Val(CompSetup0.OprintBox0) = 1 Or exportboxs = 1 Then
            PrintsmallformBoxs(e)                   'Print Small Form Boxs Here   : Use variable exportboxs =0 print on screen; =1 print on Export pdf file
        End If
        PFontName = Trim(CompSetup0.PrintFont0)
        PFontSize = 16
        PFontBold = True
        PFontItalic = False
        PFontUnderline = False
        PForeColor = Color.Black
        OrderStatus(totalL)
        ' Centres the title in a 250-wide area starting at HEAD0(1).width0; for example, a title
        ' 90 wide is offset by (250 - 90) / 2 = 80.
        w1 = TextWidth(e, Rub)
        PrintText(e, Rub, CInt(Val(HEAD0(1).width0) + (250 - w1) / 2), CInt(Val(HEAD0(1).height0)) + 5, True)
        ' Q enters printOrderbody as 660 (6 * 110); the check below reads Q = 0 afterwards as the
        ' body running past this page.
        Q = 6 * 110
        printOrderbody(e, totalL, Q)
        If Q = 0 Then
            ' pageNum is raised so the next call continues the document; totals, footer and notes
            ' are skipped on this page.
            pageNum = pageNum + 1
            oriN = "TOTAL ON NEXT PAGE"
            PrintText(e, oriN, 470, 790, True)
            Exit Sub
        End If
        ' When P is 1, the page ends after the body with the font back at 10 regular and pageNum
        ' cleared, so no totals, footer or notes are printed.
        If P = 1 Then
            PFontSize = 10
            PFontName = Trim(CompSetup0.PrintFont0)
            PFontBold = False
            PFontItalic = False
            pageNum = 0
            Exit Sub
        End If
        ' Totals use a label column at x 625 and a value column at x 768, with rows 19 apart from
        ' y 705; the Ex- total is invTotal0 - invtaxtot0, e.g. 110 and 10 give 100.
        If printToT = 6 Then
            PFontSize = 12
            oriNumL = 705
            oriN = "Ex-" & taxL & " Total"
            PrintText(e, oriN, 625, oriNumL, False)
            oriN = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.invtaxtot0), "currency")
            PrintText(e, oriN, 768, oriNumL, False)
            oriNumL = oriNumL + 19
            oriN = taxL & " Total"
            PrintText(e, oriN, 625, oriNumL, False)
            oriN = Format(Val(IvTopRec0.invtaxtot0), "currency")
            PrintText(e, oriN, 768, oriNumL, False)
            oriNumL = oriNumL + 19
            oriN = "Total With " & taxL
            PrintText(e, oriN, 625, oriNumL, False)
            oriN = Format(Val(IvTopRec0.invTotal0), "currency")
            PrintText(e, oriN, 768, oriNumL, False)
            oriNumL = oriNumL + 19                  'print total
            ' There are three layouts. Status P or C shows the full invTotal0 as settled and zero
            ' outstanding; other statuses with a part payment show PartPaid0 and the remainder; no
            ' part payment shows only the remainder, after a 27-point gap.
            If Val(IvTopRec0.PartPaid0) <> 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                    If IvTopRec0.Stat0 = "P" Then
                        oriN = "Filled Amount"
                        PrintText(e, oriN, 625, oriNumL, False)
                    End If
                    If IvTopRec0.Stat0 = "C" Then
                        oriN = "Credited Amount"
                        PrintText(e, oriN, 625, oriNumL, False)
                    End If
                    oriN = Format(Val(IvTopRec0.invTotal0), "currency")
                    PrintText(e, oriN, 768, oriNumL, False)
                    oriNumL = oriNumL + 27
                    oriN = "Outstanding Total"
                    PrintText(e, oriN, 625, oriNumL, False)
                    oriN = Format(0, "currency")
                    PrintText(e, oriN, 768, oriNumL, False)
                Else
                    ' N and D are labelled Filled Amount and R Credited Amount; any other status
                    ' gets the amount with no label.
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                        oriN = "Filled Amount"
                        PrintText(e, oriN, 625, oriNumL, False)
                    End If
                    If IvTopRec0.Stat0 = "R" Then
                        oriN = "Credited Amount"
                        PrintText(e, oriN, 625, oriNumL, False)
                    End If
                    oriN = Format(Val(IvTopRec0.PartPaid0), "currency")
                    PrintText(e, oriN, 768, oriNumL, False)
                    oriNumL = oriNumL + 27
                    If InStr("NRD", IvTopRec0.Stat0) > 0 Then
                        oriN = "Outstanding Total"
                        PrintText(e, oriN, 625, oriNumL, False)
                    Else
                        oriN = totalL & " Total"
                        PrintText(e, oriN, 625, oriNumL, False)
                    End If
                    ' For example, a total of 110 with 40 part paid prints 70.
                    oriN = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                    PrintText(e, oriN, 768, oriNumL, False)
                End If
            Else
                ' In this branch Val(PartPaid0) is 0, so the printed value equals invTotal0.
                oriNumL = oriNumL + 27
                oriN = totalL & " Total "
                PrintText(e, oriN, 625, oriNumL, False)
                oriN = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                PrintText(e, oriN, 768, oriNumL, False)
            End If
        End If
        PFontSize = 10                              'small text to print at bottom
        oriNumL = 705
        ' The spare field is centred in a 140-wide column starting at x 15, with the label at y
        ' 705 and the value 16 below. A text 60 wide gives w1 = 40 and x = 55; w1 is an Integer,
        ' so odd half-widths are rounded.
        If CompSetup0.OPrintSpare0 = "1" And Trim(IvTopRec0.spare10) <> "" Then
            sa1 = 140
            oriN = Trim(AllSetup0.OrdSpareName0)                        ' print Spare label
            w1 = (sa1 - TextWidth(e, oriN)) / 2
            oriN = Trim(AllSetup0.OrdSpareName0)
            PrintText(e, oriN, 15 + w1, oriNumL, True)
            sa1 = 140
            oriN = Trim(IvTopRec0.spare10)
            w1 = (sa1 - TextWidth(e, oriN)) / 2
            oriN = Trim(IvTopRec0.spare10)                              ' print Spare 
            PrintText(e, oriN, 15 + w1, oriNumL + 16, True)
        End If                                      'differnet print top and bottom 
        ' Uses the same centring as the spare field, in a 140-wide column starting at x 170.
        If CompSetup0.OPrintCode0 = "1" And Trim(IvTopRec0.code0) <> "" Then
            sa1 = 140
            oriN = Trim(AllSetup0.OrdCodeName0)                         ' print wrkjob label
            w1 = (sa1 - TextWidth(e, oriN)) / 2
            oriN = Trim(AllSetup0.OrdCodeName0)
            PrintText(e, oriN, 170 + w1, oriNumL, True)
            sa1 = 140
            oriN = Trim(IvTopRec0.code0)
            w1 = (sa1 - TextWidth(e, oriN)) / 2
            oriN = Trim(IvTopRec0.code0)                                ' print wrkjob
            PrintText(e, oriN, 170 + w1, oriNumL + 16, True)
        End If
        PFontBold = True
        ' The signature line goes at y 792 and uses Staff0 as an index into User0.
        If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then          'print goods ordered by
            oriN = "Goods Ordered By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0) & "  :  Signature."
            PrintText(e, oriN, 18, 792, True)
        End If
        If IvTopRec0.Stat0 = "Q" Then                                   'print Requisted By
            oriN = "P & A is Requested By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
            PrintText(e, oriN, 18, 792, True)
        End If
        If IvTopRec0.Stat0 = "R" Then
            oriN = "Goods Returned By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
            PrintText(e, oriN, 18, 792, True)
            PFontBold = False
        End If
        oriNumL = 741
        PFontSize = 10
        ' Two configurable notes are wrapped within width 425 from x 18, at y 741 and y 766.
        TextLongprint(e, CompSetup0.ordnote10, 425, 18, oriNumL, 2, 12, 0)
        oriNumL = 766
        PFontSize = 10
        TextLongprint(e, CompSetup0.ordnote20, 425, 18, oriNumL, 2, 12, 0) '2 lines user defined usually account
        PFontBold = True
        oriNumL = 817
        PFontSize = 10
        If InStr("ND", IvTopRec0.Stat0) > 0 Then
            ' The due day number is year * 360 + month * 30 + term, plus 30 when md0 is "M" or
            ' else plus the invoice day. For example, year 10, month 3, term 30 and day 5 give
            ' 3725, and the order counts as overdue once todaynumber exceeds it.
            p3 = Val(IvTopRec0.IYear0) * 360 + Val(IvTopRec0.IMonth0) * 30 + Val(IvTopRec0.term0)
            If IvTopRec0.md0 = "M" Then
                p3 = p3 + 30
            Else
                p3 = p3 + Val(IvTopRec0.IDay0)
            End If
            If todaynumber > p3 Then
                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                    ' Red is used only when OblueBox0 is 1, and the colour returns to black
                    ' straight after so later text is unaffected.
                    If Val(CompSetup0.OblueBox0) = 1 Then
                        PForeColor = Color.Red
                    End If
                    PrintText(e, CompSetup0.OrdOverDueNote0, 18, oriNumL, True)  ' OverDue Note printer 
                    PForeColor = Color.Black
                End If
            Else
                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                    oriN = "NOTE: " & CompSetup0.notfillNote0
                    PrintText(e, oriN, 18, oriNumL, True)
                End If
            End If
        End If
        ' The P and Q notes share y 817 with the overdue or not-filled note, which applies only to
        ' N and D, so each status prints at most one note there.
        If IvTopRec0.Stat0 = "P" Then
            oriN = "NOTE: " & CompSetup0.FilledNote0
            PrintText(e, oriN, 18, oriNumL, True)
        End If
        If IvTopRec0.Stat0 = "Q" Then
            TextLongprint(e, "NOTE: This is NOT an Order, only a Price and Availability request. ", 425, 18, oriNumL, 2, 12, 0)
        End If
        PFontBold = False
        ' pageNum returns to 0 so the next document starts from its first page.
        pageNum = 0
    End Sub
    ''' <summary>
    ''' Draws the fixed frame, with outlines at width 0.8 and inner rules at 0.4, in royal blue when
    ''' OblueBox0 is 1.
    ''' </summary>
    Public Sub PrintlongformBoxs(ByVal e As Object)
        If Val(CompSetup0.OblueBox0) = 1 Then
            PForeColor = Color.RoyalBlue
        End If
        PDrawWidth = 0.8
        PrintRectangle(e, Val(HEAD0(1).width0) - 5, Val(HEAD0(1).height0), 260, 34, 0, 5)
        PrintRectangle(e, 15, 225, 455, 100, 0, 5)
        ' In the info grid, five rules 25 apart split the 150-high box into six rows, and the
        ' vertical at x 630 separates labels from values.
        PrintRectangle(e, 485, 200, 285, 150, 0, 0)
        PDrawWidth = 0.4
        PrintLine(e, 485, 225, 770, 225)
        PrintLine(e, 485, 250, 770, 250)
        PrintLine(e, 485, 275, 770, 275)
        PrintLine(e, 485, 300, 770, 300)
        PrintLine(e, 485, 325, 770, 325)
        PrintLine(e, 630, 200, 630, 350)
        PDrawWidth = 0.8
        ' The body frame runs from y 367 to 1000; its column rules start at 380, below the heading
        ' strip drawn at 357, at x 75, 550, 630 and 675.
        PrintRectangle(e, 15, 367, 755, 633, 0, 0)
        PDrawWidth = 0.4
        PrintLine(e, 75, 380, 75, 1000)
        PrintLine(e, 550, 380, 550, 1000)
        PrintLine(e, 630, 380, 630, 1000)
        PrintLine(e, 675, 380, 675, 1000)
        PDrawWidth = 0.8
        ' The footer runs from y 1000 to 1110. Its left part above y 1040 is split into three
        ' cells about 148 wide, and its right part is split at x 630 and at y 1085.
        PrintRectangle(e, 15, 1000, 755, 110, 0, 0)
        PrintLine(e, 460, 1000, 460, 1110)
        PDrawWidth = 0.4
        PrintLine(e, 15, 1040, 460, 1040)
        PrintLine(e, 163, 1000, 163, 1040)
        PrintLine(e, 311, 1000, 311, 1040)
        PrintLine(e, 460, 1085, 770, 1085)
        PrintLine(e, 630, 1000, 630, 1110)
        PDrawWidth = 0.8
        PrintRectangle(e, 20, 357, 742, 21, 0, 4)
        PDrawWidth = 0.5
        PFontSize = 5
        Dim Soft As String = "Software Copyright www.software.example"
        PrintText(e, Soft, 15, 1110, True)
        PFontSize = 10
        Soft = ">"
        ' Draws ">" markers at x -4 in the left margin, at y 370 and y 780.
        PrintText(e, Soft, -4, 370, True)
        Soft = ">"
        PrintText(e, Soft, -4, 780, True)
        ' Restores the font name and black colour, but leaves the size at 10 and PDrawWidth at 0.5
        ' for whatever is drawn next.
        PFontName = Trim(CompSetup0.PrintFont0)
        PForeColor = Color.Black
    End Sub
End Class
