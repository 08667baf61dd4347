' Handles field-level events on a customer entry form. When fields lose focus it tidies and checks
' their text, and it fills blank postcode, second-address and date fields from other fields or
' from the shared custaray0 records. It also resizes the notes panel and moves focus between
' controls on certain keys. Several buttons call okbut_Click, and usually exitsub, before handing
' off to custForm, docmanform or MemoNewForm, which then read custrec0. Postcode lookups scan
' custaray0 from 1 to custendi and stop at the first city match, testing each record's city0
' before its Dcity0.
Partial Public Class custInputForm
    Inherits System.Windows.Forms.Form

    Private Sub EmailBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailBox.Leave


' Trimming first means stray spaces at either end are dropped silently, so only inner spaces raise
' the warning; " A B@C " becomes "a b@c" and warns once.
EmailBox.Text = LCase(Trim(EmailBox.Text))

If InStr(EmailBox.Text, " ") > 0 Then
MsgBox("EMAIL ADDRESS HAS A SPACE IN IT", MsgBoxStyle.Critical)
End If


' A blank box gets no warning; the length test keeps an empty field from being treated as an
' error.
If InStr(EmailBox.Text, "@") = 0 And Len(EmailBox.Text) > 0 Then
MsgBox("EMAIL ADDRESS HAS NO @ IN IT", MsgBoxStyle.Critical)
End If

' The warnings do not hold focus, so the user can still leave. Emailbut turns green whenever an @
' is present, even if a space warning was just shown.
If InStr(EmailBox.Text, "@") > 0 Then
Emailbut.BackColor = Color.LawnGreen
Else
Emailbut.BackColor = Color.Transparent
End If

    End Sub

    Private Sub ResizeNoteBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResizeNoteBut.Click

' Width alone decides the state: the collapsed width is 265, so anything under 280 counts as
' collapsed and is enlarged to 801 by 530 at left 14. Otherwise the panel goes back to 265 by 235
' at left 549.
If Notepanel.Width < 280 Then
Notepanel.Left = 14
Notepanel.Width = 801
Notepanel.Height = 530
Else
Notepanel.Width = 265
Notepanel.Height = 235
Notepanel.Left = 549
End If
notesbox.Focus()

    End Sub

    Private Sub notesbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles notesbox.KeyDown

        ' KeyData includes modifiers, so only a bare Escape or Tab matches. Suppressing the key
        ' keeps Tab from being typed into the notes. The panel returns to the same collapsed size
        ' and position that ResizeNoteBut uses.
        If e.KeyData = Keys.Escape Or e.KeyData = Keys.Tab Then
            e.SuppressKeyPress = True
            namebox.Focus()
            Notepanel.Left = 549
            Notepanel.Width = 265
            Notepanel.Height = 235
        End If

    End Sub

    Private Sub custInputForm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

If e.KeyData = Keys.Escape Then
' When notesbox has focus, Escape is left to notesbox_KeyDown, which collapses the panel instead
' of jumping to exitbut.
If notesbox.Focused = False Then
exitbut.Focus()
End If
End If

If e.KeyData = Keys.F1 Then
' Calls the help button's click handler directly, passing 0 as the sender.
helpBut_Click(0, e)
e.SuppressKeyPress = True
Else

