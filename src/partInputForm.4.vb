' Handles the field events of the part-entry form. Entering a control puts its Tag text in
' helpbox, and leaving a field tidies, checks or recalculates it. Cost, buy price, tax rate, the
' four markups and the four sell prices are kept consistent in both directions: a markup sets its
' sell price and tax amount, a typed sell price sets its markup, and a changed cost or tax rate
' reruns all four markups through SellFromMarkups. Part and catalogue numbers are checked against
' the shared part0 array up to partarayENDI, skipping the record being edited when partnew is 0.
' Picks from catsuppform come back through the shared catnum and custnum values.
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    Private Sub LinkPartnumBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkPartnumBox.Enter
        LinkPartnumBox.Text = Trim(LinkPartnumBox.Text)
        helpbox.Text = sender.tag
        ' Typing in the box is spell-checked by the checker held on ordTopForm.
        ordTopForm.C1Spell1.CheckTyping(LinkPartnumBox)
    End Sub

    Private Sub LinkQtyBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkQtyBox.Enter
        LinkQtyBox.Text = Trim(LinkQtyBox.Text)
        helpbox.Text = sender.tag
        ordTopForm.C1Spell1.CheckTyping(LinkQtyBox)
    End Sub

    Private Sub listCatBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCatBut.Click
        ' catlistType and catnum are shared with catsuppform; catnum goes in holding the box's
        ' value (0 when blank or not a number) and is read back after the dialog closes.
        catlistType = 1
        catnum = Val(Catbox.Text)
        catsuppform.ShowDialog()
        Activate()
        BringToFront()
        ' Only a positive catnum updates the box and takes the name from cat0; 0 leaves both as
        ' they were.
        If catnum > 0 Then
            Catbox.Text = Trim(Str(catnum))
            catLabel.Text = cat0(catnum).catnam0
        End If
    End Sub

    Private Sub listsuppBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listsuppBut.Click
        catlistType = 0
        ' This works the same way as the catalogue list, using catlistType 0 and custnum.
        custnum = Val(supplierbox.Text)
        ' custrec0 is the open order's supplier: the pick only names the part's supplier.
        Dim orderSupplier As cust = custrec0
        catsuppform.ShowDialog()
        Activate()
        BringToFront()

        If custnum > 0 Then
            supplierbox.Text = Trim(Str(custnum))
            Dim path = "SNamedata.bw3"
            Dim filnum = 0
            Call loadone(path, filnum, custnum, 10, custln)
            ' supLabel is read from custrec0 straight after loadone, which is why the order's
            ' supplier is put back below.
            supLabel.Text = custrec0.name0
        End If
        custrec0 = orderSupplier
    End Sub

    Private Sub groupChangeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupChangeBut.Click
        ' H is the position in the list; J, the slot in pgroup0 found by searching 1 to 100 on the
        ' upper-cased, trimmed name, is the one that gets saved.
        H = groupComboBox.SelectedIndex
        If H = -1 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Rub = Trim(groupComboBox.Text)
            Exit Sub
        End If
        Dim ugrou = UCase(Trim(groupComboBox.Items(H).ToString))
        J = 1
        Do
            If UCase(Trim(pgroup0(J).groupname0)) = ugrou Then Exit Do
            J = J + 1
        Loop Until J > 100
        ' J reaches 101 only when no slot matched.
        If J > 100 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Exit Sub
        End If
        ' The prompt starts from the typed text unless it is XXX, in which case Rub keeps its
        ' earlier value.
        If UCase(Trim(groupComboBox.Text)) <> "XXX" Then Rub = Trim(groupComboBox.Text)
        Rub = BCaseF(InputBox(" Type in Group Name in 20 characters ", "Change Group Name", Rub), 0, 0)
        If Rub <> "" Then
            ' The name is stored padded or cut to exactly 20 characters: "Tools" gets 15 trailing
            ' spaces, and a 25-character name loses its last 5. When Rub comes back empty, nothing
            ' is changed or saved.
            pgroup0(J).groupname0 = Mid(Trim(Rub) + Space(20), 1, 20)

            groupComboBox.Items(H) = Mid(Trim(Rub) + Space(20), 1, 20)
            Dim path = "partgroup.fil"
            Dim filnum = 0
            ' Only slot J is written to partgroup.fil, after both the array and the list hold the
            ' new name.
            Call saveone(path, filnum, J, 17, pgroupln)
        End If
    End Sub

    Private Sub groupComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles groupComboBox.DropDownClosed
        ' Closing the list moves focus on to the next tab-stop control, as if Tab had been
        ' pressed.
        SelectNextControl(sender, True, True, True, True)
    End Sub

    Private Sub Catologbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Catologbox.Leave
        Catologbox.Text = UCase(Trim(Catologbox.Text))
        ' Editing a part (partnew 0) without changing its catalogue number skips the scan and
        ' leaves the box colour as it stands.
        If partnew = 0 And Catologbox.Text = Trim(partrec0.catalogNum0) Then Exit Sub
        If PartBox.Enabled Then
            Cursor = Cursors.WaitCursor
            ' The wait cursor covers a linear scan of all partarayENDI parts; the first match on
            ' another record marks the box lime and shows catlogREPLabel.
            For I = 1 To partarayENDI
                If Trim(part0(I).catalogNum0) = Catologbox.Text Then
                    ' A match on the record being edited, compared by recordNum0, does not count
                    ' as a repeat.
                    If partnew = 0 And Val(partrec0.recordNum0) = Val(part0(I).recordNum0) Then
                    Else
                        Catologbox.BackColor = Color.Lime
                        catlogREPLabel.Visible = True
                        Beep()
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If
            Next
        End If
        ' Reached when no repeat was found or PartBox is disabled, so any earlier mark is cleared.
        Catologbox.BackColor = Color.White
        catlogREPLabel.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub WeightBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeightBox.MouseEnter, DepthBox.MouseEnter, WidthBox.MouseEnter, HeightBox.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub PartBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.Enter, BinBox.Enter, BuildBut.Enter, Catbox.Enter, Catologbox.Enter, Desbox.Enter, Docbut.Enter, Normbox.Enter, NoteBox.Enter,
      OnOrderBox.Enter, PackBox.Enter, PictureBox.Enter, Printbut.Enter, RBackNum.Enter, ReOrderBox.Enter, RetailPerBox.Enter, Retailbox.Enter, Stockbox.Enter, Tminbut.Enter, TradePerBox.Enter, Tradebox.Enter,
      WSalePerBox.Enter, WSalebox.Enter, addQutBox.Enter, addvaluebox.Enter, bOrdBox.Enter, bulkBox.Enter, BulkPerBox.Enter, exitbut.Enter, groupComboBox.Enter, helpBut.Enter, listCatBut.Enter, okbut.Enter,
      pointsBox.Enter, supplierbox.Enter, texitbut.Enter, tmaxbut.Enter
        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' The cost, buy and tax boxes keep the values they had on entry, so their Leave
    ''' recalculates only when one was changed.
    ''' </summary>
    Private Sub Pricebox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pricebox.Enter, buyBox.Enter, Taxbox.Enter
        helpbox.Text = sender.tag
        ' All three are taken on entering any one of the boxes, so moving between them resets the
        ' baseline each time.
        OLDCOST = CDec(Val(Pricebox.Text))
        OLDBUY = CDec(Val(buyBox.Text))
        OLDTAX = CDec(Val(Taxbox.Text))
    End Sub

    Private Sub AskQutCk_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AskQutCk.Enter, AskCostCk.Enter, AskDisCk.Enter, AskPriceCk.Enter, BuildCk.Enter, DontPrnRetailCk.Enter, GSTCk.Enter,
      HireCk.Enter, MustHaveCk.Enter, OnHireCk.Enter, RollbackCk.Enter, TempTagCk.Enter, minStkCk.Enter
        ' Checkboxes are also highlighted while they have focus.
        helpbox.Text = sender.tag
        sender.BackColor = Color.LightGreen
    End Sub

    Private Sub AskQutCk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AskQutCk.Leave, AskCostCk.Leave, AskDisCk.Leave, AskPriceCk.Leave, BuildCk.Leave, DontPrnRetailCk.Leave, GSTCk.Leave,
      HireCk.Leave, MustHaveCk.Leave, OnHireCk.Leave, RollbackCk.Leave, TempTagCk.Leave, minStkCk.Leave
        ' Replaces the LightGreen focus colour with a fixed RGB shade.
        sender.BackColor = Color.FromArgb(195, 233, 165)
        ' Tax on sell or on buy changes every sell price for the same markups.
        If sender Is GSTCk Then SellFromMarkups()
    End Sub

    ''' <summary>
    ''' nogst as the module's price functions take it: 0 when GSTCk is ticked (tax on sell).
    ''' </summary>
    Private Function NogstF() As Decimal
        If GSTCk.Checked Then Return 0 Else Return 1
    End Function

    ''' <summary>
    ''' Sets the four sell prices and their tax amounts from the cost, tax rate and markups.
    ''' </summary>
    Private Sub SellFromMarkups()
        ' Each call passes a markup box as sender, so the one handler fills that box's sell price
        ' and tax amount; e is not used there.
        WSalePerBox_Leave(WSalePerBox, Nothing)
        WSalePerBox_Leave(BulkPerBox, Nothing)
        WSalePerBox_Leave(TradePerBox, Nothing)
        WSalePerBox_Leave(RetailPerBox, Nothing)
    End Sub

    ''' <summary>
    ''' A new buy price is also the cost when the cost was empty or equal to the old buy price.
    ''' A changed cost or tax rate moves the sell prices by their markups.
    ''' </summary>
    Private Sub Pricebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pricebox.Leave, buyBox.Leave, Taxbox.Leave
        ' Example: buy goes from 10 to 12 while cost is blank or 10 (equal to the old buy), so
        ' cost becomes 12.00; a cost of 11 is left alone.
        If sender Is buyBox And CDec(Val(buyBox.Text)) <> OLDBUY Then
            If Val(Pricebox.Text) = 0 Or CDec(Val(Pricebox.Text)) = OLDBUY Then Pricebox.Text = Format(Val(buyBox.Text), "0.00##")
        End If
        ' The baselines are refreshed afterwards, so leaving again with no change does no
        ' recalculation.
        If CDec(Val(Pricebox.Text)) <> OLDCOST Or CDec(Val(Taxbox.Text)) <> OLDTAX Then SellFromMarkups()
        OLDCOST = CDec(Val(Pricebox.Text))
        OLDBUY = CDec(Val(buyBox.Text))
        OLDTAX = CDec(Val(Taxbox.Text))
    End Sub

    Private Sub WSalePerBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WSalePerBox.Leave, BulkPerBox.Leave, TradePerBox.Leave, RetailPerBox.Leave
        Dim cost As Decimal = CDec(Val(Pricebox.Text))
        Dim taxper As Decimal = CDec(Val(Taxbox.Text))
        ' The markup is read from whichever box is leaving, and NogstF tells GetSellF and GetTaxF
        ' whether tax is on sell or on buy.
        Dim sell As Decimal = GetSellF(cost, CDec(Val(sender.Text)), taxper, NogstF())
        Dim taxamt As String = Format(GetTaxF(cost, sell, taxper, NogstF()), "0.00")
        ' Each If matches one sender, so exactly one sell box and its tax box change; sell keeps 2
        ' to 4 decimals and tax keeps 2.
        If sender Is WSalePerBox Then WSalebox.Text = Format(sell, "0.00##") : Taxwbox.Text = taxamt
        If sender Is BulkPerBox Then bulkBox.Text = Format(sell, "0.00##") : TaxBBox.Text = taxamt
        If sender Is TradePerBox Then Tradebox.Text = Format(sell, "0.00##") : TaxTBox.Text = taxamt
        If sender Is RetailPerBox Then Retailbox.Text = Format(sell, "0.00##") : TaxRBox.Text = taxamt
    End Sub

    Private Sub WSalebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WSalebox.Leave, bulkBox.Leave, Tradebox.Leave, Retailbox.Leave
        Dim cost As Decimal = CDec(Val(Pricebox.Text))
        Dim taxper As Decimal = CDec(Val(Taxbox.Text))
        ' Works the other way from WSalePerBox_Leave: the typed sell price fixes the markup, shown
        ' to 2 to 6 decimals.
        Dim sell As Decimal = CDec(Val(sender.Text))
        Dim markup As String = Format(GetMarkupF(cost, sell, taxper, NogstF()), "0.00####")
        Dim taxamt As String = Format(GetTaxF(cost, sell, taxper, NogstF()), "0.00")
        If sender Is WSalebox Then WSalePerBox.Text = markup : Taxwbox.Text = taxamt
        If sender Is bulkBox Then BulkPerBox.Text = markup : TaxBBox.Text = taxamt
        If sender Is Tradebox Then TradePerBox.Text = markup : TaxTBox.Text = taxamt
        If sender Is Retailbox Then RetailPerBox.Text = markup : TaxRBox.Text = taxamt
    End Sub

    ''' <summary>
    ''' Ticking keeps the prices as they are now, so unticking rolls the boxes back to them.
    ''' </summary>
    Private Sub RollbackCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollbackCk.CheckedChanged
        ' While stopCk is 1 the box can change with no snapshot taken and no restore.
        If stopCk = 1 Then Exit Sub
        If RollbackCk.Checked Then
            ' The snapshot fills Buy2 through Retail2, and RBackNum gets 1 if it was blank or 0.
            Buy2 = CDec(Val(buyBox.Text)) : Price2 = CDec(Val(Pricebox.Text)) : Points2 = CDec(Val(pointsBox.Text))
            wSale2 = CDec(Val(WSalebox.Text)) : bulk2 = CDec(Val(bulkBox.Text)) : Trade2 = CDec(Val(Tradebox.Text)) : Retail2 = CDec(Val(Retailbox.Text))
            If Val(RBackNum.Text) = 0 Then RBackNum.Text = "1"
        Else
            buyBox.Text = Format(Buy2, "0.00##") : Pricebox.Text = Format(Price2, "0.00##") : pointsBox.Text = Points2.ToString
            WSalebox.Text = Format(wSale2, "0.00##") : bulkBox.Text = Format(bulk2, "0.00##") : Tradebox.Text = Format(Trade2, "0.00##") : Retailbox.Text = Format(Retail2, "0.00##")
            RBackNum.Text = "0"
            ' The markup and tax boxes are recomputed from the restored sell prices so they match
            ' them again.
            WSalebox_Leave(WSalebox, e) : WSalebox_Leave(bulkBox, e) : WSalebox_Leave(Tradebox, e) : WSalebox_Leave(Retailbox, e)
        End If
    End Sub

    Private Sub BuildCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuildCk.CheckedChanged
        ' BuildBut shows only while BuildCk is ticked.
        BuildBut.Visible = BuildCk.Checked
    End Sub

    ''' <summary>
    ''' A repeated part number shows repLabel, as Catologbox_Leave does for catalogue numbers.
    ''' </summary>
    Private Sub PartBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.Leave
        PartBox.Text = UCase(Trim(PartBox.Text))
        ' Colour and label are reset first so an earlier repeat mark does not linger when the
        ' number is cleared or corrected.
        PartBox.BackColor = Color.White
        repLabel.Visible = False
        ' A blank number or a disabled PartBox is not checked.
        If PartBox.Text = "" Or Not PartBox.Enabled Then Exit Sub
        For I = 1 To partarayENDI
            If UCase(Trim(part0(I).partnum0)) = PartBox.Text Then
                If partnew = 0 And Val(partrec0.recordNum0) = Val(part0(I).recordNum0) Then
                Else
                    PartBox.BackColor = Color.Lime
                    repLabel.Visible = True
                    Beep()
                    Exit Sub
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The linked part is found by part number in part0, and its record number is kept in
    ''' LinkrecnumBox.
    ''' </summary>
    Private Sub LinkPartnumBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkPartnumBox.Leave
        LinkPartnumBox.Text = UCase(Trim(LinkPartnumBox.Text))
        ' Both are cleared first, so a number that is not found leaves no old link behind.
        LinkrecnumBox.Text = ""
        linknameLabel.Text = ""
        If LinkPartnumBox.Text = "" Then Exit Sub
        For I = 1 To partarayENDI
            If UCase(Trim(part0(I).partnum0)) = LinkPartnumBox.Text Then
                LinkrecnumBox.Text = I.ToString
                linknameLabel.Text = Trim(part0(I).partname0)
                ' A found link with no quantity defaults to 1.
                If Val(LinkQtyBox.Text) = 0 Then LinkQtyBox.Text = "1"
                Exit Sub
            End If
        Next
        ' Reached only when no part matched.
        Beep()
        MsgBox(LinkPartnumBox.Text & " is not in this part book", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub PictureBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox.Leave
        ' Errors from a missing or unreadable picture are passed over, so leaving the box never
        ' raises one.
        On Error Resume Next
        If Trim(PictureBox.Text) = "" Then
            ' A blank name shows white.JPG from NetPath; otherwise the file is looked for in the
            ' Pictures folder under NetPath.
            Pictureview.ImageLocation = NetPath & "white.JPG"
        Else
            Pictureview.ImageLocation = NetPath & "Pictures" & "\" & Trim(PictureBox.Text)
        End If
        Pictureview.Load()
    End Sub

    Private Sub Pictureview_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pictureview.DoubleClick, PictureBox.DoubleClick
        ' Double-clicking the picture or its name box does the same as PictBut.
        PictBut_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Timer1 is started to hide the "Record Saved" note and, when the quantity box opens, to put
    ''' the focus in it once the form shows.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first so each start gives exactly one tick.
        Timer1.Enabled = False
        savenote.Visible = False
        ' Focus goes to addQutBox only when it is enabled.
        If addQutBox.Enabled Then addQutBox.Focus()
    End Sub
End Class
