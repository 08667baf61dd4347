' Applies one invoice line to its part record in a .Pbr stock file: reads the record, checks it is
' still the same part, and can reprice it. It then moves quantities between stock and on-order
' according to a status code, and writes the record back. AddTo picks between applying the line
' and reversing it. Work passes through the shared CHECKPart0 record and the module-level flags
' PricesDialogshow, Tagshow and partShowtag, which carry choices from one call to the next.
' Locked-file errors are retried before the user is told that the stock was not saved.
Imports EaseWinControl.PcfControls
Imports EaseWinControl.ReportOut
Imports C1.Win.C1Spell
Imports System.IO
Imports System.Drawing.Printing
Imports RareFind.DigitalDocumentCreation.Rendition
Imports EaseWinControl.PdfUtils

Partial Module rwmod
    ''' <summary>
    ''' stat holds a status code. D, N, R, C and P are handled in both modes, and Q only when AddTo
    ''' is nonzero. changePrice = 1 allows repricing. invLinedata0 is ByRef, so a cleared FileName0
    ''' reaches the caller.
    ''' </summary>
    Public Sub AdjustStockAndSales(ByRef invLinedata0 As InvLine, ByVal stat As String, ByVal freight As Decimal, ByVal changePrice As Integer, ByVal AddTo As Integer)
        Dim partFound As Integer, waitcount As Integer = 0, plusAmount As Decimal = 0
        ' A line with no stock file name has nothing to adjust.
        If Trim(invLinedata0.FileName0) = "" Then Exit Sub
        Dim ONOQty As Decimal = 0, StockQty As Decimal = 0, LinkedQty As Decimal = 0, ExpectQty As Decimal = 0
        ' Linked lines scale every quantity by linkQty0. For example, linkQty0 12, Qty0 3 and
        ' TotQtyRecv0 1 give LinkedQty 36, StockQty 12 and ONOQty 24.
        If Val(invLinedata0.linkQty0) <> 0 Then
            LinkedQty = Val(invLinedata0.linkQty0) * Val(invLinedata0.Qty0)
            StockQty = Val(invLinedata0.linkQty0) * Val(invLinedata0.TotQtyRecv0) 'Stock
            ONOQty = LinkedQty - StockQty
            ExpectQty = Val(invLinedata0.linkQty0) * Val(invLinedata0.CurrQtyRecv0)
        Else
            LinkedQty = Val(invLinedata0.Qty0)
            StockQty = Val(invLinedata0.TotQtyRecv0)
            ONOQty = LinkedQty - StockQty
            ExpectQty = Val(invLinedata0.CurrQtyRecv0)
        End If

        ' From here on, any runtime error goes to fileErr, which retries locked-file errors.
        On Error GoTo fileErr
        Dim FILE_NAME1 As String = Trim(invLinedata0.FileName0) + ".Pbr" 'parts
        ' Reads the record at recordNum0; the checks that follow read CHECKPart0 as that record.
        loadone(FILE_NAME1, 0, CInt(Val(invLinedata0.recordNum0)), 8, partln)
        If UCase(Trim(CHECKPart0.partnum0)) <> UCase(Trim(invLinedata0.partnum0)) Then
            ' A catalog-number prefix also counts as a match. The catalog number is padded with 15
            ' spaces and cut to the length of the part number, so part "AB12" matches catalog
            ' "ab1234".
            If Mid(UCase(Trim(CHECKPart0.catalogNum0)) + Space(15), 1, Len(Trim(invLinedata0.partnum0))) <> UCase(Trim(invLinedata0.partnum0)) Then
                ' Only unlinked parts are searched for elsewhere in the file. A linked part that
                ' fails both checks keeps the record as loaded.
                If Val(invLinedata0.linkQty0) = 0 Then
                    findpartinFile(invLinedata0, FILE_NAME1, partFound, partln)
                    If partFound = 0 Then
                        MsgBox(UCase(Trim(invLinedata0.partnum0)) + vbCr + " Part Number has been changed in stock to " + vbCr + UCase(Trim(CHECKPart0.partnum0)) + vbCr + "Stock was not updated", MsgBoxStyle.Critical, "Stock changed")
                        ' Setting a blank name makes any later call for this line stop at the
                        ' empty-name check.
                        invLinedata0.FileName0 = " "
                        Exit Sub
                    End If
                End If
            End If
        End If

        If changePrice = 1 Then
            Dim Tot3 As Decimal
            Dim buy1 As Decimal = Val(CHECKPart0.buy0)
            Dim cost1 As Decimal = Val(CHECKPart0.cost0)
            CNT = 0
            ' A stored cost above buy is taken as freight when none is passed in. Buy 10 and cost
            ' 11.50 give freight 1.50.
            If Val(CHECKPart0.cost0) - Val(CHECKPart0.buy0) > 0 And freight = 0 Then freight = Val(CHECKPart0.cost0) - Val(CHECKPart0.buy0)
            If Val(CHECKPart0.buy0) <> Val(invLinedata0.cost0) Or freight <> 0 Then
                If Val(invLinedata0.linkQty0) <> 0 Then
                    MsgBox("The Part -> " + UCase(Trim(invLinedata0.partnum0)) + " - " + Trim(invLinedata0.partname0) + vbCr + "Is a linked part and it's PRICING must be changed Manually in the Stock Program.", MsgBoxStyle.Exclamation, "Price Change on Linked Part")
                    GoTo nochange
                End If
                ' No repricing is needed when the stored cost already equals the invoice cost plus
                ' freight.
                If Val(CHECKPart0.cost0) = Val(invLinedata0.cost0) + freight Then GoTo nochange
                PricesDialog.Label1.Text = "The cost Price of -> " + UCase(Trim(invLinedata0.partnum0)) + " - " + Trim(invLinedata0.partname0) + vbCr + _
                "Has Changed from " + Format(Val(CHECKPart0.cost0), "c") + " to " + Format(Val(invLinedata0.cost0) + freight, "c")
                PricesDialog.wholeBox.Text = CHECKPart0.wholeSale0
                PricesDialog.bulkBox.Text = CHECKPart0.Bulk0
                PricesDialog.tradeBox.Text = CHECKPart0.Trade0
                PricesDialog.retailBox.Text = CHECKPart0.Retail0
                ' Once the user ticks PricesDialogshowCk, later calls skip the dialog, and the
                ' checks below read its controls as they were last left.
                If PricesDialogshow = 0 Then
                    PricesDialog.PricesDialogshowCk.Checked = False
                    PricesDialog.ShowDialog()
                    If PricesDialog.PricesDialogshowCk.Checked Then PricesDialogshow = 1
                End If
                If PricesDialog.NoChangeCk.Checked Then GoTo nochange
                CHECKPart0.PartDate0 = datemonth0 + "-" + Mid(dateyear0, 3, 2)
                ' Replaces buy with the invoice cost and sets cost to that figure plus freight.
                If PricesDialog.changepriceCk.Checked Then CHECKPart0.buy0 = invLinedata0.cost0 : CHECKPart0.cost0 = Val(invLinedata0.cost0) + freight
                ' Weighted average across old and new stock; the nonzero check guards the
                ' division. Old buy 10 on 5 in stock plus 5 at 12 gives buy 11.00. Freight 1 with
                ' an old margin of 0.50 gives (5 + 2.5) / 10 = 0.75, so cost is 11.75.
                If PricesDialog.averageCk.Checked AndAlso (StockQty + Val(CHECKPart0.Stock0)) <> 0 Then
                    Tot3 = Val(CHECKPart0.buy0) * Val(CHECKPart0.Stock0)
                    Tot3 = Tot3 + CDec(Val(invLinedata0.cost0) * StockQty)
                    CHECKPart0.buy0 = Format(Tot3 / (StockQty + Val(CHECKPart0.Stock0)), "0.00")
                    tot1 = freight * StockQty 'changed by adding Stock - 04/06/01
                    tot1 = tot1 + (cost1 - buy1) * Val(CHECKPart0.Stock0)
                    tot1 = Val(Format(CDbl(tot1) / (StockQty + Val(CHECKPart0.Stock0)), "0.00"))
                    CHECKPart0.cost0 = Val(CHECKPart0.buy0) + tot1
                End If
                ' Keeps the four prices as edited in the dialog and skips the markup
                ' recalculation.
                If PricesDialog.DontRetailCk.Checked Then CHECKPart0.wholeSale0 = PricesDialog.wholeBox.Text : CHECKPart0.Bulk0 = PricesDialog.bulkBox.Text : CHECKPart0.Trade0 = PricesDialog.tradeBox.Text : CHECKPart0.Retail0 = PricesDialog.retailBox.Text : GoTo nochange
                Dim roundnum As String
                If PricesDialog.roundCk.Checked Then
                    roundnum = "0.00"
                Else
                    roundnum = "0.00##"
                End If
                'wholesale
                If cost1 = 0 Then cost1 = Val(invLinedata0.cost0)
                ' Each price keeps its markup ratio over the old cost (cost1, or the invoice cost
                ' if the old cost was zero). The ratio is applied to the new cost, then tax0
                ' percent is added. Old wholesale 22, a GetTaxF result of 2 and cost1 10 give
                ' ratio 2. A new cost of 12 then gives 24, and tax0 10 gives 26.40.
                tax = GetTaxF(cost1, Val(CHECKPart0.wholeSale0), Val(CHECKPart0.tax0), Val(CHECKPart0.TaxBeforMarkup0))
                tot2 = (Val(CHECKPart0.wholeSale0) - tax) / cost1
                ' A zero ratio, as with a blank price, falls back to 1, so the price becomes the
                ' new cost plus tax.
                If tot2 = 0 Then tot2 = 1
                tot2 = Val(CHECKPart0.cost0) * tot2
                tot2 = tot2 + tot2 * (Val(CHECKPart0.tax0) / 100)
                plusAmount = 0
                ' Wholesale adds 0.04 and then rounds by the last cent. For example, 26.43 becomes
                ' 26.47, which formats to 26.5 and has 0.05 added, giving 26.55. The value 26.41
                ' becomes 26.45 and stays. The value 26.40 becomes 26.44 and then 26.4.
                If PricesDialog.Plus5Ck.Checked Then
                    tot2 = CDec(Val(Format(tot2, "0.00"))) + 0.04D
                    If Val(Right(Format(tot2, "0.00"), 1)) < 5 Then roundnum = "0.0"
                    If Val(Right(Format(tot2, "0.00"), 1)) = 5 Then roundnum = "0.00"
                    If Val(Right(Format(tot2, "0.00"), 1)) > 5 Then roundnum = "0.0" : plusAmount = 0.05D
                End If
                CHECKPart0.wholeSale0 = CDec(Val(Format(tot2, roundnum))) + plusAmount
                'bulk
                tax = GetTaxF(cost1, Val(CHECKPart0.Bulk0), Val(CHECKPart0.tax0), Val(CHECKPart0.TaxBeforMarkup0))
                tot2 = (Val(CHECKPart0.Bulk0) - tax) / cost1
                If tot2 = 0 Then tot2 = 1
                tot2 = Val(CHECKPart0.cost0) * tot2
                tot2 = tot2 + tot2 * (Val(CHECKPart0.tax0) / 100)
                plusAmount = 0
                ' Bulk adds 0.05, and a last cent up to 5 rounds to one decimal. For example,
                ' 26.38 becomes 26.43 and then 26.4, and 26.43 becomes 26.48 and then 26.55.
                ' Without Plus5, roundnum keeps the roundCk choice.
                If PricesDialog.Plus5Ck.Checked Then
                    tot2 = CDec(Val(Format(tot2, "0.00"))) + 0.05D
                    If Val(Right(Format(tot2, "0.00"), 1)) <= 5 Then roundnum = "0.0"
                    If Val(Right(Format(tot2, "0.00"), 1)) > 5 Then roundnum = "0.0" : plusAmount = 0.05D
                End If
                CHECKPart0.Bulk0 = CDec(Val(Format(tot2, roundnum))) + plusAmount
                'trade
                tax = GetTaxF(cost1, Val(CHECKPart0.Trade0), Val(CHECKPart0.tax0), Val(CHECKPart0.TaxBeforMarkup0))
                tot2 = (Val(CHECKPart0.Trade0) - tax) / cost1
                If tot2 = 0 Then tot2 = 1
                tot2 = Val(CHECKPart0.cost0) * tot2
                tot2 = tot2 + tot2 * (Val(CHECKPart0.tax0) / 100)
                plusAmount = 0
                ' Trade uses the same 0.05 step and rounding as bulk.
                If PricesDialog.Plus5Ck.Checked Then
                    tot2 = CDec(Val(Format(tot2, "0.00"))) + 0.05D
                    If Val(Right(Format(tot2, "0.00"), 1)) <= 5 Then roundnum = "0.0"
                    If Val(Right(Format(tot2, "0.00"), 1)) > 5 Then roundnum = "0.0" : plusAmount = 0.05D
                End If
                CHECKPart0.Trade0 = CDec(Val(Format(tot2, roundnum))) + plusAmount
                'retail
                tax = GetTaxF(cost1, Val(CHECKPart0.Retail0), Val(CHECKPart0.tax0), Val(CHECKPart0.TaxBeforMarkup0))
                tot2 = (Val(CHECKPart0.Retail0) - tax) / cost1
                If tot2 = 0 Then tot2 = 1
                tot2 = Val(CHECKPart0.cost0) * tot2
                tot2 = tot2 + tot2 * (Val(CHECKPart0.tax0) / 100)
                plusAmount = 0
                ' Retail uses the same 0.05 step and rounding as bulk.
                If PricesDialog.Plus5Ck.Checked Then
                    tot2 = CDec(Val(Format(tot2, "0.00"))) + 0.05D
                    If Val(Right(Format(tot2, "0.00"), 1)) <= 5 Then roundnum = "0.0"
                    If Val(Right(Format(tot2, "0.00"), 1)) > 5 Then roundnum = "0.0" : plusAmount = 0.05D
                End If
                CHECKPart0.Retail0 = CDec(Val(Format(tot2, roundnum))) + plusAmount
            End If
        End If
' Every skipped repricing path rejoins here, so the quantity adjustment still runs.
nochange:
        ' AddTo = 0 applies the line; any other value reverses the same movements.
        If AddTo = 0 Then
            ' The code D moves ExpectQty out of stock and onto on-order.
            If InStr("D", stat) > 0 Then : CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) - ExpectQty : CHECKPart0.OnOrder0 = Val(CHECKPart0.OnOrder0) + ExpectQty
            End If
            ' The code N takes the received stock out and removes the outstanding quantity from
            ' on-order.
            If InStr("N", stat) > 0 Then : CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) - StockQty : CHECKPart0.OnOrder0 = Val(CHECKPart0.OnOrder0) - ONOQty
                ' A negative on-order value is clamped to 0, and the user is warned.
                If Val(CHECKPart0.OnOrder0) < 0 Then CHECKPart0.OnOrder0 = "0" : MsgBox("STOCK ON ORDER FIELD was set to 0 as it was in Negative !", MsgBoxStyle.Exclamation, "STOCK LEVEL FIX") ' a correction for when on order goes negative
            End If
            ' The codes R and C add ONOQty + StockQty, which is the full LinkedQty, to stock.
            If stat = "R" Or stat = "C" Then 'Part Delivered -> R = Received
                CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) + (ONOQty + StockQty)
            End If
            If stat = "P" Then CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) - StockQty
        Else 'delete mode
            If InStr("D", stat) > 0 Then : CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) + ExpectQty : CHECKPart0.OnOrder0 = Val(CHECKPart0.OnOrder0) - ExpectQty
            End If
            ' Reversing N puts the quantities back, and can point the user to open back orders.
            If InStr("N", stat) > 0 Then : CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) + StockQty : CHECKPart0.OnOrder0 = Val(CHECKPart0.OnOrder0) + ONOQty
                ' The back-order notice needs stock returned, back orders present and tagbackorder
                ' set. Cancel sets Tagshow, which silences the notice for later lines.
                If Val(CHECKPart0.backord0) > 0 And tagbackorder = 1 And StockQty > 0 And Tagshow = 0 Then
                    If MsgBox(Trim(CHECKPart0.partnum0) + " - " + Trim(CHECKPart0.partname0) + " - Is on Back Order for " + Trim(CHECKPart0.backord0) + vbCr + " Please Fill or Check your Back Orders in Invoicing " + vbCr + vbCr + "Press Cancel to not show box again all items.", MsgBoxStyle.Information + MsgBoxStyle.OkCancel + MsgBoxStyle.MsgBoxSetForeground) = MsgBoxResult.Cancel Then
                        Tagshow = 1
                    End If
                End If
            End If
            ' The code Q is acted on only when reversing, and lowers on-order by LinkedQty.
            If InStr("Q", stat) > 0 Then : CHECKPart0.OnOrder0 = Val(CHECKPart0.OnOrder0) - LinkedQty
            End If

            If stat = "R" Or stat = "C" Then 'Part Delivered -> R = Received
                CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) - (ONOQty + StockQty)
            End If
            ' Reversing P adds back the full LinkedQty.
            If stat = "P" Then CHECKPart0.Stock0 = Val(CHECKPart0.Stock0) + (ONOQty + StockQty)
        End If
        ' Copies the adjusted record to partrec0 before writing it back at the record number it
        ' was read from.
        partrec0 = CHECKPart0
        saveone(FILE_NAME1, 0, CInt(Val(invLinedata0.recordNum0)), 1, partln)
        ' The part editor opens at most once per setting of the flag, because the flag is cleared
        ' first.
        If partShowtag = 1 Then
            partShowtag = 0
            ' A configured stock-change PIN is required. If password is left at 0 the sub ends,
            ' and the stock change is already saved.
            If Not Val(Trim(pinSetup0.pinChangeSk0)) = 0 Then
                PasswordForm.Label2.Text = "Stock Change Pin"
                password = 16
                PasswordForm.ShowDialog()
                If password = 0 Then Exit Sub
            End If
            partrecnum = CInt(Val(invLinedata0.recordNum0))
            FILENAME = Trim(invLinedata0.FileName0)
            ' Reloads the record just saved so the editor shows the adjusted values.
            loadone(FILENAME + ".Pbr", partarayENDI, partrecnum, 1, partln)
            partnew = 0
            setToQut = 0
            ' Locks the part box and hides the next and copy buttons while this one record is
            ' edited; they are restored after the dialog closes.
            partInputForm.PartBox.Enabled = False
            partInputForm.OkNextBut.Visible = False
            partInputForm.OkCOPYBut.Visible = False
            partInputForm.ShowDialog()
            FILENAME = ""
            partInputForm.PartBox.Enabled = True
            partInputForm.OkNextBut.Visible = True
            partInputForm.OkCOPYBut.Visible = True
        End If
        ' Keeps normal flow out of the error handler.
        Exit Sub
fileErr:
        ' Errors 70 and 75, which are permission and path/file access errors, are retried with a
        ' one-unit timedelay between tries.
        If Err.Number = 70 Or Err.Number = 75 Then
            timedelay(1)
            waitcount = waitcount + 1
            ' On the sixth failure the user is asked. OkCancel (1) plus YesNo (4) gives style 5,
            ' which shows Retry and Cancel buttons. Retry resets the count and tries again; Cancel
            ' falls through to the failure message.
            If waitcount = 6 Then
                If MsgBox(FILE_NAME1 + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.OkCancel + MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then waitcount = 0 : Resume
            Else
                Resume
            End If
        End If
        ' Other errors, and a cancelled retry, close file number 1 and report that the record was
        ' not saved.
        FileClose(1)
        MsgBox("Stock File not found to adjust stock! Part =" + invLinedata0.partnum0 + " Record could not be saved in AdjustStock! File name =" + FILE_NAME1 + Str(Err.Number) + " - " + Err.Description)

    End Sub
End Module
