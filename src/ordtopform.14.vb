Imports System.Convert
Imports System.Math
Imports System.Drawing.Printing
Imports DigitalDoc = RareFind.DigitalDocumentCreation
Imports Outlook = Microsoft.Office.Interop.Outlook

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives only the quantities typed into each line's current-received field, where ALL means
    ''' the whole outstanding quantity; status D orders are rolled forward without any stock passes.
    ''' </summary>
    Private Sub PartFillBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartFillBut.Click

        ' Reload the header from disk so the status, totals and lock tag checked below are current
        ' rather than what the form last showed.
        loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)


        ' Statuses P and C stop here, so N, R and D orders can go on to be part filled.
        If InStr("PC", IvTopRec0.Stat0) > 0 Then MsgBox("Order Status must be [Order] or [Return Action] to Part Fill or Part Credit .", 16, "Part Fill Order") : Exit Sub

        ' Nothing is left owing when the order total equals what is already part-paid, e.g. total
        ' 100 with 100 paid.
        If Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0) = 0 Then MsgBox("Zero Total Orders can not be Filled to Creditors Or ledger . ", 16, "Orders") : Exit Sub

        ' bypass too many networking warnings if so be 

        If IvTopRec0.locktag0 = "1" Then
            ' Style 48+4+256 is an exclamation Yes/No box with No as the default button, so
            ' pressing Enter keeps the other user's lock.
            If MsgBox("This Order is tagged as being edited by another user." & vbCr & _
               "Please check, if not press Yes to override tag.", 48 + 4 + 256, "Networking Warning") = vbNo Then
                Exit Sub
            End If
            ' Reloading after the override picks up anything the other user saved before this
            ' handler takes the lock.
            loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        End If

        ' Taking the lock and saving it at once lets other users see the order as being edited;
        ' each exit path below sets it back to 0.
        IvTopRec0.locktag0 = "1"
        saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        Dim i As Integer

        Dim frt As Decimal
        frt = 0
        tot = 0
        subtot = 0
        taxtot = 0
        ' Per unit, tax is cost times tax percent over 100; e.g. cost 10, tax 10, qty 3 gives tax
        ' 1, taxtot +3 and tot +33. subtot counts units, not money, on lines whose first 11
        ' characters lack FREIGHT -.
        For i = 1 To 80
            If Val(ivlist0(i).CurrQtyRecv0) <> 0 Or UCase(Trim(ivlist0(i).CurrQtyRecv0)) = "ALL" Then
                If UCase(Trim(ivlist0(i).CurrQtyRecv0)) = "ALL" Then
                    ' ALL is replaced with the outstanding count, e.g. Qty 10 with 4 received
                    ' becomes 6, so every later Val call sees a number.
                    ivlist0(i).CurrQtyRecv0 = (Val(ivlist0(i).Qty0) - Val(ivlist0(i).TotQtyRecv0)).ToString
                End If

                tax = ((Val(ivlist0(i).cost0) * (Val(ivlist0(i).tax0) / 100)))
                taxtot = taxtot + (tax * Val(ivlist0(i).CurrQtyRecv0))


                tot = tot + ((Val(ivlist0(i).cost0) + tax) * Val(ivlist0(i).CurrQtyRecv0))
                If InStr(UCase(Mid(ivlist0(i).partnum0, 1, 11)), "FREIGHT -") = 0 Then subtot = subtot + Val(ivlist0(i).CurrQtyRecv0)

            End If
            ' This freight test sits outside the quantity check, but a blank or zero quantity adds
            ' nothing; the freight value includes its tax.
            If InStr(UCase(Mid(ivlist0(i).partnum0, 1, 11)), "FREIGHT -") > 0 Then frt = frt + (((Val(ivlist0(i).cost0) + tax) * Val(ivlist0(i).CurrQtyRecv0)))

        Next i
        ' A catnum above 0 after CatExpform is needed to continue, and Payinputform setting it
        ' back to 0 cancels; both cancel paths clear the lock tag before leaving.
        CatExpform.ShowDialog()
        If catnum > 0 Then
            Payinputform.ShowDialog()

            If catnum = 0 Then
                IvTopRec0.locktag0 = "0"
                saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
                Visible = True : Activate() : Exit Sub
            End If
        Else
            IvTopRec0.locktag0 = "0"
            saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
            Visible = True : Activate() : Exit Sub
        End If

        Dim cf0 As String = "SNamedata.bw3"
        Dim custr0 As Integer = 0
        ' The chosen category number is stored on customer record custrecnum as text followed by a
        ' space.
        loadone(cf0, custr0, custrecnum, 10, custln)
        custrec0.ccat0 = Trim(Str(catnum)) & " "
        Dim cf2 As String = "SNamedata.bw3"
        custr0 = 0
        saveone(cf2, custr0, custrecnum, 10, custln)

        ' Reload the header after the dialogs so the status tested next comes from disk.
        loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        'check to see if Part fill part credit shouldnt been done
        If IvTopRec0.Stat0 = "D" Then
            ' For status D the received quantities are only rolled into TotQtyRecv; no
            ' AdjustStockAndSales call is made.
            For i = 1 To 80
                ivlist0(i).TotQtyRecv0 = (Val(ivlist0(i).TotQtyRecv0) + Val(ivlist0(i).CurrQtyRecv0)).ToString
                ivlist0(i).CurrQtyRecv0 = " "
                'save it over so we count it only once
                IvListOrig0(i) = ivlist0(i)
            Next i
        Else


            For i = 1 To 80
                ' The first pass runs while CurrQtyRecv still holds this fill's quantity, before
                ' it is added to TotQtyRecv and blanked.
                AdjustStockAndSales(ivlist0(i), IvTopRec0.Stat0, 0, 0, 0)
                ivlist0(i).TotQtyRecv0 = (Val(ivlist0(i).TotQtyRecv0) + Val(ivlist0(i).CurrQtyRecv0)).ToString
                ivlist0(i).CurrQtyRecv0 = " "
                'save it over so we count it only once
                IvListOrig0(i) = ivlist0(i)
            Next i
            'add freight on delivery
            If frt <> 0 Then
                ' With no part units received there is nothing to spread the freight over.
                If subtot <> 0 AndAlso MsgBox("Do you wish to add Freight to parts Cost", 36, "Freight") = vbYes Then
                    ' Freight becomes a per-unit amount over the non-freight units, e.g. 20
                    ' freight over 8 units gives 2.50, rounded to cents through Format.
                    frt = Val(Format(frt / subtot, "0.00"))
                Else
                    frt = 0
                End If
            End If
            Tagshow = 0

            ' The second pass sees CurrQtyRecv already blank; only status N orders set
            ' tagbackorder and pass the per-unit freight with flags 1,1.
            For i = 1 To 80
                If IvTopRec0.Stat0 = "N" Then
                    tagbackorder = 1
                    AdjustStockAndSales(ivlist0(i), IvTopRec0.Stat0, frt, 1, 1)
                Else
                    AdjustStockAndSales(ivlist0(i), IvTopRec0.Stat0, 0, 0, 1)

                End If

            Next i
        End If
        ' tagbackorder and Tagshow are shared state and are cleared once both passes finish.
        tagbackorder = False
        Tagshow = 0

        'partial fills add to paid total
        IvTopRec0.PartPaid0 = Format(Val(IvTopRec0.PartPaid0) + tot, "0.00")

        ' Overpaid orders show both totals and offer to close: Yes resets PartPaid to 0.00 and
        ' moves R to C, N or D to P; No keeps the running part-paid total.
        If Val(IvTopRec0.invTotal0) < Val(IvTopRec0.PartPaid0) Then


            If MsgBox("Paid Total is More than Order Total " & Chr(13) & _
            "Order Total = " & Format(Val(IvTopRec0.invTotal0), "c") & Chr(13) & _
            "Paid  Total = " & Format(Val(IvTopRec0.PartPaid0), "c") & Chr(13) & Chr(13) & _
            "YES = Paid in Full" & Chr(13) & "NO = To Stay as Not Paid", 262148, "ORDER TOTAL ") = MsgBoxResult.Yes Then
                IvTopRec0.PartPaid0 = "0.00"
                If IvTopRec0.Stat0 = "R" Then IvTopRec0.Stat0 = "C"
                If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then IvTopRec0.Stat0 = "P"
            End If
        Else

            ' An exact match asks the same question without showing the figures; an underpaid
            ' order is left as it is.
            If Val(IvTopRec0.invTotal0) = Val(IvTopRec0.PartPaid0) Then
                If MsgBox("Order is Fully Paid " & Chr(13) & Chr(13) & _
                       "YES = Paid in Full" & Chr(13) & "NO = To Stay as Not Paid", 262148, "ORDER TOTAL ") = MsgBoxResult.Yes Then
                    IvTopRec0.PartPaid0 = "0.00"
                    If IvTopRec0.Stat0 = "R" Then IvTopRec0.Stat0 = "C"
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then IvTopRec0.Stat0 = "P"

                End If


            End If

        End If

        resetstats()

        IvTopRec0.locktag0 = "0"
        ' saveOrder writes the order with the lock tag already set back to 0, then fillOrderBoxs
        ' refreshes the form from it.
        saveOrder(Pre, InvNumber)

        fillOrderBoxs()

        Activate()
        BringToFront()

    End Sub
    ''' <summary>
    ''' Fills every line's full outstanding quantity in one go; status D is rejected here as well as
    ''' P and C, so the status changes below handle only R and N.
    ''' </summary>
    Private Sub PayInvBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayInvBut.Click

        loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        If InStr("PCD", IvTopRec0.Stat0) > 0 Then MsgBox("Order Status must be [Order] or [Return Action] to Fill or Pay or Credit .", 16, "Fill Order") : Exit Sub

        If Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0) = 0 Then MsgBox("Zero Total Orders can not be Filled to Creditors Or ledger . ", 16, "Orders") : Exit Sub

        If IvTopRec0.locktag0 = "1" Then
            If MsgBox("This Order is tagged as being edited by another user." & vbCr & _
          "Please check, if not press Yes to override tag.", 48 + 4 + 256, "Networking Warning") = vbNo Then
                Exit Sub
            End If
            loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        End If

        IvTopRec0.locktag0 = "1"
        saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        Dim i As Integer
        Dim frt As Decimal
        frt = 0
        tot = 0
        subtot = 0
        taxtot = 0
        For i = 1 To 80
            ' Every line, filled or empty, gets Qty minus TotQtyRecv, e.g. 10 ordered with 4
            ' received fills 6; an empty line gives 0.
            ivlist0(i).CurrQtyRecv0 = (Val(ivlist0(i).Qty0) - Val(ivlist0(i).TotQtyRecv0)).ToString


            tax = ((Val(ivlist0(i).cost0) * (Val(ivlist0(i).tax0) / 100)))
            taxtot = taxtot + (tax * Val(ivlist0(i).CurrQtyRecv0))


            tot = tot + ((Val(ivlist0(i).cost0) + tax) * Val(ivlist0(i).CurrQtyRecv0))
            If InStr(UCase(Mid(ivlist0(i).partnum0, 1, 11)), "FREIGHT -") = 0 Then subtot = subtot + Val(ivlist0(i).CurrQtyRecv0)

            If InStr(UCase(Mid(ivlist0(i).partnum0, 1, 11)), "FREIGHT -") > 0 Then frt = frt + (((Val(ivlist0(i).cost0) + tax) * Val(ivlist0(i).CurrQtyRecv0)))

        Next i
        CatExpform.ShowDialog()
        If catnum > 0 Then
            Payinputform.ShowDialog()

            If catnum = 0 Then
                IvTopRec0.locktag0 = "0"
                saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
                Visible = True : Activate() : Exit Sub
            End If
        Else
            IvTopRec0.locktag0 = "0"
            saveone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)
            Visible = True : Activate() : Exit Sub
        End If


        Dim cf0 As String = "SNamedata.bw3"
        Dim x As Integer
        Dim custr0 As Integer = 0
        loadone(cf0, custr0, custrecnum, 10, custln)
        custrec0.ccat0 = Trim(Str(catnum)) & " "
        Dim cf2 As String = "SNamedata.bw3"
        custr0 = 0
        saveone(cf2, custr0, custrecnum, 10, custln)

        loadone(Pre & "Ordtop.iv3", InvEndi, InvNumber, 20, IvTopLn)

        For x = 1 To 80
            AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, 0, 0, 0)
            ivlist0(x).TotQtyRecv0 = (Val(ivlist0(x).TotQtyRecv0) + Val(ivlist0(x).CurrQtyRecv0)).ToString
            ivlist0(x).CurrQtyRecv0 = " "
            'save it over so we count it only once
            IvListOrig0(x) = ivlist0(x)

        Next x


        'add freight on delivery
        If frt <> 0 Then
            If subtot <> 0 AndAlso MsgBox("Do you wish to add Freight to Buy price to set parts Cost", 36, "Freight") = vbYes Then
                frt = Val(Format(frt / subtot, "0.00"))
            Else
                frt = 0
            End If
        End If


        ' PricesDialogshow is reset only in this handler, before the second stock pass.
        PricesDialogshow = 0
        Tagshow = 0


        For x = 1 To 80
            If IvTopRec0.Stat0 = "N" Then
                tagbackorder = 1
                AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, frt, 1, 1)
            Else
                AdjustStockAndSales(ivlist0(x), IvTopRec0.Stat0, 0, 0, 1)

            End If

        Next x

        tagbackorder = False
        Tagshow = 0

        IvTopRec0.PartPaid0 = Format(Val(IvTopRec0.PartPaid0) + tot, "0.00")

        ' Unlike the part fill, a mismatch in either direction asks the user, and an exact match
        ' marks the order paid without asking.
        If Val(IvTopRec0.invTotal0) <> Val(IvTopRec0.PartPaid0) Then


            If MsgBox("Order Total is not the same as what was paid " & Chr(13) & _
            "Order Total = " & Format(Val(IvTopRec0.invTotal0), "c") & Chr(13) & _
            "Paid  Total = " & Format(Val(IvTopRec0.PartPaid0), "c") & Chr(13) & Chr(13) & _
            "YES = Paid in Full" & Chr(13) & "NO = Tag as Not Paid", 262148, "ORDER TOTAL ") = MsgBoxResult.Yes Then
                IvTopRec0.PartPaid0 = "0.00"
                If IvTopRec0.Stat0 = "R" Then IvTopRec0.Stat0 = "C"
                If IvTopRec0.Stat0 = "N" Then IvTopRec0.Stat0 = "P"
            End If
        Else
            IvTopRec0.PartPaid0 = "0.00"
            If IvTopRec0.Stat0 = "R" Then IvTopRec0.Stat0 = "C"
            If IvTopRec0.Stat0 = "N" Then IvTopRec0.Stat0 = "P"
        End If


        resetstats()

        IvTopRec0.locktag0 = "0"
        saveOrder(Pre, InvNumber)

        fillOrderBoxs()

        Visible = True
        Activate()
        BringToFront()

    End Sub

End Class