End If

    End Sub


    Private Sub swapBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles swapBut.Click
        ' The shared Rub variable holds each value during the three swaps, and afterwards it holds
        ' the old first postcode.
        Rub = Addressbox1.Text
        Addressbox1.Text = AddressBox2.Text
        AddressBox2.Text = Rub
        Rub = citybox1.Text
        citybox1.Text = cityBox2.Text
        cityBox2.Text = Rub
        Rub = Pcodebox1.Text
        Pcodebox1.Text = PcodeBox2.Text
        PcodeBox2.Text = Rub
    End Sub

    Private Sub Pcodebox1_Enter(ByVal sender As Object, ByVal e As EventArgs)

        ' Runs only when the postcode is blank, and skips custrecnum so the record does not match
        ' itself. For example, if record 5 has a Dcity0 equal to the typed city and no earlier
        ' record matches, Pcodebox1 receives the trimmed Dpost0 of record 5.
        If Trim(Pcodebox1.Text) = "" Then

            For I = 1 To custendi

                If Trim(UCase(custaray0(I).city0)) = Trim(UCase(citybox1.Text)) And I <> custrecnum Then
                    Pcodebox1.Text = Trim(custaray0(I).post0)
                    Exit Sub
                End If
                If Trim(UCase(custaray0(I).Dcity0)) = Trim(UCase(citybox1.Text)) And I <> custrecnum Then
                    Pcodebox1.Text = Trim(custaray0(I).Dpost0)
                    Exit Sub
                End If

            Next I
        End If

    End Sub

    Private Sub PcodeBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Trim(PcodeBox2.Text) = "" Then
            ' When both cities match after trimming, the first postcode is copied and no scan
            ' runs. Unlike the later comparisons, this test is case-sensitive.
            If Trim(citybox1.Text) = Trim(cityBox2.Text) Then
                PcodeBox2.Text = Trim(Pcodebox1.Text)
                Exit Sub
            End If
            For I = 1 To custendi
                If Trim(UCase(custaray0(I).city0)) = Trim(UCase(cityBox2.Text)) And I <> custrecnum Then
                    PcodeBox2.Text = Trim(custaray0(I).post0)
                    Exit Sub
                End If
                If Trim(UCase(custaray0(I).Dcity0)) = Trim(UCase(cityBox2.Text)) And I <> custrecnum Then
                    PcodeBox2.Text = Trim(custaray0(I).Dpost0)
                    Exit Sub
                End If
            Next I
        End If
    End Sub

    Private Sub AddressBox2_Enter(ByVal sender As Object, ByVal e As EventArgs)

        ' Only a fully empty box is filled; UCase does not change that test, and a box holding
        ' only spaces is left as it is.
        If UCase(AddressBox2.Text) = "" Then
            AddressBox2.Text = Trim(Addressbox1.Text)
        End If

    End Sub

    Private Sub cityBox2_Enter(ByVal sender As Object, ByVal e As EventArgs)

        If UCase(cityBox2.Text) = "" Then
            cityBox2.Text = Trim(citybox1.Text)
        End If


    End Sub

    Private Sub nowbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nowbut.Click


' Builds the date as day, separator, month, separator, year from shared values; the other date
' fields below use the same format.
LastDatebox.Text = dateday0 & datedash0 & datemonth0 & datedash0 & dateyear0

    End Sub

    Private Sub todaybut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

