' Recalculates an order's totals, tax, margins and loyalty points from its 80 line records, and
' refreshes the row controls and summary labels. Each row is compared with a saved copy in
' IvListOrig0, and stock and sales adjustments are made for rows that changed; the copy is then
' updated so the next pass sees only new edits. The exit button closes the note panel first, then
' returns to the form chosen by invreturn. For return code 1 it also reloads the header record
' into the list array and recomputes the overdue hire tag.
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    Private Sub InvReTotal()
        subtot = 0 : subtax = 0 : totsell = 0 : totcost = 0 : totTax = 0 : totlabour = 0 : labourcost = 0 : totparts = 0 : Partscost = 0 : PointsTot = 0
        For s As Integer = 1 To 80
            Me.partbox(s).ForeColor = colorbut(CInt(Val(ivlist0(s).Spare0)))
            ' Any line whose points rate is below the setup rate is raised to that rate before it
            ' is totalled.
            If Val(ivlist0(s).Points0) < Val(AllSetup0.PointsPerDoll0) Then ivlist0(s).Points0 = Trim(AllSetup0.PointsPerDoll0)
            TaxPer = Val(ivlist0(s).Tax0) : cost = Val(ivlist0(s).cost0) : nogst = Val(ivlist0(s).TaxBeforMarkup0) : qty = Val(ivlist0(s).Qty0)
            ' Only a literal "0" gives zero quantity, so a blank Qty0 counts as one unit.
            If qty = 0 And Trim(ivlist0(s).Qty0) <> "0" Then qty = 1
            ' For example, cost 100 with Tax0 "10" gives tax 10 and sell 110, and each total adds
            ' that amount times qty.
            tax = (cost * (TaxPer / 100)) : sell = cost + tax 'sell = cost plus tax at gst rate on the shop invoice
            ' A part number with "FREIGHT -" within its first 11 characters is counted as labour,
            ' not parts.
            If InStr(UCase(Mid(ivlist0(s).partnum0, 1, 11)), "FREIGHT -") > 0 Then
                totlabour = totlabour + (sell * qty) : labourcost = labourcost + (cost * qty)
            Else
                totparts = totparts + (sell * qty) : Partscost = Partscost + (cost * qty)
            End If
            subtot = subtot + (sell * qty)
            PointsTot = PointsTot + (sell * qty * Val(ivlist0(s).Points0))
            totsell = totsell + (sell * qty) : totcost = totcost + (cost * qty) : totTax = totTax + (tax * qty) : subtax = subtax + (tax * qty)
            If Trim(ivlist0(s).FileName0) <> "" Then
                Me.partbox(s).Text = RTrim(ivlist0(s).partnum0 & " " & ivlist0(s).partname0)
            Else
                Me.partbox(s).Text = RTrim((ivlist0(s).partnum0 & ivlist0(s).partname0))
            End If
            Me.costbox(s).Text = CY & Format(sell * qty, CF)
            Me.taxbox(s).Text = Trim(ivlist0(s).Tax0) : Me.Qtybox(s).Text = Trim(ivlist0(s).Qty0)
            ' The received column shows "ALL" or current plus previous receipts, in green only
            ' while a current receipt is pending.
            If Val(ivlist0(s).CurrQtyRecv0) + Val(ivlist0(s).TotQtyRecv0) <> 0 Or UCase(Trim(ivlist0(s).CurrQtyRecv0)) = "ALL" Then
                If UCase(Trim(ivlist0(s).CurrQtyRecv0)) = "ALL" Then Me.recvbox(s).Text = "ALL" Else Me.recvbox(s).Text = (Val(ivlist0(s).CurrQtyRecv0) + Val(ivlist0(s).TotQtyRecv0)).ToString
                If Val(ivlist0(s).CurrQtyRecv0) <> 0 Or UCase(Trim(ivlist0(s).CurrQtyRecv0)) = "ALL" Then Me.recvbox(s).ForeColor = Color.Green Else Me.recvbox(s).ForeColor = Color.Black
            Else
                Me.recvbox(s).Text = Trim(ivlist0(s).CurrQtyRecv0) : Me.recvbox(s).ForeColor = Color.Black
            End If
            ' The loop counts upward, so PageLen0 ends as the last row that has a number, name,
            ' receipt or cost.
            If Trim(ivlist0(s).partnum0) <> "" Or Trim(ivlist0(s).partname0) <> "" Or Val(ivlist0(s).CurrQtyRecv0) <> 0 Or Val(ivlist0(s).cost0) <> 0 Then IvTopRec0.PageLen0 = s.ToString()
            If IvListOrig0(s).recordNum0 <> ivlist0(s).recordNum0 Or Val(IvListOrig0(s).cost0) <> Val(ivlist0(s).cost0) Or Val(IvListOrig0(s).CurrQtyRecv0) <> Val(ivlist0(s).CurrQtyRecv0) Or Val(IvListOrig0(s).Qty0) <> Val(ivlist0(s).Qty0) Then
                ' When the status is found in "NR", the old row is passed with a last argument of
                ' 0 and the edited row with 1.
                If InStr("NR", IvTopRec0.Stat0) > 0 Then AdjustStockAndSales(IvListOrig0(s), IvTopRec0.Stat0, 0, 0, 0) : AdjustStockAndSales(ivlist0(s), IvTopRec0.Stat0, 0, 0, 1)
            End If
            ' Updating the snapshot here stops the same edit from being adjusted again on the next
            ' recalculation.
            IvListOrig0(s) = ivlist0(s)
        Next s
        If Row = 0 Then Row = 1
        ' With Oround0 set to 1, the total is rounded on its last cent digit: 12.32 becomes 12.30,
        ' 12.34 and 12.37 become 12.35, and 12.38 becomes 12.40.
        If Val(CompSetup0.Oround0) = 1 Then
            IvTopRec0.invTotal0 = Format(totsell, "0.00")
            tot = Val((IvTopRec0.invTotal0))
            Dim dff As Decimal = Val(Strings.Right(IvTopRec0.invTotal0, 1)) / 100
            If dff < 0.03 Then tot = tot - dff
            If dff > 0.02 And dff < 0.08 Then tot = tot - dff + 0.05
            If dff > 0.07 Then tot = tot - dff + 0.1
            IvTopRec0.invTotal0 = Format(tot, "0.00")
        Else
            IvTopRec0.invTotal0 = Format(totsell, "0.00")
        End If
        IvTopRec0.LabourTot0 = Format(labourcost, "0.00")
        IvTopRec0.invtaxtot0 = Format(totTax, CF)
        ' Profit is the markup on labour plus the markup on parts, less the total tax.
        IvTopRec0.ProfitXTaxTot0 = Format((totlabour - labourcost) + (totparts - Partscost) - totTax, "0.00")
        ' Fix drops the fraction, so 12.9 points are stored as 12.
        IvTopRec0.pointBAL0 = Format(Fix(PointsTot), "0")
        Me.partscostLabel.Text = Format(Partscost, "c")
        Me.partmarkLabel.Text = Format(totparts - Partscost, "c")
        Me.partsellLabel.Text = Format(totparts, "c")
        Me.labCostLabel.Text = Format(labourcost, "c")
        Me.LabMarkLabel.Text = Format(totlabour - labourcost, "c")
        Me.LabSellLabel.Text = Format(totlabour, "c")
        Me.ExTaxTotLabel.Text = Format(totsell - totTax, "c")
        Me.TaxTotLabel.Text = Format(totTax, "c")
        Me.InvTotLabel.Text = Format(totsell, "c")
        Me.PartPaidLabel.Text = Format(Val(IvTopRec0.PartPaid0), "c")
        ' The outstanding amount uses the rounded invTotal0, while InvTotLabel shows the unrounded
        ' totsell.
        Me.OStandingLabel.Text = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "c")
        ' Turning the timer off before setting it on again restarts its 300 ms interval.
        If StockPanel.Visible = True Then Timer1.Enabled = False : Timer1.Interval = 300 : Timer1.Enabled = True
    End Sub

    Private Sub FormExitBut_Click(sender As System.Object, e As System.EventArgs) Handles FormExitBut.Click
        If Notepanel.Visible = True Then noteexitBut_Click(Nothing, Nothing)
        If invreturn = 0 Then
            invreturn = 0 : ordform.Show() : Me.Hide() 'these take you back to various parts of the list and invlist .... stockform and to the customers details form
        ElseIf invreturn = 1 Then
            invreturn = 0
            ' The header record is reloaded from the prefixed Ordtop file into the list array,
            ' keeping the array's own ArayRecNum0.
            InvNumber = Val(IvAray0(listallnum).recordnum0)
            Pre = IvAray0(listallnum).IPre0
            loadone((Pre & "Ordtop.iv3"), InvEndi, InvNumber, 20, IvTopLn)
            Rub = IvAray0(listallnum).ArayRecNum0
            IvAray0(listallnum) = IvTopRec0
            IvAray0(listallnum).ArayRecNum0 = Rub 'when I used myrec I always removed the arrayrecnum0 from the instruction so the original array number wasnt changed - continue to use this convention when used
            If IvAray0(listallnum).Stat0 = "N" Or IvAray0(listallnum).Stat0 = "L" Or IvAray0(listallnum).Stat0 = "H" Then
                ' A day count with 360-day years and 30-day months: year 10, month 2 and term 5
                ' give 3665, plus 30 for "M" or else the day of the month.
                Dim hiredate As Double = Val(IvAray0(listallnum).IYear0) * 360 + Val(IvAray0(listallnum).IMonth0) * 30 + Val(IvAray0(listallnum).Term0)
                If IvAray0(listallnum).md0 = "M" Then hiredate = hiredate + 30 Else hiredate = hiredate + Val(IvAray0(listallnum).IDay0)
                'If hire rate number 360 years 30 days a month and days to present which is date of carry over will all be subtract if -ive is overdue
                If todaynumber > hiredate Then IvAray0(listallnum).hiretag0 = "O" Else IvAray0(listallnum).hiretag0 = " "
            End If
            listForm.Show() : Me.Hide()
        ElseIf invreturn = 2 Then
            invreturn = 0 : custForm.Show() : Me.Hide()
        ElseIf invreturn = 3 Or invreturn = 0 Then
            invreturn = 0 : ordform.Show() : Me.Hide()
        ElseIf invreturn = 4 Then
            invreturn = 0 : salesForm.Show() : Me.Hide()
        Else
            ordform.Show() : Me.Hide()
        End If
    End Sub
End Class
