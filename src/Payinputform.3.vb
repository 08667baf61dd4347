' Handles data entry on a payment input form: it fills a 40-slot bank list, applies a chosen
' category's defaults for bank, personal share and tax, tidies the date fields, and turns
' cheque-box shortcuts into payment kinds. Handlers share state such as catnum, chknum, bank0,
' cat0 and the amtbox text, so the order of entry matters. The category pick sets catnamelabel,
' which the tax and personal checks search later. cqhbox_Enter reads bankbox to set chknum, and
' cqhbox_Leave writes cheque numbers back to bank.fil. Return, Down and Up move focus between
' fields, and the bank list appears when bankbox gets focus or a click.
Partial Public Class Payinputform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads bank0 from bank.fil and rebuilds banklist with one item for every slot 1 to 40, so
    ''' each item's index is the bank number minus 1, which bankbox_KeyUp relies on.
    ''' </summary>
    Sub loadbanklist()
        Dim Lvw As ListViewItem

        ' Clearing first keeps repeated calls from adding the same banks twice.
        banklist.Items.Clear()

        LOADFile("bank.fil", 40, 8, bkln)

        For I = 1 To 40

            ' A non-zero reconlock0 marks the bank as locked, shown in salmon with a suffix; all
            ' others are shown in yellow.
            If Val(bank0(I).reconlock0) Then
                ' Str gives positive numbers a leading space, so "0" & Str(7) is "0 7" and Right
                ' keeps " 7", while 12 gives "12"; labels are always two characters wide.
                Lvw = banklist.Items.Add(Microsoft.VisualBasic.Right("0" & Microsoft.VisualBasic.Str(I), 2) & " - " & Microsoft.VisualBasic.Trim(bank0(I).bankname0) & " (locked) ")
                Lvw.BackColor = Color.LightSalmon
            Else
                Lvw = banklist.Items.Add(Microsoft.VisualBasic.Right("0" & Microsoft.VisualBasic.Str(I), 2) & " - " & Microsoft.VisualBasic.Trim(bank0(I).bankname0))
                Lvw.BackColor = Color.LightYellow
            End If

        Next I

    End Sub

    Private Sub exitinbut_Click(sender As Object, e As EventArgs) Handles exitinbut.Click

        desbox.Enabled = True
        desbox.Focus()

        catnum = 0
        ' Closing a form shown with ShowDialog only hides it, so its controls keep their values for
        ' the next time it is shown; Hide would leave the windows it disabled disabled under Mono.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the current catnum so that it can be restored when the modal category dialog ends
    ''' without a new choice.
    ''' </summary>
    Private Sub catbut_Click(sender As Object, e As EventArgs) Handles catbut.Click
        'This code Sub Picks the Category

        Dim CatCopy As Integer
        CatCopy = catnum

        CatExpform.ShowDialog()

        ' Brings this form back to the front and gives it focus after the modal dialog closes.
        Me.Visible = True
        Activate()
        Me.BringToFront()


        ' If the dialog leaves catnum at 0 or unchanged (for example, old 5 and then 0), the old
        ' value is restored, catexit is cleared and nothing on the form changes.
        If catnum = 0 Or catnum = CatCopy Then
            catnum = CatCopy
            catexit = 0
        Else

            ' taxbox_Leave and personbox_Leave search this joined text for codes such as "G11" and
            ' "G1 ", so the category fields drive those warnings.
            catnamelabel.Text = Microsoft.VisualBasic.Trim(cat0(catnum).catnam0) & " / " & Microsoft.VisualBasic.Trim(cat0(catnum).Field10) & " / " & Microsoft.VisualBasic.Trim(cat0(catnum).Field20) & " / " & Microsoft.VisualBasic.Trim(cat0(catnum).Field30) & " / " & Microsoft.VisualBasic.Trim(cat0(catnum).Field40)
            catnumlabel.Text = Str(catnum)
            TaxLabel.Text = " G.S.Tax percentage = " & AllSetup0.taxdefault0
            personlabel.Text = " Personal percentage = " & cat0(catnum).catper0

            ' Bank Default setting
            If Val(cat0(catnum).defBank0) = 0 Then cat0(catnum).defBank0 = "1"
            ' The line above stores "1" in cat0 when the category has no default bank; a default
            ' that differs from bankbox replaces it, for example default "3" over "1", and warns
            ' the user.
            If Val(cat0(catnum).defBank0) <> Val(bankbox.Text) Then
                bankbox.Text = Microsoft.VisualBasic.Trim(cat0(catnum).defBank0)
                MsgBox("Check Bank Number after Category Change!")
            End If

            ' Personal Percentage Default compute OR ask
            If Val(cat0(catnum).askPersonal0) = 2 Then personbox.Text = "0"

            ' Do Until with Exit Do runs at most once, like an If. It runs only when both the
            ' amount and the category percentage are non-zero; askPersonal0 = 1 fills in amount ×
            ' percent / 100, for example 110 × 50 / 100 = 55.00.
            Do Until Val(amtbox.Text) = 0 Or Val(cat0(catnum).catper0) = 0
                If Val(cat0(catnum).askPersonal0) = 1 Then
                    I = Val(cat0(catnum).catper0)
                    personbox.Text = Format(Val(amtbox.Text) * (I / 100.0), "0.00")
                Else
                    'Do nothing
                End If
                Exit Do
            Loop

            'TAX Default compute OR ask
            If Val(taxbox.Text) = 0 Then taxbox.Text = Format(taxtot, "0.00")
            ' A zero tax box has just taken taxtot; asktax0 = 2 then forces it to 0.
            If Val(cat0(catnum).asktax0) = 2 Then taxbox.Text = "0"

            ' Runs once, and only with a non-zero amount; asktax0 = 1 resets tax to taxtot even if
            ' the user typed a value.
            Do Until Val(amtbox.Text) = 0
                If Val(cat0(catnum).asktax0) = 1 Then
                    taxbox.Text = Format(taxtot, "0.00")
                Else
                    ' Do nothing
                End If
                Exit Do
            Loop

            desbox.Focus()
        End If


    End Sub

    Private Sub bankbox_Enter(sender As Object, e As EventArgs) Handles bankbox.Enter
        banklist.Visible = True
    End Sub

    ''' <summary>
    ''' Passes 0 as sender; exitinbut_Click does not use its sender.
    ''' </summary>
    Private Sub texitbut_Click(sender As Object, e As EventArgs) Handles texitbut.Click
        ' Text lost take as Exit
        exitinbut_Click(0, e)
    End Sub

    ''' <summary>
    ''' A shared KeyDown for most entry fields. It uses sender.name late-bound, so it needs late
    ''' binding to be allowed.
    ''' </summary>
    Private Sub namebox_KeyDown(sender As Object, e As KeyEventArgs) Handles namebox.KeyDown, desbox.KeyDown, invbox.KeyDown, invdaybox.KeyDown, bankbox.KeyDown, amtbox.KeyDown, taxbox.KeyDown, personbox.KeyDown, invyearbox.KeyDown, daybox.KeyDown, MonthBox.KeyDown, YearBox.KeyDown, invmonthbox.KeyDown, ABAck.KeyDown, bsbnameBox.KeyDown, TermsBox.KeyDown
        '  Hides bank list after exit

        If sender.name <> "bankbox" Then banklist.Visible = False
        'Pops bank list up on F12 at bankbox
        If sender.name = "bankbox" And e.KeyData = Keys.F12 Then
            ' Suppressing F12 keeps the key from reaching the textbox before focus moves to the
            ' list.
            e.SuppressKeyPress = True
            banklist.Focus()
        End If

        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then
            ' Moves forward through tab stops only, searching nested containers and wrapping from
            ' the last control to the first; suppressing the key stops Return from reaching the
            ' textbox.
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If

        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If

    End Sub


    ''' <summary>
    ''' A blank, non-numeric or out-of-range day falls back to today's day; "7" is then shown as
    ''' "07", and yellow marks a day other than today.
    ''' </summary>
    Private Sub daybox_Leave(sender As Object, e As EventArgs) Handles daybox.Leave
        'This code  makes sure day default correct
        If Val(daybox.Text) = 0 Then daybox.Text = Format(DateAndTime.Day(Now), "#00")
        If Val(daybox.Text) < 1 Or Val(daybox.Text) > 31 Then daybox.Text = Format(DateAndTime.Day(Now), "#00")
        daybox.Text = Format(Val(daybox.Text), "#00")
        If Val(daybox.Text) <> DateAndTime.Day(Now) Then daybox.BackColor = System.Drawing.Color.Yellow Else daybox.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the day field, with the range 1 to 12 and the current month as
    ''' the fallback.
    ''' </summary>
    Private Sub MonthBox_Leave(sender As Object, e As EventArgs) Handles MonthBox.Leave
        ' This code sets MonthBox default
        If Val(MonthBox.Text) = 0 Then MonthBox.Text = Format(Month(Now), "#00")
        If Val(MonthBox.Text) < 1 Or Val(MonthBox.Text) > 12 Then MonthBox.Text = Format(Month(Now), "#00")
        MonthBox.Text = Format(Val(MonthBox.Text), "#00")
        If Val(MonthBox.Text) <> Month(Now) Then MonthBox.BackColor = System.Drawing.Color.Yellow Else MonthBox.BackColor = System.Drawing.Color.White
    End Sub

    ''' <summary>
    ''' A year below 1900, or one that is not numeric, becomes the current year; no upper limit is
    ''' applied.
    ''' </summary>
    Private Sub YearBox_Leave(sender As Object, e As EventArgs) Handles YearBox.Leave
        ' This code sets YearBox default
        If Val(YearBox.Text) = 0 Then YearBox.Text = Format(Year(Now), "#0000")
        If Val(YearBox.Text) < 1900 Then YearBox.Text = Format(Year(Now), "#0000")
        YearBox.Text = Format(Val(YearBox.Text), "#0000")
        If Val(YearBox.Text) <> Year(Now) Then YearBox.BackColor = System.Drawing.Color.Yellow Else YearBox.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub cqhbox_Enter(sender As Object, e As EventArgs) Handles cqhbox.Enter
        banklist.Visible = False
        ' Only categories below 101 reload chknum from the selected bank's last cheque; at 101 and
        ' above chknum keeps its previous value. Str leaves a leading space, which Val removes
        ' wherever chknum is used as a number.
        If catnum < 101 Then chknum = Str(Val(bank0(Val(bankbox.Text)).banklastchq0))
        chHelpbox.Visible = True
        ' The S and N lines use chknum and chknum + 1; a last cheque of 1040 shows S = 1040 and N
        ' = 1041.
        chHelpbox.Text = "   Blank = Cash" & vbCr & "   S = Same = " & Val(chknum) & vbCr & "   N = Next = " & Str((Val(chknum) + 1)) & vbCr & "   + = Plus 1 " & vbCr & "    - = Less 1 " & vbCr & "   C = Creit Card" & vbCr & "   E = Eftpos     " & vbCr & "   D = Direct Deposit      B= BPay"


    End Sub

    Private Sub cqhbox_Leave(sender As Object, e As EventArgs) Handles cqhbox.Leave
        ' Any failing statement below, such as an out-of-range bank index or a file error, is
        ' skipped and the handler goes on.
        On Error Resume Next
        helpbox.Text = ""

        ' Runs once, like an If: only text that is not a non-zero number can become "Cash", and
        ' only when it is blank.
        Do Until Val(cqhbox.Text)
            If Trim(cqhbox.Text) = "" Then cqhbox.Text = "Cash"
            Exit Do
        Loop

        ' Matching is case-insensitive, so "d" becomes "DDeposit", which the UCase test below then
        ' finds.
        If UCase(Trim(cqhbox.Text)) = "C" Then cqhbox.Text = "Card"
        If UCase(Trim(cqhbox.Text)) = "D" Then cqhbox.Text = "DDeposit"
        If UCase(Trim(cqhbox.Text)) = "E" Then cqhbox.Text = "EFTPOS"
        If UCase(Trim(cqhbox.Text)) = "B" Then cqhbox.Text = "BPAY"


        '  Record last cheque Number in Bank Names
        Do While Val(cqhbox.Text)
            ' Any non-zero number is stored as the bank's last cheque and only that record is
            ' saved, so the next cqhbox_Enter starts from it; "1041" is stored as "1041".
            bank0(Val(bankbox.Text)).banklastchq0 = Trim(Str(Val(cqhbox.Text)))
            saveone("bank.fil", 40, Val(bankbox.Text), 8, bkln)
            Exit Do
        Loop

        If UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then

            abaPanel.Visible = True

            ' Each Do Until block below fills a field only while it is empty, so values the user
            ' has typed are kept.
            loadone("SNamebank.bw1", 0, custrecnum, 14, 128)

            Do Until Trim(bsbnameBox.Text) <> ""
                bsbnameBox.Text = Trim(custbank0.CustBankActName0)
                Exit Do
            Loop

            ' Falls back to the customer's name when there is still no account name.
            Do Until Trim(bsbnameBox.Text) <> ""
                bsbnameBox.Text = Trim(custrec0.name0) & " " & Trim(custrec0.first0)
                Exit Do
            Loop

            Do Until Trim(bsbNoBox.Text) <> ""
                ' The first seven characters of the trimmed BsbAcct0 go here, and up to nine from
                ' position 8 go to acctBox; "123-456987654321" splits into "123-456" and
                ' "987654321".
                bsbNoBox.Text = Mid(Trim(custbank0.BsbAcct0), 1, 7)
                Exit Do
            Loop

            Do Until Trim(acctBox.Text) <> ""
                acctBox.Text = Mid(Trim(custbank0.BsbAcct0), 8, 9)
                ' ABAck is set from useAba0 only when acctBox was empty; otherwise the checkbox
                ' keeps its state.
                If Val(custbank0.useAba0) = 1 Then
                    ABAck.Checked = True
                Else
                    ABAck.Checked = False
                End If

                Exit Do
            Loop
            ABAck.Select()

        Else
            ' Any other payment kind hides the panel and clears the checkbox.
            abaPanel.Visible = False
            ABAck.Checked = False
        End If

        chHelpbox.Visible = False
    End Sub

    Private Sub cqhbox_Keydown(sender As Object, e As KeyEventArgs) Handles cqhbox.KeyDown
        '  Return or Down Key On Direct Deposit jumps to abaPanel
        If e.KeyData = Keys.Return Then

            ' Return or Down on a direct deposit opens the panel and moves focus to ABAck; the
            ' Leave handler then expands "D" to "DDeposit".
            If UCase(Trim(cqhbox.Text)) = "D" Or UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
                abaPanel.Visible = True
                ABAck.Select()
                e.SuppressKeyPress = True
                Exit Sub
            Else
                Me.SelectNextControl(sender, True, True, True, True)
                e.SuppressKeyPress = True
            End If

        End If

        If e.KeyData = Keys.Down Then

            If UCase(Trim(cqhbox.Text)) = "D" Or UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Then
                abaPanel.Visible = True
                ABAck.Select()
                e.SuppressKeyPress = True
                Exit Sub
            Else
                Me.SelectNextControl(sender, True, True, True, True)
                e.SuppressKeyPress = True
            End If

        End If

        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If

        '  Next cheque Number function
        If e.KeyCode = Keys.N Or e.KeyCode = Keys.Decimal Then
            e.SuppressKeyPress = True
            If catnum < 101 Then cqhbox.Text = Trim(Str(Val(chknum) + 1))
            If catnum >= 101 Then cqhbox.Text = "" : Beep()
        End If

        '  Same cheque number function
        If e.KeyCode = Keys.S Or e.KeyCode = Keys.F4 Then
            e.SuppressKeyPress = True
            ' The text is copied as stored, leading space included; Leave's Trim and Val handle
            ' it.
            cqhbox.Text = chknum
        End If

        ' less one from cheque number functionality
        If e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
            e.SuppressKeyPress = True
            ' Counting down stops at 0 with a beep; "1041" becomes "1040".
            If Val(cqhbox.Text) = 0 Then : Beep() : Exit Sub
            Else
                cqhbox.Text = Trim(Str(Val(cqhbox.Text) - 1))
            End If
        End If

        ' plus one from cheque number functionality
        If e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
            e.SuppressKeyPress = True
            ' Non-numeric text counts as 0, so "Cash" becomes "1".
            cqhbox.Text = Trim(Str(Val(cqhbox.Text) + 1))
        End If

    End Sub

    Private Sub amtbox_Leave(sender As Object, e As EventArgs) Handles amtbox.Leave
        On Error Resume Next

        '  Advisory only message
        If (InStr(amtbox.Text, ",")) > 0 Or (InStr(amtbox.Text, "$")) > 0 Then
            Beep()
            MsgBox("Do not use a [ , ] or [ $ ] in the numbers ", MsgBoxStyle.Exclamation, "TYPING ERROR")
            amtbox.Focus()
        End If

        Dim recper, rectax As Decimal

        ' Compute Percentage or Tax if entered amount changes
        If CredNew = 4 Then
            If Val(amtbox.Text) <> Val(rec0(recnum).RecTot0) Then


                If Val(rec0(recnum).tax0) Then
                    tot = Val(amtbox.Text)
                    temprub = Val(rec0(recnum).RecTot0) / Val(rec0(recnum).tax0)
                    rectax = tot / temprub
                    taxbox.Text = Format(rectax, "0.00")
                End If

                If Val(rec0(recnum).RecPer0) Then
                    tot = Val(amtbox.Text)
                    temprub = Val(rec0(recnum).RecTot0) / Val(rec0(recnum).RecPer0)
                    recper = tot / temprub
                    personbox.Text = Format(recper, "0.00")
                End If

            End If
        End If
    End Sub

    Private Sub taxbox_KeyUp(sender As Object, e As KeyEventArgs) Handles taxbox.KeyUp
        If e.KeyCode = Keys.C Then
            ' C computes the tax included in the amount: amount / (100 + rate) × rate, so 110 at a
            ' rate of 10 gives 10.00, replacing the typed letter.
            If Val(amtbox.Text) Then taxbox.Text = Format(Val(amtbox.Text) / (100 + Val(AllSetup0.taxdefault0)) * Val(AllSetup0.taxdefault0), "0.00") Else MsgBox(" No Total Amount was entered above")
        End If
    End Sub

    Private Sub taxbox_Leave(sender As Object, e As EventArgs) Handles taxbox.Leave
        ' Typing C and leaving the field does the same included-tax calculation as the C key.
        If UCase(Trim(taxbox.Text)) = "C" Then
            If Val(amtbox.Text) Then taxbox.Text = Format(Val(amtbox.Text) / (100 + Val(AllSetup0.taxdefault0)) * Val(AllSetup0.taxdefault0), "0.00") Else MsgBox(" No Total Amount was entered above")
        End If

        '  Advisery Only message
        If Val(taxbox.Text) <> Val(Format(Val(amtbox.Text) / (100 + Val(AllSetup0.taxdefault0)) * Val(AllSetup0.taxdefault0), "0.00")) Then
            ' Reached only when tax differs from the included-tax figure. G10 or G11 calls for G13
            ' or G14, and "G1 " (with a space, so G10 to G15 do not match) calls for G3 or G4.
            ' These are warnings only.
            If InStr(catnamelabel.Text, "G11") > 0 Or InStr(catnamelabel.Text, "G10") > 0 Then
                If InStr(catnamelabel.Text, "G13") = 0 And InStr(catnamelabel.Text, "G14") = 0 Then
                    MsgBox("Your GST/BAS Codes may not be correct !  Add a G14 or G13")
                End If
            End If

            If InStr(catnamelabel.Text, "G1 ") > 0 Then
                If InStr(catnamelabel.Text, "G3") = 0 And InStr(catnamelabel.Text, "G4") = 0 Then
                    MsgBox("Your GST/BAS Codes may not be correct !  Add a G4 or G3")
                End If
            End If
        End If
    End Sub

    Private Sub personbox_KeyUp(sender As Object, e As KeyEventArgs) Handles personbox.KeyUp
        '  Compute personal percentage
        If e.KeyCode = Keys.C Then
            ' Applies the current category's percentage, so 200 at 25 gives 50.00.
            If Val(amtbox.Text) Then
                I = Val(cat0(catnum).catper0)
                personbox.Text = Format(Val(amtbox.Text) * (I / 100.0), "0.00")
            Else
                MsgBox(" No Total Amount was entered above")
            End If
        End If
    End Sub

    Private Sub personbox_Leave(sender As Object, e As EventArgs) Handles personbox.Leave
        ' Compute Personal percentage
        If UCase(Trim(personbox.Text)) = "C" Then
            If Val(amtbox.Text) Then
                I = Val(cat0(catnum).catper0)
                personbox.Text = Format(Val(amtbox.Text) * (I / 100.0), "0.00")
            Else
                MsgBox(" No Total Amount was entered above")
            End If
        End If

        ' Advisory only meassage
        If Val(personbox.Text) Then
            If InStr(catnamelabel.Text, "G11") > 0 Or InStr(catnamelabel.Text, "G10") > 0 Then
                If InStr(catnamelabel.Text, "G15") = 0 Then
                    MsgBox("Your GST/BAS Codes may not be correct !  Add a G15 ")
                End If
            End If

            If InStr(catnamelabel.Text, "G1 ") > 0 And InStr(catnamelabel.Text, "G7 ") = 0 Then
                MsgBox("Personal Injection Income should be entered seperatley with No BAS Codes -OR- Have a G7 code")
            End If
        End If

    End Sub

    Private Sub bankbox_MouseClick(sender As Object, e As MouseEventArgs) Handles bankbox.MouseClick
        banklist.Visible = True
    End Sub

    Private Sub desboxhelp_Enter(sender As Object, e As EventArgs) Handles _
        invbox.Enter,
        invdaybox.Enter,
        amtbox.Enter,
        taxbox.Enter,
        personbox.Enter,
        invyearbox.Enter,
        daybox.Enter,
        MonthBox.Enter,
        YearBox.Enter,
        invmonthbox.Enter

        ' Shows the entered control's Tag as help; bankbox and cqhbox are not listed here and
        ' handle their own Enter.
        banklist.Visible = False
        helpbox.Text = sender.tag

    End Sub

    Private Sub desbox_MouseEnter(sender As Object, e As EventArgs) Handles namebox.MouseEnter, Label1.MouseEnter, catnamelabel.MouseEnter, catnumlabel.MouseEnter, Label7.MouseEnter, desbox.MouseEnter, Label8.MouseEnter, invbox.MouseEnter, Label10.MouseEnter, invdaybox.MouseEnter, banklabel.MouseEnter, bankbox.MouseEnter, Label12.MouseEnter, Label13.MouseEnter, amtbox.MouseEnter, Label14.MouseEnter, taxbox.MouseEnter, Label15.MouseEnter, personbox.MouseEnter, Label17.MouseEnter, invyearbox.MouseEnter, Label18.MouseEnter, daybox.MouseEnter, Label19.MouseEnter, MonthBox.MouseEnter, Label20.MouseEnter, YearBox.MouseEnter, invmonthbox.MouseEnter, ABAck.MouseEnter, TermsBox.MouseEnter
        ' Hovering over any listed label or field shows its Tag, read late-bound from sender.
        helpbox.Text = sender.tag
    End Sub

    Private Sub bankbox_KeyUp(sender As Object, e As KeyEventArgs) Handles bankbox.KeyUp
        ' PASS Banklistindex To Select Bank To Top
        ' banklistindex is used with list of banks to select From
        If Val(bankbox.Text) > 40 Or Val(bankbox.Text) < 1 Then Exit Sub

        ' Highlights and scrolls to the matching list item, so "7" selects item 6; this needs
        ' loadbanklist to have filled all 40 items.
        banklistindex = Val(bankbox.Text) - 1
        banklist.Items(banklistindex).Focused = True
        banklist.Items(banklistindex).Selected = True
        banklist.EnsureVisible(banklistindex)
        banknum = Val(bankbox.Text)

    End Sub

    Private Sub bankbox_Leave(sender As Object, e As EventArgs) Handles bankbox.Leave
        ' Blank or out-of-range text (Val gives 0) is cleared and focus is put back on bankbox.
        If Val(bankbox.Text) > 40 Or Val(bankbox.Text) < 1 Then bankbox.Text = "" : Beep() : bankbox.Focus()
    End Sub

    Private Sub bankbox_TextChanged(sender As Object, e As EventArgs) Handles bankbox.TextChanged
        ' Typing "4" then "5" gives "45", which is cleared; setting Text runs this handler again
        ' with "", which passes both tests.
        If Val(Mid(bankbox.Text, 1, 2)) > 40 Then bankbox.Text = "" : Beep()
        If Len(Trim(bankbox.Text)) > 2 Then bankbox.Text = "" : Beep()
    End Sub


End Class