acctbox.Text = dateday0 & datedash0 & datemonth0 & datedash0 & dateyear0

    End Sub

    Private Sub LastDatebox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LastDatebox.Enter

     ' sender.tag is late-bound, so this relies on the sender exposing a Tag property at run time.
     helpbox.Text = sender.tag

        ' Fills in today's date only when the field is blank, so an existing date is kept.
        If Trim(LastDatebox.Text) = "" Then
            LastDatebox.Text = dateday0 & datedash0 & datemonth0 & datedash0 & dateyear0
        End If

    End Sub

    Private Sub acctbox_Enter(ByVal sender As Object, ByVal e As EventArgs)

        helpbox.Text = sender.tag

        If Trim(acctbox.Text) = "" Then
            acctbox.Text = dateday0 & datedash0 & datemonth0 & datedash0 & dateyear0
        End If

    End Sub

    Private Sub docCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles docCk.CheckedChanged
        If docCk.Checked = True Then
            Docbut.BackColor = Color.DeepSkyBlue
        Else
            Docbut.BackColor = Color.Transparent
        End If
    End Sub


    Private Sub MDBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MDBox.Leave
        ' Upper-casing first means "m" or "d" are accepted. Any other value, including blank,
        ' beeps and takes focus back, so the user cannot leave the field until it holds M or D.
        MDBox.Text = UCase(MDBox.Text)
        If Trim(MDBox.Text) = "M" Or Trim(MDBox.Text) = "D" Then

        Else
            Beep()
            MDBox.Focus()
        End If
    End Sub

    Private Sub LinkBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkBox.Leave
        ' Val decides the branch. Values above 1 are looked up, exactly 1 is rejected, and 0,
        ' blank, non-numeric or negative text is accepted with no message.
        If Val(LinkBox.Text) > 1 Then

            Dim filename As String = "SNamedata.bw3"
            ' Loads entry Val(LinkBox.Text) from SNamedata.bw3, and the checks that follow read
            ' CHECKcust0.
            rwmod.loadone(filename, 0, Val(LinkBox.Text), 9, custln)
            ' A record named "* DELETED *" or "* NO NAME *", or with a blank name, is refused, and
            ' focus returns to LinkBox.
            If UCase(Trim(CHECKcust0.name0)) = "* DELETED *" Or UCase(Trim(CHECKcust0.name0)) = "* NO NAME *" Or Trim(CHECKcust0.name0) = "" Then
                MsgBox("The Supplier you have linked to is not a valid Supplier", MsgBoxStyle.Critical, "SUPPLIER LINK")
                LinkBox.Focus()
            Else
                MsgBox("THIS ACCOUNT IS LINKED TO :" & vbCr & Trim(CHECKcust0.name0) & " " & Trim(CHECKcust0.first0) & vbCr & Trim(CHECKcust0.contact0) & vbCr & Trim(CHECKcust0.add0) & vbCr & Trim(CHECKcust0.city0) & " " & Trim(CHECKcust0.post0), MsgBoxStyle.Information, "NOW LINKED")
            End If
        Else
            If Val(LinkBox.Text) = 1 Then
                MsgBox("The Supplier you have linked to is not a valid supplier", MsgBoxStyle.Critical, "SUPPLIER LINK")
                LinkBox.Focus()
            Else
            End If
        End If

    End Sub

    Private Sub memoBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memoBox.KeyDown
        ' Enter and Down both jump to okbut. Up moves to the previous tab-stop control, wrapping
        ' around and including nested controls.
        If e.KeyData = Keys.Enter Then
            okbut.Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            okbut.Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, 0, 1, 1, 1)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Printbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printbut.Click
        ' okbut_Click runs first, and doctype is set to 1 before custForm.printtype is called.
        okbut_Click(sender, e)
        doctype = 1
        custForm.printtype()
    End Sub

    Private Sub Docbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Docbut.Click
        ' docCk is ticked before okbut_Click runs.
        docCk.Checked = True
        okbut_Click(sender, e)
        docmanform.listNameLabel.Text = "For " & custrec0.name0
        okbut.Focus()
        DocManType = 0
        docmanform.returnform = 0
        docmanform.ShowDialog()
        ' Activate and BringToFront bring this form forward again after the modal dialog closes.
        Activate()
        BringToFront()


        ' After the dialog the tick is reset from custrec0.doc0, so it stays only when doc0 is
        ' "1". Because of docCk_CheckedChanged, this also recolours Docbut.
        If custrec0.doc0 = "1" Then docCk.Checked = True Else docCk.Checked = False

    End Sub

    Private Sub Emailbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Emailbut.Click
        ' The order matters here: okbut_Click, then exitsub, then custForm.EmailCust.
        okbut_Click(sender, e)
        exitsub()
        custForm.EmailCust()
    End Sub

    Private Sub nameboxhelp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Enter, tmaxbut.Enter, texitbut.Enter, Tminbut.Enter, exitbut.Enter, okbut.Enter, Docbut.Enter, Printbut.Enter, Pcodebox1.Enter, LastINVbox.Enter, Termsbox.Enter, taxbox.Enter, LinkBox.Enter, mailOpt2.Enter, PcodeBox2.Enter, mailOpt1.Enter, swapBut.Enter, MDBox.Enter, CodeBox.Enter, SpareBox.Enter, PointBALBox.Enter, Emailbut.Enter, nowbut.Enter, MemoCk.Enter, ResizeNoteBut.Enter, docCk.Enter, memoMailBut.Enter

        ' Shared handler for many controls: it copies the Tag of the focused control into helpbox,
        ' and the MouseEnter handler below does the same on hover.
        helpbox.Text = sender.tag
    End Sub

    Private Sub namebox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles notesbox.MouseEnter, namebox.MouseEnter, helpBut.MouseEnter, tmaxbut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, exitbut.MouseEnter, okbut.MouseEnter, Docbut.MouseEnter, Printbut.MouseEnter, Contactbox.MouseEnter, Pcodebox1.MouseEnter, citybox1.MouseEnter, Addressbox1.MouseEnter, Firstbox.MouseEnter, LastDatebox.MouseEnter, LastINVbox.MouseEnter, Termsbox.MouseEnter, taxbox.MouseEnter, Faxbox.MouseEnter, phbox.MouseEnter, LinkBox.MouseEnter, mailOpt2.MouseEnter, PcodeBox2.MouseEnter, cityBox2.MouseEnter, AddressBox2.MouseEnter, mailOpt1.MouseEnter, swapBut.MouseEnter, mobBox.MouseEnter, EmailBox.MouseEnter, MDBox.MouseEnter, CodeBox.MouseEnter, SpareBox.MouseEnter, PointBALBox.MouseEnter, Emailbut.MouseEnter, memoBox.MouseEnter, nowbut.MouseEnter, MemoCk.MouseEnter, ResizeNoteBut.MouseEnter, docCk.MouseEnter, spellnoteBut.MouseEnter, payActCk.MouseEnter, memoMailBut.MouseEnter, contactsBut.MouseEnter, CreditBox.MouseEnter, DeactivateCK.MouseEnter, findBut.MouseEnter, MapBut1.MouseEnter, MapBut2.MouseEnter

        helpbox.Text = sender.tag
    End Sub

    Private Sub citybox1_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles citybox1.Leave

        ' Text is passed through BCaseF before the postcode lookup, so the comparison uses the
        ' changed city.
        sender.Text = BCaseF(sender.Text, 0, 0)

        'AUTO  POST CODE FILL
        If Trim(Pcodebox1.Text) = "" Then
            Dim I As Integer
            ' Unlike Pcodebox1_Enter, this scan does not skip custrecnum and copies post0 or
            ' Dpost0 untrimmed.
            For I = 1 To custendi
                If UCase(Trim(custaray0(I).city0)) = UCase(Trim(citybox1.Text)) Then
                    Pcodebox1.Text = custaray0(I).post0
                    Exit For
                End If
                If UCase(Trim(custaray0(I).Dcity0)) = UCase(Trim(citybox1.Text)) Then
                    Pcodebox1.Text = custaray0(I).Dpost0
                    Exit For
                End If
            Next I
        End If
    End Sub

    Private Sub AddressBox2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles AddressBox2.Leave
        If Trim(AddressBox2.Text) = "" Then AddressBox2.Text = Addressbox1.Text
        sender.Text = BCaseF(sender.Text, 0, 0)
    End Sub

    Private Sub cityBox2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cityBox2.Leave
        ' A blank second city takes the first city untrimmed, and BCaseF is then applied to the
        ' result.
        If Trim(cityBox2.Text) = "" Then cityBox2.Text = citybox1.Text
        sender.Text = BCaseF(sender.Text, 0, 0)
        'AUTO  POST CODE FILL
        If Trim(cityBox2.Text) = Trim(citybox1.Text) Then
            PcodeBox2.Text = Pcodebox1.Text
        Else

            If Trim(PcodeBox2.Text) = "" Then
                Dim I As Integer
                For I = 1 To custendi
                    If UCase(Trim(custaray0(I).city0)) = UCase(Trim(cityBox2.Text)) Then
                        PcodeBox2.Text = custaray0(I).post0
                        Exit For
                    End If
                    If UCase(Trim(custaray0(I).Dcity0)) = UCase(Trim(cityBox2.Text)) Then
                        PcodeBox2.Text = custaray0(I).Dpost0
                        Exit For
                    End If
                Next I
            End If
        End If
    End Sub

    Private Sub PcodeBox2_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles PcodeBox2.Leave
        sender.Text = BCaseF(sender.Text, 0, 0)
    End Sub

    Private Sub LastINVbox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles LastINVbox.Leave
        ' Upper-cases whatever was typed, with no other checks.
        LastINVbox.Text = UCase(LastINVbox.Text)
    End Sub

    Private Sub notesbox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles notesbox.Enter

        ' Each text box turns on C1Spell as-you-type checking when it gains focus.
        C1Spell1.CheckTyping(notesbox)

    End Sub

    Private Sub spellnoteBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spellnoteBut.Click
        ' CheckString runs the spelling dialog over the whole note and replaces the text with what
        ' it returns.
        notesbox.Text = C1Spell1.CheckString(notesbox.Text, C1.Win.C1Spell.BadWordDialogEnum.DefCombox)

    End Sub

    Private Sub Firstbox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Firstbox.Enter

        C1Spell1.CheckTyping(Firstbox)

    End Sub

    Private Sub namebox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles namebox.Enter
        C1Spell1.CheckTyping(namebox)

    End Sub

    Private Sub Addressbox1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles Addressbox1.Enter

        C1Spell1.CheckTyping(Addressbox1)

    End Sub

    Private Sub citybox1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles citybox1.Enter
        C1Spell1.CheckTyping(citybox1)

    End Sub

    Private Sub AddressBox2_Enter_1(ByVal sender As Object, ByVal e As EventArgs) Handles AddressBox2.Enter

        C1Spell1.CheckTyping(AddressBox2)
    End Sub

    Private Sub cityBox2_Enter_1(ByVal sender As Object, ByVal e As EventArgs) Handles cityBox2.Enter

        C1Spell1.CheckTyping(cityBox2)

    End Sub

    Private Sub memoBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles memoBox.Enter

        C1Spell1.CheckTyping(memoBox)
    End Sub

    Private Sub phbox_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Faxbox.MouseDoubleClick, phbox.MouseDoubleClick, mobBox.MouseDoubleClick
        'ADD ON Control - Dialler
        DialComPort(Trim(pinSetup0.PhComPort0), Trim(pinSetup0.PhBaudRate0), sender.text)
    End Sub

    Private Sub bsbNoBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles bsbNoBox.KeyDown, bankactbox.KeyDown
        ' Enter and Down move forward and Up moves back. Because the digit filter below still
        ' runs, these keys also stay suppressed.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, 1, 1, 1, 1)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, 0, 1, 1, 1)
            e.SuppressKeyPress = True
        End If
        ' Arrow, Backspace and Delete keys leave early so they are never filtered out.
        If e.KeyData = Keys.Left Then Exit Sub
        If e.KeyData = Keys.Right Then Exit Sub
        If e.KeyData = Keys.Back Then Exit Sub
        If e.KeyData = Keys.Delete Then Exit Sub

        ' KeyValue 48 to 57 are the top-row digits and 96 to 105 are the keypad digits. Any other
        ' key is suppressed, so only digits can be typed.
        If e.KeyValue < 48 Or e.KeyValue > 57 Then
            If e.KeyValue < 96 Or e.KeyValue > 105 Then
                e.SuppressKeyPress = True
            End If
        End If
    End Sub

    Private Sub bsbNoBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles bsbNoBox.Leave
        ' Takes the first three and last three characters of the trimmed text, runs each through
        ' Val and pads it to three digits. "062123" gives "062-123". In "062-12" the right part is
        ' "-12", which Abs turns into 12, so the result is "062-012".
        bsbNoBox.Text = Format(Val(Mid(Trim(bsbNoBox.Text), 1, 3)), "000") & "-" & Format(Math.Abs(Val(Microsoft.VisualBasic.Right(Trim(bsbNoBox.Text), 3))), "000")
    End Sub

    Private Sub bsbnameBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles bsbnameBox.MouseEnter, bsbnameBox.Enter, bsbNoBox.MouseEnter, bsbNoBox.Enter, bankactbox.MouseEnter, bankactbox.Enter, ABAck.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub ABAck_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ABAck.KeyDown
        ' Same Enter, Down and Up movement as the bank fields, but with no digit filter.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, 1, 1, 1, 1)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, 0, 1, 1, 1)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub memoMailBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles memoMailBut.Click

        okbut_Click(sender, e)

        exitsub()

        ' Each combo defaults to its first item only when nothing is selected, so an earlier
        ' choice is kept.
        If MemoNewForm.typeCombo.SelectedIndex = -1 Then MemoNewForm.typeCombo.SelectedIndex = 0
        If MemoNewForm.urgentCombo.SelectedIndex = -1 Then MemoNewForm.urgentCombo.SelectedIndex = 0
        ' Hours and minutes are zero-padded by taking the last two characters of "0" plus the
        ' number, so 9:05 becomes "09:05".
        MemoNewForm.TimeBox.Text = Microsoft.VisualBasic.Right("0" & Now.TimeOfDay.Hours, 2) & ":" & Microsoft.VisualBasic.Right("0" & Now.TimeOfDay.Minutes, 2)
        MemoNewForm.dayBox.Text = dateday0
        MemoNewForm.monthBox.Text = datemonth0
        MemoNewForm.yearBox.Text = dateyear0
        ' The memo is tied to the current record number, custrecnum.
        MemoNewForm.AccountBox.Text = custrecnum.ToString
        'Build Memo 
        Rub = vbLf & vbLf & _
             custrec0.name0.Trim & " " & custrec0.first0.Trim & vbLf & _
             custrec0.contact0.Trim & vbLf & _
             "Ph: " & custrec0.ph0.Trim & "  Fax: " & custrec0.fax0.Trim & "   Mob: " & custrec0.MOB0.Trim & vbLf & vbLf & _
             custrec0.add0.Trim & " " & custrec0.city0.Trim & " " & custrec0.post0.Trim & vbLf & vbLf & _
             custrec0.Dadd0.Trim & " " & custrec0.Dcity0.Trim & " " & custrec0.Dpost0.Trim & vbLf & vbLf & _
             custrec0.email0.Trim & vbLf & vbLf & _
             "Last Order: " & custrec0.lastinv0.Trim & vbLf & _
             "Last Date: " & custrec0.lastdate0.Trim & vbLf
        MemoNewForm.memoBox.Text = Rub

        MemoNewForm.ShowDialog()


    End Sub

    Private Sub LastInvBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastInvBut.Click
        ' Same okbut_Click then exitsub sequence as the other hand-off buttons, and then it calls
        ' custForm's own LastInvBut_Click.
        okbut_Click(sender, e)
        exitsub()
        custForm.LastInvBut_Click(sender, e)
    End Sub

End Class
