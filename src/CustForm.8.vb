' Runs the customer form's actions: emailing the current customer by SMTP or Outlook, starting a
' new order record from the customer's details, opening the customer's last order or the list of
' unpaid orders, and flagging suppliers whose parts have fallen to their reorder level. Most list
' actions turn the selected row into a record number, load that record through rwmod.loadone into
' custrec0, then pass control to ordTopForm or listForm and hide this form. State moves through
' shared globals such as custrecnum, Pre, InvNumber and IvTopRec0, so each load must finish before
' the next form reads them. Help text for many controls is taken from the sender's Tag.
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    Public Sub EmailCust()
        EmailForm.lheadCk.Visible = True
        EmailForm.lheadCk.Checked = True
        ' A trailing space is added to the host and sender, but when the configured sender is
        ' blank the text of HEAD0(6) is used instead, with no space added.
        EmailForm.Host = Trim(pinSetup0.EmailSMTP0) & " "
        EmailForm.From = Trim(pinSetup0.EmailAdd0) & " "
        If Trim(pinSetup0.EmailAdd0) = "" Then
            EmailForm.From = Trim(HEAD0(6).textdata0)
        End If
        EmailForm.To = custrec0.email0
        EmailForm.Subject = "Mail From " & Trim(HEAD0(1).textdata0)
        ' The body starts as six CR/LF pairs, so the dialog opens with a blank message made of
        ' empty lines.
        EmailForm.Message = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf

