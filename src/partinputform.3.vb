' Handles the part entry form's buttons and keys: saving an edited or new part, the save-and-next
' and save-and-copy variants, tax shortcuts in the price boxes, keyboard navigation, help text and
' picture selection. Saving goes through okbut_Click, which copies every control into the shared
' partrec0 record and writes it to the .Pbr file and the in-memory part arrays. For a new part it
' also writes zeroed sales records into three yearly .Pbs files. partnew chooses between updating
' record partrecnum (0) and appending a new record (1). nopartnum is the failure flag okbut_Click
' raises so the OK-next and OK-copy handlers can stop.
Imports System
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing

Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills partrec0 from the controls and saves it. Any abort sets nopartnum to 1 and leaves
    ''' without writing anything. The caller's sender decides whether the form closes afterwards.
    ''' </summary>
    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click

        ' For an existing part, the record is read again with loadone before any field is
        ' overwritten. Its part number, cost, buy, retail, stock and on-order values are joined
        ' into one string and compared with the same fields of CHECKPart0. Any difference discards
        ' the user's edits and closes the form.
        If partnew = 0 Then
            'CHECK IF PART ALRADY CHANGED IN A SALE
            loadone(FILENAME & ".Pbr", partarayENDI, partrecnum, 8, Len(partrec0))
            'check Save file
            If CHECKPart0.partnum0 & CHECKPart0.cost0 & CHECKPart0.buy0 & CHECKPart0.Retail0 & CHECKPart0.Stock0 & CHECKPart0.OnOrder0 <> partrec0.partnum0 & partrec0.cost0 & partrec0.buy0 & partrec0.Retail0 & partrec0.Stock0 & partrec0.OnOrder0 Then MsgBox("Part has been changed by someone else selling or changing the item" & Chr(13) & "Please Redo the changes you have made!", MsgBoxStyle.Critical) : exitbut_Click(0, e) : nopartnum = 1 : Exit Sub


        End If

        ' A blank part number stops the save before partrec0 is touched, so the user can type one
        ' and press OK again.
        If Trim(PartBox.Text) = "" Then MsgBox("No Part Number has been entered", MsgBoxStyle.Critical) : PartBox.Focus() : nopartnum = 1 : Exit Sub


        ' The add-quantity box adjusts stock before stock is read. With a stock of 10 and 5
        ' entered, setToQut 2 gives 15 and setToQut 3 gives 5. Any other setToQut value leaves
        ' stock alone, and the box is cleared either way.
        If Trim(addQutBox.Text) <> "" And addQutBox.Enabled = True Then
            If setToQut = 2 Then Stockbox.Text = Trim(Str(Val(Stockbox.Text) + Val(addQutBox.Text)))
            If setToQut = 3 Then Stockbox.Text = Trim(Str(Val(addQutBox.Text)))
            addQutBox.Text = "" : End If

        ' Documents0 is never set from the form, so it keeps whatever value the record already
        ' held.
        If Val(partrec0.Documents0) <> 0 Then Docbut.BackColor = Color.DeepSkyBlue Else Docbut.BackColor = Color.Transparent


        ' Key text fields are padded to fixed widths of 15, 20, 15 and 45 characters. PadRight
        ' adds spaces but never shortens longer text.
        partrec0.partnum0 = UCase(Trim(PartBox.Text)).PadRight(15)
        partrec0.catalogNum0 = UCase(Trim(Catologbox.Text)).PadRight(20)
        partrec0.groupNam0 = BCaseF(Trim(groupComboBox.Text), False, False).PadRight(15)
        partrec0.partname0 = BCaseF(Trim(Desbox.Text), False).PadRight(45)

        ' When there is no link part number, the linked record number and quantity are blanked as
        ' well, so no half-filled link is stored.
        partrec0.LinkPartNum0 = UCase(Trim(LinkPartnumBox.Text)) & " "
        If Trim(partrec0.LinkPartNum0) = "" Then LinkrecnumBox.Text = " " : LinkQtyBox.Text = " "
        partrec0.LinkPartrecnum0 = Trim(LinkrecnumBox.Text) & " "
        partrec0.LinkPartQut0 = Trim(LinkQtyBox.Text) & " "

        ' Str(Val(...)) normalises each number: "12.50" becomes "12.5" and non-numeric text
        ' becomes "0". Trim removes the leading sign space that Str adds.
        partrec0.buy0 = Trim(Str(Val(buyBox.Text))) & " "
        partrec0.cost0 = Trim(Str(Val(Pricebox.Text))) & " "
        partrec0.tax0 = Trim(Str(Val(Taxbox.Text))) & " "
        ' The stored flag is the inverse of the checkbox: checked saves "0" and unchecked saves
        ' "1".
        If GSTCk.Checked = True Then partrec0.TaxBeforMarkup0 = "0" Else partrec0.TaxBeforMarkup0 = "1"

        partrec0.Points0 = Trim(Str(Val(pointsBox.Text))) & " "
        partrec0.wholeSale0 = Trim(WSalebox.Text) & " "
        partrec0.Bulk0 = Trim(bulkBox.Text) & " "
        partrec0.Trade0 = Trim(Tradebox.Text) & " "
        partrec0.Retail0 = Trim(Retailbox.Text) & " "

        partrec0.buy20 = Trim(Str(Buy2)) & " "
        partrec0.cost20 = Trim(Str(Price2)) & " "

        partrec0.RBPoints0 = Trim(Str(Points2)) & " "
        partrec0.wholeSale20 = Trim(Str(wSale2)) & " "
        partrec0.bulk20 = Trim(Str(bulk2)) & " "
        partrec0.Trade20 = Trim(Str(Trade2)) & " "
        ' Retail20 gets a fixed numeric layout, so 12.5 is stored as "00012.50".
        partrec0.Retail20 = Format(Retail2, "00000.00##")

        partrec0.Height0 = Trim(HeightBox.Text) & " "
        partrec0.Width0 = Trim(WidthBox.Text) & " "
        partrec0.Thick0 = Trim(DepthBox.Text) & " "
        partrec0.Weight0 = Trim(WeightBox.Text) & " "

        partrec0.RollBackCode0 = Trim(RBackNum.Text) & " "

        partrec0.PartDate0 = Trim(dateBox.Text) & " "
        ' A blank date defaults to the current two-digit month, a dash, and the last two digits of
        ' the year.
        If Trim(dateBox.Text) = "" Then partrec0.PartDate0 = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)

        If MustHaveCk.Checked = True Then partrec0.Musthave0 = "1" Else partrec0.Musthave0 = "0"
        If AskQutCk.Checked = True Then partrec0.AskQut0 = "1" Else partrec0.AskQut0 = "0"
        If AskPriceCk.Checked = True Then partrec0.AskPrice0 = "1" Else partrec0.AskPrice0 = "0"
        If AskDisCk.Checked = True Then partrec0.AskDiscount0 = "1" Else partrec0.AskDiscount0 = "0"
        If AskCostCk.Checked = True Then partrec0.AskCostAt0 = "1" Else partrec0.AskCostAt0 = "0"
        ' Blank stock prompts with "0" as the default. A cancelled prompt returns an empty string,
        ' and Val turns that into 0 on the next line.
        If Trim(Stockbox.Text) = "" Then Stockbox.Text = InputBox("No stock Amount has been entered ", "", "0")

        ' Stock is padded and then cut to exactly 8 characters, so a longer number loses its
        ' trailing digits.
        partrec0.Stock0 = Mid((Val(Stockbox.Text).ToString & "        "), 1, 8)
        partrec0.NormHeld0 = Trim(Normbox.Text) & " "
        partrec0.ReOrderAt0 = Trim(ReOrderBox.Text) & " "
        partrec0.PerPack0 = Trim(PackBox.Text) & " "
        partrec0.backord0 = Trim(bOrdBox.Text) & " "
        partrec0.OnOrder0 = Trim(OnOrderBox.Text) & " "
        partrec0.bin0 = Trim(BinBox.Text) & " "
        partrec0.AddValInStock0 = UCase(Trim(addvaluebox.Text))
        ' Any value other than "N" (including blank) is saved as "Y".
        If Trim(partrec0.AddValInStock0) <> "N" Then partrec0.AddValInStock0 = "Y"

        If minStkCk.Checked = True Then partrec0.minstk0 = "1" Else partrec0.minstk0 = "0"
        If BuildCk.Checked = True Then partrec0.Build0 = "1" Else partrec0.Build0 = "0"
        If DontPrnRetailCk.Checked = True Then partrec0.NoPrint0 = "1" Else partrec0.NoPrint0 = "0"
        If HireCk.Checked = True Then partrec0.Hire0 = "1" Else partrec0.Hire0 = "0"
        ' On-hire overrides the hire flag with "2", whatever the hire checkbox says.
        If OnHireCk.Checked = True Then partrec0.Hire0 = "2"
        If TempTagCk.Checked = True Then partrec0.TempTag0 = "1" Else partrec0.TempTag0 = "0"
        partrec0.SuppAct0 = Trim(supplierbox.Text) & " "
        ' Categories must lie between 101 and 150. "7" or "151" is replaced with "101", while
        ' "150" is kept.
        If Val(Catbox.Text) < 101 Or Val(Catbox.Text) > 150 Then Catbox.Text = "101"
        partrec0.categoryNum0 = Trim(Catbox.Text) & " "
        ' The note's first character stores the checkbox state, "*" for checked and "-" for
        ' unchecked. The note is then trimmed and padded to 50 characters.
        If noteCk.Checked = True Then partrec0.partnote0 = "*" & Trim(NoteBox.Text) & " " Else _
                                partrec0.partnote0 = "-" & Trim(NoteBox.Text) & " "
        partrec0.partnote0 = Trim(partrec0.partnote0).PadRight(50)

        partrec0.partpict0 = Trim(PictureBox.Text).PadRight(35)
        ' From here to the end of the method, a runtime error skips to the next statement instead
        ' of stopping the save.
        On Error Resume Next
        If partnew = 0 Then
            ' The record number is written as plain digits. The same record goes into part0 at its
            ' file position and into parttemp0 at the list position plistnum, and is then saved in
            ' place.
            partrec0.recordNum0 = Format(partrecnum, "####0")
            part0(partrecnum) = partrec0
            parttemp0(plistnum) = partrec0
            saveone(FILENAME & ".Pbr", 0, partrecnum, 1, Len(partrec0))
            Else
                ' SaveNewRec appends the record. partarayENDI being 0 afterwards is treated as a
                ' failed write. The record number is then taken from partrecnum as it stands after
                ' the call.
                SaveNewRec(FILENAME & ".Pbr", partarayENDI, partrecnum, Len(partrec0))
                If partarayENDI = 0 Then MsgBox("There was an error saving reccord file full or bad file") : nopartnum = 1 : Exit Sub
                partrec0.recordNum0 = Format(partrecnum, "####0")
            part0(partrecnum) = partrec0
            ' The new part is added to the end of the temporary list so it shows alongside
            ' existing entries.
            temparayENDI = temparayENDI + 1
                parttemp0(temparayENDI) = part0(partrecnum)
                ' All 13 monthly slots (0 to 12) start at "0" padded to 12 characters, so the new
                ' part begins with no sales history.
                For I = 0 To 12
                    salefileRec0.salesmonth0(I).partcost0 = "0" & Space(11)
                    salefileRec0.salesmonth0(I).partSoldEx0 = "0" & Space(11)
                    salefileRec0.salesmonth0(I).partsold0 = "0" & Space(11)
                    salefileRec0.salesmonth0(I).partsoldQut0 = "0" & Space(11)

                Next
                ' The zeroed sales record is written at the part's record number in the current
                ' tax year's .Pbs file and in the files for the two previous years. This keeps the
                ' sales files aligned with the part file.
                saveone(FILENAME & taxyear & ".Pbs", 0, partrecnum, 24, saleLn)
                saveone(FILENAME & Trim(Str(Val(taxyear) - 1)) & ".Pbs", 0, partrecnum, 24, saleLn)
                saveone(FILENAME & Trim(Str(Val(taxyear) - 2)) & ".Pbs", 0, partrecnum, 24, saleLn)


                ' Resetting partnew makes any later save on this form update this record instead
                ' of appending a duplicate.
                partnew = 0
            End If
        PartBox.Focus()

        ' Only the OK button closes the form. OK-next and OK-copy pass their own sender, so the
        ' form stays open.
        If sender.NAME = "okbut" Then Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the part, then clears the form for a fresh part that inherits the current supplier
    ''' account.
    ''' </summary>
    Private Sub OkNextBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkNextBut.Click
        PartBox.Focus()
        nopartnum = 0
        okbut_Click(sender, e)
        ' When okbut_Click aborted, the flag is reset and the form is left as it was for the user
        ' to correct.
        If nopartnum = 1 Then nopartnum = 0 : Exit Sub
        savenote.Visible = True
        setToQut = 0
        ' Timer1 is started with a 1.7-second interval right after savenote is shown.
        Timer1.Interval = 1700
        Timer1.Enabled = True

        ' partrec0 is cleared before the supplier is copied in from IvTopRec0, so only the
        ' supplier carries over to the next part. Setting partnew to 1 makes the next OK append.
        clearpart(partrec0)
        partrec0.SuppAct0 = IvTopRec0.Actnum0
        partnew = 1
        ' The VisibleChanged handler is called directly to reload the controls from the cleared
        ' record.
        partinputform_VisibleChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the part and then keeps its values in partrec0 as a template for a new part, with the
    ''' part number box highlighted for a new entry.
    ''' </summary>
    Private Sub OkCOPYBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkCOPYBut.Click
        PartBox.Focus()
        PartBox.BackColor = Color.LimeGreen
        nopartnum = 0
        okbut_Click(sender, e)
        If nopartnum = 1 Then nopartnum = 0 : Exit Sub
        savenote.Visible = True
        ' The add-quantity box is disabled, so a copy cannot inherit a stock adjustment.
        addQutBox.BackColor = RGB(220, 240, 190)
        addQutBox.Enabled = False
        instocklabel.Enabled = False
        setToQut = 0
        Timer1.Interval = 1700
        Timer1.Enabled = True

        partnew = 1
        ' Documents0 is reset so the copy does not show the original's documents flag.
        partrec0.Documents0 = "0"
        Docbut.BackColor = Color.Transparent

        partinputform_VisibleChanged(Nothing, Nothing)
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        PartBox.Focus()
        Me.Close()
    End Sub

    Private Sub texitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' Passes 0 as sender, which is not a control, so nothing here depends on sender.
        exitbut_Click(0, e)
    End Sub

    ''' <summary>
    ''' X or minus strips a 10 percent tax included in the price: value minus value/110*10, which is
    ''' value*100/110. For example, 110 becomes 100.00. Val stops at the typed "x" or "-", so the
    ''' rewrite also removes that character.
    ''' </summary>
    Private Sub buyBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Pricebox.KeyUp, buyBox.KeyUp
        If e.KeyData = Keys.X Or e.KeyData = Keys.OemMinus Or e.KeyData = Keys.Subtract Then
            e.SuppressKeyPress = True
            If sender.name = "Pricebox" Then Pricebox.Text = Format(Val(Pricebox.Text) - CDec(Val(Pricebox.Text) / 110) * 10, "0.00##") : Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True

            If sender.name = "buyBox" Then e.SuppressKeyPress = True : buyBox.Text = Format(Val(buyBox.Text) - CDec(Val(buyBox.Text) / 110) * 10, "0.00##") : Me.SelectNextControl(sender, True, True, True, True)
        Else
        End If
    End Sub
    Private Sub PartBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartBox.KeyDown, Desbox.KeyDown, Catologbox.KeyDown, Catbox.KeyDown, supplierbox.KeyDown, Normbox.KeyDown, Stockbox.KeyDown, RBackNum.KeyDown, ReOrderBox.KeyDown, OnOrderBox.KeyDown, PictureBox.KeyDown, pointsBox.KeyDown, GSTCk.KeyDown, dateBox.KeyDown, RollbackCk.KeyDown, AskQutCk.KeyDown, AskCostCk.KeyDown, AskDisCk.KeyDown, AskPriceCk.KeyDown, PackBox.KeyDown, BinBox.KeyDown, TempTagCk.KeyDown, DontPrnRetailCk.KeyDown, HireCk.KeyDown, OnHireCk.KeyDown, addvaluebox.KeyDown, LinkQtyBox.KeyDown, LinkPartnumBox.KeyDown, MustHaveCk.KeyDown, BuildCk.KeyDown, minStkCk.KeyDown, bOrdBox.KeyDown, groupComboBox.KeyDown, WeightBox.KeyDown, DepthBox.KeyDown, WidthBox.KeyDown, HeightBox.KeyDown, addQutBox.KeyDown
        ' Enter and Down move to the next control in tab order, and Up moves to the previous one.
        ' The key is suppressed so no character or beep reaches the control.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True) : e.SuppressKeyPress = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Same navigation keys as above for the price boxes. Other keys mark the price as changed by
    ''' stamping the date.
    ''' </summary>
    Private Sub buyBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Taxbox.KeyDown, WSalebox.KeyDown, Pricebox.KeyDown, Retailbox.KeyDown, Tradebox.KeyDown, RetailPerBox.KeyDown, TradePerBox.KeyDown, WSalePerBox.KeyDown, BulkPerBox.KeyDown, bulkBox.KeyDown, buyBox.KeyDown
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        ' Any other key in a price box stamps the current month and year as the price date; the
        ' wholesale, bulk, trade and retail boxes are left to AmountBox_KeyDown.
        If Not (sender Is WSalebox Or sender Is Retailbox Or sender Is Tradebox Or sender Is bulkBox) Then dateBox.Text = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
    End Sub
    ''' <summary>
    ''' C or numpad plus adds the tax percentage from Taxbox. With 100 and tax 10, the result is 100
    ''' + 100*10/100 = 110.00, and focus then moves on.
    ''' </summary>
    Private Sub AmountBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WSalebox.KeyDown, Retailbox.KeyDown, Tradebox.KeyDown, bulkBox.KeyDown
        If e.KeyData = Keys.C Or e.KeyData = Keys.Add Then
            If sender.name = "WSalebox" Then WSalebox.Text = Format(Val(WSalebox.Text) + (Val(WSalebox.Text) * (Val(Taxbox.Text) / 100)), "0.00##")
            If sender.name = "bulkBox" Then bulkBox.Text = Format(Val(bulkBox.Text) + (Val(bulkBox.Text) * (Val(Taxbox.Text) / 100)), "0.00##")
            If sender.name = "Tradebox" Then Tradebox.Text = Format(Val(Tradebox.Text) + (Val(Tradebox.Text) * (Val(Taxbox.Text) / 100)), "0.00##")
            If sender.name = "Retailbox" Then Retailbox.Text = Format(Val(Retailbox.Text) + (Val(Retailbox.Text) * (Val(Taxbox.Text) / 100)), "0.00##")
            Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        End If
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then Me.SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True) : e.SuppressKeyPress = True : Exit Sub
        ' The date stamp for these four boxes depends on the chDatePrice0 setting: it is written
        ' only when that value is 0.
        If Val(AllSetup0.chDatePrice0) = 0 Then dateBox.Text = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
    End Sub

    Private Sub Tminbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        PartBox.Focus()
        ' Sets the window to a fixed 768 by 700 instead of using WindowState.
        Me.Height = 700 : Me.Width = 768
    End Sub
    Private Sub exitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.MouseEnter, AskQutCk.MouseEnter, AskCostCk.MouseEnter, AskDisCk.MouseEnter, AskPriceCk.MouseEnter, PackBox.MouseEnter, BinBox.MouseEnter, TempTagCk.MouseEnter, DontPrnRetailCk.MouseEnter, HireCk.MouseEnter, OnHireCk.MouseEnter, addvaluebox.MouseEnter, listsuppBut.MouseEnter, LinkQtyBox.MouseEnter, LinkPartnumBox.MouseEnter, catLabel.MouseEnter, supLabel.MouseEnter, PictBut.MouseEnter, PictBut.Enter, OkNextBut.MouseEnter, OkNextBut.Enter, OkCOPYBut.MouseEnter, OkCOPYBut.Enter, MustHaveCk.MouseEnter, BuildCk.MouseEnter, minStkCk.MouseEnter, addQutBox.MouseEnter, groupChangeBut.MouseEnter
        ' Shows the hovered control's Tag as help text. The same handler also runs when focus
        ' enters the picture and OK-next/OK-copy buttons.
        helpbox.Text = sender.tag
    End Sub
    Private Sub helpBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpBut.Click
        PartBox.Focus()
        loadhelp("stadd.htm")

    End Sub
    Private Sub desbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Desbox.Leave, groupComboBox.Leave

        ' Pads to 45 characters and then rebuilds the text with the first letter in capitals. Text
        ' longer than 45 characters is cut to 45, and "hammer" becomes "Hammer" followed by spaces
        ' that okbut_Click trims.
        Dim xx As String = sender.Text.PadRight(45)
        sender.Text = UCase(Mid(xx, 1, 1)) & Mid(xx, 2, 44)
    End Sub
    Private Sub memoBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NoteBox.KeyDown
        ' Enter is suppressed so no line break enters the note, and focus jumps to OK. Down also
        ' goes to OK, but without suppressing the key.
        If e.KeyData = Keys.Return Then okbut.Focus() : e.SuppressKeyPress = True : Exit Sub
        If e.KeyData = Keys.Down Then okbut.Focus() : Exit Sub
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True) : Exit Sub
    End Sub

    Private Sub namebox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.MouseEnter, helpBut.MouseEnter, tmaxbut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, okbut.MouseEnter, Docbut.MouseEnter, Printbut.MouseEnter, Desbox.MouseEnter, Taxbox.MouseEnter, WSalebox.MouseEnter, Pricebox.MouseEnter, Catologbox.MouseEnter, Catbox.MouseEnter,
      supplierbox.MouseEnter, Normbox.MouseEnter, Stockbox.MouseEnter, RBackNum.MouseEnter, Retailbox.MouseEnter, Tradebox.MouseEnter, ReOrderBox.MouseEnter, OnOrderBox.MouseEnter, PictureBox.MouseEnter, pointsBox.MouseEnter, BuildBut.MouseEnter, NoteBox.MouseEnter, listCatBut.MouseEnter, GSTCk.MouseEnter,
      RetailPerBox.MouseEnter, TradePerBox.MouseEnter, WSalePerBox.MouseEnter, TaxRBox.MouseEnter, TaxTBox.MouseEnter, Taxwbox.MouseEnter, dateBox.MouseEnter, RollbackCk.MouseEnter, TaxBBox.MouseEnter, BulkPerBox.MouseEnter, bulkBox.MouseEnter, buyBox.MouseEnter, bOrdBox.MouseEnter, groupComboBox.MouseEnter

        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' Lets the user pick an image, copies it into the shared Pictures folder if it is not already
    ''' there, stores only the bare file name in the picture field, and previews it.
    ''' </summary>
    Private Sub PictBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictBut.Click
        Dim PictPath1 As String
        Dim PictPath As String
        On Error Resume Next
        ''''picture'''''
        PictPath1 = CurDir() & "\"
        ' Pictures live under NetPath when one is set, otherwise under the current directory.
        PictPath = IIf(Trim(NetPath) = "", CurDir() & "\Pictures\", NetPath & "Pictures\")
        ' With NetPath blank this creates a relative "Pictures" folder. An error because the
        ' folder already exists is ignored under Resume Next.
        MkDir(NetPath & "Pictures")
        docmanform.OpenFileDialog1.InitialDirectory = PictPath
        docmanform.OpenFileDialog1.FileName = ""
        docmanform.OpenFileDialog1.Filter = "Documents ( *.bmp *.jpg *.gif *.wmf *.tif *.pif)|*.bmp;*.gif;*.jpg;*.wmf;*.tif;*.pif|All files (*.*)|*.*"
        ' Display the standard Windows Common Dialog for opening a file.
        docmanform.OpenFileDialog1.ShowDialog()
        'system bug stops it from working after common dialog.
        Me.Activate()
        ' Re-activating the form brings it back in front after the dialog closes.
        Me.BringToFront()

        ' Get the name of the file from the Common Dialog and strip out file name
        Dim FileName As String = Replace(docmanform.OpenFileDialog1.FileName, "/", "\")

        ' The directory saved before the dialog is restored, because the file dialog can change
        ' the current directory.
        ChDir(PictPath1)

        ' A cancelled dialog leaves FileName empty, so the part after the last backslash is empty
        ' and nothing changes.
        If FileName.Substring(FileName.LastIndexOf("\") + 1) = "" Then Exit Sub

        ' A file already inside the Pictures folder (compared case-insensitively by full path) is
        ' used by name without copying.
        If (Trim(UCase(FileName)) = UCase(Replace(PictPath & FileName.Substring(FileName.LastIndexOf("\") + 1), "/", "\"))) Then
            Rub = FileName.Substring(FileName.LastIndexOf("\") + 1)
        Else
            Rub = FileName.Substring(FileName.LastIndexOf("\") + 1)   'save rub as picture name in ass
            ' The error is cleared first so that only a FileCopy failure triggers the message. In
            ' that case the picture field is left unchanged.
            Err.Clear()
            FileCopy(FileName, PictPath & Rub)
            If Err.Number <> 0 Then MsgBox("The picture could not be copied to the pictures folder", MsgBoxStyle.Critical) : Exit Sub
        End If

        PictureBox.Text = Trim(Rub)
        PictureBox.Focus()
        On Error Resume Next
        ' The preview path is NetPath plus "Pictures\" and the stored name, so it is relative when
        ' NetPath is blank.
        Pictureview.ImageLocation = NetPath & "Pictures\" & PictureBox.Text
        Pictureview.Load()

    End Sub


End Class
