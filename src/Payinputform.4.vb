' Handles the bank picker list and the two confirm buttons of a payment entry form. In the bank
' list, typed digits build a prefix search that selects the first matching bank, and Return copies
' that bank's number into bankbox. okbut checks the inputs, fills the shared temprec0 record with
' padded, fixed-width text fields, updates the order header in Ordtop.iv3, and adds the total to
' the customer's balance in SNamedata.bw3. Paybut runs the same checks plus date checks, can build
' an ABA file, and then passes the payment to paytoledger. Both buttons set fields on shared
' records such as custbank0 and IvTopRec0 before each loadone/saveone call, so those assignments
' must come before the save.
Partial Public Class Payinputform
    Inherits System.Windows.Forms.Form

    Private Sub banklist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles banklist.KeyDown

        ' SuppressKeyPress stops the list from handling Tab itself, so focus goes straight to the
        ' bank box.
        If e.KeyData = Keys.Tab And mainpanel.Enabled = True Then
            e.SuppressKeyPress = True
            bankbox.Focus()
            Exit Sub
        End If

        If e.KeyData = Keys.Return Then
            If mainpanel.Enabled = True Then
                ' The first two characters of the focused item are taken as the bank number, so an
                ' item like "07 Cheque" puts "07" in the box.
                bankbox.Text = Mid(banklist.FocusedItem.Text, 1, 2)
                bankbox.Focus()
            End If
            Exit Sub
        End If

        ' Space clears the digits collected so far, so the next digit starts a new search.
        If e.KeyData = Keys.Space Then
            keysfind = ""
            helpbox.Text = ""
        End If

        ' Key values 48 to 57 are the top-row digit keys, and for these keys Chr(e.KeyData) gives
        ' the digit character.
        If e.KeyValue >= 48 And e.KeyValue <= 57 Then
            keysfind = keysfind & Chr(e.KeyData)
            Dim L, step0 As Integer
            step0 = 0
