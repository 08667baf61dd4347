' Builds the preview of one price sticker and queues stickers for printing. setsetings reads the
' layout boxes, resets any out-of-range value to a default, scales sizes by 3.935 into pixel
' positions, and places the preview labels and barcode for the bartemp0 row at listnum. Almost
' every layout control's change or leave event re-runs it, so the preview and the shared layout
' fields (stkWidth, stkHeight, margins, NumColumns, page offsets) stay in step. The add buttons
' append entries to barcode0, counted by stickercount and capped at 1000. Printing goes through
' listForm.printtype, and saving copies the settings into priceSetup0 before writing them out.
Imports EaseSoftBarcode

Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Rebuilds the whole preview from the current control values; it is safe to call repeatedly,
    ''' and each call both corrects bad entries in the boxes and recomputes the shared layout fields
    ''' used when printing.
    ''' </summary>
    Public Sub setsetings()
        pendingLabel.Text = stickercount
        ' Alignment offsets are kept scaled and are subtracted from the page top and left further
        ' down.
        alinex = Val(priceSetup0.LEFTaline0) * 3.935
        aliney = Val(priceSetup0.TOPaline0) * 3.935

        ' Bar width is limited to 1..4 (default 2) and the narrow bar is 6 times it, e.g. 3 gives
        ' 18; any exception from the barcode control is swallowed so the rest of the layout still
        ' runs.
        Try
            If Val(BarWidthBox.Text) < 1 Or Val(BarWidthBox.Text) > 4 Then BarWidthBox.Text = "2"
            bcodeBox.NarrowBarWidth = CInt(6 * Val(BarWidthBox.Text))
        Catch
        End Try

        ' The note line gets " / catalog number" appended only when catlogCk is set, e.g. note
        ' "sale" and catalog "AB12" give "Sale / AB12" after BCaseF.
        If catlogCk.Checked Then
            noteLabel.Text = BCaseF(Trim(noteBox.Text), 0, 0) + " / " + Trim(bartemp0(listnum).catalogNum0)
        Else
            noteLabel.Text = BCaseF(Trim(noteBox.Text), 0, 0) + " "
        End If
        BusNameLabel.Text = BCaseF(Trim(HEAD0(1).textdata0), 0, 0)
        ' The part number of the current row is what the barcode encodes.
        bcodeBox.TextToEncode = Trim(bartemp0(listnum).partnum0)
        ' The ex-tax price is the retail price minus what GetTaxF returns for this row, shown with
        ' the CY prefix, up to four decimals and an " ex" suffix.
        If extaxCk.Checked Then
            Dim extaxprice As Decimal
            extaxprice = Val(bartemp0(listnum).Retail0)

            extaxprice = (extaxprice - GetTaxF(Val(bartemp0(listnum).cost0), Val(bartemp0(listnum).Retail0), Val(bartemp0(listnum).tax0), Val(bartemp0(listnum).TaxBeforMarkup0)))
            PriceLabel.Text = Format(extaxprice, CY + "0.00##") + " ex"
        Else
            ' The "C" format uses the current culture's currency symbol and decimals.
            PriceLabel.Text = Format(Val(bartemp0(listnum).Retail0), "C")
        End If


        If binCk.Checked Then
            DescripionLabel.Text = Trim(bartemp0(listnum).partname0) + " # " + Trim(bartemp0(listnum).bin0)
        Else
            DescripionLabel.Text = Trim(bartemp0(listnum).partname0)
        End If


        ' The description spans the sticker width less both margins, e.g. width 50, margins 2 and
        ' 3 give 3.935 × 45 ≈ 177 pixels.
        DescripionLabel.Width = 3.935 * (Val(WidthBox.Text) - Val(leftMarginBox.Text) - Val(RightMarginBox.Text))
        ' Label height is three times the chosen font size.
        DescripionLabel.Height = Val(DescriptionCombo.Text) * 3
        ' Bar height is limited to 2..15 (default 8); 8 gives 8 × 3.935 × 13 ≈ 409 for BarHeight.
        If Val(barHeightBox.Text) < 2 Or Val(barHeightBox.Text) > 15 Then barHeightBox.Text = "8"
        bcodeBox.BarHeight = CInt(Val(barHeightBox.Text) * 3.935 * 13)
        If Val(NumColumnsBox.Text) < 1 Or Val(NumColumnsBox.Text) > 5 Then NumColumnsBox.Text = "2"
        NumColumns = Val(NumColumnsBox.Text)
        ' Page offsets are the scaled page top and left less the alignment offsets read at the
        ' start.
        stkPageTop = CInt(Val(pagealineBox.Text) * 3.935) - aliney
        stkPageLeft = CInt(Val(LeftpageBox.Text) * 3.935) - alinex
        ' VgapBox is the sticker height: below 10 it is reset to 25.4, above 60 it is cut to 60;
        ' 25.4 gives stkHeight ≈ 99.95.
        If Val(VgapBox.Text) < 10 Then VgapBox.Text = "25.4"
        If Val(VgapBox.Text) > 60 Then VgapBox.Text = "60"
        stickerPanel.Height = Val(VgapBox.Text) * 3.935
        stkHeight = Val(VgapBox.Text) * 3.935
        ' Sticker width is held to 20..105, which keeps stkWidth between about 79 and 413.
        If Val(WidthBox.Text) < 20 Then WidthBox.Text = "20"
        If Val(WidthBox.Text) > 105 Then WidthBox.Text = "105"
        stickerPanel.Width = Val(WidthBox.Text) * 3.935
        stkWidth = Val(WidthBox.Text) * 3.935
        LeftMargin = Val(leftMarginBox.Text) * 3.935
        rightMargin = Val(RightMarginBox.Text) * 3.935

        stkPageLenAdj = Val(pagelenBox.Text) * 3.935

        ' These checkboxes mean hide, so a checked box makes its label invisible.
        If bnoteCk.Checked Then noteLabel.Visible = False Else noteLabel.Visible = True
        If bNameCk.Checked Then BusNameLabel.Visible = False Else BusNameLabel.Visible = True
        If PriceCk.Checked Then PriceLabel.Visible = False Else PriceLabel.Visible = True
        If DescripCk.Checked Then DescripionLabel.Visible = False Else DescripionLabel.Visible = True
        ' Setting the check digit is wrapped because the control may refuse it; the checkbox is
        ' then set from the control so it shows the value actually in force.
        Try
            bcodeBox.AddCheckDigit = addchecksumCk.Checked
        Catch
        End Try
        Try
            bcodeBox.AddCheckDigitToText = bcodeBox.AddCheckDigit
        Catch
        End Try
        addchecksumCk.Checked = bcodeBox.AddCheckDigit
        ' Maximums follow the sticker height so no spinner can place an item below the bottom;
        ' lowering Maximum also pulls a larger Value down to it.
        NoteUpDown.Maximum = stkHeight - 1
        BNameUpDown.Maximum = stkHeight - 1
        barcodeUpDown.Maximum = stkHeight - 1
        PriceUpDown.Maximum = stkHeight - 1
        DescriptionUpDown.Maximum = stkHeight - 1


        amountBox.Text = Trim(bartemp0(listnum).Stock0)


        ' Spinner values count up from the sticker bottom, so top = stkHeight − value; a value
        ' outside 12..stkHeight−1 is reset to stkHeight−1, which puts the note at the very top.
        ' Changing the value raises ValueChanged, which re-enters setsetings once with the
        ' corrected value.
        If (stkHeight - NoteUpDown.Value < 1) Or (stkHeight - NoteUpDown.Value > (stkHeight - 12)) Then NoteUpDown.Value = stkHeight - 1
        notetop = stkHeight - NoteUpDown.Value
        noteLabel.Top = notetop - 2

        If (stkHeight - BNameUpDown.Value < 1) Or (stkHeight - BNameUpDown.Value > (stkHeight - 12)) Then BNameUpDown.Value = stkHeight - 1
        BusNameTop = stkHeight - BNameUpDown.Value
        BusNameLabel.Top = BusNameTop - 2

        ' The barcode default is value stkHeight−14, which places it 14 pixels from the top.
        If (stkHeight - barcodeUpDown.Value < 1) Or (stkHeight - barcodeUpDown.Value > (stkHeight - 12)) Then barcodeUpDown.Value = stkHeight - 14
        BarcodeTop = stkHeight - barcodeUpDown.Value
        PictureBox1.Top = BarcodeTop - 2

        ' The price default puts it 67 pixels down when the sticker is tall enough, e.g. stkHeight
        ' 99.95 gives value 32.95 and top 67; on a shorter sticker value 12 puts it 12 pixels
        ' above the bottom.
        If (stkHeight - PriceUpDown.Value < 1) Or (stkHeight - PriceUpDown.Value > (stkHeight - 12)) Then
            If (stkHeight - 12) > 67 Then
                PriceUpDown.Value = stkHeight - 67
            Else
                PriceUpDown.Value = 12
            End If
        End If
        PriceTop = stkHeight - PriceUpDown.Value
        PriceLabel.Top = PriceTop - 2
        ' The description default value 14 puts it 14 pixels above the bottom of the sticker.
        If (stkHeight - DescriptionUpDown.Value < 1) Or (stkHeight - DescriptionUpDown.Value > (stkHeight - 12)) Then DescriptionUpDown.Value = 14
        DescriptionTop = stkHeight - DescriptionUpDown.Value
        DescripionLabel.Top = DescriptionTop - 2

        ' Font sizes are held to 6..20; the note, business name and description default to 8 and
        ' the price to 12.
        If Val(noteFontcombo.Text) < 6 Or Val(noteFontcombo.Text) > 20 Then noteFontcombo.Text = "8"
        noteLabel.Font = New Font("Times new Roman", CInt(Val(noteFontcombo.Text)))
        If Val(bNameCombo.Text) < 6 Or Val(bNameCombo.Text) > 20 Then bNameCombo.Text = "8"
        BusNameLabel.Font = New Font("Times new Roman", CInt(Val(bNameCombo.Text)))
        If Val(PriceCombo.Text) < 6 Or Val(PriceCombo.Text) > 20 Then PriceCombo.Text = "12"
        PriceLabel.Font = New Font("Arial", CInt(Val(PriceCombo.Text)))
        If Val(DescriptionCombo.Text) < 6 Or Val(DescriptionCombo.Text) > 20 Then DescriptionCombo.Text = "8"
        DescripionLabel.Font = New Font("Times new Roman", CInt(Val(DescriptionCombo.Text)))
        LeftMargin = Val(leftMarginBox.Text) * 3.935
        rightMargin = Val(RightMarginBox.Text) * 3.935
        ' Right-justifying uses the label's current width, so it depends on the text and font set
        ' above; e.g. stkWidth 196.75, label width 60 and right margin 11.8 give a left of 124.95.
        If priceRightJustCk.Checked Then
            PriceLeft = stkWidth - (PriceLabel.Size.Width + rightMargin)
        Else
            PriceLeft = LeftMargin
        End If

        PriceLabel.Left = PriceLeft
        DescripionLabel.Left = LeftMargin
        noteLabel.Left = LeftMargin
        BusNameLabel.Left = LeftMargin
        PictureBox1.Left = LeftMargin + 5
        ' Refresh raises the picture box's Paint event, which redraws the barcode image.
        PictureBox1.Refresh()
    End Sub


    ''' <summary>
    ''' Stores each layout value in priceSetup0 as a string and writes the record to a file named
    ''' for this computer; PadRight only pads, so longer entries are kept whole.
    ''' </summary>
    Private Sub SaveBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveBut.Click
        priceSetup0.Vgap0 = Trim(VgapBox.Text).PadRight(5)
        priceSetup0.stkWidth0 = Trim(WidthBox.Text).PadRight(5)
        priceSetup0.colAcross0 = Trim(NumColumnsBox.Text)
        priceSetup0.pagetop0 = Trim(pagealineBox.Text).PadRight(3)
        priceSetup0.pageleft0 = Trim(LeftpageBox.Text).PadRight(3)
        ' The symbology is stored as the combo's index, so it must match the order used in the
        ' SelectedIndexChanged mapping; with nothing selected this stores "-1".
        priceSetup0.barcodeType0 = ComboBox_Symbology.SelectedIndex.ToString.PadRight(2)
        priceSetup0.BarWidth0 = Trim(BarWidthBox.Text).PadRight(2)
        priceSetup0.Barcodeheight0 = Trim(barHeightBox.Text).PadRight(2)

        priceSetup0.NoteOnBarcode0 = Trim(noteBox.Text)
        ' Every checkbox is stored as "1" when checked and "0" when not.
        If binCk.Checked Then priceSetup0.AddBin0 = "1" Else priceSetup0.AddBin0 = "0"
        If catlogCk.Checked Then priceSetup0.catOnBarcode0 = "1" Else priceSetup0.catOnBarcode0 = "0"
        If bnoteCk.Checked Then priceSetup0.hidenote0 = "1" Else priceSetup0.hidenote0 = "0"
        If bNameCk.Checked Then priceSetup0.ShowBusName0 = "1" Else priceSetup0.ShowBusName0 = "0"
        If PriceCk.Checked Then priceSetup0.showPrice0 = "1" Else priceSetup0.showPrice0 = "0"
        If DescripCk.Checked Then priceSetup0.showDescription0 = "1" Else priceSetup0.showDescription0 = "0"
        If priceRightJustCk.Checked Then priceSetup0.priceRightJust0 = "1" Else priceSetup0.priceRightJust0 = "0"
        If addchecksumCk.Checked Then priceSetup0.Addchecksum0 = "1" Else priceSetup0.Addchecksum0 = "0"
        If extaxCk.Checked Then priceSetup0.priceextax0 = "1" Else priceSetup0.priceextax0 = "0"


        priceSetup0.LeftMargin0 = Trim(leftMarginBox.Text).PadRight(3)
        priceSetup0.RightMargin0 = Trim(RightMarginBox.Text).PadRight(3)
        ' Item positions are stored as the spinner values, the distance up from the sticker
        ' bottom, not as label tops.
        priceSetup0.TopBNote0 = NoteUpDown.Value.ToString.PadRight(4)

        priceSetup0.TopBusName0 = BNameUpDown.Value.ToString.PadRight(4)
        priceSetup0.TopBarcode0 = barcodeUpDown.Value.ToString.PadRight(4)
        priceSetup0.TopPrice0 = PriceUpDown.Value.ToString.PadRight(4)
        priceSetup0.TopDescription0 = DescriptionUpDown.Value.ToString.PadRight(4)

        priceSetup0.fontBNote0 = Trim(noteFontcombo.Text).PadRight(2)

        priceSetup0.fontBusName0 = Trim(bNameCombo.Text).PadRight(2)
        priceSetup0.fontPrice0 = Trim(PriceCombo.Text).PadRight(2)
        priceSetup0.fontDescription0 = Trim(DescriptionCombo.Text).PadRight(2)
        priceSetup0.PageLenAdj0 = Trim(pagelenBox.Text).PadRight(3)

        ' Val turns a non-numeric entry into 0, so this field always holds a number.
        priceSetup0.lcfmod0 = Val(lcfBox.Text).ToString()
        Dim filename As String = "StkSetup" & computer & ".fil"
        saveone(filename, 0, 1, 27, priceSetupln)

    End Sub


    ''' <summary>
    ''' Maps the combo index to a barcode symbology and refreshes the preview; the case order must
    ''' match the combo items and the saved barcodeType0, and any other index falls back to Code39.
    ''' </summary>
    Private Sub ComboBox_Symbology_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Symbology.SelectedIndexChanged
        Dim Symbology As Symbology
        Select Case ComboBox_Symbology.SelectedIndex
            Case 0 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code39
            Case 1 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code11
            Case 2 : [Symbology] = Global.EaseSoftBarcode.Symbology.Codabar
            Case 3 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code93
            Case 4 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code128_Auto
            Case 5 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code128_A
            Case 6 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code128_B
            Case 7 : [Symbology] = Global.EaseSoftBarcode.Symbology.Code128_C
            Case 8 : [Symbology] = Global.EaseSoftBarcode.Symbology.UPCA
            Case 9 : [Symbology] = Global.EaseSoftBarcode.Symbology.UPCE
            Case 10 : [Symbology] = Global.EaseSoftBarcode.Symbology.EAN13
            Case 11 : [Symbology] = Global.EaseSoftBarcode.Symbology.EAN8
            Case 12 : [Symbology] = Global.EaseSoftBarcode.Symbology.HIBC
            Case Else
                [Symbology] = Global.EaseSoftBarcode.Symbology.Code39
        End Select
        bcodeBox.SymbologyID = [Symbology]
        setsetings()
    End Sub

    ''' <summary>
    ''' One handler for the change and leave events of the layout controls, so any edit redraws the
    ''' preview. Because BarWidthBox.TextChanged is included, each keystroke is checked at once:
    ''' typing 5 is replaced by 2 straight away.
    ''' </summary>
    Private Sub BarWidthBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNameUpDown.ValueChanged, barcodeUpDown.ValueChanged, PriceUpDown.ValueChanged, DescriptionUpDown.ValueChanged, catlogCk.CheckedChanged, bnoteCk.CheckedChanged, bNameCk.CheckedChanged, PriceCk.CheckedChanged, DescripCk.CheckedChanged, priceRightJustCk.CheckedChanged, extaxCk.CheckedChanged, addchecksumCk.CheckedChanged, LeftpageBox.Leave, pagealineBox.Leave, leftMarginBox.Leave, RightMarginBox.Leave, pagelenBox.Leave, VgapBox.Leave, WidthBox.Leave, NumColumnsBox.Leave, noteFontcombo.Leave, noteFontcombo.SelectedIndexChanged, barHeightBox.Leave, NoteUpDown.ValueChanged, bNameCombo.Leave, bNameCombo.SelectedIndexChanged, PriceCombo.Leave, PriceCombo.SelectedIndexChanged, DescriptionCombo.Leave, DescriptionCombo.SelectedIndexChanged, BarWidthBox.Leave, BarWidthBox.TextChanged, _
    binCk.CheckedChanged, noteBox.Leave, noteBox.TextChanged, BNameUpDown.Leave, DescripCk.Leave, DescriptionUpDown.Leave, NoteUpDown.Leave, PriceCk.Leave, PriceUpDown.Leave, addchecksumCk.Leave, bNameCk.Leave, barcodeUpDown.Leave, bnoteCk.Leave, catlogCk.Leave, extaxCk.Leave, priceRightJustCk.Leave, showboxCk.Leave
        setsetings()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' The barcode image is always stretched into a fixed 232 by 128 area at (1,1), whatever
        ' bar height was set.
        e.Graphics.DrawImage(bcodeBox.Picture, 1, 1, 232, 128)

    End Sub

    ''' <summary>
    ''' Prints the queued stickers through listForm, with the saved sticker printer swapped in only
    ''' for the length of the print.
    ''' </summary>
    Public Sub PrintBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBut.Click
        landPort = 0
        doctype = 15
        ' The start row is taken once and the box reset to 1, so the next print starts at row 1
        ' unless it is changed again.
        startrow = Val(StartRowBox.Text)
        StartRowBox.Text = "1"
        Dim Ostring As String

        Ostring = listForm.PrintDocument1.PrinterSettings.PrinterName
        ' A name holding a null character is blanked, and only names longer than two characters
        ' are used; otherwise the current printer is kept.
        If InStr(Trim(priceSetup0.docketName0), Chr(0)) > 0 Then priceSetup0.docketName0 = " "
        If Len(Trim(priceSetup0.docketName0)) > 2 Then
            listForm.PrintDocument1.PrinterSettings.PrinterName = Trim(priceSetup0.docketName0)
        Else
            listForm.PrintDocument1.PrinterSettings.PrinterName = Trim(Ostring)
        End If


        listForm.printtype()
        amountBox.BackColor = Color.White
        seqcountbox.BackColor = Color.White
        ' The printer in use before this print is always put back afterwards.
        listForm.PrintDocument1.PrinterSettings.PrinterName = Trim(Ostring)
        ' A DialogResult as well as Hide lets Mono enable the sticker list again.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' Closing with nothing queued shrinks barcode0 to one element; queued stickers are kept
        ' for a later print.
        If stickercount = 0 Then ReDim barcode0(0)
        Me.DialogResult = DialogResult.OK
        Me.Hide()


    End Sub

    Private Sub newexitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newexitbut.Click
        texitbut_Click(sender, e)
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("stbarcod.htm")
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        Me.Height = 600
        Me.Width = 934
    End Sub

    Private Sub loadlastsaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadlastsaveBut.Click
        loadfile()
    End Sub

    Private Sub newexitbut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Symbology.MouseEnter, ComboBox_Symbology.Enter, LeftpageBox.MouseEnter, LeftpageBox.Enter, pagealineBox.MouseEnter, pagealineBox.Enter, NumColumnsBox.MouseEnter, NumColumnsBox.Enter, BarWidthBox.MouseEnter, BarWidthBox.Enter, VgapBox.MouseEnter, VgapBox.Enter, amountBox.MouseEnter, StartRowBox.MouseEnter, StartRowBox.Enter, newexitbut.Enter, newexitbut.MouseEnter, AddToPrintBut.MouseEnter, AddToPrintBut.Enter, PrintBut.MouseEnter, PrintBut.Enter, stickerPanel.MouseEnter, PriceCk.MouseEnter, DescripCk.MouseEnter, bNameCk.MouseEnter, WidthBox.MouseEnter, WidthBox.Enter, SaveBut.Enter, SaveBut.MouseEnter, barHeightBox.MouseEnter, barHeightBox.Enter, BNameUpDown.Move, PriceUpDown.Move, DescriptionUpDown.Move, bNameCombo.MouseEnter, bNameCombo.Enter, PriceCombo.MouseEnter, PriceCombo.Enter, DescriptionCombo.MouseEnter, DescriptionCombo.Enter, barcodeUpDown.Move, priceRightJustCk.MouseEnter, helpBut.MouseEnter, helpBut.Enter, tmaxbut.MouseEnter, tmaxbut.Enter, texitbut.MouseEnter, texitbut.Enter, Tminbut.MouseEnter, Tminbut.Enter, addchecksumCk.MouseEnter, loadlastsaveBut.MouseEnter, loadlastsaveBut.Enter, seqPartNumBox.MouseEnter, seqPartNumBox.Enter, SeqDescripBox.MouseEnter, SeqPriceBox.MouseEnter, SeqPriceBox.Enter, seqcountbox.MouseEnter, addseqBut.MouseEnter, addseqBut.Enter, clearBut.MouseEnter, clearBut.Enter, showboxCk.MouseEnter, leftMarginBox.MouseEnter, leftMarginBox.Enter, RightMarginBox.MouseEnter, RightMarginBox.Enter, pendingLabel.MouseEnter, pagelenBox.MouseEnter, pagelenBox.Enter, extaxCk.MouseEnter, noteBox.MouseEnter, noteBox.Enter, NoteUpDown.Move, noteFontcombo.MouseEnter, noteFontcombo.Enter, bnoteCk.MouseEnter, catlogCk.MouseEnter, _
    Button1.MouseEnter, Label9.MouseEnter, Label15.MouseEnter, Label16.MouseEnter, Label17.MouseEnter, BNameUpDown.Enter, DescripCk.Enter, DescriptionUpDown.Enter, NoteUpDown.Enter, PriceCk.Enter, PriceUpDown.Enter, SeqDescripBox.Enter, addchecksumCk.Enter, bNameCk.Enter, barcodeUpDown.Enter, bnoteCk.Enter, catlogCk.Enter, extaxCk.Enter, priceRightJustCk.Enter, showboxCk.Enter
        ' Each control's Tag holds its help text, read through late binding on sender.
        helpbox.Text = sender.tag
    End Sub


    ''' <summary>
    ''' Adds stickers with rising numeric part numbers. The checks run in order: total would pass
    ''' 1000, count outside 1..1000, start number below 1.
    ''' </summary>
    Private Sub addseqBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addseqBut.Click
        If stickercount + Val(seqcountbox.Text) > 1000 Then
            MsgBox("Number of stickers is over 1000 Do a print to clear print list", vbCritical)
            Exit Sub
        End If

        If Val(seqcountbox.Text) < 1 Or Val(seqcountbox.Text) > 1000 Then
            MsgBox("Number of stickers to print is 0 OR > 1000", vbCritical)
            Exit Sub
        End If

        Dim seqnum As Decimal
        seqnum = Val(seqPartNumBox.Text)
        If seqnum < 1 Then
            MsgBox("Sequential Barcode Number not valid.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The array is sized to 1001 only when the queue is empty, so earlier entries survive;
        ' slot 0 is unused and entries run 1..stickercount.
        If stickercount = 0 Then ReDim barcode0(1000)

        ' The sound plays unless soundoff0 is "1".
        If priceSetup0.soundoff0 <> "1" Then
            Dim Player As New System.Media.SoundPlayer("posdone.wav")
            Player.Play()
        End If


        ' Start 500 with count 3 gives part numbers 500, 501 and 502; a fractional start such as
        ' 500.5 goes on in steps of one as 500.5, 501.5.
        For I = 1 To Val(seqcountbox.Text)
            stickercount += 1
            barcode0(stickercount).Bpartnum0 = seqnum.ToString
            barcode0(stickercount).Bpartname0 = BCaseF(Trim(SeqDescripBox.Text), 0, 0)
            barcode0(stickercount).BRetail0 = Trim(SeqPriceBox.Text)
            barcode0(stickercount).Bwhole0 = " "
            seqnum += 1
        Next
        pendingLabel.Text = stickercount
        ' Yellow marks that stickers were added; entering the box or printing turns it white
        ' again.
        seqcountbox.BackColor = Color.Yellow

    End Sub

    ''' <summary>
    ''' Empties the queue; barcode0 is resized to one element and is sized to 1001 again on the next
    ''' add.
    ''' </summary>
    Private Sub clearBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearBut.Click
        stickercount = 0
        ReDim barcode0(0)
        pendingLabel.Text = stickercount
        amountBox.BackColor = Color.White
        seqcountbox.BackColor = Color.White
    End Sub

    Public Sub AddToPrintBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToPrintBut.Click
        ' The copies are each selected row's quantity (Stock0), so their total is checked.
        Dim amount As Integer = 0
        ' Each selected row adds its Stock0 copies, e.g. rows with stock 3 and 2 give 5.
        For Each J In barListForm.barList.SelectedIndices
            amount += Val(bartemp0(J + 1).Stock0)
        Next
        ' Unlike the sequence add, the per-request limit is checked before the total limit.
        If amount < 1 Or amount > 1000 Then
            MsgBox("Number of stickers to print is 0 OR > 1000", vbCritical)
            Exit Sub
        End If
        If stickercount + amount > 1000 Then
            MsgBox("Number of stickers is over 1000 Do a print to clear print list", vbCritical)
            Exit Sub
        End If
        If priceSetup0.soundoff0 <> "1" Then
            Dim Player As New System.Media.SoundPlayer("posdone.wav")
            Player.Play()
        End If

        If stickercount = 0 Then ReDim barcode0(1000)

        ' Each row is written Stock0 times in a row, so copies of one part sit next to each other
        ' in the queue.
        For Each J In barListForm.barList.SelectedIndices


            ' List indices start at 0 while bartemp0 starts at 1, hence J + 1.
            For I = 1 To Val(bartemp0(J + 1).Stock0)
                stickercount += 1
                barcode0(stickercount).Bpartnum0 = Trim(bartemp0(J + 1).partnum0)
                If binCk.Checked Then
                    barcode0(stickercount).Bpartname0 = Trim(bartemp0(J + 1).partname0) + " # " + Trim(bartemp0(J + 1).bin0)
                Else
                    barcode0(stickercount).Bpartname0 = Trim(bartemp0(J + 1).partname0)
                End If
                ' The queued price has no currency symbol: ex-tax keeps up to four decimals, while
                ' the normal price is cut to two.
                If extaxCk.Checked Then
                    Dim extaxprice As Decimal
                    extaxprice = Val(bartemp0(J + 1).Retail0)
                    extaxprice = (extaxprice - GetTaxF(Val(bartemp0(J + 1).cost0), Val(bartemp0(J + 1).Retail0), Val(bartemp0(J + 1).tax0), Val(bartemp0(J + 1).TaxBeforMarkup0)))

                    barcode0(stickercount).BRetail0 = Format(extaxprice, "0.00##")
                Else
                    barcode0(stickercount).BRetail0 = Format(Val(bartemp0(J + 1).Retail0), "0.00")
                End If
                ' A hidden note is stored as an empty string so nothing prints for it.
                If bnoteCk.Checked Then
                    barcode0(stickercount).Bnote0 = ""
                Else
                    If catlogCk.Checked Then
                        barcode0(stickercount).Bnote0 = BCaseF(Trim(noteBox.Text), 0, 0) + " / " + Trim(bartemp0(J + 1).catalogNum0)
                    Else
                        barcode0(stickercount).Bnote0 = BCaseF(Trim(noteBox.Text), 0, 0)
                    End If
                End If

                ' Wholesale, bulk and trade prices are queued to two decimals as well.
                barcode0(stickercount).Bwhole0 = Format(Val(bartemp0(J + 1).wholeSale0), "0.00")
                barcode0(stickercount).Bbulk0 = Format(Val(bartemp0(J + 1).Bulk0), "0.00")
                barcode0(stickercount).Btrade0 = Format(Val(bartemp0(J + 1).Trade0), "0.00")
            Next I

        Next
        pendingLabel.Text = stickercount
        amountBox.BackColor = Color.Yellow
    End Sub

    Private Sub amountBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles amountBox.Enter
        amountBox.BackColor = Color.White
    End Sub

    Private Sub seqcountbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles seqcountbox.Enter
        seqcountbox.BackColor = Color.White
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The chosen printer is kept as the sticker printer and saved with the layout; the
        ' printer of the other printing is put back.
        Dim Ostring As String = listForm.PrintDocument1.PrinterSettings.PrinterName
        ' The printer choice is kept only when PrinterSetup returns more than zero; SaveBut then
        ' writes it along with the whole current layout.
        If PrinterSetup(listForm.PrintDocument1, True, False, System.Drawing.Printing.PaperKind.A4, 1) > 0 Then
            priceSetup0.docketName0 = listForm.PrintDocument1.PrinterSettings.PrinterName
            SaveBut_Click(sender, e)
        End If
        listForm.PrintDocument1.PrinterSettings.PrinterName = Ostring
    End Sub

    ''' <summary>
    ''' Escape acts as the exit button and F1 opens help; suppressing the key stops it reaching the
    ''' focused control.
    ''' </summary>
    Private Sub barcodeForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            texitbut_Click(0, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub BarWidthBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BarWidthBox.KeyDown, ComboBox_Symbology.KeyDown, LeftpageBox.KeyDown, pagealineBox.KeyDown, NumColumnsBox.KeyDown, VgapBox.KeyDown, WidthBox.KeyDown, barHeightBox.KeyDown, _
    leftMarginBox.KeyDown, RightMarginBox.KeyDown, pagelenBox.KeyDown, StartRowBox.KeyDown, amountBox.KeyDown, noteBox.KeyDown, noteFontcombo.KeyDown, bNameCombo.KeyDown, PriceCombo.KeyDown, DescriptionCombo.KeyDown, _
    NoteUpDown.KeyDown, BNameUpDown.KeyDown, barcodeUpDown.KeyDown, PriceUpDown.KeyDown, DescriptionUpDown.KeyDown, bnoteCk.KeyDown, catlogCk.KeyDown, bNameCk.KeyDown, PriceCk.KeyDown, DescripCk.KeyDown, _
    priceRightJustCk.KeyDown, addchecksumCk.KeyDown, extaxCk.KeyDown, showboxCk.KeyDown, seqPartNumBox.KeyDown, SeqDescripBox.KeyDown, SeqPriceBox.KeyDown, seqcountbox.KeyDown
        ' Enter moves on in tab order; leaving the box updates the preview.
        If e.KeyData = Keys.Enter Then
            ' Moves forward through tab stops, into nested containers, wrapping after the last
            ' control.
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub


End Class
