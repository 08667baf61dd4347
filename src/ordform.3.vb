' Runs the order-book screen. It lets the user choose the one-character book prefix, open the
' last, a chosen or the last-edited order, copy an order into the current book, mark an order
' deleted, and total orders by filter. Nearly every action first reloads InvEndi from the current
' book's Pre & "Ordtop.iv3" file through loadone, then uses it as the highest order number when
' checking entries. Order numbers are typed as prefix plus number in utilform, and the text is
' read back from Rub after the dialog closes. Successful opens call loadOrder, set invreturn to 3,
' show ordTopForm and hide this form; rejected entries restore Pre and InvNumber and play
' posnot.wav or beep.
Option Explicit On
Imports System.IO
Imports EasyPrintLib
Imports System.Drawing.Printing
Imports RareFind.DigitalDocumentCreation
Imports C1.Win.C1Spell

Partial Public Class ordform
    Inherits System.Windows.Forms.Form
#Region "subs"

    ''' <summary>
    ''' Steps the prefix in a cycle: 0–8 to the next digit, 9 to A, A–Y to the next letter, Z to 0,
    ''' and any other character to A. The prefix is compared uppercased, so "b" becomes "C". It then
    ''' refreshes the last-order label and saves the setup.
    ''' </summary>
    Private Sub bookDnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bookDnBut.Click
        If Asc(UCase(CompSetup0.ordprefix0)) > 47 And Asc(UCase(CompSetup0.ordprefix0)) < 57 Then
            CompSetup0.ordprefix0 = Chr(Asc(UCase(CompSetup0.ordprefix0)) + 1)
        Else
            If Asc(UCase(CompSetup0.ordprefix0)) = 57 Then
                CompSetup0.ordprefix0 = "A"
            Else
                If Asc(UCase(CompSetup0.ordprefix0)) > 64 And Asc(UCase(CompSetup0.ordprefix0)) < 90 Then
                    CompSetup0.ordprefix0 = Chr(Asc(UCase(CompSetup0.ordprefix0)) + 1)
                Else
                    If Asc(UCase(CompSetup0.ordprefix0)) = 90 Then
                        CompSetup0.ordprefix0 = "0"
                    Else
                        CompSetup0.ordprefix0 = "A"
                    End If
                End If
            End If
        End If
        PreBox.Text = Trim(CompSetup0.ordprefix0)
        Pre = Trim(CompSetup0.ordprefix0)
        ' Reloads InvEndi for the new book, so the label shows that book's last order, e.g. "Last
        ' Order  C42".
        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        loadedLabel.Text = "Last Order " & " " & Pre & InvEndi.ToString & "  "
        ' Writes the setup, including ordprefix0, to this computer's OrdSetup file.
        Call saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
    End Sub



    ''' <summary>
    ''' Shared by PictureBox1, NameFontBut and Button1: opens the highest-numbered order of the
    ''' current book.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, NameFontBut.Click, Button1.Click

        Me.Cursor = Cursors.AppStarting

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        ' An empty book (InvEndi 0) has nothing to open.
        If InvEndi = 0 Then
            Beep()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If


        ' Spins without yielding until ordtopformloaded is 1, so the order is loaded only after
        ' that flag is set.
        Do While (ordtopformloaded <> 1)

        Loop

        InvNumber = InvEndi

        loadOrder(Pre, InvNumber)

        ' Every path in this file that opens ordTopForm sets invreturn to 3 first.
        invreturn = 3

        ordTopForm.Show()
        Me.Cursor = Cursors.Default
        Me.Hide()


    End Sub


    Private Sub loadoldBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadoldBut.Click

        ' Oldpre and oldnum keep the current position, so every rejected entry can restore it.
        Dim Oldpre As String, oldnum As Integer, D As FileInfo
        Oldpre = Pre : oldnum = InvNumber

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)


        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "LOAD   Order Number"
        utilform.InputLabel.BackColor = Color.LightGray
        utilform.NoteLabel.Visible = True
        utilform.NoteLabel.Text = "Book Prefix must also be entered"
        ' Pre-fills the dialog with the current book's last order, e.g. "A57".
        utilform.TextBox.Text = Pre & InvEndi.ToString
        utilform.Width = 239
        utilform.ShowDialog()
        utilform.NoteLabel.Visible = False
        Activate() : BringToFront()

        If Trim(Rub) = "" Then Exit Sub
        Rub = UCase(Trim(Rub))
        ' The first character is the book prefix and the rest is the number: "B17" gives Pre "B"
        ' and InvNumber 17. Val returns 0 when no digits follow.
        Pre = Mid(Rub, 1, 1)

        InvNumber = Val(Mid(Rub, 2, Len(Rub) - 1))
        ' H is reset, so a missing book file leaves it 0 and fails the check below.
        H = 0
        D = New FileInfo(NetPath & Pre & "Ordtop.iv3")
        If D.Exists Then Call loadone(Pre & "Ordtop.iv3", H, 1, 0, IvTopLn)

        ' Handles an unknown book or a number that is too high. An entry that Val reads as a
        ' positive number is retried in the previous book: "12" falls back to order 12 of the old
        ' book when book "1" has no file or fewer than 2 orders.
        If (H = 0 Or InvNumber > H) Then


            If Val(Rub) > 0 Then
                Pre = Oldpre
                InvNumber = Val(Rub)
                Call loadone(Pre & "Ordtop.iv3", H, 1, 0, IvTopLn)
                If H = 0 Then Pre = Oldpre : InvNumber = oldnum : GoTo Prelabel2
            Else
                Pre = Oldpre : InvNumber = oldnum
                GoTo Prelabel2
            End If

        End If
        ' Catches a number of 0 or less, and a fallback number beyond the old book's count.
        If InvNumber < 1 Or InvNumber > H Then Pre = Oldpre : InvNumber = oldnum : GoTo Prelabel2


        ' Keeps InvEndi matching the book actually opened.
        InvEndi = H

        loadOrder(Pre, InvNumber)

        invreturn = 3

        ordTopForm.Show()
        Me.Hide()
        Exit Sub
