' Holds event handlers for the order form's top area, the customer e-mail flow and the hot-key
' panel. cEmailCust fills EmailForm from the setup and the chosen contact, then sends through SMTP
' or Outlook. A failed SMTP send jumps back to show the dialog again. The hot-key panel pages 40
' buttons over hotkey0 entries 1–160. The shared offset hotmenu is set by m1_Click..m4_Click and
' added to each button's tag in b1_MouseDown. Entries 161–164 store an optional stock file for
' each menu page.
Imports System.IO
Imports EaseWinControl
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four phone fields can be typed into only when the account number Val's to 1. Otherwise
    ''' they stay read-only, and entering one opens the contacts picker instead.
    ''' </summary>
    Private Sub PhBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhBox.Enter, MobBox.Enter, FaxBox.Enter, contactNumbox.Enter
        If Val(IvTopRec0.Actnum0) = 1 Then
            ' sender is late-bound, so the same handler sets ReadOnly on whichever of the four
            ' boxes raised Enter.
            sender.readonly = False
        Else
            sender.readonly = True
            ' As in custInputForm: opened once the click that raised this has finished, so under Mono
            ' that click does not enter the box again (nor keep the mouse) and reopen the contacts.
            BeginInvoke(New MethodInvoker(Sub() contactsBut_Click(sender, e)))
        End If
    End Sub

    Private Sub addBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles addBox.Enter
        ' Spell checking while typing is switched on only for the address and city boxes.
        C1Spell1.CheckTyping(addBox)
    End Sub

    Private Sub CityBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CityBox.Enter
        C1Spell1.CheckTyping(CityBox)
    End Sub

    ''' <summary>
    ''' When focus leaves any of these four boxes, its text is replaced with the result of BCaseF on
    ''' that text.
    ''' </summary>
    Private Sub namebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles namebox.Leave, contactBox.Leave, firstBox.Leave, addBox.Leave
        sender.text = BCaseF(sender.text.ToString, 0, 0)
    End Sub

    Private Sub pointTxtBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllBut.MouseEnter, AccDocBut.MouseEnter, AgeBox.MouseEnter, CEmailBut.MouseEnter, CityBox.MouseEnter, CodeBox.MouseEnter, CrDateBox.MouseEnter, DayBox.MouseEnter, EditButPanel.MouseEnter, EditTopPanel.MouseEnter, EmailBut.MouseEnter, ExitStockBut.MouseEnter, FaxBox.MouseEnter, FilledCk.MouseEnter, FindCk.MouseEnter, FindwebBut.MouseEnter, FormExitBut.MouseEnter, InvDnBut.MouseEnter, InvDocBut.MouseEnter, InvUpBut.MouseEnter, ListSizeLgBut.MouseEnter, ListSizeSmBut.MouseEnter, MapBut1.MouseEnter, Me.MouseEnter, MobBox.MouseEnter, MonBox.MouseEnter, NewBut.MouseEnter, Notepanel.MouseEnter, OkScanBut.MouseEnter, OrdBox.MouseEnter, OrdCk.MouseEnter, PDABut.MouseEnter, PartFillBut.MouseEnter, PayInvBut.MouseEnter, PhBox.MouseEnter, PicttopPanel.MouseEnter, PictureBox1.MouseEnter, PostBox.MouseEnter, PrnBut.MouseEnter, RefindCK.MouseEnter, RetDoneCk.MouseEnter, ReturnBut.MouseEnter, ReturnCk.MouseEnter, STaxBox.MouseEnter, SaveBut.MouseEnter, ScanBox.MouseEnter, ScanCk.MouseEnter, ServiceBut.MouseEnter, SpareBox.MouseEnter, StaffBox.MouseEnter, SuppCk.MouseEnter, TermBox.MouseEnter, Tminbut.MouseEnter, TotalsPanel.MouseEnter, TypeLabel.MouseEnter, VTotBut.MouseEnter, ViewButPanel.MouseEnter, YearBox.MouseEnter, YesEmailedCk.MouseEnter, YesPrintedCk.MouseEnter, addBox.MouseEnter, contactBox.MouseEnter, copyBut.MouseEnter, dnpicbut.MouseEnter, emailbox.MouseEnter, emailsaveBut.MouseEnter, exPicbut.MouseEnter, firstBox.MouseEnter, helpBut.MouseEnter, helpbox.MouseEnter, invDocVBut.MouseEnter, invnumLabel.MouseEnter, jobBox.MouseEnter, loadoldBut.MouseEnter, maxpicBut.MouseEnter, namebox.MouseEnter, noteBut.MouseEnter, partpayBut.MouseEnter, picBut.MouseEnter, prnSavBut.MouseEnter, replaceBut.MouseEnter, spellBut.MouseEnter, stock2But.MouseEnter, texitbut.MouseEnter, tmaxbut.MouseEnter, toplabel.MouseEnter, toppanel.MouseEnter, upPicBut.MouseEnter, viewTotBut.MouseEnter, wrapBut.MouseEnter
        ' The help line shows the Tag of the control under the mouse, so each listed control's Tag
        ' holds its help text.
        helpbox.Text = sender.tag
    End Sub

    Private Sub CEmailBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEmailBut.Click
        ' A non-zero InvMode is first put through viewBut_Click before the account number is read
        ' from IvTopRec0.
        If InvMode <> 0 Then viewBut_Click(sender, e)
        custrecnum = Val(IvTopRec0.Actnum0)
        ' The customer record is read from SNamedata.bw3 by its account number before the e-mail
        ' is built.
        loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        cEmailCust()
    End Sub

    ''' <summary>
    ''' Builds the e-mail from the setup and the invoice's selected contact, then sends it by SMTP
    ''' with a dialog or through Outlook. It clears attachments, the e-mail panel and the wait
    ''' cursor on every exit.
    ''' </summary>
    Sub cEmailCust()
        EmailForm.lheadCk.Visible = True
        EmailForm.lheadCk.Checked = True
        ' A trailing space is added to Host and From. If no setup address exists, From falls back
        ' to HEAD0(6).
        EmailForm.Host = Trim(pinSetup0.EmailSMTP0) & " "
        EmailForm.From = Trim(pinSetup0.EmailAdd0) & " "
        If Trim(pinSetup0.EmailAdd0) = "" Then EmailForm.From = Trim(HEAD0(6).textdata0)
        ' A blank or zero contact number Val's to 0 and is raised to 1 in the record. The index
        ' below is therefore at least 0; for example, "0" becomes contact 1 at index 0.
        If Val(IvTopRec0.contactnum0) < 1 Then IvTopRec0.contactnum0 = "1"
        ivemailto = Trim(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemail0)
        EmailForm.To = ivemailto
        EmailForm.Subject = "Mail From " & Trim(HEAD0(1).textdata0)
        ' Six CR-LF pairs give the message body blank lines to start from.
        EmailForm.Message = Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10)

' The retry point: after a failed SMTP send, control returns here with Message set to the text the
' user had typed, so the dialog reopens with it.
restartprint:
        EmailForm.HTMLMessage = " "
        ' A useOutlook0 value of 0 takes the SMTP path with the dialog. Any other value builds a
        ' letterhead HTML message for Outlook.
        If Val(pinSetup0.useOutlook0) = 0 Then
            DocManType = 0
            EmailForm.ShowDialog()
            Me.Visible = True
            Me.Activate()

            Me.BringToFront()
            ' Cancel or Ignore abandons the send. It clears attachments, restores the cursor and
            ' hides the e-mail panel before leaving.
            If EmailForm.DialogResult = Windows.Forms.DialogResult.Cancel Or EmailForm.DialogResult = Windows.Forms.DialogResult.Ignore Then
                EmailForm.Attachments = Nothing
                Me.Cursor = Cursors.Default
                emailPanel.Visible = False
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            ' DoEvents lets the wait cursor paint before the blocking send.
            System.Windows.Forms.Application.DoEvents()
            Dim ocemail0 As String = ""
            Dim tomailName As String = ""
            ' The To text is split at its first comma. The part before goes as the main recipient
            ' and the rest as a second address list, with ", " put after each comma. For example,
            ' "a@x,b@y,c@z" gives "a@x" and "b@y, c@z". A comma at position 0 is not split on.
            I = EmailForm.ToTxt.Text.IndexOf(",")
            If I > 0 Then
                tomailName = EmailForm.ToTxt.Text.Substring(0, I)
                ocemail0 = Trim(EmailForm.ToTxt.Text.Substring(I + 1))
                ocemail0 = Replace(ocemail0, ",", ", ")
            Else
                tomailName = EmailForm.ToTxt.Text
            End If

            ' Any non-zero result counts as failure. The loop repeats until a send succeeds or the
            ' user cancels.
            If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, tomailName, ocemail0, EmailForm.SubjectTxt.Text, EmailForm.Attachments) <> 0 Then
                MsgBox("ERROR in sending mail please check the " & Rub, MsgBoxStyle.Critical, "EMAIL ERROR")
                emailPanel.Visible = False
                Me.Cursor = Cursors.Default
                EmailForm.Message = EmailForm.MessageTxt.Text
                GoTo restartprint
            End If
            ' The copy goes to the From address, with the subject "(COPY) Sent: name / recipient /
            ' subject". A failure here is only reported and is not retried.
            If EmailForm.copyCk.Checked Then
                Dim fromtxt0 As String = "Sent: " & Trim(custrec0.name0)
                If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, EmailForm.FromTxt.Text, " ", "(COPY) " & fromtxt0 & " / " & tomailName & " / " & EmailForm.SubjectTxt.Text, EmailForm.Attachments) <> 0 Then MsgBox("ERROR in sending email 'COPY' please check " & Rub & " settings", MsgBoxStyle.Critical, "EMAIL ERROR")
            End If
            Me.Cursor = Cursors.Default
        Else

            ' The Outlook path sends the letterhead HTML plus a line break, with no dialog shown
            ' here.
            EmailForm.Message = EmailForm.letterheadhtml()
            EmailForm.attachLHeadFile = True
            EmailForm.SendOutlookEmail(Trim(EmailForm.Message) + "<BR>", " ", EmailForm.To, EmailForm.Subject, EmailForm.Attachments)
        End If
        ' Shared cleanup for both the SMTP and Outlook paths after a send.
        EmailForm.Attachments = Nothing
        emailPanel.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hides the hot-key panel and returns its space. invBotPanel grows to 5 px above botpanel. A
    ''' StockPanel taller than 300 is docked to the top and stretched down to botpanel; otherwise it
    ''' is set to 172.
    ''' </summary>
    Private Sub HotkeyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotkeyExit.Click
        HotKeyPanel.Visible = False


        invBotPanel.Height = botpanel.Top - invBotPanel.Top - 5
        If StockPanel.Height > 300 Then
            StockPanel.Dock = DockStyle.Top
            StockPanel.Height = botpanel.Top - StockPanel.Top
        Else
            StockPanel.Height = 172
        End If

    End Sub

    ''' <summary>
    ''' Moves to the view first, clears newinvtag, and only then runs the full payment.
    ''' </summary>
    Private Sub pay2but_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pay2but.Click

        viewBut_Click(sender, e)
        newinvtag = 0
        PayInvBut_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Follows the same order as pay2but, but ends in the part-payment handler.
    ''' </summary>
    Private Sub partpay2but_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles partpayBut.Click

        viewBut_Click(sender, e)
        newinvtag = 0
        PartFillBut_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Has no Handles clause here. It puts "BW" in the scan box and runs the scan as if typed.
    ''' </summary>
    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ScanBox.Text = "BW"
        OkScanBut_Click(sender, e)

    End Sub

    ''' <summary>
    ''' The check box state decides whether to show the hot-key panel or hide it.
    ''' </summary>
    Private Sub hotkeyCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If hotkeyCk.Checked Then
            hotkeyBut_Click(sender, e)
        Else
            HotkeyExit_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Menu page 1 sets hotmenu to 0 and shows captions and border colours of entries 1–40 on
    ''' hotbut(1..40). Entry 161 may name a stock file. If it is set and differs from fileBox
    ''' ignoring case, the file is switched and the parts reloaded.
    ''' </summary>
    Private Sub m1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1.Click
        hotmenu = 0
        For I = 1 To 40
            hotbut(I).Text = Trim(hotkey0(I).caption0)
            hotbut(I).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(161).finddata0) <> "" Then
            If UCase(Trim(fileBox.Text)) <> UCase(Trim(hotkey0(161).finddata0)) Then
                fileBox.Text = Trim(hotkey0(161).finddata0)
                loadparts()
            End If
        End If
        m1.BackColor = Color.Gold
        m2.BackColor = Color.Transparent
        m3.BackColor = Color.Transparent
        m4.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Page 2 uses offset 40. Entry 41 lands on hotbut(1) and entry 80 on hotbut(40), and entry 162
    ''' holds this page's stock file.
    ''' </summary>
    Private Sub m2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m2.Click
        hotmenu = 40
        For I = 41 To 80
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(162).finddata0) <> "" Then
            If UCase(Trim(fileBox.Text)) <> UCase(Trim(hotkey0(162).finddata0)) Then
                fileBox.Text = Trim(hotkey0(162).finddata0)
                loadparts()
            End If
        End If
        m1.BackColor = Color.Transparent
        m2.BackColor = Color.Gold
        m3.BackColor = Color.Transparent
        m4.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Page 3 uses offset 80 (entries 81–120) and stock file entry 163.
    ''' </summary>
    Private Sub m3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m3.Click
        hotmenu = 80
        For I = 81 To 120
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(163).finddata0) <> "" Then
            If UCase(Trim(fileBox.Text)) <> UCase(Trim(hotkey0(163).finddata0)) Then
                fileBox.Text = Trim(hotkey0(163).finddata0)
                loadparts()
            End If
        End If
        m1.BackColor = Color.Transparent
        m2.BackColor = Color.Transparent
        m3.BackColor = Color.Gold
        m4.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Page 4 uses offset 120 (entries 121–160) and stock file entry 164.
    ''' </summary>
    Private Sub m4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m4.Click
        hotmenu = 120
        For I = 121 To 160
            hotbut(I - hotmenu).Text = Trim(hotkey0(I).caption0)
            hotbut(I - hotmenu).FlatAppearance.BorderColor = colorbut(Val(hotkey0(I).color0))
        Next
        If Trim(hotkey0(164).finddata0) <> "" Then
            If UCase(Trim(fileBox.Text)) <> UCase(Trim(hotkey0(164).finddata0)) Then
                fileBox.Text = Trim(hotkey0(164).finddata0)
                loadparts()
            End If
        End If
        m1.BackColor = Color.Transparent
        m2.BackColor = Color.Transparent
        m3.BackColor = Color.Transparent
        m4.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Toggles the hot-key panel. When showing it, the heights are computed from the panel's
    ''' current Top, before it is moved to 460,0.
    ''' </summary>
    Private Sub hotkeyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hotkeyBut.Click
        If HotKeyPanel.Visible = False Then
            HotKeyPanel.Visible = True
            invBotPanel.Height = HotKeyPanel.Top - invBotPanel.Top - 5
            If StockPanel.Height > 300 Then
                StockPanel.Dock = DockStyle.Top
                StockPanel.Height = HotKeyPanel.Top - StockPanel.Top
            End If

            HotKeyPanel.Top = 460
            HotKeyPanel.Left = 0
            ' Opening the panel always starts on menu page 1.
            m1_Click(Nothing, Nothing)
            ' partbox(Row) is selected first, but ScanBox is selected last, so focus ends in the
            ' scan box.
            partbox(Row).Select()
            ScanBox.Select()
        Else
            HotkeyExit_Click(sender, e)
            ScanBox.Select()
        End If
    End Sub


    ''' <summary>
    ''' The hotkey0 entry is the button's tag plus hotmenu; for example, tag 5 on page 3 (hotmenu
    ''' 80) gives entry 85. A right click edits that entry. A left click applies its find options
    ''' and scan text, runs it, then restores the company defaults.
    ''' </summary>
    Private Sub b1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles b1.MouseDown, b2.MouseDown, b3.MouseDown, b4.MouseDown, b5.MouseDown, b6.MouseDown, b7.MouseDown, b8.MouseDown, b9.MouseDown, b10.MouseDown, b11.MouseDown, b12.MouseDown, b13.MouseDown, b14.MouseDown, b15.MouseDown, b16.MouseDown, b17.MouseDown, b18.MouseDown, b19.MouseDown, b20.MouseDown, b21.MouseDown, b22.MouseDown, b23.MouseDown, b24.MouseDown, b25.MouseDown, b26.MouseDown, b27.MouseDown, b28.MouseDown, b29.MouseDown, b30.MouseDown, b31.MouseDown, b32.MouseDown, b33.MouseDown, b34.MouseDown, b35.MouseDown, b36.MouseDown, b37.MouseDown, b38.MouseDown, b39.MouseDown, b40.MouseDown
        Dim bt As Integer = Val(sender.tag) + hotmenu

        If e.Button = Windows.Forms.MouseButtons.Right Then

            HotKeyEditForm.hotindex = bt
            HotKeyEditForm.ShowDialog()
            Me.Activate()
            Me.BringToFront()
            ' After editing, the current page is redrawn so the new caption and colour show.
            If hotmenu = 0 Then m1_Click(sender, e)
            If hotmenu = 40 Then m2_Click(sender, e)
            If hotmenu = 80 Then m3_Click(sender, e)
            If hotmenu = 120 Then m4_Click(sender, e)

        Else
            ' A fullList0 value of "1" enlarges the parts list before anything else.
            If hotkey0(bt).fullList0 = "1" Then ListSizeLgBut_Click(sender, e)

            If hotkey0(bt).AskQut0 = "1" Then
                askQutCk.Checked = True
            Else
                askQutCk.Checked = False
            End If

            If hotkey0(bt).AskPrice0 = "1" Then
                AskPriceCk.Checked = True
            Else
                AskPriceCk.Checked = False
            End If
            If hotkey0(bt).findpartnum0 = "1" Then partnumCk.Checked = True Else partnumCk.Checked = False
            If hotkey0(bt).findpartdes0 = "1" Then descripCk.Checked = True Else descripCk.Checked = False
            If hotkey0(bt).findpartcatalog0 = "1" Then catalogCk.Checked = True Else catalogCk.Checked = False
            If hotkey0(bt).findpartgroup0 = "1" Then groupCk.Checked = True Else groupCk.Checked = False
            If hotkey0(bt).findpartnote0 = "1" Then noteCk.Checked = True Else noteCk.Checked = False
            ' hotmode0 values 1, 2 and 3 choose scan, find or refind. Any other value leaves the
            ' current mode checked.
            If Val(hotkey0(bt).hotmode0) = 1 Then ScanCk.Checked = True
            If Val(hotkey0(bt).hotmode0) = 2 Then FindCk.Checked = True
            If Val(hotkey0(bt).hotmode0) = 3 Then RefindCK.Checked = True
            ' An exstend0 value of 1 appends the stored text to what is already in the scan box;
            ' otherwise it replaces it.
            If Val(hotkey0(bt).exstend0) = 1 Then
                ScanBox.Text = ScanBox.Text & Trim(hotkey0(bt).finddata0)
            Else
                ScanBox.Text = Trim(hotkey0(bt).finddata0)
            End If


            ' Only scan mode with Precode0 = 0 searches the loaded part list first. Every other
            ' case goes straight to Isscan.
            If Val(hotkey0(bt).hotmode0) = 1 And Val(hotkey0(bt).Precode0) = 0 Then
                GoTo findScan
            End If

            GoTo Isscan
