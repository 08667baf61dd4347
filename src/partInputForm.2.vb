' Fills a part-editing form from the shared record partrec0 each time the form is shown, after the
' load handler has set the title and docked the main panel. The visibility handler copies stock,
' prices, link, flags, supplier, category, note and picture fields into controls, computing markup
' and tax per price tier through GetMarkupF and GetTaxF. It also rewrites a few record fields in
' place: the link record number, the add-value flag and the category. Shared values such as
' partnew, partrecnum, setToQut and custendi are read here but set elsewhere.
Imports Microsoft.Office.Interop
Imports RareFind.DigitalDocumentCreation


Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    Private Sub partinputform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title joins the current working directory with bizName.
        Me.Text = CurDir() & "\ Orders - " & bizName

        mainpanel.Dock = DockStyle.Fill
        mainpanel.Enabled = True
        savenote.Top = 139
        savenote.Left = 191
    End Sub
    Private Sub partinputform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The event also fires when the form hides, so controls are only refilled on becoming
        ' visible.
        If Me.Visible = False Then Exit Sub
        Me.Width = 768
        Me.Height = 700

        ' Docbut is highlighted only when Documents0 parses to a nonzero number.
        If Val(partrec0.Documents0) <> 0 Then
            Docbut.BackColor = Color.DeepSkyBlue
        Else
            Docbut.BackColor = Color.Transparent
        End If
        ' When partnew is 1 the stock box is blanked and the order counts show zero, ignoring the
        ' record's values. Otherwise the title shows the record number.
        If partnew = 1 Then
            topLabel.Text = "New Part "
            Stockbox.Text = " "
            OnOrderBox.Text = "0"
            bOrdBox.Text = "0"
        Else
            topLabel.Text = "Change Part  " & partrecnum.ToString
            Stockbox.Text = Val(partrec0.Stock0).ToString
            OnOrderBox.Text = Trim(partrec0.OnOrder0)
            bOrdBox.Text = Trim(partrec0.backord0)
        End If

        ' When setToQut is 2 the quantity box increases stock, and when it is 3 or more it
        ' replaces stock. At 1 or below the box stays disabled. A sound plays unless Osoundoff0 is
        ' "1", and Timer1 starts at 200 ms.
        If setToQut > 1 Then
            addQutBox.BackColor = Color.White
            addQutBox.Enabled = True
            addQutBox.Text = " "
            addQutBox.Focus()
            instocklabel.Enabled = True
            If setToQut = 2 Then
                instocklabel.Text = "Increase Stock By"
            Else
                instocklabel.Text = "Change Stock To"
            End If
            If CompSetup0.Osoundoff0 <> "1" Then
                Dim my_wav As New System.Media.SoundPlayer("posQut.wav")
                my_wav.Play()
            End If
            Timer1.Interval = 200
            Timer1.Enabled = True
        Else
            addQutBox.BackColor = RGB(220, 240, 190)
            addQutBox.Enabled = False
            instocklabel.Enabled = False
        End If

        PartBox.Text = Trim(partrec0.partnum0)
        Catologbox.Text = Trim(partrec0.catalogNum0)
        groupComboBox.Text = Trim(partrec0.groupNam0)
        Desbox.Text = Trim(partrec0.partname0)
        ' A blank link part number forces the link record number to spaces, so Val gives 0 and the
        ' link name label is cleared below.
        If Trim(partrec0.LinkPartNum0) = "" Then partrec0.LinkPartrecnum0 = "     "
        ' The link name is looked up in part0 by record number, and only while PartBox is enabled.
        If Val(partrec0.LinkPartrecnum0) > 0 And PartBox.Enabled = True Then
            linknameLabel.Text = Trim(part0(CInt(Val(partrec0.LinkPartrecnum0))).partname0)
        Else
            linknameLabel.Text = ""
        End If
        LinkPartnumBox.Text = Trim(partrec0.LinkPartNum0)
        LinkQtyBox.Text = Trim(partrec0.LinkPartQut0)
        LinkrecnumBox.Text = Trim(partrec0.LinkPartrecnum0)
        ' "0.00##" shows two to four decimals: 12.5 gives "12.50" and 1.23456 gives "1.2346".
        buyBox.Text = Format(Val(partrec0.buy0), "0.00##")
        Pricebox.Text = Format(Val(partrec0.cost0), "0.00##")
        Taxbox.Text = Trim(partrec0.tax0)
        ' The second price set is held in these variables rather than shown in controls.
        Buy2 = CDec(Val(partrec0.buy20))
        Price2 = CDec(Val(partrec0.cost20))
        Points2 = CDec(Val(partrec0.RBPoints0))
        wSale2 = CDec(Val(partrec0.wholeSale20))
        bulk2 = CDec(Val(partrec0.bulk20))
        Trade2 = CDec(Val(partrec0.Trade20))
        Retail2 = CDec(Val(partrec0.Retail20))
        pointsBox.Text = Trim(partrec0.Points0)
        WSalebox.Text = Format(Val(partrec0.wholeSale0), "0.00##")
        bulkBox.Text = Format(Val(partrec0.Bulk0), "0.00##")
        Tradebox.Text = Format(Val(partrec0.Trade0), "0.00##")
        Retailbox.Text = Format(Val(partrec0.Retail0), "0.00##")

        ' Markup and tax are computed only for a nonzero cost. With zero cost, every markup and
        ' tax box shows "0".
        If Val(partrec0.cost0) <> 0 Then
            WSalePerBox.Text = Format(GetMarkupF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.wholeSale0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00####")
            BulkPerBox.Text = Format(GetMarkupF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Bulk0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00####")
            TradePerBox.Text = Format(GetMarkupF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Trade0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00####")
            RetailPerBox.Text = Format(GetMarkupF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Retail0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00####")
            Taxwbox.Text = Format(GetTaxF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.wholeSale0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00")
            TaxBBox.Text = Format(GetTaxF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Bulk0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00")
            TaxTBox.Text = Format(GetTaxF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Trade0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00")
            TaxRBox.Text = Format(GetTaxF(CDec(Val(partrec0.cost0)), CDec(Val(partrec0.Retail0)), CDec(Val(partrec0.tax0)), CDec(Val(partrec0.TaxBeforMarkup0))), "0.00")

        Else
            WSalePerBox.Text = "0"
            BulkPerBox.Text = "0"
            TradePerBox.Text = "0"
            RetailPerBox.Text = "0"
            Taxwbox.Text = "0"
            TaxBBox.Text = "0"
            TaxTBox.Text = "0"
            TaxRBox.Text = "0"
        End If
        ' stopCk is 1 while the checkboxes and fields below are filled and is reset to 0
        ' afterwards.
        stopCk = 1
        ' GSTCk is checked when TaxBeforMarkup0 is zero.
        GSTCk.Checked = Val(partrec0.TaxBeforMarkup0) = 0
        RBackNum.Text = Trim(partrec0.RollBackCode0)
        ' A zero rollback code unchecks RollbackCk, but a nonzero code leaves it as it was.
        If Val(RBackNum.Text) = 0 Then
            RollbackCk.CheckState = CheckState.Unchecked
        End If
        dateBox.Text = Trim(partrec0.PartDate0)

        If dateBox.Text = "" Then
            ' An empty date defaults to a two-digit month, a hyphen and the last two digits of the
            ' year, taken by Mid from position 3 of the year string.
            dateBox.Text = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
        End If
        minStkCk.Checked = Val(partrec0.minstk0) = 1

        MustHaveCk.Checked = Val(partrec0.Musthave0) = 1
        AskQutCk.Checked = Val(partrec0.AskQut0) = 1
        AskPriceCk.Checked = Val(partrec0.AskPrice0) = 1
        AskDisCk.Checked = Val(partrec0.AskDiscount0) = 1
        AskCostCk.Checked = Val(partrec0.AskCostAt0) = 1
        Normbox.Text = Trim(partrec0.NormHeld0)
        ReOrderBox.Text = Trim(partrec0.ReOrderAt0)
        PackBox.Text = Trim(partrec0.PerPack0)
        BinBox.Text = Trim(partrec0.bin0)
        ' Any flag other than "N", including blank, is stored back into the record as "Y".
        If Trim(partrec0.AddValInStock0) <> "N" Then
            partrec0.AddValInStock0 = "Y"
        End If
        addvaluebox.Text = Trim(partrec0.AddValInStock0)
        HeightBox.Text = Trim(partrec0.Height0)
        WidthBox.Text = Trim(partrec0.Width0)
        DepthBox.Text = Trim(partrec0.Thick0)
        WeightBox.Text = Trim(partrec0.Weight0)
        BuildCk.Checked = Val(partrec0.Build0) = 1
        DontPrnRetailCk.Checked = Val(partrec0.NoPrint0) = 1
        ' A Hire0 value of 1 checks only HireCk, while 2 or more checks both hire boxes.
        HireCk.Checked = Val(partrec0.Hire0) > 0
        OnHireCk.Checked = Val(partrec0.Hire0) > 1
        TempTagCk.Checked = Val(partrec0.TempTag0) = 1
        stopCk = 0

        supplierbox.Text = Trim(partrec0.SuppAct0)
        ' The supplier name is shown only for account numbers from 1 to custendi. Otherwise the
        ' label holds a single space.
        If Val(partrec0.SuppAct0) > 0 And Val(partrec0.SuppAct0) <= custendi Then
            supLabel.Text = custaray0(CInt(Val(partrec0.SuppAct0))).name0
        Else
            supLabel.Text = " "
        End If

        ' A category outside 101 to 150 is reset to 101 in the record, so the cat0 lookup below
        ' uses an index in that range.
        If Val(partrec0.categoryNum0) < 101 Or Val(partrec0.categoryNum0) > 150 Then
            partrec0.categoryNum0 = "101"
        End If
        Catbox.Text = Trim(partrec0.categoryNum0)
        catLabel.Text = cat0(CInt(Val(partrec0.categoryNum0))).catnam0
        ' A leading "*" on the note checks noteCk and is stripped. A leading "-" is stripped
        ' without checking it. Substring(0, 1) needs the note to have at least one character.
        If partrec0.partnote0.Substring(0, 1) = "*" Then
            noteCk.Checked = True
            NoteBox.Text = Trim(partrec0.partnote0.Substring(1))
        Else
            noteCk.Checked = False
            If partrec0.partnote0.Substring(0, 1) = "-" Then
                NoteBox.Text = Trim(partrec0.partnote0.Substring(1))
            Else
                NoteBox.Text = Trim(partrec0.partnote0)
            End If
        End If

        ' From here on, a runtime error such as a missing image file moves execution to the next
        ' statement instead of being raised.
        On Error Resume Next
        PictureBox.Text = Trim(partrec0.partpict0)
        If Trim(PictureBox.Text) = "" Then
            ' An empty picture name shows white.JPG from NetPath, while a named picture is loaded
            ' from NetPath's Pictures folder.
            Pictureview.ImageLocation = NetPath & "white.JPG"
        Else
            Pictureview.ImageLocation = NetPath & "Pictures" & "\" & Trim(partrec0.partpict0)
        End If
        Pictureview.Load()
    End Sub
End Class