' Failure path: reloads InvEndi for the restored prefix, then plays posnot.wav unless Osoundoff0
' is "1". On Error Resume Next lets a sound failure pass.
Prelabel2:
        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim sp As New System.Media.SoundPlayer("posnot.wav")
            sp.Play()
        Else
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Copies any order, typed as prefix plus number, into the first empty slot of the current book
    ''' as a new order with today's date.
    ''' </summary>
    Private Sub copyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copyBut.Click
        Dim from_pre As String, from_ordnum As Integer

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "COPY   Order Number"
        utilform.InputLabel.BackColor = Color.OrangeRed
        utilform.NoteLabel.Visible = True
        utilform.NoteLabel.Text = "Book Prefix must also be entered"
        utilform.TextBox.Text = Pre & InvEndi.ToString
        utilform.Width = 239
        utilform.ShowDialog()
        utilform.NoteLabel.Visible = False
        Activate() : BringToFront()
        If Trim(Rub) = "" Then Exit Sub
        ' A single character cannot carry both a prefix and a number.
        If Len(Trim(Rub)) < 2 Then GoTo copylabel1
        Rub = UCase(Trim(Rub))
        from_pre = Mid(Rub, 1, 1)

        from_ordnum = Val(Mid(Rub, 2, Len(Rub) - 1))


        ' InvEndi now holds the source book's count, which is used to range-check from_ordnum.
        Call loadone(from_pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If InvEndi = 0 Then GoTo copylabel1
        If from_ordnum < 1 Or from_ordnum > InvEndi Then GoTo copylabel1

        ' Fills IvTopRec0 and ivlist0 with the source order. The top fields are rewritten below
        ' before it is saved under the current prefix.
        loadOrdertocopy(from_pre, from_ordnum)

        ' FindEmptyOrder leaves InvNumber at 0 when the current book has no free slot; the message
        ' reports the OrdPerBook0 limit.
        FindEmptyOrder(Pre & "Ordtop.iv3", 0, InvNumber, IvTopLn)
        If InvNumber = 0 Then MsgBox("Order max size is set to " & AllSetup0.OrdPerBook0 _
                    & Chr(13) & "And Order book " & Pre & " is Full!" & Chr(13) & _
                    "Please change Book Prefix first.", MsgBoxStyle.Critical) : Exit Sub

        ' Page2recnum0 is reset to "0". Status P becomes N and C becomes R; any other status is
        ' kept.
        IvTopRec0.Page2recnum0 = "0"
        If IvTopRec0.Stat0 = "P" Then IvTopRec0.Stat0 = "N"
        If IvTopRec0.Stat0 = "C" Then IvTopRec0.Stat0 = "R"


        ' All 80 lines go through AdjustStockAndSales with a final argument of 1, while deletion
        ' passes 0 for the same lines.
        For I = 1 To 80


            AdjustStockAndSales(ivlist0(I), IvTopRec0.Stat0, 0, 0, 1)
        Next


        IvTopRec0.IPre0 = Pre : IvTopRec0.IDay0 = dateday0 : IvTopRec0.IMonth0 = datemonth0 : IvTopRec0.IYear0 = dateyear0
        ' crdate0 joins year, month and day in that order. sentEmail0 and printStat0 are set to
        ' "0" rather than taken from the source order.
        IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0
        IvTopRec0.sentEmail0 = "0"
        IvTopRec0.printStat0 = "0"

        saveOrder(Pre, InvNumber)
        ' Of the handlers here, only this copy path sets newinvtag to 1.
        newinvtag = 1
        invreturn = 3
        ordTopForm.Show()
        Me.Hide()
        Exit Sub
' Same failure sound as the other handlers, plus an extra Beep that runs in either branch.
copylabel1:
        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim sp As New System.Media.SoundPlayer("posnot.wav")
            sp.Play()
        Else
            Beep()
        End If
        Beep()
    End Sub

    Private Sub addOrders_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves focus to addbut. Only key codes 65–90 (A–Z) and 48–57 (top-row digits) update
    ''' the prefix; And binds tighter than Or, so the test reads as two ranges. Numeric-keypad
    ''' digits report 96–105 and are ignored.
    ''' </summary>
    Private Sub PreBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PreBox.KeyUp

        If e.KeyValue = 13 Then addbut.Focus()
        If e.KeyValue > 64 And e.KeyValue < 91 Or e.KeyValue > 47 And e.KeyValue < 58 Then

            ' Takes the box text as typed, then loads that book's last order and saves the setup,
            ' as bookDnBut does.
            Pre = PreBox.Text
            CompSetup0.ordprefix0 = Pre
            Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
            loadedLabel.Text = "Last Order " & " " & Pre & InvEndi.ToString & "  "
            Call saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        End If

    End Sub


    Private Sub PreBox_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PreBox.PreviewKeyDown
        ' Selecting all on each key press makes the next character replace the whole prefix.
        PreBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Opens the order recorded in LastEditOrdNum0, or plays the failure sound when that entry is
    ''' unusable.
    ''' </summary>
    Private Sub lastinvbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lastinvbut.Click
        Dim oldpre As String, oldnum As Integer

        Me.Cursor = Cursors.AppStarting

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If InvEndi = 0 Then
            Beep()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Do While (ordtopformloaded <> 1)

        Loop
        ' oldnum starts as the book's last order, so a failure leaves InvNumber there.
        oldpre = Pre : InvNumber = InvEndi : oldnum = InvNumber

        Rub = Trim(CompSetup0.LastEditOrdNum0)
        If Trim(Rub) = "" Then Exit Sub
        ' Entries shorter than 2 characters, or exactly 6, are rejected before parsing.
        If Len(Trim(Rub)) < 2 Or Len(Trim(Rub)) = 6 Then GoTo lastorderlabel1
        Rub = UCase(Trim(Rub))
        Pre = Mid(Rub, 1, 1)
        InvNumber = Val(Mid(Rub, 2, Len(Rub) - 1))
        ' Zero means no number followed the prefix.
        If InvNumber = 0 Then Pre = oldpre : InvNumber = oldnum : GoTo lastorderlabel1

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If InvEndi = 0 Then Pre = oldpre : InvNumber = oldnum : GoTo lastorderlabel1
        If InvNumber < 1 Or InvNumber > InvEndi Then Pre = oldpre : InvNumber = oldnum : GoTo lastorderlabel1
        loadOrder(Pre, InvNumber)
        invreturn = 3
        ordTopForm.Show()
        Me.Cursor = Cursors.Default
        Me.Hide()
        Exit Sub
' The restored prefix's count is reloaded before the sound, so InvEndi matches Pre again.
lastorderlabel1:
        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim sp As New System.Media.SoundPlayer("posnot.wav")
            sp.Play()
        Else
            Beep()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Marks an order deleted in place after two questions: first to confirm the order, then
    ''' whether to reverse its stock changes.
    ''' </summary>
    Private Sub DelLastInvbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelLastInvbut.Click

        Dim oldpre As String, oldnum As Integer
        oldpre = Pre

        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        ' The default entry is the current book's last order.
        InvNumber = InvEndi : oldnum = InvNumber

        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "DELETE  Order-Number"
        utilform.InputLabel.BackColor = Color.Red
        utilform.NoteLabel.Visible = True
        utilform.NoteLabel.Text = "Book Prefix must also be entered"
        utilform.TextBox.Text = Pre & InvEndi.ToString
        utilform.Width = 239
        utilform.ShowDialog()
        utilform.NoteLabel.Visible = False
        Activate() : BringToFront()
        If Trim(Rub) = "" Then Exit Sub
        If Len(Trim(Rub)) < 2 Then GoTo DelLastInvlabel1
        Rub = UCase(Trim(Rub))
        Pre = Mid(Rub, 1, 1)
        InvNumber = Val(Mid(Rub, 2, Len(Rub) - 1))


        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If InvEndi = 0 Then Pre = oldpre : InvNumber = oldnum : GoTo DelLastInvlabel1
        If InvNumber < 1 Or InvNumber > InvEndi Then Pre = oldpre : InvNumber = oldnum : GoTo DelLastInvlabel1
        loadOrder(Pre, InvNumber)


        ' The confirmation shows the number, name, address, city and total as currency;
        ' DefaultButton2 makes No the default answer.
        If MsgBox("Do you wish to DELETE this Order" & Chr(13) _
                               & Pre & InvNumber.ToString & "  " _
                               & Trim(IvTopRec0.name0) & Chr(13) & Trim(IvTopRec0.add0) & _
                               Chr(13) & Trim(IvTopRec0.city0) & Chr(13) & _
                               Format(Val(IvTopRec0.invTotal0), "c"), MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "DELETE Order") = MsgBoxResult.No Then
            ' Declining restores the old book and plays poscans.wav instead of posnot.wav.
            Pre = oldpre : InvNumber = oldnum
            Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
            If CompSetup0.Osoundoff0 <> "1" Then
                On Error Resume Next
                Dim sp As New System.Media.SoundPlayer("poscans.wav")
                sp.Play()
            Else
                Beep()
            End If
            Exit Sub
        End If

        ' J is compared with 6 below, which is the value of MsgBoxResult.Yes.
        J = MsgBox("Do you wish to remove Stock changes form this form", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Delete Order")

        ' Each of the 80 lines is cleared and copied into IvListOrig0, so the original and current
        ' lines match after deletion.
        For I = 1 To 80
            If J = 6 Then   'yes'
                AdjustStockAndSales(ivlist0(I), IvTopRec0.Stat0, 0, 0, 0)
            End If
            cleanInvline(ivlist0(I))
            IvListOrig0(I) = ivlist0(I)
        Next

        cleanInvTop(IvTopRec0)
        ' The record keeps its slot. It is blanked, named "* DELETED *" followed by 29 spaces (40
        ' characters), given Actnum0 "00001" and status P, and saved under the same number.
        IvTopRec0.name0 = "* DELETED *" & Space(29) : IvTopRec0.Actnum0 = "00001" : IvTopRec0.Stat0 = "P" : IvTopRec0.IPre0 = Pre
        saveOrder(Pre, InvNumber)
        Pre = oldpre : InvNumber = oldnum
        Exit Sub
DelLastInvlabel1:
        Call loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)

        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim sp As New System.Media.SoundPlayer("posnot.wav")
            sp.Play()
        Else
            Beep()
        End If
        Pre = oldpre : InvNumber = oldnum
    End Sub


    ''' <summary>
    ''' Builds a heading and a filter set from the options, runs LOADInvTotals with them and shows
    ''' the summed totals.
    ''' </summary>
    Private Sub listBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listBut.Click

        Dim todo As Integer, fromdo As Integer, profdo As Integer
        Dim strcode, fromcode, retval As Integer
        Dim pretolist As String
        Dim datemlist As String, dateylist As String
        LoadingLabel.Left = 265
        LoadingLabel.Top = 223
        LoadingLabel.Visible = True
        toptext = "Order Totals"
        Refresh()
        Cursor = Cursors.WaitCursor
        IvArayEndi = 0


        ' Clears IvAray0 to 50,001 slots (0 to 50000) after resetting IvArayEndi, before loading.
        ReDim IvAray0(50000)

        ' retval is 0 for all salespeople; otherwise it is the combo index plus 1, so the first
        ' entry maps to User0(1).
        If salesCk.Checked = False Then retval = 0 Else retval = salesCombo.SelectedIndex + 1
        If salesCk.Checked Then toptext = Trim(User0(retval).username0) & "'s " & toptext
        If noFindOpt.Checked = False Then
            FindText = UCase(Trim(FindBox.Text))
            If FindText <> "" Then
                toptext = toptext & " with " & BCaseF(FindText, 0, 0)
                ' Field codes are 0 default, 1 job number, 3 spare field and 2 code field. Later
                ' checks override earlier ones.
                If JobOpt.Checked Then
                    strcode = 1 : toptext = toptext & " in Job No."
                Else
                    strcode = 0
                End If
                If SpareOpt.Checked Then
                    strcode = 3 : toptext = toptext & " in " & Trim(AllSetup0.OrdSpareName0)
                End If
                If CodeOpt.Checked Then
                    strcode = 2 : toptext = toptext & " in " & Trim(AllSetup0.OrdCodeName0)
                End If
            End If
        Else
            ' A single space is passed when no search text applies.
            FindText = " "
            strcode = 0
        End If
        ' fromcode and profdo pass the two check boxes as 1 or 0.
        If jobCk.Checked = True Then fromcode = 1 Else fromcode = 0
        If bOrdCk.Checked = True Then profdo = 1 Else profdo = 0
        datemlist = Trim(monBox.Text) : dateylist = Trim(YearBox.Text)
        ' No date clears both values; Tax Year clears only the month, so the year alone filters.
        If noDateOpt.Checked Then
            datemlist = "" : dateylist = ""
        Else

            If YOpt.Checked Then datemlist = ""
            If YOpt.Checked Then toptext = toptext & " in Tax Year " & dateylist
            If MYOpt.Checked Then toptext = toptext & " Dated " & datemlist & "-" & dateylist
        End If


        ' Val gives 0 for blank boxes.
        todo = Val(toNumBox.Text) : fromdo = Val(FromNumBox.Text)


        ' The panels stay disabled until the totals are shown, so no option or tab can be used
        ' while loading.
        TotalPanel.Enabled = False : TabbutPanel.Enabled = False
        pretolist = UCase(Trim(PreToTotBox.Text))

        ' These globals are zeroed before LOADInvTotals runs, and the labels below read them after
        ' it returns.
        totsell = 0 : listtot = 0 : listpaid = 0 : listNPaid = 0 : totTax = 0 : totlabour = 0 : PointsTot = 0 : PartPaid = 0 : ProfitXTaxTot = 0
        LOADInvTotals(pretolist, fromdo, todo, FindText, retval, fromcode, profdo, strcode, datemlist, dateylist)


        TotalsTopLabel.Text = toptext
        ' Cost excludes labour and tax: listtot 110, totTax 10 and totlabour 20 give a cost of 80
        ' and an ex-tax total of 100.
        TotCostLabel.Text = Format((listtot - totlabour - totTax), "c")
        TotMarkExLabel.Text = Format(totlabour, "c")
        ExTaxTotLabel.Text = Format((listtot - totTax), "c")
        TaxTotLabel.Text = Format(totTax, "c")
        InvTotLabel.Text = Format(listtot, "c")
        PartPaidLabel.Text = Format(listpaid, "c")
        OStandingLabel.Text = Format(listNPaid, "c")

        TabbutPanel.Enabled = True : TotalPanel.Enabled = True
        LoadingLabel.Visible = False
        Cursor = Cursors.Default

    End Sub


#End Region

#Region "noDed'"

    ''' <summary>
    ''' The date panel is hidden when no date filter is chosen.
    ''' </summary>
    Private Sub noDateOpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noDateOpt.CheckedChanged
        If noDateOpt.Checked Then
            datesetPanel.Visible = False
        Else
            datesetPanel.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Month-year mode shows both boxes. A month outside 1–12 defaults to the current month, and a
    ''' year below 1900 to the current year. The month is padded, so "3" becomes "03".
    ''' </summary>
    Private Sub MYOpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MYOpt.CheckedChanged
        If MYOpt.Checked Then
            datesetPanel.Visible = True : mLabel.Visible = True : yLabel.Text = "Year" : yLabel.Visible = True
            monBox.Visible = True : YearBox.Visible = True
            If Val(monBox.Text) < 1 Or Val(monBox.Text) > 12 Then monBox.Text = datemonth0
            If Val(YearBox.Text) < 1900 Then YearBox.Text = dateyear0
            monBox.Text = Format(Val(monBox.Text), "00")
        End If
    End Sub
    ''' <summary>
    ''' Tax-year mode hides the month and replaces a year below 1900 with taxyear.
    ''' </summary>
    Private Sub YOpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YOpt.CheckedChanged
        If YOpt.Checked Then
            datesetPanel.Visible = True : mLabel.Visible = False : yLabel.Text = "Tax Year" : yLabel.Visible = True
            monBox.Visible = False : YearBox.Visible = True
            If Val(YearBox.Text) < 1900 Then YearBox.Text = taxyear
        End If
    End Sub
    ''' <summary>
    ''' Applies the same month check and padding when focus leaves the box.
    ''' </summary>
    Private Sub monBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles monBox.Leave
        If Val(monBox.Text) < 1 Or Val(monBox.Text) > 12 Then monBox.Text = datemonth0
        monBox.Text = Format(Val(monBox.Text), "00")
    End Sub
    Private Sub YearBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearBox.Leave
        ' A year below 1900 becomes taxyear in Tax Year mode, otherwise the current year.
        If YOpt.Checked Then If Val(YearBox.Text) < 1900 Then YearBox.Text = taxyear
        If YOpt.Checked = False Then If Val(YearBox.Text) < 1900 Then YearBox.Text = dateyear0
    End Sub
#End Region
End Class