findScan:
            ' Finds the first part, by linear search of parttemp0(1..temparayENDI), whose number
            ' starts with the scan text ignoring case; for example, "ab" matches "AB123". An empty
            ' text matches the first part.
            keysfind = ScanBox.Text
            For I = 1 To temparayENDI
                If Mid(UCase(parttemp0(I).partnum0), 1, Len(keysfind)) = UCase(keysfind) Then
                    plistnum = I
                    Exit For
                End If
            Next
            ' The loop only ends past the last index when nothing matched. This exit skips the
            ' restore of company defaults below, so the hot key's check box settings stay.
            If I = temparayENDI + 1 Then
                Beep()
                MsgBox("Not found")
                keysfind = ""
                Exit Sub
            End If
            ' The list is zero-based but parttemp0 is one-based, so part 1 is item 0.
            plistindex = plistnum - 1
            PartsList.Items(plistindex).Focused = True
            PartsList.Items(plistindex).Selected = True
            PartsList.EnsureVisible(plistindex)
            ' Timer1 is restarted at 400 ms each time a match is selected.
            Timer1.Enabled = False
            Timer1.Interval = 400
            Timer1.Enabled = True
Isscan:
            ' A non-zero Precode0 leaves the text in the scan box without running it, so the user
            ' can finish the code.
            If Val(hotkey0(bt).Precode0) = 0 Then

                OkScanBut_Click(sender, e)
            End If
            ' The company defaults are restored after each use, so a hot key's options last for
            ' one press only. collateCk is also set here from DontCollate0.
            If CompSetup0.OAskQut0 = "1" Then
                askQutCk.Checked = True
            Else
                askQutCk.Checked = False
            End If

            If CompSetup0.OAskPrice0 = "1" Then
                AskPriceCk.Checked = True
            Else
                AskPriceCk.Checked = False
            End If
            If CompSetup0.findpartnum0 = "1" Then partnumCk.Checked = True Else partnumCk.Checked = False
            If CompSetup0.findpartdes0 = "1" Then descripCk.Checked = True Else descripCk.Checked = False
            If CompSetup0.findpartcatalog0 = "1" Then catalogCk.Checked = True Else catalogCk.Checked = False
            If CompSetup0.findpartgroup0 = "1" Then groupCk.Checked = True Else groupCk.Checked = False
            If CompSetup0.findpartnote0 = "1" Then noteCk.Checked = True Else noteCk.Checked = False
            If CompSetup0.DontCollate0 = "1" Then collateCk.Checked = True Else collateCk.Checked = False

            ScanBox.Select()
        End If
    End Sub

    Private Sub b40_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles b1.MouseEnter, b2.MouseEnter, b3.MouseEnter, b4.MouseEnter, b5.MouseEnter, b6.MouseEnter, b7.MouseEnter, b8.MouseEnter, b9.MouseEnter, b10.MouseEnter, b11.MouseEnter, b12.MouseEnter, b13.MouseEnter, b14.MouseEnter, b15.MouseEnter, b16.MouseEnter, b17.MouseEnter, b18.MouseEnter, b19.MouseEnter, b20.MouseEnter, b21.MouseEnter, b22.MouseEnter, b23.MouseEnter, b24.MouseEnter, b25.MouseEnter, b26.MouseEnter, b27.MouseEnter, b28.MouseEnter, b29.MouseEnter, b30.MouseEnter, b31.MouseEnter, b32.MouseEnter, b33.MouseEnter, b34.MouseEnter, b35.MouseEnter, b36.MouseEnter, b37.MouseEnter, b38.MouseEnter, b39.MouseEnter, b40.MouseEnter
        helpbox.Text = "To program Hot Keys right click on the button you wish to setup."
    End Sub

    Private Sub m1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles m1.MouseEnter, m2.MouseEnter, m3.MouseEnter, m4.MouseEnter
        helpbox.Text = "To program Menu Keys right click on the button you wish to setup."
    End Sub

    Private Sub HotkeyExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HotkeyExit.MouseEnter
        helpbox.Text = "Click to hide Hot Keys"
    End Sub

    ''' <summary>
    ''' A right click stores entry 160 plus the tag, which is 161–164 when the tags are 1–4,
    ''' matching what m1_Click..m4_Click read. OK binds the current stock file. Cancel stores " ",
    ''' which trims to empty, so the page will not switch files. The caption comes from an InputBox,
    ''' and the record is saved to hotkeys.fil.
    ''' </summary>
    Private Sub m1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles m1.MouseDown, m2.MouseDown, m3.MouseDown, m4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            CNT = 160 + Val(sender.tag)
            If MsgBox("Press OK to set this menu to Find or Scan ONLY on the '" & UCase(fileBox.Text) & "' Stock file." & vbCr & "To use a different stock file select the file before changing the menu button." & vbCr & "Press CANCEL to not Specify a file just use the selected one.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information Or MsgBoxStyle.DefaultButton2, " ") = MsgBoxResult.Cancel Then
                hotkey0(CNT).finddata0 = " "
            Else
                hotkey0(CNT).finddata0 = Trim(fileBox.Text)
            End If
            hotkey0(CNT).caption0 = InputBox("Enter the Caption for this menu button", "HotKey Menu Button Change ", Trim(hotkey0(CNT).caption0))
            saveone("hotkeys.fil", 0, CNT, 25, hotln)
            sender.text = Trim(hotkey0(CNT).caption0)
        End If
    End Sub

    ''' <summary>
    ''' Each of these check boxes sends focus back to the scan box after a click.
    ''' </summary>
    Private Sub partnumCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles partnumCk.Click, descripCk.Click, catalogCk.Click, groupCk.Click, noteCk.Click, listfullCk.Click, scanbackCk.Click, hotkeyCk.Click
        ScanBox.Select()
    End Sub

    ''' <summary>
    ''' Only the length is checked: any text of exactly 10 characters after trimming passes. While
    ''' the length is wrong, focus is forced back to the box.
    ''' </summary>
    Private Sub CrDateBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrDateBox.Leave
        If Len(Trim(CrDateBox.Text)) <> 10 Then
            MsgBox("Date format not right Please use DD-MM-YYYY")
            CrDateBox.Select()
        End If
    End Sub


    ''' <summary>
    ''' TSuppCk and AllSuppCk act as an exclusive pair, and each choice reloads the parts list.
    ''' </summary>
    Private Sub TSuppCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSuppCk.Click
        TSuppCk.Checked = True
        AllSuppCk.Checked = False
        loadAllParts()
        ScanBox.Select()
    End Sub

    Private Sub AllSuppCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllSuppCk.Click
        AllSuppCk.Checked = True
        TSuppCk.Checked = False
        loadAllParts()
        ScanBox.Select()
    End Sub

    ''' <summary>
    ''' Any of the three list options reloads the parts list and returns focus to the scan box.
    ''' </summary>
    Private Sub allPartsOpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles allPartsOpt.Click, ReOderOpt.Click, BkOrderOpt.Click
        loadAllParts()
        ScanBox.Select()
    End Sub


    ''' <summary>
    ''' In InvMode 2 with listfullCk checked and more than 6 parts, hovering the list enlarges it.
    ''' The stock and find panels shrink it again.
    ''' </summary>
    Private Sub PartsList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.MouseEnter
        If listfullCk.Checked And temparayENDI > 6 And InvMode = 2 Then ListSizeLgBut_Click(Nothing, Nothing)

        ' When rf is 1 and windowsXP0 is "1", the list is repainted once and rf is cleared.
        If rf = 1 And Utilfile0.windowsXP0 = "1" Then
            PartsList.Refresh()
            rf = 0
        End If
        helpbox.Text = sender.tag
    End Sub

    Private Sub StockPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockPanel.MouseEnter, Label109.MouseEnter, Label114.MouseEnter, Label116.MouseEnter, Label118.MouseEnter, Label120.MouseEnter, Label138.MouseEnter, Label90.MouseEnter, fileBox.MouseEnter, loadStockbookBut.MouseEnter, reloadBut.MouseEnter, showPictBut.MouseEnter
        ' Moving onto the stock panel shrinks an enlarged list and clears rf.
        If listfullCk.Checked And InvMode = 2 Then ListSizeSmBut_Click(Nothing, Nothing)

        rf = 0
        helpbox.Text = sender.tag
    End Sub

    Private Sub FindOPTPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindOPTPanel.MouseEnter, AllSuppCk.MouseEnter, AskPriceCk.MouseEnter, BkOrderOpt.MouseEnter, ReOderOpt.MouseEnter, SavefindsetBut.MouseEnter, TSuppCk.MouseEnter, allPartsOpt.MouseEnter, askQutCk.MouseEnter, catalogCk.MouseEnter, descripCk.MouseEnter, groupCk.MouseEnter, hotkeyBut.MouseEnter, hotkeyCk.MouseEnter, listfullCk.MouseEnter, noteCk.MouseEnter, partnumCk.MouseEnter, scanbackCk.MouseEnter
        ' Moving onto the find options shrinks an enlarged list back in InvMode 2.
        If listfullCk.Checked And InvMode = 2 Then ListSizeSmBut_Click(Nothing, Nothing)

        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' The e-mail panel can be hidden by hand with a double-click.
    ''' </summary>
    Private Sub emailPanel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles emailPanel.DoubleClick
        emailPanel.Visible = False

    End Sub

    ''' <summary>
    ''' Applies the same enlarge rule as PartsList_MouseEnter when the list gets keyboard focus.
    ''' </summary>
    Private Sub PartsList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.Enter
        If listfullCk.Checked And temparayENDI > 6 And InvMode = 2 Then ListSizeLgBut_Click(Nothing, Nothing)
    End Sub


End Class