loop2b:
            helpbox.Text = keysfind
            banklist.BeginUpdate()
            H = -1
            ' Searches from index 0 for the first item whose trimmed text starts with keysfind.
            ' Padding with 30 spaces keeps Left from returning a shorter string for short item
            ' text.
            For I = H + 1 To banklist.Items.Count - 1
                If Strings.Left(Trim(banklist.Items(I).Text) & Space(30), Len(keysfind)) = keysfind Then
                    H = I
                    L = I
                    Exit For
                End If
            Next
            My.Application.DoEvents()
            ' If nothing matched, L keeps its earlier value (0 on the first pass), so the first
            ' item, or the last match, stays selected.
            banklist.Items(L).Focused = True
            banklist.Items(L).Selected = True
            banklist.EndUpdate()
            banklist.Focus()
            banklist.EnsureVisible(L)
            ' On the first miss, the search restarts with only the newest digit and beeps. For
            ' example, "35" with no match retries as "5". step0 allows only one retry.
            If H = -1 And step0 = 0 Then
                keysfind = Chr(e.KeyData)
                step0 = 1
                Beep()
                GoTo loop2b
            End If

        End If

    End Sub

    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click
        ' With Resume Next, any statement that fails is skipped and the handler carries on to the
        ' following lines.
        On Error Resume Next
        If Val(amtbox.Text) = 0 Then
            MsgBox(" You can not continue without an Amount ")
            amtbox.Focus()
            Exit Sub
        End If
        ' A "C" left in the tax or personal box blocks saving until it is replaced by a number.
        If UCase(Trim(taxbox.Text)) = "C" Then
            MsgBox(" You must enter an Amount into the Tax Box or put in a [ 0 ]. ")
            taxbox.Focus()
            Exit Sub
        End If
        If UCase(Trim(personbox.Text)) = "C" Then
            MsgBox(" You must enter an Amount into the Personal Box or put in a [ 0 ]. ")
            personbox.Focus()
            Exit Sub
        End If
        If Trim(bankbox.Text) = "" Then
            MsgBox(" You must enter an Bank Number into the Bank Box. ")
            bankbox.Focus()
            Exit Sub
        End If
        ' A bank number outside 1 to 40, including non-numeric text (Val gives 0), falls back to
        ' bank 1. For example, "55" becomes "1".
        If Val(bankbox.Text) > 40 Or Val(bankbox.Text) < 1 Then bankbox.Text = "1"

        desbox.Enabled = True
        desbox.Focus()
        If Trim(desbox.Text) <> "" Then
            ' The description is stored on the customer bank record only when custrecnum is above
            ' 1.
            If custrecnum > 1 Then
                custbank0.description0 = Trim(desbox.Text) + " "
                rwmod.saveone("SNamebank.bw1", 0, custrecnum, 14, 128)
            End If ' NEW SHORT FORM description IS ALSO SAVED HERE
        End If

        If Trim(bsbNoBox.Text) <> "" And UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
            custbank0.CustBankActName0 = bsbnameBox.Text + " "
            ' Normalises the BSB to "ddd-ddd" from its first three and last three characters. For
            ' example, "062000" becomes "062-000".
            bsbNoBox.Text = Format(Val(Mid(Trim(bsbNoBox.Text), 1, 3)), "000") + "-" + Format(Math.Abs(Val(Strings.Right(Trim(bsbNoBox.Text), 3))), "000")
            custbank0.BsbAcct0 = bsbNoBox.Text + acctBox.Text + " "
            rwmod.saveone("SNamebank.bw1", 0, custrecnum, 14, 128)
        End If

        temprec0.recnum0 = " " ' RECNUM IS USED IN NORMAL PAYS TO COUNT AND HOLD REC NUM FOR INV
        temprec0.cat0 = Trim(Format(Val(catnumlabel.Text), "#000"))
        temprec0.day0 = Trim(Format(Val(invdaybox.Text), "#00"))
        temprec0.mon0 = Trim(Format(Val(invmonthbox.Text), "#00"))
        temprec0.year0 = Trim(Format(Val(invyearbox.Text), "#0000"))
        ' Invoice and order numbers are padded or cut to exactly 12 characters.
        temprec0.inv0 = Mid(UCase(invbox.Text) + Space(12), 1, 12)
        temprec0.order0 = Mid(Pre & InvNumber & Space(12), 1, 12)

        ' The description gets a capital first letter, the rest in lowercase, padded to 30
        ' characters. For example, "RENT" gives "Rent" followed by spaces.
        temprec0.dis0 = UCase(Mid(desbox.Text, 1, 1)) + LCase(Mid(desbox.Text + Space(30), 2, 29))
        temprec0.nam0 = BCaseF(LCase(namebox.Text), 0, 0) & " "
        temprec0.BANK0 = Trim(Format(Val(bankbox.Text), "#00"))
        ' A blank payment method defaults to "Cash", stored in 10 characters.
        If Trim(cqhbox.Text) = "" Then cqhbox.Text = "Cash"
        temprec0.chk0 = Mid(cqhbox.Text + Space(10), 1, 10)
        If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then ' Totals not signed yet so could be positive or negative
            ' The mask gives eight integer digits and two decimals, so 12.5 becomes "00000012.50".
            ' In the signed branch it becomes "-00000012.50".
            temprec0.RecTot0 = Trim(Format(Val(amtbox.Text), "#00000000.00"))
            tot = Val(temprec0.RecTot0)
            temprec0.RecPer0 = Trim(Format(Val(personbox.Text), "#00000000.00")) ' no minus for personal because that is calc later
            temprec0.tax0 = Trim(Format(Val(taxbox.Text), "#000000.00"))
        Else ' Totals already signed so must be negative
            temprec0.RecTot0 = Trim(Format(-Val(amtbox.Text), "#00000000.00"))
            temprec0.RecPer0 = Trim(Format(-Val(personbox.Text), "#00000000.00"))
            temprec0.tax0 = Trim(Format(-Val(taxbox.Text), "#000000.00"))
        End If

        temprec0.deposit0 = "00000000"
        temprec0.remit0 = "0000-000"
        temprec0.SupPay0 = custrec0.ActToPay0
        temprec0.locktag0 = "0"
        ' Year followed by month (yyyymm) lets these strings sort in date order as text.
        temprec0.crdate0 = temprec0.year0 + temprec0.mon0
        temprec0.repeat0 = "0"
        temprec0.supplier0 = Trim(Str(custrecnum)) + " "
        temprec0.ArayRecNum0 = " "
        temprec0.supplink0 = custrec0.LINK0
        temprec0.AutoDDuct0 = "0"
        temprec0.terms0 = Trim(TermsBox.Text)
        ' Blank or zero terms default to 5.
        If Val(temprec0.terms0) = 0 Then temprec0.terms0 = "5"
        temprec0.spare0 = " " ' Filler / description for order

        lastrecin = Trim(cat0(catnum).catnam0) + " / " + Trim(temprec0.nam0) + " = " + Format(temprec0.RecTot0, "currency")
        ' H is checked after the search for a free record in credrec.led. Above 5000, the handler
        ' leaves before touching the order header or the balance, and the form stays open.
        H = recENDI
        rwmod.FindEmptycredRec("credrec.led", H, recnum, 256)
        If H > 5000 Then Exit Sub

        ' The header is reloaded before the save so that its order number is filled only when it
        ' is blank.
        loadone(Pre + "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
        If Trim(IvTopRec0.order0) = "" Then IvTopRec0.order0 = Mid(UCase(invbox.Text) + Space(12), 1, 12) '(S8 for header in case reveiving later
        saveone(Pre + "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
        ' custrecnum is read back from the supplier text, which holds the same number set above.
        custrecnum = (Val(temprec0.supplier0))
        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        ' Adds this record's total, already negated for signed headers, to the customer balance
        ' using ten integer digits.
        custrec0.pointBAL0 = Format(Val(custrec0.pointBAL0) + Val(temprec0.RecTot0), "#0000000000.00")
        rwmod.saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
        ' Keeps the in-memory customer array matching the saved file.
        custaray0(custrecnum).pointBAL0 = custrec0.pointBAL0
        Me.Close()

    End Sub

    Private Sub Paybut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Paybut.Click
        On Error Resume Next
        If Val(amtbox.Text) = 0 Then
            MsgBox(" You can not continue without an Amount ")
            amtbox.Focus()
            Exit Sub
        End If
        If UCase(Trim(taxbox.Text)) = "C" Then
            MsgBox(" You must enter an Amount into the Tax Box or put in a [ 0 ]. ")
            taxbox.Focus()
            Exit Sub
        End If
        If UCase(Trim(personbox.Text)) = "C" Then
            MsgBox(" You must enter an Amount into the Personal Box or put in a [ 0 ]. ")
            personbox.Focus()
            Exit Sub
        End If
        If Trim(bankbox.Text) = "" Then
            MsgBox(" You must enter an Bank Number into the Bank Box. ")
            bankbox.Focus()
            Exit Sub
        End If
        If Val(bankbox.Text) > 40 Or Val(bankbox.Text) < 1 Then bankbox.Text = "1"
        ' banknum picks the bank0 entry whose ABA settings are checked next.
        banknum = Val(bankbox.Text)
        If ABAck.Checked = True And UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
            ' A missing user number or bank code only warns. Answering No cancels the payment.
            If Val(bank0(banknum).bankuserNo0) < 1 Or Trim(bank0(banknum).bankcode0) = "" Then
                If MsgBox(" BANK " + banknum.ToString + " ABA FILE SETTING IN LEDGER BANK SETUPS ARE MISSING" + vbCr + " Continue Yes or No ", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, " Data Wrong ") = MsgBoxResult.No Then Exit Sub
            End If
        End If

        desbox.Enabled = True
        desbox.Focus()

        If Trim(desbox.Text) <> "" Then
            If custrecnum > 1 Then
                custbank0.description0 = Trim(desbox.Text) + " "
                rwmod.saveone("SNamebank.bw1", 0, custrecnum, 14, 128)
            End If ' NEW SHORT FORM description IS ALSO SAVED HERE
        End If

        ' A day, month or year out of range is replaced with today's value.
        If Val(daybox.Text) < 1 Or Val(daybox.Text) > 31 Then daybox.Text = Format(DateAndTime.Day(Now), "#00")
        If Val(MonthBox.Text) < 1 Or Val(MonthBox.Text) > 12 Then MonthBox.Text = Format(Month(Now), "#00")
        If Val(YearBox.Text) < 1900 Then YearBox.Text = Format(Year(Now), "#0000")

        ' A year more than one away from the current year needs confirmation. Any answer but Yes
        ' sends focus back to the month box.
        If Math.Abs(Val(YearBox.Text) - Year(Now)) > 1 Then
            H = MsgBox("IS THIS THE MONTH YOU WISH TO SAVE TO " & Format(Val(MonthBox.Text), "#00") & "-" & Format(Val(YearBox.Text), "#0000"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question)
            If H <> vbYes Then MonthBox.Focus() : Exit Sub
        End If

        If Trim(bsbNoBox.Text) <> "" And UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
            ' Records on the customer bank record whether ABA sending was ticked.
            If ABAck.Checked Then custbank0.useAba0 = "1" Else custbank0.useAba0 = "0"
            custbank0.CustBankActName0 = bsbnameBox.Text + " "
            bsbNoBox.Text = Format(Val(Mid(Trim(bsbNoBox.Text), 1, 3)), "000") + "-" + Format(Math.Abs(Val(Strings.Right(Trim(bsbNoBox.Text), 3))), "000")
            custbank0.BsbAcct0 = bsbNoBox.Text + acctBox.Text + " "
            rwmod.saveone("SNamebank.bw1", 0, custrecnum, 14, 128)

        End If

        loadone(Pre + "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
        If Trim(IvTopRec0.order0) = "" Then IvTopRec0.order0 = Mid(UCase(invbox.Text) + Space(12), 1, 12) '(S8 for header in case reveiving later
        saveone(Pre + "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        desbox.Enabled = True
        desbox.Focus()

        If ABAck.Checked = True And UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
            ' The ABA file is built only for a positive amount with a BSB and an account number,
            ' and only when the header status is "N". Otherwise the user chooses whether to go on.
            If Trim(bsbNoBox.Text) <> "" And Trim(acctBox.Text) <> "" And Val(amtbox.Text) > 0 And IvTopRec0.Stat0 = "N" Then
                abaMakeFile()
            Else
                If MsgBox(" SENDING TO BANK ABA FILE FAILED " + vbCr + " Continue Yes or No ", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, " Data Wrong ") = MsgBoxResult.No Then Exit Sub
            End If
        End If
        abaPanel.Visible = False
        ' The ledger gets the date parts, the BSB joined to the account number, and the account
        ' name.
        paytoledger(Val(daybox.Text), Val(MonthBox.Text), Val(YearBox.Text), bsbNoBox.Text + "-" + Trim(acctBox.Text), Trim(bsbnameBox.Text))
        Me.Close()
    End Sub
End Class
