' Shows one supplier account from shared record buffers (custrec0, notes0, memo0, custbank0), lets
' the user edit it, and writes it back to five data files at slot custrecnum. The caller must fill
' those buffers and set CUSTNEW, custrecnum, custlistnum and custlistindex before showing the
' form. The VisibleChanged handler copies the buffers into controls, okbut_Click copies the
' controls back and saves them, and exitbut_Click discards changes. Both okbut_Click and
' exitbut_Click finish through exitsub, which refreshes and re-enables custForm and then closes
' this form.
Partial Public Class custInputForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caption joins the current directory with bizName.
    ''' </summary>
    Private Sub custinputform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = CurDir() + "\ Orders - " & bizName
        mainpanel.Dock = DockStyle.Fill
        mainpanel.Enabled = True
    End Sub

    Private Sub custinputform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The fields load each time the form is shown; the hide transition is skipped so the
        ' fields are not reloaded then.
        If Not Me.Visible Then Exit Sub
        ' Lets pending window messages run before the form is resized.
        Application.DoEvents()
        Me.Width = 852
        Me.Height = 662
        Notepanel.Left = 549
        Notepanel.Width = 265
        Notepanel.Height = 235
        ' Setup is reread so the two captions match the current setup. A blank name defaults to
        ' "Code" or "Spare" and is saved, so the default persists.
        loadone("AllSetup.fil", 0, 1, 6, allSUln)
        If Trim(AllSetup0.OrdCodeName0) = "" Then AllSetup0.OrdCodeName0 = "Code" : saveone("AllSetup.fil", 0, 1, 6, allSUln)
        If Trim(AllSetup0.OrdSpareName0) = "" Then AllSetup0.OrdSpareName0 = "Spare" : saveone("AllSetup.fil", 0, 1, 6, allSUln)
        Codelabel.Text = Trim(AllSetup0.OrdCodeName0) + " "
        SpareLabel.Text = Trim(AllSetup0.OrdSpareName0) + " "
        optStd.Checked = True
        ' CUSTNEW = 1 starts a blank account. Otherwise the controls are filled from the buffers
        ' the caller already loaded.
        If CUSTNEW = 1 Then
            topLabel.Text = "Start New Supplier Account"


            ' Notes and memo are padded to 2000 and 256 characters, the record lengths used when
            ' they are saved.
            notes0.TextNotes0 = Space(2000)
            memo0.TextMemo0 = Space(256)
            notesbox.Text = " "
            namebox.Text = ""
            ABAck.Checked = False
            bsbnameBox.Text = "" : bsbNoBox.Text = "" : bankactbox.Text = ""
            taxexCk.Checked = False
            custrec0.deActive0 = "0"
            CreditBox.Text = "0"
        Else
            topLabel.Text = "Change Supplier Account " & custrecnum
            namebox.Text = Trim(custrec0.name0)

            notesbox.Text = Trim(notes0.TextNotes0)


            memo0.TextMemo0 = Trim(memo0.TextMemo0) + " "
            If custbank0.useAba0 = "1" Then ABAck.Checked = True Else ABAck.Checked = False
            bsbnameBox.Text = Trim(custbank0.CustBankActName0)
            ' BsbAcct0 holds the BSB in its first 7 characters, then the account number. For
            ' example, "123-456789012" splits into "123-456" and "789012". The 9 padding spaces
            ' keep Substring(7) from failing on a value shorter than 7 characters.
            bsbNoBox.Text = Trim(Mid(custbank0.BsbAcct0, 1, 7))
            bankactbox.Text = (Trim(custbank0.BsbAcct0) + Space(9)).Substring(7)


            ' chtag is 1 only while optContr is checked from code, then it is reset to 0.
            If custrec0.employTag0 = "C" Then chtag = 1 : optContr.Checked = True : chtag = 0
            If custrec0.employTag0 = "E" Then optEmpy.Checked = True
            If custrec0.nogstTag0 = "1" Then taxexCk.Checked = True Else taxexCk.Checked = False
            CreditBox.Text = Val(custrec0.CredLimit0).ToString
        End If

        ' A deactivated account is highlighted magenta.
        If custrec0.deActive0 = "1" Then DeactivateCK.Checked = True Else DeactivateCK.Checked = False
        If DeactivateCK.Checked = True Then DeactivateCK.BackColor = Color.Magenta Else DeactivateCK.BackColor = Color.Transparent

        ' A nonzero add2Tag0 selects the second mailing option.
        If Val(custrec0.add2Tag0) <> 0 Then
            mailOpt2.Checked = True
        Else
            mailOpt1.Checked = True
        End If
        If Val(custrec0.doc0) <> 0 Then
            docCk.Checked = True : Docbut.BackColor = Color.DeepSkyBlue
        Else
            docCk.Checked = False : Docbut.BackColor = Color.Transparent
        End If

        Firstbox.Text = Trim(custrec0.first0)
        LinkBox.Text = Trim(custrec0.LINK0)
        ' The pay-account tick only applies when the link is a record number of 1 or more.
        ' okbut_Click applies the same rule.
        If Val(LinkBox.Text) < 1 Then
            payActCk.Checked = False
        Else
            If Val(custrec0.ActToPay0) = 1 Then payActCk.Checked = True Else payActCk.Checked = False
        End If
        contactNumbox.Text = Trim(custrec0.contactNum0)
        Contactbox.Text = Trim(custrec0.contact0)
        Addressbox1.Text = Trim(custrec0.add0)
        citybox1.Text = Trim(custrec0.city0)
        Pcodebox1.Text = Trim(custrec0.post0)

        AddressBox2.Text = Trim(custrec0.Dadd0)
        cityBox2.Text = Trim(custrec0.Dcity0)
        PcodeBox2.Text = Trim(custrec0.Dpost0)
        phbox.Text = Trim(custrec0.ph0)
        Faxbox.Text = Trim(custrec0.fax0)
        mobBox.Text = Trim(custrec0.MOB0)
        EmailBox.Text = Trim(custrec0.email0)
        ' The email button turns green when the address contains "@".
        If InStr(EmailBox.Text, "@") > 0 Then Emailbut.BackColor = Color.LawnGreen Else Emailbut.BackColor = Color.Transparent
        taxbox.Text = Trim(custrec0.taxnum0)
        Termsbox.Text = Trim(custrec0.term0)
        MDBox.Text = Trim(custrec0.md0)
        acctbox.Text = Trim(custrec0.credact0)
        CodeBox.Text = Trim(custrec0.code0)
        SpareBox.Text = Trim(custrec0.spare10)
        ' The point balance is shown with two decimals, although it is stored padded to ten
        ' integer digits.
        PointBALBox.Text = Format(Val(custrec0.pointBAL0), "0.00")

        LastDatebox.Text = Trim(custrec0.lastdate0)
        LastINVbox.Text = Trim(custrec0.lastinv0)

        ' The first memo character is a flag: "*" ticks MemoCk. Characters 2 to 256 are the memo
        ' text.
        If Mid(memo0.TextMemo0, 1, 1) = "*" Then MemoCk.Checked = True Else MemoCk.Checked = False
        memoBox.Text = Trim(Mid(memo0.TextMemo0, 2, 255))

        namebox.Select()

    End Sub

    Private Sub okbut_Click(sender As Object, e As EventArgs) Handles okbut.Click
        Dim cc As Integer
        ' A blank name goes down the abort path instead of saving, and that path still asks for
        ' confirmation.
        If Trim(namebox.Text) = "" Then exitbut_Click(sender, e) : Exit Sub
        ' Most fields are stored trimmed with one trailing space. Names and addresses also pass
        ' through BCaseF.
        custrec0.name0 = BCaseF(Trim(namebox.Text), 0, 0) + " "
        If mailOpt2.Checked Then custrec0.add2Tag0 = "1" Else custrec0.add2Tag0 = "0"
        custrec0.first0 = BCaseF(Trim(Firstbox.Text), 0, 0) + " "
        ' The link is normalised through Val and Str. For example, "12abc" becomes "12" and
        ' non-numeric text becomes "0".
        custrec0.LINK0 = Trim(Str(Val(LinkBox.Text)))
        If Val(LinkBox.Text) < 1 Then
            custrec0.ActToPay0 = "0"
        Else
            If payActCk.Checked Then custrec0.ActToPay0 = "1" Else custrec0.ActToPay0 = "0"
        End If
        ' Only when the contractor option is set, a cc still 0 after checkcust stops the save
        ' before any file is written. Fields already copied into custrec0 stay changed in memory.
        cc = 0 : If optContr.Checked Then checkcust(cc) : If cc = 0 Then Exit Sub
        custrec0.contactNum0 = contactNumbox.Text
        custrec0.contact0 = BCaseF(Trim(Contactbox.Text), 0, 0) + " "
        custrec0.add0 = BCaseF(Trim(Addressbox1.Text), 0, 0) + " "
        custrec0.city0 = BCaseF(Trim(citybox1.Text), 0, 0) + " "
        custrec0.post0 = Trim(Pcodebox1.Text) + " "
        custrec0.Dadd0 = BCaseF(Trim(AddressBox2.Text), 0, 0) + " "
        custrec0.Dcity0 = BCaseF(Trim(cityBox2.Text), 0, 0) + " "
        custrec0.Dpost0 = Trim(PcodeBox2.Text) + " "
        custrec0.ph0 = Trim(phbox.Text) + " "
        custrec0.fax0 = Trim(Faxbox.Text) + " "
        custrec0.MOB0 = Trim(mobBox.Text) + " "
        custrec0.email0 = LCase(Trim(EmailBox.Text)) + " "
        custrec0.taxnum0 = Trim(taxbox.Text) + " "
        custrec0.term0 = Trim(Termsbox.Text)
        custrec0.md0 = Trim(MDBox.Text)
        custrec0.credact0 = Trim(acctbox.Text) + " "
        custrec0.code0 = Trim(CodeBox.Text) + " "
        custrec0.rate0 = "C"
        custrec0.spare10 = Trim(SpareBox.Text) + " "
        custrec0.spare20 = Space(10)
        ' For example, 12.5 becomes "0000000012.50".
        custrec0.pointBAL0 = Format(Val(PointBALBox.Text), "#0000000000.00")
        ' The standard option leaves a single space as the tag.
        custrec0.employTag0 = " "
        If optContr.Checked Then custrec0.employTag0 = "C"
        If optEmpy.Checked Then custrec0.employTag0 = "E"
        If taxexCk.Checked Then custrec0.nogstTag0 = "1" Else custrec0.nogstTag0 = "0"
        custrec0.lastdate0 = Trim(LastDatebox.Text) + " "
        custrec0.lastinv0 = Trim(LastINVbox.Text) + " "
        custrec0.locktag0 = "0"
        custrec0.ActType0 = "1"
        If DeactivateCK.Checked Then custrec0.deActive0 = "1" Else custrec0.deActive0 = "0"
        ' CInt rounds half to even, so "1500.6" becomes 1501 and "1500.5" becomes 1500.
        custrec0.CredLimit0 = CInt(Val(CreditBox.Text)).ToString
        notes0.TextNotes0 = Trim(notesbox.Text) + " "
        If docCk.Checked Then custrec0.doc0 = "1" Else custrec0.doc0 = "0"

        ' The flag character and memo text are then forced to exactly 256 characters by padding
        ' and cutting.
        If MemoCk.Checked Then memo0.TextMemo0 = "*" + Trim(memoBox.Text) + " " Else memo0.TextMemo0 = "-" + Trim(memoBox.Text) + " "
        memo0.TextMemo0 = Mid(memo0.TextMemo0 + Space(256), 1, 256)
        memo0.TextMemo0 = Mid(memo0.TextMemo0 + Space(256), 1, 256)

        If ABAck.Checked Then custbank0.useAba0 = "1" Else custbank0.useAba0 = "0"
        custbank0.CustBankActName0 = bsbnameBox.Text + " "
        ' The BSB is rebuilt as "NNN-NNN" from its first and last three characters, so "123456"
        ' becomes "123-456". Abs drops a minus sign Val would read from input like "1-45", giving
        ' "001-045".
        bsbNoBox.Text = Format(Val(Mid(Trim(bsbNoBox.Text), 1, 3)), "000") & "-" & Format(Math.Abs(Val(Microsoft.VisualBasic.Right(Trim(bsbNoBox.Text), 3))), "000")
        ' The 7-character BSB is followed by the account number, which is the layout the load code
        ' splits.
        custbank0.BsbAcct0 = Trim(bsbNoBox.Text) + Trim(bankactbox.Text) + " "

        ' For example, record 42 becomes "00042".
        custrec0.custnum0 = Trim(Format(custrecnum, "00000"))
        ' Both in-memory lists are updated before the writes, so the redrawn list row shows the
        ' new values.
        custaray0(custrecnum) = custrec0
        custtemparay0(custlistnum) = custrec0
        ' Each of the five files is written at slot custrecnum with its own record length.
        saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
        saveone("SNameMemo.bw1", 0, custrecnum, 11, 256)
        saveone("SNameNote.bw1", 0, custrecnum, 12, 2000)
        saveone("SNamebank.bw1", 0, custrecnum, 14, 128)
        saveone("SNamecont.bw1", 0, custrecnum, 13, 750)

        custForm.RecentListAadd()
        ' The form closes only when the OK button itself raised the call.
        If sender.NAME = "okbut" Then exitsub()

    End Sub
    ''' <summary>
    ''' Hands control back to the list window and then closes this form.
    ''' </summary>
    Private Sub exitsub()
        custForm.Enabled = True
        ' Errors while refreshing the list window must not stop this form from closing.
        On Error Resume Next
        ' A new record makes the whole list reload through its VisibleChanged handler. An edited
        ' record only redraws its own row.
        If CUSTNEW = 1 Then
            custForm.custForm_VisibleChanged(0, Nothing)
        Else
            custForm.custlist.RedrawItems(custlistindex, custlistindex, 0)
        End If
        custForm.Timer1.Enabled = True
        custForm.custlist.Focus()
        Me.Close()
    End Sub

    Private Sub exitbut_Click(sender As Object, e As EventArgs) Handles exitbut.Click

        If CUSTNEW = 1 Then
            If MsgBox("You are about to delete this NEW Contact" + Chr(13) + "Press Yes to delete record", vbQuestion + vbYesNo) = vbNo Then Exit Sub
            ' An unwanted new record is cleared, not kept.
            custrec0.locktag0 = "0" : ClearcustRecord()
        Else
            If MsgBox("You are about to Abort changes" + Chr(13) + "Press Yes to Abort Changes", vbQuestion + vbYesNo) = vbNo Then Exit Sub
            ' Aborting restores the record as last saved, so nothing entered on this form is kept.
            loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
            custrec0.locktag0 = "0"
        End If
        ' The slot is written in both branches, so the cleared lock tag reaches the file.
        custaray0(custrecnum) = custrec0
        saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
        exitsub()
    End Sub

    Private Sub texitbut_Click(sender As Object, e As EventArgs) Handles texitbut.Click
        ' The title-bar exit uses the same confirm-and-discard path as the exit button.
        exitbut_Click(0, e)
    End Sub
    Private Sub namebox_KeyDown(sender As Object, e As KeyEventArgs) Handles namebox.KeyDown, Contactbox.KeyDown, Pcodebox1.KeyDown, citybox1.KeyDown, Addressbox1.KeyDown, Firstbox.KeyDown, LastDatebox.KeyDown, LastINVbox.KeyDown, Termsbox.KeyDown, taxbox.KeyDown, Faxbox.KeyDown, phbox.KeyDown, LinkBox.KeyDown, PcodeBox2.KeyDown, cityBox2.KeyDown, AddressBox2.KeyDown, mobBox.KeyDown, EmailBox.KeyDown, MDBox.KeyDown, CodeBox.KeyDown, SpareBox.KeyDown, PointBALBox.KeyDown, bsbnameBox.KeyDown, CreditBox.KeyDown
        ' Enter and Down move to the next control and Up moves to the previous one. Suppressing
        ' the key keeps it out of the textbox.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True) : e.SuppressKeyPress = True
    End Sub
    Private Sub inputform_KeyDown(sender As Object, e As KeyEventArgs)
        ' Escape behaves like the title-bar exit, and F1 opens the help page.
        If e.KeyData = Keys.Escape Then texitbut_Click(0, e) : e.SuppressKeyPress = True

        If e.KeyData = Keys.F1 Then helpBut_Click(0, e) : e.SuppressKeyPress = True : Exit Sub

    End Sub

    Private Sub Tminbut_Click(sender As Object, e As EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(sender As Object, e As EventArgs) Handles tmaxbut.Click
        ' Restores the same fixed size set when the form is shown.
        Height = 662 : Width = 852
    End Sub
    Private Sub exitbut_MouseEnter(sender As Object, e As EventArgs)
        ' Shows the hovered control's Tag text in the help box.
        helpbox.Text = sender.tag
    End Sub
    Private Sub helpBut_Click(sender As Object, e As EventArgs) Handles helpBut.Click
        loadhelp("orsupadd.htm")
    End Sub

    Private Sub namebox_Leave(sender As Object, e As EventArgs) Handles Firstbox.Leave, namebox.Leave, Contactbox.Leave, Addressbox1.Leave
        ' Name and address boxes are re-cased as the user leaves them, with the same BCaseF call
        ' used on save.
        sender.Text = BCaseF(sender.text, 0, 0)
    End Sub

End Class
