' Records a payment entered on the form and, optionally, adds it to a bank ABA payment file.
' paytoledger fills the shared LEDrec0 record from the form boxes and asks rwmod.FindEmptyLedRec
' for a slot in that month's .LG3 file. It then adds the amount to the customer's pointBAL0, both
' in SNamedata.bw3 and in custaray0. abaMakeFile reads the bank's current reel file or starts one,
' then rewrites it with one more detail record and a trailer whose totals and count are carried
' forward from the old trailer. The remaining handlers normalise date and BSB input, filter
' keystrokes, show help text from control tags, and calculate the tax and personal shares.
Partial Public Class Payinputform
    Inherits System.Windows.Forms.Form

#Region "declarations"

#End Region

#Region "Locals"
    Public Sub paytoledger(ByVal daynum As Integer, ByVal monnum As Integer, ByVal yearnum As Integer, ByVal bsbstr As String, ByVal bsbname As String)
        ' On Error Resume Next means a failing step is skipped and the remaining fields and saves
        ' still run.
        On Error Resume Next
        ' Month and four-digit year name the month's ledger file; for example, month 3 gives "03"
        ' followed by datedash0 and the year.
        filedate0 = Trim(Format(monnum, "#00")) & datedash0 & Trim(Format(yearnum, "#0000"))
        LEDrec0.day0 = Trim(Format(daynum, "#00"))
        LEDrec0.mon0 = Trim(Format(monnum, "#00"))
        LEDrec0.year0 = Trim(Format(yearnum, "#0000"))
        LEDrec0.nam0 = BCaseF(LCase(namebox.Text), 0, 0) & " "
        LEDrec0.cat0 = Trim(Format(Val(catnumlabel.Text), "#000"))
        ' inv#
        LEDrec0.inv0 = Mid(UCase(invbox.Text) & Space(12), 1, 12)
        LEDrec0.order0 = Mid(Pre & InvNumber & Space(12), 1, 12)
        ' First letter upper, the rest lower, padded to 30 characters in all (1 plus 29).
        LEDrec0.dis0 = UCase(Mid(desbox.Text, 1, 1)) & LCase(Mid(desbox.Text & Space(30), 2, 29))
        LEDrec0.BANK0 = Trim(Format(Val(bankbox.Text), "#00"))
        ' A blank cheque field is written back to the box as "Cash", so the user sees the value
        ' that was stored.
        If Trim(cqhbox.Text) = "" Then cqhbox.Text = "Cash"
        LEDrec0.chk0 = Mid(cqhbox.Text & Space(10), 1, 10)
        ' Status "N" stores the amounts as entered; any other status negates all three. For
        ' example, an amount of 50 becomes "-00000050.00".
        If IvTopRec0.Stat0 = "N" Then
            LEDrec0.RecTot0 = Trim(Format(Val(amtbox.Text), "#00000000.00"))
            LEDrec0.tax0 = Trim(Format(Val(taxbox.Text), "#000000.00"))
            LEDrec0.RecPer0 = Trim(Format(Val(personbox.Text), "#00000000.00"))
        Else 'credit
            LEDrec0.RecTot0 = Trim(Format(-Val(amtbox.Text), "#00000000.00"))
            LEDrec0.tax0 = Trim(Format(-Val(taxbox.Text), "#000000.00"))
            LEDrec0.RecPer0 = Trim(Format(-Val(personbox.Text), "#00000000.00"))
        End If
        LEDrec0.remit0 = "None"
        LEDrec0.deposit0 = "00000000"
        LEDrec0.bkrec0 = "0"
        ' Year followed by month, built from the padded fields above.
        LEDrec0.crdate0 = LEDrec0.year0 & LEDrec0.mon0
        LEDrec0.bankname0 = " " & Space(25)
        LEDrec0.branchdep0 = bsbstr & " "
        LEDrec0.accountdep0 = bsbname & " "
        LEDrec0.locktag0 = "0"
        LEDrec0.araynum0 = " "
        LEDrec0.reconDate0 = Space(10)
        LEDrec0.AcctSuppNum0 = Format(custrecnum, "00000")
        LEDrec0.ivDaydate0 = Trim(Format(daynum, "00"))
        LEDrec0.bulkdep0 = " "
        LEDrec0.pay1tag0 = "0"
        LEDrec0.colltotrecnum0 = "     "
        LEDrec0.spare10 = " " & Space(8)

        ' ledrecnum is passed by the caller's variable and names the slot for this ledger entry.
        rwmod.FindEmptyLedRec((filedate0 & ".LG3"), 0, ledrecnum, 320)



        ' The customer record is reloaded before the balance is updated, so the addition starts
        ' from the stored value; a credit's negative RecTot0 lowers the balance.
        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        custrec0.pointBAL0 = Format(Val(custrec0.pointBAL0) + Val(LEDrec0.RecTot0), "#0000000000.00")


        rwmod.saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
        ' Mirrors the saved balance into the in-memory array so lists read from custaray0 match
        ' the file.
        custaray0(custrecnum).pointBAL0 = custrec0.pointBAL0

    End Sub
    ''' <summary>
    ''' Keeps letters, digits and spaces, keeping their case, and turns every other character into a
    ''' space. For example, "O'Neil &amp; Co" becomes "O Neil   Co". Because the length is
    ''' unchanged, the fixed-width Substring cuts below still line up.
    ''' </summary>
    Public Function xmlclean(ByVal rubtext As String) As String
        Dim temp As String = ""
        For I = 1 To Len(rubtext)
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ 0123456789", UCase(Mid(rubtext, I, 1))) > 0 Then
                temp = temp & Mid(rubtext, I, 1)
            Else
                temp = temp & " "
            End If
        Next
        Return temp
    End Function

    ''' <summary>
    ''' The file is NetPath\ABA\BANK-&lt;banknum&gt;-&lt;reel&gt;.ABA. Each line holds 120
    ''' characters followed by vbNewLine.
    ''' </summary>
    Private Sub abaMakeFile()
        On Error Resume Next
        ' If the folder already exists, MkDir raises an error, which On Error Resume Next ignores.
        MkDir(NetPath & "ABA\")
        Dim clearhead As String
        clearhead = xmlclean(HEAD0(1).textdata0)
        Dim clientCount, clientAmtTotal As Decimal
        Dim clientCreditAmtTotal As Decimal
        Dim recordCount As Decimal
        Dim abaFI As New System.IO.FileInfo(NetPath & "ABA\BANK-" & banknum.ToString & "-" & Trim(bank0(banknum).bankreelNo0) & ".ABA")
        If abaFI.Exists Then
            ' While newABA(banknum) is 0, the user chooses between continuing the existing reel
            ' and starting the next one. Once it is set to 1 the question is skipped.
            If newABA(banknum) = 0 Then
                If MsgBox("PRESS [YES] TO START A NEW ABA FILE No." & (Val(bank0(banknum).bankreelNo0) + 1).ToString & vbCr _
                          & "OR" & vbCr _
                          & "PRESS [NO] TO USE EXISTING FILE No." & bank0(banknum).bankreelNo0, MsgBoxStyle.YesNo + MsgBoxStyle.Question, bank0(banknum).bankname0) = MsgBoxResult.Yes Then
                    bank0(banknum).bankreelNo0 = (Val(bank0(banknum).bankreelNo0) + 1).ToString
                    ' The reel number wraps to 1 after 99, or when it was not numeric; for
                    ' example, "99" becomes 100 and then "1".
                    If Val(bank0(banknum).bankreelNo0) = 0 Or Val(bank0(banknum).bankreelNo0) > 99 Then bank0(banknum).bankreelNo0 = "1"
                    rwmod.saveone("bank.fil", 0, banknum, 8, bkln)

                    abaFI = Nothing
                    ' abaFI is pointed at the new reel name so the Exists test below decides
                    ' whether to build a fresh header.
                    abaFI = New System.IO.FileInfo(NetPath & "ABA\BANK-" & banknum.ToString & "-" & Trim(bank0(banknum).bankreelNo0) & ".ABA")
                End If
            End If
            newABA(banknum) = 1
        Else
            ' When no file exists for the current reel, the reel number is still advanced and
            ' saved before the file is started.
            bank0(banknum).bankreelNo0 = (Val(bank0(banknum).bankreelNo0) + 1).ToString
            If Val(bank0(banknum).bankreelNo0) = 0 Or Val(bank0(banknum).bankreelNo0) > 99 Then bank0(banknum).bankreelNo0 = "1"
            rwmod.saveone("bank.fil", 0, banknum, 8, bkln)
            MsgBox("You are starting a new ABA File No." & bank0(banknum).bankreelNo0, MsgBoxStyle.Information, bank0(banknum).bankname0)
            newABA(banknum) = 1

        End If
        If Not abaFI.Exists Then
            ' The header is record type "0", then "01", the bank code padded to 3, the remitter
            ' name in 26 characters, a 6-digit user number, "PAYMENTS    " and DDMMYY. The 40
            ' spaces bring it to 120 characters.
            header = "0                 " & "01" & CStr(bank0(banknum).bankcode0 & "   ").Substring(0, 3) & "       " 'bank num
            header = (header & CStr(clearhead & Space(26)).Substring(0, 26) & Format(Val(bank0(banknum).bankuserNo0), "000000") & "PAYMENTS    ")
            Me.header = header & Format(DateAndTime.Day(Now), "00") & Format(Month(Now), "00") & Year(Now).ToString.Substring(2, 2) & Space(40)

            records = ""

            clientCount = 0
            clientAmtTotal = 0
            clientCreditAmtTotal = 0
            ' A new file starts counting at 1 for the detail record about to be added.
            recordCount = 1
        Else


            loadfileaba(NetPath & "ABA\BANK-" & banknum.ToString & "-" & Trim(bank0(banknum).bankreelNo0) & ".ABA", fullfile, 0)

            ' Each line takes 122 characters including its newline. The header is characters
            ' 0–119, detail records start at 122, and the trailer is the last 122 characters minus
            ' its newline. For a file with one detail record (366 characters), records is
            ' Substring(122, 122).
            header = fullfile.Substring(0, 120)
            records = fullfile.Substring(122, fullfile.Length - (122 + 122))
            trailer = fullfile.Substring(fullfile.Length - 122, 120)
            ' Trailer fields are read by position: the net total at 20, the credit total at 30 and
            ' the record count at 74. The count is raised by one for the new detail record.
            clientAmtTotal = CDec(Val(trailer.Substring(20, 10)))
            clientCreditAmtTotal = CDec(Val(trailer.Substring(30, 10)))
            recordCount = CDec(Val(trailer.Substring(74, 6))) + 1
        End If
        abaFI = Nothing
        ' Amounts are stored as whole cents, and Fix drops any fraction of a cent. For example,
        ' 12.345 becomes 1234. CDec keeps 4.35 exact, so it gives 435 and not 434.
        clientCount = Fix(CDec(Val(amtbox.Text)) * 100)
        ' The detail record is type "1", a 7-character BSB, a 9-character account, " 53", the
        ' amount in cents as 10 digits and the payee name in 32 characters.
        newrec = "1" & custbank0.BsbAcct0.Substring(0, 7) & (CStr(custbank0.BsbAcct0 & Space(9)).Substring(7, 9)) & " 53" & Format(clientCount, "0000000000") & CStr(xmlclean(custbank0.CustBankActName0) & Space(32)).Substring(0, 32)
        ' The lodgement reference is the invoice number, or the remitter name when the invoice box
        ' is blank, padded to 18 characters.
        If Trim(invbox.Text) <> "" Then
            newrec = newrec & CStr(Trim(invbox.Text) & Space(18)).Substring(0, 18)
        Else
            newrec = newrec & CStr(clearhead & Space(18)).Substring(0, 18)
        End If

        ' Adds the paying bank's BSB, its 9-character account, the remitter name in 16 characters
        ' and eight zeros. The record reaches 120 characters only when bankBSB0 is 7 characters
        ' long.
        newrec = newrec & bank0(banknum).bankBSB0 & bank0(banknum).bankactnum0.Substring(0, 9) & CStr(clearhead & Space(16)).Substring(0, 16) & "00000000"

        ' Every amount goes into the net total, but only positive amounts go into the credit
        ' total.
        clientAmtTotal = clientAmtTotal + clientCount
        If Val(amtbox.Text) > 0 Then
            clientCreditAmtTotal = clientCreditAmtTotal + clientCount
        Else

        End If
        ' The trailer is "7999-999", then the net, credit and debit totals in 10 digits each and
        ' the 6-digit record count, padded to 120 characters.
        trailer = "7999-999            " & Format(clientAmtTotal, "0000000000") & Format(clientCreditAmtTotal, "0000000000") & "0000000000" _
                & Space(24) & Format(recordCount, "000000") & Space(40)
        ' The earlier records already end in newlines, so the new record follows them directly.
        ' The whole text is passed back to loadfileaba with flag 1, where flag 0 above filled
        ' fullfile from the file.
        fullfile = header & vbNewLine & records & newrec & vbNewLine & trailer & vbNewLine
        loadfileaba(NetPath & "ABA\BANK-" & banknum.ToString & "-" & Trim(bank0(banknum).bankreelNo0) & ".ABA", fullfile, 1)
        Exit Sub
    End Sub
#End Region

#Region "General Events"
    Private Sub ABAck_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ABAck.Enter
        ABAck.BackColor = Color.LightGreen
    End Sub

    Private Sub ABAck_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ABAck.Leave
        ABAck.BackColor = Color.Transparent

    End Sub

    Private Sub banklist_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles banklist.MouseClick
        ' Copies the first two characters of the chosen bank line into bankbox, and only while the
        ' main panel is enabled.
        If mainpanel.Enabled Then bankbox.Text = Mid(banklist.FocusedItem.Text, 1, 2)
    End Sub

    Private Sub inputform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape and F1 call the exit and help handlers directly. SuppressKeyPress stops the key
        ' from also reaching the focused control.
        If e.KeyData = Keys.Escape Then
            texitbut_Click(0, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        Me.Height = 708
        Me.Width = 645

    End Sub

    Private Sub banklist_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles banklist.Leave
        bankbox.Focus()
    End Sub
#End Region

#Region "cheque number"
    Private Sub cqhbox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cqhbox.MouseEnter

        ' For category numbers below 101, the cheque number is refreshed from the selected bank's
        ' last cheque. Otherwise the previous chknum is kept.
        If catnum < 101 Then chknum = Str(Val(bank0(Val(bankbox.Text)).banklastchq0))

        chHelpbox.Visible = True
        ' S shows chknum, and N shows chknum plus 1.
        chHelpbox.Text = "   Blank = Cash" & vbCr & "   S = Same = " & Val(chknum) & vbCr _
        & "   N = Next = " & Str(Val(chknum) + 1) & vbCr & "   + = Plus 1 " & vbCr & "    - = Less 1 " _
        & vbCr & "   C = Credit Card" & vbCr & "   E = Eftpos     " & vbCr & "   D = Direct Deposit      B= BPay"
    End Sub

    Private Sub cqhbox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cqhbox.MouseLeave
        ' The help stays visible while the cheque box has focus.
        If Not cqhbox.Focused Then chHelpbox.Visible = False
    End Sub
#End Region

#Region "catbuttons"
    Private Sub exitinbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitinbut.MouseEnter, catbut.MouseEnter, okbut.MouseEnter, Paybut.MouseEnter
        helpbox.Text = sender.tag
    End Sub
    Private Sub catnumlabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles catnumlabel.Click, catnamelabel.Click
        If catbut.Visible Then catbut_Click(sender, e)
    End Sub
#End Region

#Region "help"
    Private Sub helpBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("orfill.htm")
    End Sub
#End Region

#Region "invoice"
    Private Sub invdaybox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles invdaybox.Leave
        ' A zero or out-of-range day becomes today's day, then it is padded to two digits, so "7"
        ' becomes "07". The day is not checked against the month's length.
        If Val(invdaybox.Text) = 0 Then invdaybox.Text = Format(DateAndTime.Day(Now), "#00")
        If Val(invdaybox.Text) < 1 Or Val(invdaybox.Text) > 31 Then invdaybox.Text = Format(DateAndTime.Day(Now), "#00")
        invdaybox.Text = Format(Val(invdaybox.Text), "#00")
    End Sub

    Private Sub invmonthbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles invmonthbox.Leave
        ' An empty or out-of-range month becomes the current month.
        If Val(invmonthbox.Text) = 0 Then invmonthbox.Text = Format(Month(Now), "#00")
        If Val(invmonthbox.Text) < 1 Or Val(invmonthbox.Text) > 12 Then invmonthbox.Text = Format(Month(Now), "#00")
        invmonthbox.Text = Format(Val(invmonthbox.Text), "#00")
    End Sub

    Private Sub invyearbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles invyearbox.Leave
        If Val(invyearbox.Text) = 0 Then invyearbox.Text = Format(Year(Now), "#0000")
        ' Any year below 1900, including a blank one, becomes the current year.
        If Val(invyearbox.Text) < 1900 Then invyearbox.Text = Format(Year(Now), "#0000")
        invyearbox.Text = Format(Val(invyearbox.Text), "#0000")
    End Sub
#End Region

#Region "names"

    Private Sub okbut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles okbut.Enter
        banklist.Visible = False
        helpbox.Text = sender.tag
    End Sub

#End Region

#Region "Bank Details"

    Private Sub bsbNoBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsbNoBox.Leave
        ' Takes the first three and last three characters as separate numbers. For example,
        ' "12-34" gives "12-" and "-34", which become "012-034". Abs drops a minus sign picked up
        ' from the right part.
        bsbNoBox.Text = Format(Val(Mid(Trim(bsbNoBox.Text), 1, 3)), "000") & "-" & Format(Math.Abs(Val(Microsoft.VisualBasic.Right(Trim(bsbNoBox.Text), 3))), "000")
    End Sub

    Private Sub actnumbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles bsbNoBox.KeyDown, acctBox.KeyDown
        ' Enter and Down move to the next control, and Up moves to the previous one.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True


        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Left Then Exit Sub
        If e.KeyData = Keys.Right Then Exit Sub
        If e.KeyData = Keys.Back Then Exit Sub
        If e.KeyData = Keys.Delete Then Exit Sub
        ' Codes 48–57 are the top-row digits and 96–105 are the keypad digits. Any other key not
        ' handled above is suppressed.
        If e.KeyValue < 48 Or e.KeyValue > 57 Then
            If e.KeyValue < 96 Or e.KeyValue > 105 Then
                e.SuppressKeyPress = True
                Exit Sub
            End If
        End If


    End Sub


    Private Sub ABAck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ABAck.CheckedChanged
        ' Only the in-memory custbank0 flag changes here.
        If ABAck.Checked Then
            custbank0.useAba0 = "1"
        Else
            custbank0.useAba0 = "0"
        End If
    End Sub
#End Region

#Region "buttons"
    Private Sub exitinbut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitinbut.Enter, Paybut.Enter, catbut.Enter, _
      tmaxbut.Enter, Tminbut.Enter, texitbut.Enter, tmaxbut.MouseEnter, Tminbut.MouseEnter, texitbut.MouseEnter, _
      helpBut.MouseEnter, helpBut.Enter
        helpbox.Text = sender.tag
    End Sub


#End Region

#Region "narration and description"

    Private Sub desbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles desbox.Leave
        desbox.Text = BCaseF(LCase(Trim(desbox.Text)), 0, 0)
    End Sub

    Private Sub namebox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles namebox.Enter
        banklist.Visible = False
        custInputForm.C1Spell1.CheckTyping(namebox)

    End Sub


    Private Sub desbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles desbox.Enter

        banklist.Visible = False
        custInputForm.C1Spell1.CheckTyping(desbox)
    End Sub

    Private Sub bsbnameBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsbnameBox.Enter
        banklist.Visible = False
        custInputForm.C1Spell1.CheckTyping(bsbnameBox)
    End Sub



    Private Sub bsbnameBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsbnameBox.MouseEnter, bsbNoBox.MouseEnter, bsbNoBox.Enter, acctBox.MouseEnter, acctBox.Enter
        helpbox.Text = sender.tag

    End Sub

#End Region

#Region "invoice"
    Private Sub invbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles invbox.Leave
        If Trim(invbox.Text) = "" Then Exit Sub
        ' Compares the trimmed, upper-cased invoice with numAray(1) to numAray(invioceOldTop). A
        ' match only warns and does not clear the box.
        For I = 1 To invioceOldTop
            If UCase(Trim(invbox.Text)) = numAray(I) Then
                MsgBox("An Invoice of the same number was found in Book Keeping")
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "Tax and person"
    Private Sub tCalcBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCalcBut.Click
        If Val(amtbox.Text) <> 0 Then
            ' Treats the amount as tax-inclusive: amount × rate / (100 + rate). For example, 110
            ' at rate 10 gives 10.00.
            taxbox.Text = Format((Val(amtbox.Text) / (100 + Val(AllSetup0.taxdefault0))) * (Val(AllSetup0.taxdefault0)), "0.00")
        End If
    End Sub

    Private Sub tZeroBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tZeroBut.Click
        taxbox.Text = "0.00"
    End Sub

    Private Sub pCalcBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pCalcBut.Click
        If Val(amtbox.Text) <> 0 Then

            ' The personal share is the amount × the category's percentage / 100, so 200 at 25
            ' gives 50.00.
            I = Val(cat0(catnum).catper0)
            personbox.Text = Format(Val(amtbox.Text) * (I / 100), "0.00")
        End If
        If Val(personbox.Text) <> 0 Then
            ' These warnings appear only when a personal amount is set. The trailing spaces in "G1
            ' " and "G7 " stop them from matching G10, G11 or G15.
            If InStr(catnamelabel.Text, "G11") > 0 Or InStr(catnamelabel.Text, "G10") > 0 Then If InStr(catnamelabel.Text, "G15") = 0 Then MsgBox("Your GST/BAS Codes may not be correct !  Add a G15 ")
            If InStr(catnamelabel.Text, "G1 ") > 0 And InStr(catnamelabel.Text, "G7 ") = 0 Then MsgBox("Personal Injection Income should be entered separately with No BAS Codes -OR- Have a G7 code")

        End If
    End Sub

    Private Sub pZeroBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pZeroBut.Click
        personbox.Text = "0.00"
    End Sub

    Private Sub tCalcBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tCalcBut.MouseEnter, tZeroBut.MouseEnter, pCalcBut.MouseEnter, pZeroBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub
#End Region

End Class
