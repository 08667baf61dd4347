' Prints one report row per record and keeps a record list in step with the keyboard, the mouse
' and a detail area. The record array is 1-based, so list index n maps to custtemparay0(n + 1)
' throughout. PrintListLine lays out a record across two or more text rows, advancing the caller's
' T. List clicks and key-ups record custrecnum and start Timer1, whose single tick fills the
' detail boxes. Type-ahead builds keysfind to jump to a record by number or name prefix. The find
' panel sets CUSTfindList and subfind and then calls custForm_VisibleChanged; its checkbox choices
' can be saved as "1"/"0" flags.
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' T is ByRef: each extra row adds 13 and the closing rule adds 15 then 2. For example, T = 100
    ''' with P nonzero and prContact = 0 prints the name at 100 and the address at 113, draws the
    ''' rule at 128 and returns 130.
    ''' </summary>
    Private Sub PrintListLine(ByVal e As Object, ByRef T As Integer, ByVal AC As Integer)

        Dim Line As String

        If P <> 0 Then ' print telephone
            PFontBold = True
            ' Surname is upper-cased and bold, followed by the first name, at the left margin.
            Line = UCase(Trim(custtemparay0(AC).name0)) + "  " + Trim(custtemparay0(AC).first0)
            PrintText(e, Line, 30, T, True)
            ' Contact, mobile and phone share the name row only when prContact is 0; when it is 1
            ' they come from the contact lines printed further down.
            If prContact = 0 Then
                Line = Trim(custtemparay0(AC).contact0)
                PrintText(e, Line, 560, T, False)
            End If
            PFontBold = False
            If prContact = 0 Then

                If Trim(custtemparay0(AC).MOB0) <> "" Then
                    Line = "M " + Trim(custtemparay0(AC).MOB0)
                    PrintText(e, Line, 655, T, False)
                End If

                If Trim(custtemparay0(AC).ph0) <> "" Then
                    Line = "P " + Trim(custtemparay0(AC).ph0)
                    PrintText(e, Line, 665, T, True)
                End If

            End If
            T = T + 13
            Line = Trim(custtemparay0(AC).add0) + "  " + Trim(custtemparay0(AC).city0) + "  " _
             + Trim(custtemparay0(AC).post0)
            PrintText(e, Line, 90, T, True)
            ' Val then Format "0" drops leading zeros, so a stored "00042" prints as "Supp. No:
            ' 42".
            Line = "Supp. No: " + Format(Val(custtemparay0(AC).custnum0), "0")
            PrintText(e, Line, 570, T, True)
            If Trim(custtemparay0(AC).fax0) <> "" Then
                Line = "F " + Trim(custtemparay0(AC).fax0)
                PrintText(e, Line, 665, T, True)
            End If
        End If
        If P = 0 Then ' print email
            ' This layout uses three rows: name with email, a row with the contact and phones,
            ' then the address row.
            PFontBold = True
            Line = UCase(Trim(custtemparay0(AC).name0)) + "  " + Trim(custtemparay0(AC).first0)
            PrintText(e, Line, 30, T, True)
            PFontBold = False
            Line = Trim(custtemparay0(AC).email0)
            PrintText(e, Line, 655, T, False)
            T = T + 13
            ' The second-row address is printed only when the D fields differ from the main
            ' address. The contact and phone text go on that row even when the address part is
            ' blank, because T is advanced either way.
            If (Trim(custtemparay0(AC).add0) + "  " + Trim(custtemparay0(AC).city0) + "  " + _
                Trim(custtemparay0(AC).post0)) <> (Trim(custtemparay0(AC).Dadd0) + "  " + Trim(custtemparay0(AC).Dcity0) + "  " + _
                 Trim(custtemparay0(AC).Dpost0)) Then
                Line = Trim(custtemparay0(AC).Dadd0) + "  " + Trim(custtemparay0(AC).Dcity0) + "  " + _
                Trim(custtemparay0(AC).Dpost0)
                PrintText(e, Line, 90, T, True)
            End If
            PFontBold = True
            Line = Trim(custtemparay0(AC).contact0)
            PrintText(e, Line, 560, T, False)
            PFontBold = False
            If Trim(custtemparay0(AC).MOB0) <> "" Then
                Line = "M " + Trim(custtemparay0(AC).MOB0)
                PrintText(e, Line, 655, T, False)
            End If
            If Trim(custtemparay0(AC).ph0) <> "" Then
                Line = "P " + Trim(custtemparay0(AC).ph0)
                PrintText(e, Line, 665, T, True)
            End If
            T = T + 13
            Line = Trim(custtemparay0(AC).add0) + "  " + Trim(custtemparay0(AC).city0) + "  " _
             + Trim(custtemparay0(AC).post0)
            PrintText(e, Line, 90, T, True)
            Line = "Supp. No: " + Format(Val(custtemparay0(AC).custnum0), "0")
            PrintText(e, Line, 570, T, True)
            If Trim(custtemparay0(AC).fax0) <> "" Then
                Line = "F " + Trim(custtemparay0(AC).fax0)
                PrintText(e, Line, 665, T, True)
            End If
        End If
        ' print contact
        If prContact = 1 Then
            ' Resizing to index 4 gives five empty slots, 0 to 4, before loadone fills them for
            ' this record's number. Any slot left unfilled stays blank and is skipped.
            ReDim contactaray0.cLine0(4)

            Call loadone("SNamecont.bw1", 0, CInt(Val(custtemparay0(AC).custnum0)), 13, 750)
            Dim x As Integer

            For x = 0 To 4

                If P = 0 Then
                    ' When P is 0, the slot whose 1-based number equals contactNum0 is not printed
                    ' here.
                    If Val(custtemparay0(AC).contactNum0) <> x + 1 Then

                        ' A slot counts as used if it has a name or email, or a nonzero phone or
                        ' mobile. Numbers are tested with Val, so a phone that starts with a
                        ' non-digit evaluates to 0.
                        If Trim(contactaray0.cLine0(x).contactname0) <> "" Or _
                         Val(contactaray0.cLine0(x).cph0) <> 0 Or _
                         Trim(contactaray0.cLine0(x).cemail0) <> "" Or _
                         Val(contactaray0.cLine0(x).cMOB0) <> 0 Then

                            T = T + 13
                            PFontBold = True
                            ' Contacts are numbered 1 to 5 from their slot, e.g. slot 2 prints as
                            ' "3 - name".
                            Line = (x + 1).ToString + " - " + Trim(contactaray0.cLine0(x).contactname0)
                            PrintText(e, Line, 560, T, False)
                            PFontBold = False
                            Line = "P " + Trim(contactaray0.cLine0(x).cph0)
                            PrintText(e, Line, 665, T, True)
                            Line = Trim(contactaray0.cLine0(x).cemail0)
                            PrintText(e, Line, 90, T, True)
                            Line = "M " + Trim(contactaray0.cLine0(x).cMOB0)
                            PrintText(e, Line, 655, T, False)

                        End If
                        ' The fax row is tested separately from the check above, so a slot with
                        ' only a fax still gets a row with its position and fax.
                        If Val(contactaray0.cLine0(x).cfax0) <> 0 Then
                            T = T + 13
                            Line = Trim(contactaray0.cLine0(x).cposition0)
                            PrintText(e, Line, 655, T, False)
                            Line = "F " + Trim(contactaray0.cLine0(x).cfax0)
                            PrintText(e, Line, 665, T, True)
                        End If
                    End If
                Else

                    If Trim(contactaray0.cLine0(x).contactname0) <> "" Or _
                     Val(contactaray0.cLine0(x).cph0) <> 0 Or _
                     Trim(contactaray0.cLine0(x).cemail0) <> "" Or _
                     Val(contactaray0.cLine0(x).cMOB0) <> 0 Then

                        T = T + 13
                        PFontBold = True
                        Line = (x + 1).ToString + " - " + Trim(contactaray0.cLine0(x).contactname0)
                        PrintText(e, Line, 560, T, False)
                        PFontBold = False
                        Line = "P " + Trim(contactaray0.cLine0(x).cph0)
                        PrintText(e, Line, 665, T, True)
                        Line = Trim(contactaray0.cLine0(x).cemail0)
                        PrintText(e, Line, 90, T, True)
                        Line = "M " + Trim(contactaray0.cLine0(x).cMOB0)
                        PrintText(e, Line, 655, T, False)

                    End If

                End If
            Next x
        End If
        T = T + 15
        ' A thin rule across the page width separates records; the 2 extra units leave a gap
        ' before the next record.
        PDrawWidth = 0.25
        PrintLine(e, 30, T, 765, T)
        T = T + 2
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Any error beeps, shows a message and resumes at the next statement, so one bad field
        ' does not stop the remaining boxes from filling.
        On Error GoTo catcherrortimer

        ' Disabling first makes each tick a one-shot refresh; the click and key-up handlers
        ' re-enable it.
        Timer1.Enabled = False
        If custtempendi > 0 Then
            ' FocusedItem is read here, after the focus has moved. List index 0 maps to array
            ' element 1.
            custlistindex = custlist.FocusedItem.Index
            mobbox.Text = Trim(custtemparay0(custlistindex + 1).MOB0)
            sparebox.Text = Trim(custtemparay0(custlistindex + 1).spare10)
            codebox.Text = Trim(custtemparay0(custlistindex + 1).code0)
            FaxBox.Text = Trim(custtemparay0(custlistindex + 1).fax0)
            PhBox.Text = Trim(custtemparay0(custlistindex + 1).ph0)
            ' The memo file is read only when the selected number changes. Moving between rows
            ' with the same number, or re-ticking on one row, keeps the label as it is.
            If Val(custtemparay0(custlistindex + 1).custnum0) <> lastselected Then
                Call loadone("SNameMemo.bw1", 0, CInt(Val(custtemparay0(custlistindex + 1).custnum0)), 11, 256)
                lastselected = Val(custtemparay0(custlistindex + 1).custnum0)
                MemoLabel.Text = "Memo: " & Trim(memo0.TextMemo0)
            End If
            ' Green only when "@" appears after the first character; InStr returns 0 when it is
            ' absent, and 1 when it is the leading character.
            If InStr(custtemparay0(custlistindex + 1).email0, "@") > 1 Then
                Emailbut.BackColor = Color.LawnGreen
            Else
                Emailbut.BackColor = Color.Transparent
            End If
            If Val(custtemparay0(custlistindex + 1).doc0) <> 0 Then
                DocBut.BackColor = Color.DeepSkyBlue
            Else
                DocBut.BackColor = Color.Transparent
            End If
        End If
        ' The first tick after starttag is 0 also activates custInputForm; later ticks skip this.
        If starttag = 0 Then
            starttag = 1
            custInputForm.Activate()
        End If

        Exit Sub

catcherrortimer:

        Beep()
        MsgBox("error in timer tick")
        Resume Next

    End Sub

    Private Sub custlist_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    custlist.MouseEnter, custlist.Enter
        ' rf is set to 1 when the mouse leaves the list and cleared over the total panel, so the
        ' refresh happens at most once per re-entry, and only when the windowsXP0 setting is "1".
        If rf = 1 And Utilfile0.windowsXP0 = "1" Then

            custlist.Refresh()
            rf = 0
        End If
        If listPanel.Enabled = True Then

            custlist.Focus()
        End If
        ' Help text comes from the Tag of whichever control raised the event.
        helpbox.Text = sender.tag
    End Sub

    Private Sub custlist_KeyDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) Handles custlist.KeyDown
        ' Enter acts like the select button, but only while the list panel is enabled; the find
        ' panel disables it.
        If e.KeyData = Keys.Enter Then
            If listPanel.Enabled = True Then
                Call Selectbut_Click(" ", e)
            End If
        End If
        ' Arrow keys discard any type-ahead text. Other keys stop the timer so that no detail
        ' refresh runs mid-typing; KeyUp restarts it.
        If e.KeyData = Keys.Up Then
            keysfind = ""
        ElseIf e.KeyData = Keys.Down Then
            keysfind = ""
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub custlist_KeyPress(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles custlist.KeyPress
RepBeep:
        ' Control and non-ASCII characters, including Backspace and Escape, only reset the
        ' type-ahead buffer.
        If Asc(e.KeyChar) < 32 Or Asc(e.KeyChar) > 126 Then
            keysfind = ""
            Exit Sub
        End If
        ' Type-ahead searches column 1, so a different sort column is switched. The old header
        ' loses its leading "*", column 1 gains one, and the list is rebuilt after noting the
        ' current record number (0 becomes 1).
        If csort <> 1 Then  ' cause column change
            custlist.Columns(csort).Text = Mid(custlist.Columns(csort).Text, 2, Len(custlist.Columns(csort).Text) - 1)
            csort = 1
            custlist.Columns(csort).Text = "*" + custlist.Columns(csort).Text
            If custlist.Items.Count < 1 OrElse custlist.FocusedItem Is Nothing Then
                Beep()
                Exit Sub
            End If
            custlistindex = custlist.FocusedItem.Index
            custlistnum = custlistindex + 1
            custrecnum = Val(custtemparay0(custlistnum).custnum0)
            If custrecnum = 0 Then
                custrecnum = 1
            End If
            Call resetlistall()
        End If
        keysfind = keysfind & e.KeyChar

        ' A buffer holding just "1" is ignored, and no search runs.
        If keysfind = "1" Then

            Exit Sub
        End If

        ' Each record is tested in list order, first by number and then by name prefix, and the
        ' first hit wins. The number test left-pads the buffer to five digits, so typing "42"
        ' matches a stored "00042". Letters match names case-insensitively, so "sm" finds "SMITH".
        For I = 1 To custtempendi
            If Strings.Right("00000" & keysfind, 5) = custtemparay0(I).custnum0 Then
                custlistnum = I
                repeat = 0

                Exit For
            ElseIf Mid(UCase(custtemparay0(I).name0), 1, Len(keysfind)) = UCase(keysfind) Then
                custlistnum = I
                repeat = 0

                Exit For
            End If
        Next I

        ' This is reached on the retry pass below: if the single last key also failed, the buffer
        ' is cleared and the handler gives up.
        If repeat = 1 Then
            keysfind = ""
            Beep()
            repeat = 0
            Exit Sub
        End If
        ' When the loop runs off the end, the key is retried on its own. For example, "SMX" with
        ' no match beeps, and the search restarts with just "X".
        If I = custtempendi + 1 Then
            Beep()
            keysfind = ""
            repeat = 1
            GoTo RepBeep
        End If
        e.KeyChar = ""

        custlistindex = custlistnum - 1
        ' With MultiSelect off, selecting the found item clears other selections; multi-select is
        ' restored afterwards.
        custlist.MultiSelect = False
        custlist.Items.Item(custlistindex).Focused = True
        custlist.Items.Item(custlistindex).Selected = True
        custlist.EnsureVisible(custlistindex)
        custlist.Focus()
        custlist.MultiSelect = True
    End Sub

    Private Sub custlist_KeyUp(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.KeyEventArgs) Handles custlist.KeyUp
        On Error Resume Next
        Dim x As Integer
        ' On Error Resume Next covers an empty list, where FocusedItem is Nothing.
        x = custlist.FocusedItem.Index
        custrecnum = Val(custtemparay0(x + 1).custnum0)
        findLabel.Text = UCase(keysfind)
        ' The timer restarts with its current interval, and its tick refreshes the detail boxes.
        Timer1.Enabled = True

    End Sub

    Private Sub totalPanel_MouseEnter(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles totalPanel.MouseEnter, toplabel.MouseEnter
        ' Clearing rf here cancels the pending refresh that leaving the list would otherwise
        ' trigger.
        rf = 0
    End Sub

    Private Sub custlist_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles custlist.Click
        On Error Resume Next
        Dim x As Integer
        x = custlist.FocusedItem.Index

        custrecnum = Val(custtemparay0(x + 1).custnum0)
        ' Disabling and re-enabling with a 100 ms interval restarts the countdown, so rapid clicks
        ' give one refresh after the last click.
        Timer1.Enabled = False
        Timer1.Interval = 100
        Timer1.Enabled = True

    End Sub

    Private Sub custlist_MouseLeave(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles custlist.MouseLeave
        rf = 1
    End Sub

    Private Sub custlist_MouseClick(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs) Handles custlist.MouseClick
        ' A right-click opens the record for change, but only while the list panel is enabled.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If listPanel.Enabled = True Then
                Call changebut_Click(" ", e)
            End If

        End If

    End Sub


    Private Sub helpBut_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles helpBut.Click
        Call loadhelp("orsupp.htm")
    End Sub

    Private Sub findsavebut_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles findsavebut.Click

        ' Each find checkbox is stored as "1" or "0" in CompSetup0. The file name includes the
        ' computer name, so each machine keeps its own find settings.
        If FirstCk.Checked = True Then
            CompSetup0.findFirstName0 = "1"
        Else
            CompSetup0.findFirstName0 = "0"
        End If
        If NameCk.Checked = True Then
            CompSetup0.findName0 = "1"
        Else
            CompSetup0.findName0 = "0"
        End If
        If AddCk.Checked = True Then
            CompSetup0.findAddress0 = "1"
        Else
            CompSetup0.findAddress0 = "0"
        End If
        If cityCk.Checked = True Then
            CompSetup0.findCity0 = "1"
        Else
            CompSetup0.findCity0 = "0"
        End If
        If PostCk.Checked = True Then
            CompSetup0.findPostCode0 = "1"
        Else
            CompSetup0.findPostCode0 = "0"
        End If
        If PhCk.Checked = True Then
            CompSetup0.findPhone0 = "1"
        Else
            CompSetup0.findPhone0 = "0"
        End If
        If ContactCk.Checked = True Then
            CompSetup0.findContact0 = "1"
        Else
            CompSetup0.findContact0 = "0"
        End If
        If SpareCk.Checked = True Then
            CompSetup0.findSpare0 = "1"
        Else
            CompSetup0.findSpare0 = "0"
        End If
        If CodeCk.Checked = True Then
            CompSetup0.findCode0 = "1"
        Else
            CompSetup0.findCode0 = "0"
        End If
        If MobCk.Checked = True Then
            CompSetup0.findmob0 = "1"
        Else
            CompSetup0.findmob0 = "0"
        End If
        If EmailCk.Checked = True Then
            CompSetup0.findemail0 = "1"
        Else
            CompSetup0.findemail0 = "0"
        End If

        Call saveone("OrdSetup" + computer + ".fil", 0, 1, 7, compsetupln)
    End Sub

    Private Sub findBut_Click(ByVal sender As System.Object, _
              ByVal e As System.EventArgs) Handles findBut.Click
        subfind = 0
        ' The top and list panels are disabled while the find panel shows, which also blocks Enter
        ' and right-click in the list.
        toppanel.Enabled = False
        listPanel.Enabled = False
        findPanel.Visible = True
        ' Options 7 and 8 take their captions from the configured spare and code field names; the
        ' "&" makes the digit an access key.
        SpareCk.Text = "&7 " + Trim(AllSetup0.OrdSpareName0)
        CodeCk.Text = "&8 " + Trim(AllSetup0.OrdCodeName0)
        ' The previous search text is selected, so typing replaces it.
        findTextBox.SelectAll()
        findTextBox.Select()
    End Sub

    Private Sub FindExitBut_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles FindExitBut.Click
        ' Exit restores the panels and leaves FindText, FindLett and CUSTfindList unchanged.
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        findPanel.Visible = False
    End Sub

    Private Sub findOkBut_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles findOkBut.Click
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        findPanel.Visible = False


        FindText = UCase(Trim(findTextBox.Text))
        FindLett = UCase(Trim(findLetBox.Text))
        ' CUSTfindList: 0 when both boxes are empty, 2 for text only, 3 for letters only, and 1
        ' when both are filled. For example, text "SMI" with letters "" gives 2.
        CUSTfindList = 1
        If FindText <> "" And FindLett = "" Then
            CUSTfindList = 2
        End If
        If FindLett <> "" And FindText = "" Then
            CUSTfindList = 3
        End If
        If FindText = "" And FindLett = "" Then
            CUSTfindList = 0
        End If
        subfind = 0
        ' The list is reloaded through the visibility handler with the new criteria.
        Call custForm_VisibleChanged(0, e)
    End Sub

    Private Sub SubFindBut_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles SubFindBut.Click
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        findPanel.Visible = False


        FindText = UCase(Trim(findTextBox.Text))
        FindLett = UCase(Trim(findLetBox.Text))
        CUSTfindList = 1
        If FindText <> "" And FindLett = "" Then
            CUSTfindList = 2
        End If
        If FindLett <> "" And FindText = "" Then
            CUSTfindList = 3
        End If
        If FindText = "" And FindLett = "" Then
            CUSTfindList = 0
        End If
        ' Identical to the OK button except that subfind is set to 1 rather than 0.
        subfind = 1
        Call custForm_VisibleChanged(0, e)


    End Sub

End Class
