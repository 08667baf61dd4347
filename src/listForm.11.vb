' Builds the HTML bodies used to email an order, and handles some mouse and key events of the
' order list form. GetHTMLMessage and GetPdfMessage both read shared form state (IvTopRec0,
' ivlist0, CompSetup0, custrec0, HEAD0), call OrderStatus and then read Rub for the title text.
' GetHTMLMessage also overwrites the shared scratch strings Rub, A, B, C and D. The full message
' lays out the letterhead, status title, address block, item rows and totals as separate tables on
' one HTMLMake; the PDF variant keeps only the letterhead and an attachment notice. The key
' handler routes Escape and F1, and three handlers set the rf flag.
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports EaseCtrlX
Imports EaseWinControl


Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    'html message for create email - default html message
    Public Function GetHTMLMessage() As String
        ' Builds the full order email as a run of tables on one HTMLMake, in this order:
        ' letterhead, status title, address block, item lines and totals. The accumulated HTML is
        ' returned.
        Dim MyHTML As New HTMLProducer.HTMLMake()

        ' With On Error Resume Next a failing statement is skipped and the rest still runs, so a
        ' bad record field gives a partial message rather than an exception.
        On Error Resume Next
        ' 6 is the Yes result of MsgBox, so prices show unless the prompt below runs and the user
        ' answers No. Every price cell and total below tests printToT against 6.
        printToT = 6
        If CompSetup0.OAskAmounts0 = "1" Or IvTopRec0.Stat0 = "Q" Then printToT = MsgBox("Do you wish to show item Prices on Order?" + vbCr + vbCr + "Note this message can be turned off in Print Layouts setup", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Email Order")

        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.None)
        MyHTML.ColumnHeaderWidths(New Integer() {100, Nothing})
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center})

        ' The letterhead image is named after computer. If no such file exists under NetPath, a
        ' small white.jpg placeholder is used instead. With NetPath empty, File.Exists resolves
        ' the bare name against the current directory, matching the CurDir path used for the link.
        HEAD0(0).textdata0 = "lheadpic-" & computer & ".jpg"
        HEAD0(0).width0 = "650"
        HEAD0(0).height0 = "165"
        If File.Exists(NetPath & Trim(HEAD0(0).textdata0)) = True Then
        Else
            HEAD0(0).textdata0 = "white.jpg"
            HEAD0(0).width0 = "360"
            HEAD0(0).height0 = "10"
        End If

        If NetPath = "" Then
            MyHTML.TableHeaderCaptions(New String() {MyHTML.HTMLImageLink(CurDir() & "\" & Trim(HEAD0(0).textdata0)), ""})
        Else
            MyHTML.TableHeaderCaptions(New String() {MyHTML.HTMLImageLink(NetPath & Trim(HEAD0(0).textdata0)), ""})
        End If

        MyHTML.EndTable()

        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.Solid)
        MyHTML.ColumnHeaderWidths(New Integer() {25, 50, 25})
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center})
        Dim dz As String
        dz = " "
        ' dz starts as one space and is reused below as the prefix of the number, date and total
        ' labels. The caption reads Rub as OrderStatus leaves it.
        OrderStatus(dz)
        MyHTML.TableHeaderCaptions(New String() {" ", MyHTML.HTMLSpecialFontString(Rub, "Arial", 4, HTMLProducer.HTMLFontStyle.Strong), " "})

        MyHTML.EndTable()
        MyHTML.FontSize = 1
        MyHTML.WriteSpace()

        Rub = MyHTML.HTML 'saving it

        MyHTML.FontSize = 2
        MyHTML.FontName = "Arial"
        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.None)
        MyHTML.ColumnHeaderWidths(New Integer() {5, 50, 25, 20})
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Left, HTMLProducer.HTMLColumnAlignment.Left, HTMLProducer.HTMLColumnAlignment.Right, HTMLProducer.HTMLColumnAlignment.Left})

        ' Address rows have four cells: a leading cell ("To:" on the first row, blank after), the
        ' customer line, a label and its value. Rows with no value pass blanks so the columns
        ' still line up.
        MyHTML.TableAddInlineRow(New String() {"To:", "  ", dz & " No.= ", IvTopRec0.IPre0 + Trim(IvTopRec0.recordnum0)})
        ' A blank first name leaves the name alone; otherwise first and last name are joined by
        ' two spaces.
        If Trim(IvTopRec0.first0) = "" Then
            Rub = Trim(IvTopRec0.name0)
        Else
            Rub = Trim(IvTopRec0.first0) & "  " & Trim(IvTopRec0.name0)
        End If

        MyHTML.TableAddInlineRow(New String() {" ", Rub, dz & " Date = ", IvTopRec0.IDay0 & datedash0 & IvTopRec0.IMonth0 & datedash0 & IvTopRec0.IYear0})
        ' The account number from custrec0 wins when present; otherwise the record's own Actnum0
        ' is shown under the supplier label.
        If Trim(custrec0.credact0) <> "" Then
            MyHTML.TableAddInlineRow(New String() {" ", Trim(IvTopRec0.contact0), "Account No. = ", Trim(custrec0.credact0)})
        Else
            MyHTML.TableAddInlineRow(New String() {" ", Trim(IvTopRec0.contact0), "Supplier No. = ", Trim(IvTopRec0.Actnum0)})
        End If

        ' A nonzero add2tag0 switches to the Dadd0 address, and the same test below picks Dcity0
        ' and Dpost0, so both tests must stay in step.
        If Val(IvTopRec0.add2tag0) = 0 Then
            Rub = Trim(IvTopRec0.add0)
        Else
            Rub = Trim(IvTopRec0.Dadd0)
        End If

        If Trim(IvTopRec0.order0) <> "" Then
            MyHTML.TableAddInlineRow(New String() {" ", Rub, "Reference Number = ", IvTopRec0.order0})
        Else
            MyHTML.TableAddInlineRow(New String() {" ", Rub, "  ", " "})
        End If

        If Val(IvTopRec0.add2tag0) = 0 Then
            Rub = Trim(IvTopRec0.city0) & "  " & Trim(IvTopRec0.post0)
        Else
            Rub = Trim(IvTopRec0.Dcity0) & "  " & Trim(IvTopRec0.Dpost0)
        End If

        ' The spare field row appears only when OPrintSpare0 is "1" and spare10 is not blank, and
        ' only then is MOB0 appended to the city line.
        If CompSetup0.OPrintSpare0 = "1" And Trim(IvTopRec0.spare10) <> "" Then
            MyHTML.TableAddInlineRow(New String() {" ", Rub & IvTopRec0.MOB0, AllSetup0.OrdSpareName0 & " = ", IvTopRec0.spare10})
        Else
            MyHTML.TableAddInlineRow(New String() {" ", Rub, "  ", " "})
        End If


        ' The phone number is printed only together with the code field, when OPrintCode0 is "1"
        ' and code0 is not blank.
        If CompSetup0.OPrintCode0 = "1" And Trim(IvTopRec0.code0) <> "" Then
            MyHTML.TableAddInlineRow(New String() {" ", "Ph." & IvTopRec0.ph0, AllSetup0.OrdCodeName0 & " = ", IvTopRec0.code0})
        End If

        If Trim(IvTopRec0.taxnum0) <> "" Then
            MyHTML.TableAddInlineRow(New String() {" ", Trim(custrec0.email0), "Sales Tax No. = ", IvTopRec0.taxnum0})
        Else
            MyHTML.TableAddInlineRow(New String() {" ", Trim(custrec0.email0), " ", " "})
        End If
        MyHTML.EndTable()
        MyHTML.FontSize = 1
        MyHTML.WriteSpace()

        MyHTML.FontSize = 2
        MyHTML.FontName = "Times New Roman"
        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.Solid)
        MyHTML.ColumnHeaderWidths(New Integer() {10, 56, 14, 6, 14})

        MyHTML.TableHeaderCaptions(New String() {MyHTML.HTMLSpecialFontString(" Qty ", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong), MyHTML.HTMLSpecialFontString(" Description", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong), MyHTML.HTMLSpecialFontString("Unit Ex ", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong), MyHTML.HTMLSpecialFontString(taxL & " ", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong), MyHTML.HTMLSpecialFontString("Total ", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong)})

        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Left, HTMLProducer.HTMLColumnAlignment.Left, HTMLProducer.HTMLColumnAlignment.Right, HTMLProducer.HTMLColumnAlignment.Right, HTMLProducer.HTMLColumnAlignment.Right})

        J = 0

        ' Order lines are read from ivlist0 at indexes 1 through Val(PageLen0). A blank or
        ' non-numeric PageLen0 gives 0 and no item rows.
        Dim kss As Integer = Val(IvTopRec0.PageLen0)
        J = 1
        While J <= kss
            TaxPer = CDec(Val(ivlist0(J).tax0))
            cost = CDec(Val(ivlist0(J).cost0))
            ' Tax is a percentage of the unit cost. Cost 20 with tax0 "15" gives tax 3, and for
            ' qty 2 the total D is (20 + 3) * 2 = 46, formatted as currency.
            tax = cost * (TaxPer / 100)
            nogst = Val(ivlist0(J).TaxBeforMarkup0)
            qty = CDec(Val(ivlist0(J).Qty0))
            ' A quantity that reads as 0 but is not literally "0", such as blank text, is priced
            ' as 1. The Qty cell still shows the raw text.
            If qty = 0 And Trim(ivlist0(J).Qty0) <> "0" Then qty = 1

            A = CY & Format(cost, CF)
            B = CY & Format(cost * qty, CF)
            C = Format(tax, "0.00")
            D = Format((cost + tax) * qty, "c")

            ' Lines with a file name, or with a part number starting with ">", show the trimmed
            ' part number and name two spaces apart, or the name alone when OprintNoPart0 is "1".
            ' Other lines join both fields untrimmed, keeping any padding as the gap.
            If Trim(ivlist0(J).FileName0) <> "" Or VB.Mid(ivlist0(J).partnum0, 1, 1) = ">" Then
                If CompSetup0.OprintNoPart0 = "1" Then
                    Rub = Trim(ivlist0(J).partname0)
                Else
                    Rub = Trim(ivlist0(J).partnum0) & "  " & Trim(ivlist0(J).partname0)
                End If
            Else
                Rub = ivlist0(J).partnum0 & ivlist0(J).partname0
            End If
            ' The tax column shows the trimmed rate text from tax0, replacing the formatted amount
            ' set above.
            C = Trim(ivlist0(J).tax0)
            ' Price cells are blanked when the user declined prices or the line costs nothing, so
            ' zero-cost lines show only quantity and description.
            If printToT <> 6 Then
                A = " "
                B = " "
                D = " "
                C = " "
            End If
            If cost = 0 Then
                A = " "
                B = " "
                D = " "
                C = " "
            End If
            MyHTML.TableAddInlineRow(New String() {Trim(ivlist0(J).Qty0), Rub, A, C, D})
            J = J + 1
        End While

        MyHTML.EndTable()


        MyHTML.WriteSpace()

        MyHTML.FontSize = 2

        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.Solid)
        MyHTML.ColumnHeaderWidths(New Integer() {60, 20, 20})

        Dim ns As Double
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Left, HTMLProducer.HTMLColumnAlignment.Right, HTMLProducer.HTMLColumnAlignment.Right})
        Rub = " "
        A = " "
        ' For unpaid orders the due day number is year*360 + month*30 + term, plus 30 when md0 is
        ' "M", or else plus the order day. For example, year 2024, month 3, term 30 and day 15
        ' give 728640 + 90 + 30 + 15 = 728775, and a larger todaynumber selects the overdue note.
        ' InStr also matches an empty Stat0, but the inner tests limit the notes to N and D.
        If InStr("ND", IvTopRec0.Stat0) > 0 Then

            ns = Val(IvTopRec0.IYear0) * 360 + Val(IvTopRec0.IMonth0) * 30 + Val(IvTopRec0.term0)
            If IvTopRec0.md0 = "M" Then ns = ns + 30 Else ns = ns + Val(IvTopRec0.IDay0)
            If todaynumber > ns Then
                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then A = BCaseF(CompSetup0.OrdOverDueNote0, 0, 0)
            Else
                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then A = BCaseF(CompSetup0.notfillNote0, 0, 0)
            End If
        End If
        If IvTopRec0.Stat0 = "P" Then A = BCaseF(CompSetup0.FilledNote0, 0, 0)
        If IvTopRec0.Stat0 = "Q" Then A = "This is NOT an Order, only a Price and Availability request. "
        C = " "
        ' C names the staff member from User0 indexed by Val(Staff0), and is shown beside the
        ' filled or credited amount below.
        If (IvTopRec0.Stat0 = "N") Or (IvTopRec0.Stat0 = "D") Then C = "Goods Ordered By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
        If IvTopRec0.Stat0 = "Q" Then C = "P & A is Requested By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0)
        If IvTopRec0.Stat0 = "R" Then C = "Goods Returned By - " & Trim(User0(Val(IvTopRec0.Staff0)).username0) : PFontBold = False

        ' Rub starts as a blank, so when prices were declined every amount cell in this table
        ' stays empty. Otherwise each row sets Rub just before it is used, starting with the total
        ' minus tax.
        If printToT = 6 Then Rub = " "
        If printToT = 6 Then Rub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.invtaxtot0), "currency")
        MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString("NOTES:", "Arial", 2, HTMLProducer.HTMLFontStyle.Strong), "Ex-" & taxL & " Total =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})


        If printToT = 6 Then Rub = Format(Val(IvTopRec0.invtaxtot0), "currency")

        ' Each note is shown with its first letter upper-cased and up to 60 following characters
        ' lower-cased, so "PLEASE CALL" becomes "Please call". Padding with spaces keeps Mid valid
        ' for short or empty notes, and Trim removes the padding.
        B = UCase(VB.Mid(CompSetup0.ordnote10 & " ", 1, 1)) + LCase(VB.Mid(CompSetup0.ordnote10 & Space(60), 2, 60))
        MyHTML.TableAddInlineRow(New String() {Trim(B), taxL & " Total =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
        If printToT = 6 Then Rub = Format(Val(IvTopRec0.invTotal0), "currency")
        B = UCase(VB.Mid(CompSetup0.ordnote20 & " ", 1, 1)) + LCase(VB.Mid(CompSetup0.ordnote20 & Space(60), 2, 60))
        MyHTML.TableAddInlineRow(New String() {Trim(B), "Total With " & taxL & " =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})

        ' Status P or C shows the full total as filled or credited, and zero as unpaid. A part
        ' payment shows PartPaid0 as filled or credited and the remainder as Total; for example,
        ' invTotal0 115 and PartPaid0 40 give 40 and 75.
        If Val(IvTopRec0.PartPaid0) <> 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then

            If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                If printToT = 6 Then Rub = Format(Val(IvTopRec0.invTotal0), "currency")
                If IvTopRec0.Stat0 = "P" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Filled Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
                If IvTopRec0.Stat0 = "C" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Credited Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
                If printToT = 6 Then Rub = Format(0, "currency")

                MyHTML.TableAddInlineRow(New String() {A, "Unpaid Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
            Else
                If printToT = 6 Then Rub = Format(Val(IvTopRec0.PartPaid0), "currency")

                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Filled Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
                If IvTopRec0.Stat0 = "R" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Credited Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
                If printToT = 6 Then Rub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                MyHTML.TableAddInlineRow(New String() {A, "Total =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
            End If
        Else

            ' With no part payment, the filled or credited row shows Rub as the previous row left
            ' it, which is the full total. The last row repeats that amount, since PartPaid0 is
            ' zero here.
            If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Filled Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
            If IvTopRec0.Stat0 = "R" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), "Credited Amount =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
            If IvTopRec0.Stat0 = "Q" Then MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(C, "", 2, HTMLProducer.HTMLFontStyle.Strong), " ", " "})
            If printToT = 6 Then Rub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
            MyHTML.TableAddInlineRow(New String() {MyHTML.HTMLSpecialFontString(A, "", 2, HTMLProducer.HTMLFontStyle.Strong), dz & " Total =", MyHTML.HTMLSpecialFontString(Rub, "", 2, HTMLProducer.HTMLFontStyle.Strong)})
        End If
        MyHTML.EndTable()

        MyHTML.WriteSpace()
        MyHTML.FontSize = 1
        MyHTML.WriteSpace()
        MyHTML.WriteLine(MyHTML.HTMLSpecialFontString("<font color=#c0c0c0> Software Copyright www.orderware.example", "Times New Roman", 0, HTMLProducer.HTMLFontStyle.Normal))
        Return MyHTML.HTML
    End Function
    Public Function GetPdfMessage() As String
        ' Builds the short body used when the order goes out as a PDF attachment: the same
        ' letterhead logic as GetHTMLMessage, then a red notice built around Rub after
        ' OrderStatus. No price prompt is shown, and failing statements are skipped.
        Dim MyHTML As New HTMLProducer.HTMLMake()

        On Error Resume Next

        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.None)
        MyHTML.ColumnHeaderWidths(New Integer() {100, Nothing})
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center})

        HEAD0(0).textdata0 = "lheadpic-" & computer & ".jpg"
        HEAD0(0).width0 = "650"
        HEAD0(0).height0 = "165"
        If File.Exists(NetPath & Trim(HEAD0(0).textdata0)) = True Then
        Else
            HEAD0(0).textdata0 = "white.jpg"
            HEAD0(0).width0 = "360"
            HEAD0(0).height0 = "10"
        End If

        If NetPath = "" Then
            MyHTML.TableHeaderCaptions(New String() {MyHTML.HTMLImageLink(CurDir() & "\" & Trim(HEAD0(0).textdata0)), ""})
        Else
            MyHTML.TableHeaderCaptions(New String() {MyHTML.HTMLImageLink(NetPath & Trim(HEAD0(0).textdata0)), ""})
        End If

        MyHTML.EndTable()

        MyHTML.StartTable(HTMLProducer.HTMLTableBorderStyle.Solid)
        MyHTML.ColumnHeaderWidths(New Integer() {1, 98, 1})
        MyHTML.ColumnHeaderAlignments(New HTMLProducer.HTMLColumnAlignment() {HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center, HTMLProducer.HTMLColumnAlignment.Center})
        Dim dz As String
        dz = " "
        OrderStatus(dz)
        MyHTML.TableHeaderCaptions(New String() {"", MyHTML.HTMLSpecialFontString("<font color=#ff0000 > NOTE: Your " & Rub & " is Attached as a PDF File", "Arial", 3, HTMLProducer.HTMLFontStyle.Strong), ""})

        MyHTML.EndTable()

        MyHTML.FontSize = 1
        MyHTML.WriteSpace()
        MyHTML.FontSize = 1

        MyHTML.WriteSpace()
        MyHTML.WriteLine(MyHTML.HTMLSpecialFontString("<font color=#c0c0c0> Software Copyright www.orderware.example", "Times New Roman", 0, HTMLProducer.HTMLFontStyle.Normal))

        Return MyHTML.HTML
    End Function


	Private Sub Listall_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Listall.MouseDoubleClick

	End Sub

	Private Sub Listall_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Listall.MouseClick
		' A right click runs showbut_Click only while listPanel is enabled; any click enables
		' Timer1.
		If e.Button = Windows.Forms.MouseButtons.Right Then If listPanel.Enabled Then showbut_Click(" ", e)
		Timer1.Enabled = True
	End Sub

	''' <summary>
	''' Both helpBut and Button2 open the orlist.htm help page.
	''' </summary>
	Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click, Button2.Click
		loadhelp("orlist.htm")
	End Sub
	
	Private Sub listForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		' Escape first closes the new list setup panel when it is visible and then exits, so the
		' same key press does not also reach texitbut_Click. SuppressKeyPress keeps handled keys
		' from reaching the focused control.
		If e.KeyData = Keys.Escape And newIvListPanel.Visible = True Then ExitListSetupBut_Click(0, e) : e.SuppressKeyPress = True : Exit Sub
		If e.KeyData = Keys.Escape Then texitbut_Click(0, e) : e.SuppressKeyPress = True
		If e.KeyData = Keys.F1 Then helpBut_Click(0, e) : e.SuppressKeyPress = True : Exit Sub
	End Sub


	Private Sub Listall_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Listall.MouseLeave
		' rf is set to 1 when the pointer leaves Listall, and back to 0 when it enters totalPanel
		' or toplabel.
		rf = 1
	End Sub

	Private Sub totalPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles totalPanel.MouseEnter
		rf = 0


	End Sub

	Private Sub toplabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles toplabel.MouseEnter
		rf = 0
	End Sub
End Class
