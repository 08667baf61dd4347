' Handles the status checkboxes and the print, email and load buttons of an order form, with all
' of them working on the shared records IvTopRec0, ivlist0 and IvListOrig0 for the order named by
' Pre and InvNumber. Moving an order to returned "R" or credited "C" makes two passes over the 80
' line slots through rwmod.AdjustStockAndSales, one before the status letter changes and one after
' it. resetstats then maps the stored status back onto the checkboxes, captions and panel colour.
' It raises checkstop while it ticks boxes, so the CheckedChanged handlers it fires exit at once.
' The print and email handlers first reread the stored header to honour the network lock tag, then
' reload the order before handing off to listForm, utilform or EmailForm.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing.Printing
Imports System.Media

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler acts only when the box becomes ticked. Every early exit calls resetstats, so the
    ''' checkboxes snap back to whatever status the record really holds.
    ''' </summary>
    Private Sub ReturnCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnCk.CheckedChanged
        If ReturnCk.Checked = True Then
            ' checkstop is 1 only while resetstats is ticking boxes itself, so that change is not
            ' a user request. An order already at "R" needs no work.
            If checkstop = 1 Or IvTopRec0.Stat0 = "R" Then
                resetstats()
                Exit Sub
            End If
            If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Then
                resetstats()
                MsgBox("Finalised and Supplied Orders can only be changed to [Ordered Parts] then to [Return Action].", MsgBoxStyle.Critical, "Change Order")
                resetstats()
                Exit Sub
            End If
            ' A non-zero pinChangeOrd0 turns on the pin prompt. password is set to 15 before the
            ' dialog, and a 0 afterwards is treated as refusal and cancels the change.
            If Val(VB.Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                passwordForm.Label2.Text = "Order Change Pin"
                password = 15
                passwordForm.ShowDialog()
                Activate()
                BringToFront()
                If password = 0 Then
                    resetstats()
                    Exit Sub
                End If
            End If

            Dim J As Integer
            ' This first pass uses the old status letter and a final argument of 0. The later pass
            ' uses "R" and a final 1, so this call must come before Stat0 is overwritten.
            For J = 1 To 80
                rwmod.AdjustStockAndSales(ivlist0(J), IvTopRec0.Stat0, 0, 0, 0)
            Next

            ' Any status other than "C" takes this branch, which restamps the order with today's
            ' date and asks before the second stock pass.
            If IvTopRec0.Stat0 <> "C" Then

                IvTopRec0.IDay0 = dateday0
                IvTopRec0.IMonth0 = datemonth0
                IvTopRec0.IYear0 = dateyear0
                ' crdate0 is built as year, month and day run together. The Mid calls below read
                ' positions 7-8, 5-6 and 1-4 to show it as day-month-year, so a "yyyymmdd" value
                ' becomes "dd-mm-yyyy".
                If Val(AllSetup0.gstaccrual0) = 1 Then IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0

                DayBox.Text = VB.Trim(IvTopRec0.IDay0)
                MonBox.Text = VB.Trim(IvTopRec0.IMonth0)
                YearBox.Text = VB.Trim(IvTopRec0.IYear0)

                CrDateBox.Text = VB.Mid(VB.Trim(IvTopRec0.crdate0), 7, 2) + "-" + VB.Mid(VB.Trim(IvTopRec0.crdate0), 5, 2) + "-" + VB.Mid(VB.Trim(IvTopRec0.crdate0), 1, 4)

                YesPrintedCk.Checked = False
                YesEmailedCk.Checked = False
                StatPanel.BackColor = Color.Red
                ' Received quantities are blanked on every line, and the IvListOrig0 snapshot is
                ' taken afterwards so the blank values become the new baseline.
                For J = 1 To 80
                    ivlist0(J).TotQtyRecv0 = " "
                    ivlist0(J).CurrQtyRecv0 = " "
                    IvListOrig0(J) = ivlist0(J)
                Next
                IvTopRec0.Stat0 = "R"
                ' The second pass under "R" runs only on Yes. On No, only the first pass with the
                ' old status has been made.
                If MsgBox("Do you wish to remove Stock from the stock book", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove Stock") = MsgBoxResult.Yes Then
                    For J = 1 To 80
                        rwmod.AdjustStockAndSales(ivlist0(J), IvTopRec0.Stat0, 0, 0, 1)
                    Next
                End If
                resetstats()
                fillOrderBoxs()
                Exit Sub
            End If

            ' Coming from credited "C", the dates are kept, and the second stock pass below runs
            ' without any prompt.
            If IvTopRec0.Stat0 = "C" Then
                For J = 1 To 80
                    ivlist0(J).TotQtyRecv0 = " "
                    ivlist0(J).CurrQtyRecv0 = " "
                    IvListOrig0(J) = ivlist0(J)
                Next
            End If
            IvTopRec0.Stat0 = "R"
            For J = 1 To 80
                rwmod.AdjustStockAndSales(ivlist0(J), IvTopRec0.Stat0, 0, 0, 1)
            Next
            resetstats()
            fillOrderBoxs()
        End If
    End Sub

    Private Sub RetDoneCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RetDoneCk.CheckedChanged
        If RetDoneCk.Checked = True Then
            ' Both a programmatic tick and an order that is already credited are ignored here.
            If checkstop = 1 Or IvTopRec0.Stat0 = "C" Then
                resetstats()
                Exit Sub
            End If
            If IvTopRec0.Stat0 = "P" Then
                MsgBox("Filled Orders can only be changed to Not Filled [Order] then changed to [Return Action] then to [Return Credited].", MsgBoxStyle.Critical, "Change Order")
                resetstats()
                Exit Sub
            End If
            ' The statuses "P", "N" and "D" are each refused with their own message, so only the
            ' remaining statuses reach the pin check.
            If InStr("PND", IvTopRec0.Stat0) > 0 Then
                resetstats()
                If IvTopRec0.Stat0 = "P" Then
                    MsgBox("Filled Orders can only be changed to a Not Filled [Order] then changed to [Return] then to [Return Credited].", MsgBoxStyle.Critical, "Change Order")
                    resetstats()
                    Exit Sub
                End If
                If IvTopRec0.Stat0 = "N" Then
                    MsgBox("Not Filled Orders can only be changed to [Return] then to [Return Credited].", MsgBoxStyle.Critical, "Change Order")
                    resetstats()
                    Exit Sub
                End If
                If IvTopRec0.Stat0 = "D" Then
                    MsgBox("Supplied Orders can only be changed to [Ordered Parts] then to [Return Action] then to [Return Credited].", MsgBoxStyle.Critical, "Change Order")
                    resetstats()
                    Exit Sub

                End If
                Exit Sub
            End If

            If Val(VB.Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                passwordForm.Label2.Text = "Order Change Pin"
                password = 15
                passwordForm.ShowDialog()
                Activate()
                BringToFront()
                If password = 0 Then
                    resetstats()
                    Exit Sub
                End If
            End If


            ' Cancel is the default button, so pressing Enter leaves the status unchanged.
            If MsgBox("Changing the Return Status to Filled will not send the Return to Creditors and the Purchase Value will not be removed from the Supplier. " + vbCr + vbCr + "To Send to the Creditors press the [Finalise Order] button on the Right of screen!" + vbCr + vbCr + "Press [OK] to Tag as Finalised Only but Not send to Creditors.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton2, "Tag as Filled") = MsgBoxResult.Cancel Then
                resetstats()
                Exit Sub
            End If
            StatPanel.BackColor = Color.IndianRed
            Dim J As Integer
            ' As with returns, stock is first passed under the old status, and then again under
            ' "C" once the letter has changed.
            For J = 1 To 80
                rwmod.AdjustStockAndSales(ivlist0(J), IvTopRec0.Stat0, 0, 0, 0)
            Next

            IvTopRec0.Stat0 = "C"

            For J = 1 To 80
                rwmod.AdjustStockAndSales(ivlist0(J), IvTopRec0.Stat0, 0, 0, 1)
                ' Each line's received quantity is set to its ordered Qty0, so the whole return
                ' counts as credited, and the snapshot is retaken from these values.
                ivlist0(J).TotQtyRecv0 = ivlist0(J).Qty0
                ivlist0(J).CurrQtyRecv0 = " "
                IvListOrig0(J) = ivlist0(J)
            Next
            ' The part-paid amount is cleared in both the record and the label, so the two stay in
            ' agreement.
            IvTopRec0.PartPaid0 = "0 "
            PartPaidLabel.Text = "$0.00"
            resetstats()
            fillOrderBoxs()
        End If
    End Sub
    ''' <summary>
    ''' Each known status letter ticks exactly one checkbox and sets the caption, the two column
    ''' headings and the panel colour. "R" and "C" relabel the columns for returns and turn the
    ''' panel red or IndianRed. A letter outside P, D, N, R, C and Q changes no controls, and
    ''' TypeLabel then shows the previous statName.
    ''' </summary>
    Public Sub resetstats()
        If IvTopRec0.Stat0 = "P" Then
            checkstop = 1

            FilledCk.Checked = True
            statName = "Finalised Order"


            Label101.Text = "     Quantity"
            Label111.Text = " Received"
            StatPanel.BackColor = Color.Transparent
        End If
        If IvTopRec0.Stat0 = "D" Then
            checkstop = 1

            SuppCk.Checked = True
            statName = "Supplied Order"


            Label101.Text = "     Quantity"
            Label111.Text = " Received"
            StatPanel.BackColor = Color.Transparent
        End If
        If IvTopRec0.Stat0 = "N" Then
            checkstop = 1
            OrdCk.Checked = True
            statName = "ORDER"
            Label101.Text = "     Quantity"
            Label111.Text = " Received"
            StatPanel.BackColor = Color.Transparent
        End If
        If IvTopRec0.Stat0 = "R" Then
            checkstop = 1
            ReturnCk.Checked = True
            statName = "Returned Goods"
            Label101.Text = "    Returned"
            Label111.Text = " Credited"
            StatPanel.BackColor = System.Drawing.Color.Red
        End If
        If IvTopRec0.Stat0 = "C" Then
            checkstop = 1
            RetDoneCk.Checked = True
            statName = "Credit Received"
            Label101.Text = "    Returned"
            Label111.Text = " Credited"
            StatPanel.BackColor = System.Drawing.Color.IndianRed
        End If
        If IvTopRec0.Stat0 = "Q" Then
            checkstop = 1
            PAck.Checked = True
            statName = "Price & Availability"
            Label101.Text = "     Quantity"
            Label111.Text = " Received"
            StatPanel.BackColor = Color.Transparent
        End If
        TypeLabel.Text = statName
        ' checkstop is cleared only after all the ticks are done. Clearing it earlier would let
        ' ReturnCk or RetDoneCk treat the programmatic tick as a user request.
        checkstop = 0

    End Sub

    Private Sub YesPrintedCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YesPrintedCk.CheckedChanged
        If YesPrintedCk.Checked = True Then
            ' The stored flag is "1" when printed and "0" otherwise.
            IvTopRec0.printStat0 = "1"
        Else
            IvTopRec0.printStat0 = "0"
        End If
    End Sub

    Private Sub YesEmailedCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YesEmailedCk.CheckedChanged
        If YesEmailedCk.Checked = True Then
            ' Emailed is stored as "2", the same value EmailBut writes directly after a successful
            ' send.
            IvTopRec0.sentEmail0 = "2"
        Else
            IvTopRec0.sentEmail0 = "0"
        End If
    End Sub

    Private Sub prnSavBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles prnSavBut.Click
        ' Saving comes first because PrnBut reloads the order from disk, and unsaved edits would
        ' otherwise not be printed.
        SaveBut_Click(sender, e)
        PrnBut_Click(sender, e)
    End Sub
    Private Sub PrnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnBut.Click

        Dim pth As String

        pth = Pre + "Ordtop.iv3"
        ' The header is reread from file so the lock tag checked below is the stored one, not the
        ' in-memory copy.
        loadone(pth, 0, InvNumber, 20, IvTopLn)

        If IvTopRec0.locktag0 = "1" Then
            ' Overriding needs two steps: Yes, which is not the default button, and then typing
            ' OK, compared case-insensitively through UCase.
            If MsgBox("This Order is tagged as being edited by another user." + VB.Chr(13) + "Please check, if not press Yes to override tag.", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Networking Warning") = MsgBoxResult.No Then
                Exit Sub
            End If
            If VB.UCase(InputBox("Type 'OK' to Enter Network Locked Order", " Network Locked Order")) <> "OK" Then
                Exit Sub
            End If
        End If

        ' The order is reloaded and the boxes refilled, so the printout reflects the saved record.
        rwmod.loadOrder(Pre, InvNumber)
        fillOrderBoxs()

        copys = 1
        doctype = Val(CompSetup0.ordLayout0)
        ' Two copies are printed only when OxTwo0 is 1; doctype and copys are both set before
        ' printtype is called.
        If Val(CompSetup0.OxTwo0) = 1 Then
            copys = 2
        Else
            copys = 1
        End If

        listForm.printtype()
        Activate()
        BringToFront()

    End Sub
    Private Sub EmailBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmailBut.Click
        Dim pth As String

        pth = Pre + "Ordtop.iv3"
        ' The lock check follows the same rules as printing: the header is reread, then Yes and a
        ' typed OK are needed to override the tag.
        loadone(pth, 0, InvNumber, 20, IvTopLn)

        If IvTopRec0.locktag0 = "1" Then
            If MsgBox("This Order is tagged as being edited by another user." + VB.Chr(13) + "Please check, if not press Yes to override tag.", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Networking Warning") = MsgBoxResult.No Then
                Exit Sub
            End If
            If VB.UCase(InputBox("Type 'OK' to Enter Network Locked Order", " Network Locked Order")) <> "OK" Then
                Exit Sub
            End If
        End If

        rwmod.loadOrder(Pre, InvNumber)
        fillOrderBoxs()
        Me.Cursor = Cursors.WaitCursor

        doctype = Val(CompSetup0.ordLayout0)
        emailPanel.Top = 300
        emailPanel.Left = 365
        Label141.Text = " Email Working"
        emailPanel.Visible = True
        utilform.defBut.Visible = True
        utilform.EmailPanel.Visible = True
        utilform.Width = 239
        ' The choice made in utilform comes back in K. A K of 0 cancels, and only the values 1, 2,
        ' 3, 4 and 8 lead to a send.
        utilform.ShowDialog()
        Activate()
        BringToFront()
        If K = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        loaddate()

        ' The date is restamped only while the order is neither printed nor emailed, so the first
        ' dispatch fixes the order date.
        If YesPrintedCk.Checked = False And YesEmailedCk.Checked = False Then
            IvTopRec0.IDay0 = dateday0
            IvTopRec0.IMonth0 = datemonth0
            IvTopRec0.IYear0 = dateyear0
            DayBox.Text = VB.Trim(IvTopRec0.IDay0)
            MonBox.Text = VB.Trim(IvTopRec0.IMonth0)
            YearBox.Text = VB.Trim(IvTopRec0.IYear0)
        End If

        printToT = 6
        emailType = K
        ' Counters and totals are zeroed before every send, and the form is disabled while it
        ' runs. Choices 2, 4 and 8 also call exportToEmail first, while 1 and 3 go straight to
        ' emailRemit.
        If K = 1 Then
            J = 0
            I = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            Me.Enabled = False

            listForm.emailRemit()
            Me.Enabled = True
            Me.Cursor = Cursors.Default
            emailPanel.Visible = False
            ' A cancelled EmailForm leaves the emailed flag and the file untouched. Otherwise the
            ' flag is set and the order saved.
            If EmailForm.DialogResult = DialogResult.Cancel Then Exit Sub

            YesEmailedCk.Checked = True
            IvTopRec0.sentEmail0 = "2"
            rwmod.saveOrder(Pre, InvNumber)
            Exit Sub
        End If
        If K = 2 Then
            J = 0
            I = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            Me.Enabled = False
            listForm.exportToEmail()
            listForm.emailRemit()
            Me.Enabled = True
            Me.Cursor = Cursors.Default
            emailPanel.Visible = False
            If EmailForm.DialogResult = DialogResult.Cancel Then Exit Sub

            YesEmailedCk.Checked = True
            IvTopRec0.sentEmail0 = "2"
            rwmod.saveOrder(Pre, InvNumber)
            Exit Sub
        End If
        If K = 3 Then
            J = 0
            I = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            Me.Enabled = False
            listForm.emailRemit()
            Me.Enabled = True
            Me.Cursor = Cursors.Default
            emailPanel.Visible = False
            If EmailForm.DialogResult = DialogResult.Cancel Then Exit Sub

            YesEmailedCk.Checked = True
            IvTopRec0.sentEmail0 = "2"
            rwmod.saveOrder(Pre, InvNumber)
            Exit Sub
        End If
        If K = 4 Then
            J = 0
            I = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            Me.Enabled = False
            listForm.exportToEmail()
            listForm.emailRemit()
            Me.Enabled = True
            Me.Cursor = Cursors.Default
            emailPanel.Visible = False
            If EmailForm.DialogResult = DialogResult.Cancel Then Exit Sub

            YesEmailedCk.Checked = True
            IvTopRec0.sentEmail0 = "2"
            rwmod.saveOrder(Pre, InvNumber)
            Exit Sub
        End If
        'if send by window mail
        If K = 8 Then
            J = 0
            I = 0
            pageNum = 1
            temptot = 0
            tot = 0
            subtot = 0
            Gtot = 0
            Me.Enabled = False
            listForm.exportToEmail()
            EmailForm.emailDefaultDirect() 'put here rather than in list form also to reduce code

            Me.Enabled = True
            Me.Cursor = Cursors.Default
            emailPanel.Visible = False

            ' Unlike the other choices, this path still calls Show after a cancel before it
            ' returns.
            If EmailForm.DialogResult <> DialogResult.Cancel Then
                YesEmailedCk.Checked = True
                IvTopRec0.sentEmail0 = "2"
                rwmod.saveOrder(Pre, InvNumber)
            End If
            Show()
            Exit Sub

        End If

    End Sub

    Private Sub loadoldBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles loadoldBut.Click

        ' An open notes panel is closed through its own exit handler before another order replaces
        ' the current one.
        If Notepanel.Visible = True Then
            noteexitBut_Click(Nothing, Nothing)
        End If
        Dim PreT As String
        Dim InvNumT As Integer
        Dim Pth As String
        Dim Fi As System.IO.FileInfo

        ' The current prefix and number are kept so they can be restored if the requested order
        ' cannot be loaded.
        PreT = Pre
        InvNumT = InvNumber
        Pth = Pre + "Ordtop.iv3"
        ' With the arguments 1 and 0, the second argument receives the file's highest order
        ' number. H is used the same way below as the upper bound.
        loadone(Pth, InvEndi, 1, 0, IvTopLn)

        utilform.inputPanel.Visible = True
        utilform.InputLabel.Text = "LOAD   Order Number"
        utilform.InputLabel.BackColor = Color.LightGray
        utilform.NoteLabel.Visible = True
        utilform.NoteLabel.Text = "Book Prefix must also be entered"
        utilform.TextBox.Text = Pre + InvEndi.ToString
        utilform.Width = 239
        utilform.ShowDialog()
        utilform.NoteLabel.Visible = False
        Activate()
        BringToFront()
        If VB.Trim(Rub) = "" Then Exit Sub

        Rub = VB.UCase(VB.Trim(Rub))
        ' The first character is taken as the book prefix and the rest as the number, so "A125"
        ' gives Pre "A" and InvNumber 125.
        Pre = VB.Mid(Rub, 1, 1)
        InvNumber = Val(VB.Mid(Rub, 2, VB.Len(Rub) - 1))
        H = 0
        Fi = New System.IO.FileInfo(NetPath + Pre + "Ordtop.iv3")
        If Fi.Exists = True Then loadone(Pre + "Ordtop.iv3", H, 1, 0, IvTopLn)
        ' If no file exists for that prefix, or the number is past its last order, the whole input
        ' is retried as a plain number under the old prefix: "125" gives Val 125. Input that
        ' starts with a letter gives Val 0, so the old order is restored.
        If H = 0 Or InvNumber > H Then
            If Val(Rub) > 0 Then
                Pre = PreT
                InvNumber = Val(Rub)

                loadone(Pre + "Ordtop.iv3", H, 1, 0, IvTopLn)
                If H = 0 Then
                    Pre = PreT
                    InvNumber = InvNumT
                    GoTo Skip
                End If
            Else
                Pre = PreT
                InvNumber = InvNumT
                GoTo Skip
            End If
        End If

        ' Only a number from 1 to H is loaded, and InvEndi is updated to that file's last number.
        If InvNumber < 1 Or InvNumber > H Then
            Pre = PreT
            InvNumber = InvNumT
        Else
            InvEndi = H
            rwmod.loadOrder(Pre, InvNumber)
            fillOrderBoxs()
            Exit Sub
        End If


Skip:

        ' The failure path rereads the last number for the restored prefix, then alerts the user.
        ' On Error Resume Next keeps a missing or unplayable sound file from raising, and a
        ' Osoundoff0 setting of "1" uses a plain Beep instead.
        loadone(Pre + "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim player As SoundPlayer
            player = New SoundPlayer("posnot.wav")
            player.Play()
        Else
            Beep()
        End If

    End Sub


End Class
