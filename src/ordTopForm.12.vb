' Event handlers for an order form. Date boxes in the top panel tidy their text when focus leaves
' them. Clicks on the form, the header or the parts panel switch a View-mode form (InvMode 0) into
' editing through editBut_Click. Buttons page between orders, save finder settings, and open the
' stock program or the customer form. Most of the code changes the order status in IvTopRec0.Stat0
' through four check boxes: each handler may stop early, refuse the move with a message or ask for
' a pin, then pass the 80 lines of ivlist0 through AdjustStockAndSales, copy them into
' IvListOrig0, and finish with resetstats and fillOrderBoxs to redraw the form.
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    '==========
    'TOP PANEL
    '==========
    Private Sub DayBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DayBox.Leave
        ' Val reads only leading digits, so "7" becomes "07" and text that is not a number becomes
        ' "00". Only a zero result is then replaced by dateday0; any other number is kept as
        ' formatted.
        DayBox.Text = Format(Val(DayBox.Text), "00")
        If Val(DayBox.Text) = 0 Then DayBox.Text = dateday0
    End Sub
    Private Sub MonBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonBox.Leave
        MonBox.Text = Format(Val(MonBox.Text), "00")
        ' A month outside 1 to 12, such as "13", or a blank box that formats to "00", falls back
        ' to datemonth0.
        If Val(MonBox.Text) < 1 Or Val(MonBox.Text) > 12 Then MonBox.Text = datemonth0
    End Sub
    Private Sub YearBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles YearBox.Leave
        YearBox.Text = Format(Val(YearBox.Text), "0000")
        ' The year is padded before the check, so "5" becomes "0005". That is below 2005, so it is
        ' replaced by dateyear0.
        If Val(YearBox.Text) < 2005 Then YearBox.Text = dateyear0
    End Sub
    '==========
    'BOTTOM PANEL
    '==========
    Private Sub invBotPanel_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles invBotPanel.MouseClick
        Beep()
        ' Status codes P, D and C lock the parts panel. With any other status, a click in View
        ' mode starts editing, and a click in Edit mode only beeps.
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            MsgBox("Parts on Filled Orders or Credited Returns can not be changed." & vbCr & "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, "Edit Order Bottom")
            Exit Sub
        Else
            If InvMode = 0 Then editBut_Click(sender, e) : Exit Sub
        End If
    End Sub
    '==========
    'FORM
    '==========
    Private Sub InvTopForm_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Beep()
        If InvMode = 0 Then editBut_Click(sender, e) : Exit Sub
    End Sub
    ''' <summary>
    ''' A click on the header in View mode starts editing, as a click on the form does; in Edit mode
    ''' the click is left to the box.
    ''' </summary>
    Private Sub EditTopPanel_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AgeBox.MouseClick, CityBox.MouseClick, CodeBox.MouseClick, CrDateBox.MouseClick, DayBox.MouseClick, EditTopPanel.MouseClick, FaxBox.MouseClick, FilledCk.MouseClick, MobBox.MouseClick, MonBox.MouseClick, OrdBox.MouseClick, OrdCk.MouseClick, PDABut.MouseClick, PhBox.MouseClick, PostBox.MouseClick, RetDoneCk.MouseClick, ReturnCk.MouseClick, STaxBox.MouseClick, SpareBox.MouseClick, StaffBox.MouseClick, TermBox.MouseClick, YearBox.MouseClick, YesEmailedCk.MouseClick, YesPrintedCk.MouseClick, addBox.MouseClick, contactBox.MouseClick, firstBox.MouseClick, jobBox.MouseClick, namebox.MouseClick
        ' Unlike the form handler, no beep sounds in Edit mode, because the forward happens only
        ' when InvMode is 0.
        If InvMode = 0 Then InvTopForm_MouseClick(sender, e)
    End Sub

    '==========
    '==========
    'VIEW MODE
    '==========
    '==========
    Private Sub viewTotBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewTotBut.Click
        ' Shrinks the view button panel to 75 and shows ReturnBut. ReturnBut_Click later sets both
        ' panels back to 306 and hides the button again.
        ViewButPanel.Height = 75
        ReturnBut.Visible = True
        ReturnBut.FlatAppearance.BorderColor = RGB(193, 153, 98)
        ReturnBut.FlatAppearance.MouseDownBackColor = RGB(193, 153, 98)
    End Sub
    Private Sub ReturnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnBut.Click
        EditButPanel.Height = 306
        ViewButPanel.Height = 306
        ReturnBut.Visible = False
    End Sub
    '==========
    '==========
    'EDIT MODE
    '==========
    '==========
    '==========
    'EDIT PANEL
    '==========
    Private Sub SaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBut.Click
        ' viewBut_Click runs before newinvtag is cleared, so it still sees the flag's earlier
        ' value.
        viewBut_Click(sender, e)
        newinvtag = 0
    End Sub
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        viewBut_Click(sender, e)
        newinvtag = 0
        ' Does the same as Save, then leaves through FormExitBut_Click once the form is back in
        ' View mode.
        FormExitBut_Click(sender, e)
    End Sub
    Private Sub SavefindsetBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavefindsetBut.Click
        ' Each of the eleven check boxes is stored as the text "1" or "0" in CompSetup0. The save
        ' call comes after all of them, so every flag set here is in place before saveone writes
        ' to the per-computer OrdSetup file.
        If partnumCk.Checked = True Then CompSetup0.findpartnum0 = "1" Else CompSetup0.findpartnum0 = "0"
        If descripCk.Checked = True Then CompSetup0.findpartdes0 = "1" Else CompSetup0.findpartdes0 = "0"
        If catalogCk.Checked = True Then CompSetup0.findpartcatalog0 = "1" Else CompSetup0.findpartcatalog0 = "0"
        If groupCk.Checked = True Then CompSetup0.findpartgroup0 = "1" Else CompSetup0.findpartgroup0 = "0"
        If noteCk.Checked = True Then CompSetup0.findpartnote0 = "1" Else CompSetup0.findpartnote0 = "0"
        If scanbackCk.Checked = True Then CompSetup0.ReselectScan0 = "1" Else CompSetup0.ReselectScan0 = "0"
        If listfullCk.Checked = True Then CompSetup0.OstockListFull0 = "1" Else CompSetup0.OstockListFull0 = "0"
        If hotkeyCk.Checked = True Then CompSetup0.hotkeyshow0 = "1" Else CompSetup0.hotkeyshow0 = "0"
        If collateCk.Checked = True Then CompSetup0.DontCollate0 = "1" Else CompSetup0.DontCollate0 = "0"
        If askQutCk.Checked = True Then CompSetup0.OAskQut0 = "1" Else CompSetup0.OAskQut0 = "0"
        If AskPriceCk.Checked = True Then CompSetup0.OAskPrice0 = "1" Else CompSetup0.OAskPrice0 = "0"

        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        ' Puts focus back on the scan box so scanning can go on after saving.
        ScanBox.Select()
    End Sub
    Private Sub wrapBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wrapBut.Click
        ' Flips the check box and wordRAP0 together so the two stay in agreement, then saves the
        ' setup straight away, as the finder save does.
        If WordRapCk.Checked = True Then WordRapCk.Checked = False : CompSetup0.wordRAP0 = "0" Else WordRapCk.Checked = True : CompSetup0.wordRAP0 = "1"
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
    End Sub

    '==========
    'INVOICE UP/DOWN
    '==========
    Private Sub InvDnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvDnBut.Click
        ' An open note panel is closed through its own exit handler before a different order is
        ' loaded.
        If Notepanel.Visible = True Then noteexitBut_Click(Nothing, Nothing)
        invreturn = 3
        ' At order 1 the number stays put and a beep sounds, but order 1 is still loaded and
        ' redrawn.
        If InvNumber > 1 Then InvNumber = InvNumber - 1 Else Beep()
        loadOrder(Pre, InvNumber)
        fillOrderBoxs()
    End Sub
    Private Sub InvUpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvUpBut.Click
        If Notepanel.Visible = True Then noteexitBut_Click(Nothing, Nothing)
        invreturn = 3
        ' InvEndi is refreshed by loadone from the Pre-prefixed Ordtop.iv3 file before it serves
        ' as the upper bound. At the last order a beep sounds and the same order is loaded again.
        loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        If InvNumber < InvEndi Then InvNumber = InvNumber + 1 Else Beep()
        loadOrder(Pre, InvNumber)
        fillOrderBoxs()
    End Sub

    '==========
    'STOCK
    '==========
    Private Sub loadStockbookBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadStockbookBut.Click
        ' FILENAME is set to a single space before Stock.exe is launched. After that,
        ' editBut_Click puts this form back into editing.
        FILENAME = Chr(32)
        loadprogram("Stock.exe", 0, Chr(32))
        editBut_Click(sender, e)
    End Sub
    Private Sub ExitStockBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitStockBut.Click
        editBut_Click(sender, e)
    End Sub

    '==========
    'PARTS PANEL / FINDER
    '==========

    Private Sub NewBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBut.Click
        If Notepanel.Visible = True Then noteexitBut_Click(Nothing, Nothing)
        ' subfind and custlisttype are set before custForm is shown, so they are ready when that
        ' form runs. This form is hidden rather than closed.
        subfind = 0
        custlisttype = 1
        custForm.Show()
        Me.Hide()
    End Sub

    Private Sub reloadBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reloadBut.Click
        ' As with the stock button, FILENAME is set to a single space before loadparts runs.
        FILENAME = Chr(32)
        loadparts()
    End Sub

    '==========
    ' CHANGE STATUS
    '==========
    Private Sub OrdCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdCk.CheckedChanged
        ' Only checking the box does anything; unchecking it is ignored. The target status here is
        ' N.
        If OrdCk.Checked = True Then
            ' When checkstop is 1, or the order is already N, resetstats puts the boxes back and
            ' nothing else changes.
            If checkstop = 1 Or IvTopRec0.Stat0 = "N" Then resetstats() : Exit Sub
            If IvTopRec0.Stat0 = "C" Then
                resetstats()
                ' resetstats runs both before and after the message, and status C is left as it
                ' is.
                MsgBox("Credited Returns can only be changed to [Return Action] then changed to [Order].", MsgBoxStyle.Critical, "Change Order")
                resetstats()
                Exit Sub
            Else
                ' A non-zero order-change pin makes PasswordForm open modally with password set to
                ' 15. If password is 0 when the form closes, the change is cancelled.
                If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                    PasswordForm.Label2.Text = "Order Change Pin"
                    password = 15 : PasswordForm.ShowDialog() : Activate() : BringToFront()
                    If password = 0 Then resetstats() : Exit Sub
                End If
                'PUTS STOCK BACK
                For x As Integer = 1 To 80
                    ' Mode 0 runs while Stat0 still holds the old status, so every line is
                    ' adjusted against the status being left. Changing the status first would
                    ' change what this pass gets.
                    AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, Nothing, 0, 0)
                Next
                ' Status D goes straight to N without the mode-1 pass that the other routes run.
                If IvTopRec0.Stat0 = "D" Then 'SUPPLIED
                    IvTopRec0.Stat0 = "N"
                    resetstats()
                    fillOrderBoxs()
                    Exit Sub
                End If
                'CHECKS Fully Paid
                StatPanel.BackColor = Color.Transparent
                ' For status P, received quantities are cleared and the code then falls through to
                ' the shared N step at the bottom. Every other status (not N, C, D or P) takes the
                ' Else branch instead.
                If IvTopRec0.Stat0 = "P" Then
                    For x As Integer = 1 To 80 'FILLED
                        ivlist0(x).TotQtyRecv0 = " "
                        ivlist0(x).CurrQtyRecv0 = " "
                        IvListOrig0(x) = ivlist0(x)
                    Next
                Else
                    ' Re-dates the order to the current date parts. CrDateBox shows crdate0, held
                    ' as year(4) month(2) day(2), as day-month-year by taking Mid positions 7, 5
                    ' and 1.
                    IvTopRec0.IDay0 = dateday0 : IvTopRec0.IMonth0 = datemonth0 : IvTopRec0.IYear0 = dateyear0 'SETS NEW DATE
                    ' The credit date is moved only when gstaccrual0 reads as 1.
                    If Val(AllSetup0.gstaccrual0) = 1 Then IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0 'CHANGES CREDIT DATE 
                    DayBox.Text = Trim(IvTopRec0.IDay0) : MonBox.Text = Trim(IvTopRec0.IMonth0) : YearBox.Text = Trim(IvTopRec0.IYear0)
                    CrDateBox.Text = Mid(Trim(IvTopRec0.crdate0), 7, 2) & "-" & Mid(Trim(IvTopRec0.crdate0), 5, 2) & "-" & Mid(Trim(IvTopRec0.crdate0), 1, 4)
                    YesPrintedCk.Checked = False : YesEmailedCk.Checked = False
                    For x As Integer = 1 To 80 ' Reset DEL/STOCK
                        ivlist0(x).TotQtyRecv0 = " "
                        ivlist0(x).CurrQtyRecv0 = " "
                        IvListOrig0(x) = ivlist0(x)
                    Next
                    ' The status becomes N before the mode-1 pass, so that pass is applied under
                    ' N.
                    IvTopRec0.Stat0 = "N"
                    For xx1 As Integer = 1 To 80 'PUT SALES BACK
                        AdjustStockAndSales(ivlist0(xx1), IvTopRec0.Stat0, Nothing, 0, 1)
                    Next
                    resetstats()
                    fillOrderBoxs()
                    Exit Sub
                End If
            End If
            ' This point is reached only from status P; all other routes exit earlier.
            IvTopRec0.Stat0 = "N"
            For xx As Integer = 1 To 80 'PUT SALES BACK
                AdjustStockAndSales(ivlist0(xx), IvTopRec0.Stat0, Nothing, 0, 1)
            Next
            resetstats()
            fillOrderBoxs()
            Exit Sub
        End If
    End Sub
    Private Sub FilledCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilledCk.CheckedChanged
        If FilledCk.Checked = True Then
            ' The target status is P. checkstop set to 1, or an order already at P, just restores
            ' the boxes.
            If checkstop = 1 Or IvTopRec0.Stat0 = "P" Then resetstats() : Exit Sub 'SAME ONES
            ' InStr is positive when Stat0 is one of R, C, D or Q. With VB's InStr, an empty Stat0
            ' also gives a positive result; it then matches no branch below and exits with no
            ' message.
            If InStr("RCDQ", IvTopRec0.Stat0) > 0 Then 'WRONG ONES
                resetstats()
                If IvTopRec0.Stat0 = "C" Then
                    MsgBox("Credited Returns can only be changed to [Return Action] then changed to [Ordered Parts] then to [Finalised Order].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "R" Then 'RETURN
                    MsgBox("Returns can only be changed to [Ordered Parts] then to [Finalised Order].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "D" Then ' SUPPLIED
                    MsgBox("Supplied Orders can only be changed to [Ordered Parts] then to [Finalised Order].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "Q" Then 'PRICE QUOTE
                    MsgBox("Price/Availability can only be changed to [Ordered Parts] then to [Finalised Order].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                End If
                Exit Sub
            Else
                ' Only statuses outside RCDQ reach this point, including N. The pin check works
                ' the same way as in OrdCk.
                If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                    PasswordForm.Label2.Text = "Order Change Pin"
                    password = 15 : PasswordForm.ShowDialog() : Activate() : BringToFront()
                    If password = 0 Then resetstats() : Exit Sub
                End If

                ' DefaultButton2 makes Cancel the default button, so pressing Enter does not tag
                ' the order. Cancel restores the boxes.
                If MsgBox("Changing the Order Status to Filled will not send the Order to Creditors and the Purchase Value will not be Allocated to the Supplier. " + Chr(13) + Chr(13) + "To Send to the Creditors press the [Finalise Order] button on the Right of screen!" + Chr(13) + Chr(13) + "Press [OK] to Tag as Finalised Only but Not send to Creditors.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "Tag as Filled") = MsgBoxResult.Cancel Then resetstats() : Exit Sub
                StatPanel.BackColor = Color.Transparent
                'PUTS STOCK BACK
                For x As Integer = 1 To 80
                    ' Undoes the old status with mode 0 before Stat0 is set to P, the same order
                    ' of steps as in OrdCk.
                    AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, Nothing, 0, 0)
                Next
                IvTopRec0.Stat0 = "P"
                ' Yes runs a mode-1 pass under P and marks each line fully received by copying
                ' Qty0 into TotQtyRecv0. No only clears the received fields.
                If MsgBox("Do you wish to Add the Stock to the stock book", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Stock") = MsgBoxResult.Yes Then
                    For x As Integer = 1 To 80 ' Reset DEL/ADD STOCK
                        AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, Nothing, 0, 1)
                        ivlist0(x).TotQtyRecv0 = ivlist0(x).Qty0
                        ivlist0(x).CurrQtyRecv0 = " "
                        IvListOrig0(x) = ivlist0(x)
                    Next
                Else
                    For x As Integer = 1 To 80 ' Reset DEL/STOCK
                        ivlist0(x).TotQtyRecv0 = " "
                        ivlist0(x).CurrQtyRecv0 = " "
                        IvListOrig0(x) = ivlist0(x)
                    Next
                End If
                ' The part-paid amount is reset on every change to P, whichever answer was given
                ' about stock.
                IvTopRec0.PartPaid0 = "0 " : PartPaidLabel.Text = "$0.00"
            End If
            resetstats()
            fillOrderBoxs()
        End If
    End Sub
    Private Sub paCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAck.CheckedChanged
        If PAck.Checked = True Then
            ' The target status is Q. The same-status and wrong-status checks follow the FilledCk
            ' pattern, with P in the list in place of Q.
            If checkstop = 1 Or IvTopRec0.Stat0 = "Q" Then resetstats() : Exit Sub 'SAME ONES
            If InStr("RCPD", IvTopRec0.Stat0) > 0 Then 'WRONG ONES
                resetstats()
                If IvTopRec0.Stat0 = "C" Then
                    MsgBox("Credited Returns can only be changed to [Return Action] then changed to [Ordered Parts] then to [Price/Availability].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "R" Then 'RETURN
                    MsgBox("Returns can only be changed to [Ordered Parts] then to [Price/Availability].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "P" Then 'FILLED
                    MsgBox("Finalised Orders can only be changed to [Ordered Parts] then to [Price/Availability].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "D" Then 'SUPPLIED
                    MsgBox("Supplied Orders can only be changed to [Ordered Parts] then to [Price/Availability].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                End If
                Exit Sub
            Else
                If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                    PasswordForm.Label2.Text = "Order Change Pin"
                    password = 15 : PasswordForm.ShowDialog() : Activate() : BringToFront()
                    If password = 0 Then resetstats() : Exit Sub
                End If
                StatPanel.BackColor = Color.Transparent
                ' Stat0 becomes Q and then a single mode-1 pass runs. No mode-0 pass runs before
                ' it, unlike the N and P routes.
                IvTopRec0.Stat0 = "Q"
                For x As Integer = 1 To 80
                    AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, Nothing, 0, 1)
                    IvListOrig0(x) = ivlist0(x)
                Next
            End If
            resetstats()
            fillOrderBoxs()
        End If
    End Sub

    Private Sub SuppCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuppCk.CheckedChanged
        If SuppCk.Checked = True Then
            ' The target status is D. checkstop set to 1, or an order already at D, just restores
            ' the boxes.
            If checkstop = 1 Or IvTopRec0.Stat0 = "D" Then resetstats() : Exit Sub 'SAME ONES
            If InStr("RCPQ", IvTopRec0.Stat0) > 0 Then 'WRONG ONES
                resetstats()
                If IvTopRec0.Stat0 = "C" Then
                    MsgBox("Credited Returns can only be changed to [Return Action] then changed to [Ordered Parts] then to [Supplied Only].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "R" Then 'RETURN
                    MsgBox("Returns can only be changed to [Ordered Parts] then to [Supplied Only].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "P" Then 'FILLED
                    MsgBox("Finalised Orders can only be changed to [Ordered Parts] then to [Supplied Only].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                ElseIf IvTopRec0.Stat0 = "Q" Then 'PRICE QUOTE
                    MsgBox("Price/Availability can only be changed to [Ordered Parts] then to [Supplied Only].", MsgBoxStyle.Critical, "Change Order")
                    resetstats() : Exit Sub
                End If
                Exit Sub
            Else
                If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                    PasswordForm.Label2.Text = "Order Change Pin"
                    password = 15 : PasswordForm.ShowDialog() : Activate() : BringToFront()
                    If password = 0 Then resetstats() : Exit Sub
                End If

                ' As with Filled, Cancel is the default button, and cancelling restores the boxes
                ' before anything changes.
                If MsgBox("Changing the Order Status to [Supplied Only] will not send the Order to Creditors, But will add parts received to stock. " + Chr(13) + Chr(13) + "To Send to the Creditors press the [Fill Order] button on the Right of screen!" + Chr(13) + Chr(13) + "Press [OK] to Tag as [Supplied Only] and add Parts received to Stock.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "Tag as Filled") = MsgBoxResult.Cancel Then resetstats() : Exit Sub
                StatPanel.BackColor = Color.Transparent
                IvTopRec0.Stat0 = "D"
                'ADDS STOCK / RESETS RECIVED
                For x As Integer = 1 To 80
                    ' A received quantity of "ALL" is replaced with the amount still outstanding.
                    ' For example, Qty0 10 with TotQtyRecv0 4 gives "6". Numeric entries are kept
                    ' as they are.
                    If Not Val(ivlist0(x).CurrQtyRecv0) = 0 Or UCase(Trim(ivlist0(x).CurrQtyRecv0)) = "ALL" Then
                        If UCase(Trim(ivlist0(x).CurrQtyRecv0)) = "ALL" Then
                            ivlist0(x).CurrQtyRecv0 = (Val(ivlist0(x).Qty0) - Val(ivlist0(x).TotQtyRecv0)).ToString
                        End If
                    End If
                    ' Every line gets a mode-1 pass under D, including lines with nothing
                    ' received, and then its copy in IvListOrig0 is refreshed.
                    AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, Nothing, 0, 1)
                    IvListOrig0(x) = ivlist0(x)
                Next
            End If
            resetstats()
            fillOrderBoxs()
        End If
    End Sub

End Class