' A failed SMTP send jumps back here with the user's edited text as the new message. The loop ends
' only after a send that reports success or when the dialog returns Cancel or Ignore.
TRYAGAIN:

        EmailForm.HTMLMessage = " "
        ' Val gives 0 for a zero, blank or non-numeric setting, and that takes the SMTP dialog
        ' path. Any other value sends the letterhead HTML through SendOutlookEmail instead.
        If Val(pinSetup0.useOutlook0) = 0 Then
            DocManType = 0
            EmailForm.ShowDialog()
            Visible = True
            Activate()
            BringToFront()
            ' Cancel and Ignore both drop the attachments and leave without sending anything.
            If EmailForm.DialogResult = Windows.Forms.DialogResult.Cancel Or EmailForm.DialogResult = Windows.Forms.DialogResult.Ignore Then
                notePanel.Visible = False
                EmailForm.Attachments = Nothing
                Cursor = Cursors.Default
                Exit Sub
            End If
            notePanel.Visible = True
            Cursor = Cursors.WaitCursor
            ' DoEvents lets the note panel and the wait cursor repaint before the send blocks the
            ' UI thread.
            System.Windows.Forms.Application.DoEvents()

            Dim ccList As String = ""
            Dim tomail As String = ""
            ' Only the first comma splits the recipients. For example, "a@x, b@y,c@z" gives To
            ' "a@x" and CC "b@y, c@z". A leading comma (index 0) fails the test, so the whole text
            ' goes to To.
            I = EmailForm.ToTxt.Text.IndexOf(",")
            If I > 0 Then
                tomail = EmailForm.ToTxt.Text.Substring(0, I)
                ccList = Trim(EmailForm.ToTxt.Text.Substring(I + 1))
                ccList = Replace(ccList, ",", ", ")
            Else
                tomail = EmailForm.ToTxt.Text
            End If
            ' A True result from SendSMTPEmail is treated as a failure here. The user is warned
            ' and sent back round the loop.
            If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, tomail, ccList, EmailForm.SubjectTxt.Text, EmailForm.Attachments) Then
                MsgBox("ERROR in sending mail please check the " & Rub, vbCritical Or vbOKOnly, "EMAIL ERROR")
                notePanel.Visible = False
                Cursor = Cursors.Default
                EmailForm.Message = EmailForm.MessageTxt.Text
                GoTo TRYAGAIN
            End If

            ' The copy goes to the sender's own address, with a subject built from "(COPY)", the
            ' customer name, the To address and the original subject. A failure is only reported
            ' and is not retried.
            If EmailForm.copyCk.Checked = True Then
                Dim sentName As String = "Sent: " & Trim(custrec0.name0)
                If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, EmailForm.FromTxt.Text, " ", "(COPY) " & sentName & " / " & tomail & " / " & EmailForm.SubjectTxt.Text, EmailForm.Attachments) Then MsgBox("ERROR in sending email 'COPY' please check " & Rub & " settings", 16, "EMAIL ERROR")
            End If
            notePanel.Visible = False
            Cursor = Cursors.Default
        Else
            ' The Outlook path replaces the message with the letterhead HTML and flags the
            ' letterhead file for attaching before it sends to the original To and Subject.
            EmailForm.Message = EmailForm.letterheadhtml()
            EmailForm.attachLHeadFile = True
            EmailForm.SendOutlookEmail(Trim(EmailForm.Message) & "<BR>", EmailForm.HTMLMessage, EmailForm.To, EmailForm.Subject, EmailForm.Attachments)
        End If

        ' Attachments are cleared on every path that reaches the end, so they don't carry over
        ' into the next email.
        EmailForm.Attachments = Nothing
        notePanel.Visible = False
        Cursor = Cursors.Default
    End Sub
    Private Sub FirstCk_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstCk.Enter, _
            MobCk.Enter, _
            CodeCk.Enter, _
            SpareCk.Enter, _
            ContactCk.Enter, _
            PhCk.Enter, _
            PostCk.Enter, _
            cityCk.Enter, _
             AddCk.Enter, _
             EmailCk.Enter, _
             NameCk.Enter, _
             FirstCk.MouseEnter, _
           MobCk.MouseEnter, _
           CodeCk.MouseEnter, _
           SpareCk.MouseEnter, _
           ContactCk.MouseEnter, _
           PhCk.MouseEnter, _
           PostCk.MouseEnter, _
           cityCk.MouseEnter, _
            AddCk.MouseEnter, _
            EmailCk.MouseEnter, _
            NameCk.MouseEnter
        ' Late binding reads Tag from whichever checkbox raised the event, so each checkbox's help
        ' text lives in its Tag.
        helpbox.Text = sender.tag
    End Sub
    Private Sub PhBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PhBox.MouseClick, _
                        mobbox.MouseClick, _
                         FaxBox.MouseClick
        ' A click copies the box's trimmed text, with a trailing space, to the clipboard and
        ' replaces whatever was there.
        Clipboard.Clear()
        Clipboard.SetText(Trim(sender.text.ToString) & " ")
    End Sub
    Private Sub PhBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhBox.MouseEnter, _
                        mobbox.MouseEnter, _
                         FaxBox.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub ExitNewBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNewBut.Click
        newIvPanel.Visible = False
        listPanel.Enabled = True
        toppanel.Enabled = True
        custlist.Enabled = True
        ' Leaving the new-document panel re-enables the list controls and also saves the chosen
        ' user and tax number.
        savenewopt()
    End Sub
    ''' <summary>
    ''' Reloads record 1 of this computer's pinSetup file before changing it, so the save writes
    ''' back the other fields as they are on disk. With no sales person selected, index -1 reads
    ''' User0(0).
    ''' </summary>
    Private Sub savenewopt()
        H = salesCombo.SelectedIndex
        rwmod.loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        ' Val and Format pad the user number to two digits, so "7" is stored as "07".
        pinSetup0.user0 = Format(Val(User0(H + 1).userNum0), "00")
        rwmod.saveone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)

        ' The shared tax number is written to AllSetup.fil only while its box is enabled.
        If STaxBox.Enabled = True Then
            rwmod.loadone("AllSetup.fil", 0, 1, 6, allSUln)
            AllSetup0.MySTaxNum0 = Trim(STaxBox.Text) & " "
            rwmod.saveone("AllSetup.fil", 0, 1, 6, allSUln)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves three buttons. The sender's control name sets the status: OrderBut gives
    ''' "N", RABut gives "R" and newPABut gives "Q".
    ''' </summary>
    Private Sub newinvBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrderBut.Click, RABut.Click, newPABut.Click
        Pre = Trim(CompSetup0.ordprefix0)
        savenewopt()
        cleanInvTop(IvTopRec0)
        If sender.name.ToString = "OrderBut" Then IvTopRec0.Stat0 = "N"
        If sender.name.ToString = "RABut" Then IvTopRec0.Stat0 = "R"
        If sender.name.ToString = "newPABut" Then IvTopRec0.Stat0 = "Q"
        IvTopRec0.IPre0 = Pre
        IvTopRec0.job0 = jobbox.Text
        IvTopRec0.order0 = refBox.Text
        IvTopRec0.spare10 = Spare1Box.Text
        IvTopRec0.code0 = code1Box.Text
        ' The record and page fields are filled with spaces of fixed width, and every total below
        ' starts at "0".
        IvTopRec0.recordnum0 = Space(5)
        IvTopRec0.printStat0 = "0"
        IvTopRec0.PageLen0 = Space(2)
        IvTopRec0.Page2recnum0 = Space(5)
        IvTopRec0.Actnum0 = custrecnum.ToString
        IvTopRec0.LinkedActnum0 = custrec0.LINK0
        IvTopRec0.name0 = custrec0.name0
        IvTopRec0.first0 = custrec0.first0
        getInvoiceContactF(0)

        IvTopRec0.add0 = custrec0.add0
        IvTopRec0.city0 = custrec0.city0
        IvTopRec0.post0 = custrec0.post0
        IvTopRec0.Dadd0 = custrec0.Dadd0
        IvTopRec0.Dcity0 = custrec0.Dcity0
        IvTopRec0.Dpost0 = custrec0.Dpost0
        IvTopRec0.add2tag0 = custrec0.add2Tag0
        IvTopRec0.sentEmail0 = "0"
        IvTopRec0.term0 = Format(Val(custrec0.term0), "00")
        IvTopRec0.rate0 = custrec0.rate0
        IvTopRec0.md0 = custrec0.md0
        IvTopRec0.IDay0 = dateday0
        IvTopRec0.IMonth0 = datemonth0
        IvTopRec0.IYear0 = dateyear0
        IvTopRec0.taxnum0 = STaxBox.Text
        ' crdate is year, month and day with the last two zero-padded, so month 3 day 9 gives the
        ' year followed by "0309". time0 is not padded, so 9:05 gives "9:5".
        IvTopRec0.crdate0 = Year(DatePicker.Value) & Format(Month(DatePicker.Value), "00") & Format(Microsoft.VisualBasic.DateAndTime.Day(DatePicker.Value), "00")
        IvTopRec0.time0 = Hour(Now).ToString & ":" & Minute(Now).ToString
        IvTopRec0.invTotal0 = "0"
        IvTopRec0.PartPaid0 = "0"
        IvTopRec0.LabourTot0 = "0"
        IvTopRec0.invtaxtot0 = "0"
        IvTopRec0.ProfitXTaxTot0 = "0"
        IvTopRec0.pointBAL0 = "0"
        H = salesCombo.SelectedIndex
        ' Staff0 uses the same User0(H + 1) entry that savenewopt has just stored, but without the
        ' two-digit padding.
        IvTopRec0.Staff0 = User0(H + 1).userNum0
        IvTopRec0.PaymentType0 = Space(10)
        IvTopRec0.locktag0 = "0"
        IvTopRec0.doctag0 = "0"
        IvTopRec0.emailIv0 = custrec0.email0 & " "
        IvTopRec0.spare0 = Space(30)
        ' All 80 line slots are cleared and copied into IvListOrig0, so the saved original lines
        ' match the empty new order.
        For I = 1 To 80
            cleanInvline(ivlist0(I))
            IvListOrig0(I) = ivlist0(I)
        Next

        ' This closes the panel and re-enables the list. It also calls savenewopt a second time.
        ExitNewBut_Click(sender, e)

        ' FindEmptyOrder sets InvNumber to a free slot in the prefix's order book. A result of 0
        ' means the book is full, and nothing is saved.
        rwmod.FindEmptyOrder(Pre & "Ordtop.iv3", 0, InvNumber, IvTopLn)
        If InvNumber = 0 Then
            MsgBox("Order max size is set to " & AllSetup0.OrdPerBook0 & vbCr & "And Order book " & Pre & " is Full!" & vbCr & "Please change Book Prefix first.", vbOKOnly + vbCritical)
        Else

            ' After saving, the customer's last order is stored as the prefix followed by the
            ' number, for example "A" and 125 give "A125". The last date is stored as
            ' day-month-year.
            Call rwmod.saveOrder(Pre, InvNumber)

            'save cust rec
            rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
            custrec0.lastinv0 = Pre & InvNumber.ToString
            custrec0.lastdate0 = dateday0 & "-" & datemonth0 & "-" & dateyear0
            rwmod.saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
            If custrec0.nogstTag0 = "1" Then
                MsgBox("THIS CREDITOR IS TAX EXEMPT(GST)", 4160, "NOTE : ")
            End If
            ' newinvtag and invreturn are set before ordTopForm is shown, so that form reads them
            ' when it opens.
            newinvtag = 1
            invreturn = 3
            ordTopForm.Show()
            Hide()
        End If
    End Sub
    ''' <summary>
    ''' When checkstop is 1, exactly one change event is skipped and the flag is reset. Otherwise
    ''' the options are saved and the list is reselected with retotaltags set.
    ''' </summary>
    Private Sub TotalsCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If checkstop = 1 Then
            checkstop = 0
            Exit Sub
        End If
        savenewopt()
        retotaltags = 1
        Selectbut_Click(sender, e)
    End Sub
    Private Sub jobbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles jobbox.Enter, _
            refBox.Enter, Spare1Box.Enter, code1Box.Enter, STaxBox.Enter, _
            jobbox.MouseEnter, _
            refBox.MouseEnter, Spare1Box.MouseEnter, code1Box.MouseEnter, STaxBox.MouseEnter, _
            UserChangeBut.MouseEnter, _
            saveuserBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub
    Private Sub ExitNewBut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitNewBut.Enter, _
            OrderBut.Enter, RABut.Enter, _
            ExitNewBut.MouseEnter, _
            OrderBut.MouseEnter, RABut.MouseEnter
        helpbox.Text = sender.tag
    End Sub
    Private Sub UserChangeBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserChangeBut.Click
        H = salesCombo.SelectedIndex
        ' An index of -1 means no row is chosen, which would otherwise address User0(0).
        If H = -1 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Exit Sub
        End If
        Rub = BCaseF(InputBox(" Type in Sales Person's Name in < 14 characters ", "Change Sales person", User0(H + 1).username0), 0, 0)
        ' InputBox returns "" on Cancel, which leaves the name and email unchanged. Record H + 1
        ' is still written to UserName6.fil below.
        If Rub <> "" Then
            User0(H + 1).username0 = Rub
            Rub = BCaseF(InputBox(" Type in Sales Person's Email Address in < 50 characters ", "Change Sales person Email", User0(H + 1).userEmail0), 0, 0)
            User0(H + 1).userEmail0 = Rub
            salesCombo.Items.Item(H) = User0(H + 1).userNum0 & " - " & User0(H + 1).username0
        End If
        rwmod.saveNoPath(memoPath & "UserName6.fil", 0, H + 1, 4, Userln)

    End Sub
    Private Sub custlist_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles custlist.MouseDoubleClick
        If listPanel.Enabled = True Then
            ' A blank string is passed as the sender, so Selectbut_Click cannot identify which
            ' control started it.
            Selectbut_Click(" ", e)
        End If
    End Sub
    Private Sub LNotPaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LNotPaid.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        ' The focused row is used, and it is accepted only if it is selected and is the only
        ' selection.
        custlistindex = custlist.FocusedItem.Index
        If custlist.Items.Item(custlistindex).Selected = False Or custlist.SelectedIndices.Count > 1 Then
            MsgBox("Record is not selected or More than one was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' A row whose account number reads as 0 resets custrecnum to 1 and stops.
        If custrecnum = 0 Then
            custrecnum = 1
            Beep()
            Exit Sub
        End If
        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)

        RecentListAadd()
        listreturn = 2
        listForm.Show()
        listForm.FindTopLabel.Text = "List Orders For Account " & custrecnum.ToString

        toptext = "Found Orders For Account " & custrecnum.ToString
        listForm.newIvListPanel.Visible = True


        listForm.PayAllCk.Checked = False
        listForm.NotPaidCk.Checked = True
        listForm.PaidCk.Checked = False
        listForm.FormAllCk.Checked = True
        listForm.SalesCk.Checked = True


        listForm.findBox.Text = ""
        listForm.listPanel.Enabled = False
        listForm.totalPanel.Enabled = False
        listForm.toppanel.Enabled = False
        listForm.Listall.Enabled = False
        listForm.LoadingLabel.Visible = False
        ' The list prefix falls back to the order prefix when it is blank or starts with a null
        ' character. If that is also empty, both prefixes become "A".
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = CompSetup0.ordprefix0
        End If
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = "A"
            CompSetup0.ordprefix0 = "A"
        End If
        listForm.bookBox.Text = CompSetup0.ordprelist0
        listForm.BookAllCk.Checked = False
        listForm.CurrentBkCk.Checked = False
        listForm.EnteredBkCk.Checked = True
        listForm.bookBox.Enabled = True
        Hide()
    End Sub
    Public Sub LastInvBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastInvBut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        custlistindex = custlist.FocusedItem.Index
        If custlist.Items.Item(custlistindex).Selected = False Or custlist.SelectedIndices.Count > 1 Then
            MsgBox("Record is not selected or More than one was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum = 0 Then
            custrecnum = 1
            Beep()
            Exit Sub
        End If

        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        ' A usable last order needs at least two characters, a one-letter prefix followed by a
        ' number.
        If Len(Trim(custrec0.lastinv0)) < 2 Then
            MsgBox("No last Order Number was found!", vbCritical, " ")
            Exit Sub
        End If
        RecentListAadd()
        ' The first character is the book prefix and the rest is the number, so "A125" gives Pre
        ' "A" and InvNumber 125.
        Pre = Mid(custrec0.lastinv0, 1, 1)
        InvNumber = Val(Mid(custrec0.lastinv0, 2, Len(custrec0.lastinv0) - 1))
        ' This load of the prefix's order-top file sets InvEndi, which is the upper bound the
        ' order number is checked against.
        rwmod.loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        If InvNumber > InvEndi Then
            MsgBox("Order Number was not found!", vbCritical, " ")
            Exit Sub
        End If
        rwmod.loadOrder(Pre, InvNumber)
        invreturn = 2
        ordTopForm.Show()
        Hide()
    End Sub

    Private Sub needBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles needBut.Click
        partfilePanel.Visible = False
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        loadparts()
        Cursor = Cursors.WaitCursor
        ' Every customer flag is cleared first, so only the suppliers matched in the loop below
        ' end up flagged.
        For I = 1 To custendi
            custaray0(I).pointYN0 = "0"
        Next
        For I = 1 To partarayENDI
            ' The available stock is stock minus back orders plus stock on order. For example, 5 -
            ' 2 + 1 = 4 flags the supplier when the reorder level is 4 or more. The supplier
            ' account must be above 1 and NormHeld0 must be positive.
            If Val(part0(I).Stock0) - Val(part0(I).backord0) + Val(part0(I).OnOrder0) <= Val(part0(I).ReOrderAt0) Then
                If Val(part0(I).SuppAct0) > 1 And Val(part0(I).NormHeld0) > 0 Then custaray0(Val(part0(I).SuppAct0)).pointYN0 = "1"
            End If
        Next
        ' CUSTfindList is set to 5 before finddatasub runs, and the heading is then relabelled for
        ' the flagged suppliers.
        CUSTfindList = 5

        finddatasub()

        resetlistall()
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        toplabel.Text = "SUPPLIERS WITH PART NEEDED FROM THEM"
        Cursor = Cursors.Default
    End Sub

    Private Sub fBOrderBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fBOrderBut.Click
        partfilePanel.Visible = False
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        loadparts()
        Cursor = Cursors.WaitCursor
        For I = 1 To custendi
            custaray0(I).pointYN0 = "0"
        Next
        For I = 1 To partarayENDI
            ' Only parts with a non-zero back order count are checked, and unlike the needed-parts
            ' search this one has no NormHeld0 condition.
            If Val(part0(I).backord0) <> 0 Then
                If Val(part0(I).Stock0) - Val(part0(I).backord0) + Val(part0(I).OnOrder0) <= Val(part0(I).ReOrderAt0) Then
                    If Val(part0(I).SuppAct0) > 1 Then custaray0(Val(part0(I).SuppAct0)).pointYN0 = "1"
                End If
            End If
        Next
        CUSTfindList = 5

        finddatasub()

        resetlistall()
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        toplabel.Text = "SUPPLIERS WITH PARTS NEEDED FOR BACK ORDERS  "
        Cursor = Cursors.Default
    End Sub

    ' Opened by a click only: opened from Enter on the press, the disabled box kept the mouse
    ' under Mono, so the pick's own clicks went to the box and opened the list again.
    Private Sub fileBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fileBox.Click
        ' The list is filled with the .Pbr files from NetPath and laid over the disabled box at
        ' the same position.
        rwmod.fileFillList(FileListBox1, NetPath, "*.Pbr", 0)
        fileBox.Enabled = False
        FileListBox1.Height = 228
        FileListBox1.Width = 152
        FileListBox1.Top = fileBox.Top
        FileListBox1.Left = fileBox.Left
        FileListBox1.Visible = True
        FileListBox1.Refresh()
        ' The selection steps through the items and stops at the first one whose name matches the
        ' box text plus ".Pbr", ignoring case. If none matches, the loop ends on the last item.
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            If UCase(Trim(FileListBox1.Text)) = UCase(Trim(fileBox.Text) & ".Pbr") Then Exit For
        Next
        FileListBox1.Focus()
    End Sub
    Private Sub FileListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListBox1.KeyDown
        ' A KeyData of 13 is Enter with no modifiers, and it chooses the file the same way a
        ' double-click does.
        If e.KeyData = 13 Then FileListBox_DoubleClick(sender, e)
    End Sub

End Class
