' Fills the barcode sticker layout controls when the form is shown. On first show, loadfile reads
' this computer's sticker setup record into priceSetup0 and copies its fields into the form's
' boxes, check boxes, up-down controls and font combos. It then sets settingsLoaded so later shows
' skip the file read. Every show resets the start row to 1 and calls setsetings.
Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form

    Private Sub barcodeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CurDir() & "\" & " Orders - " & bizName
        startrow = 1
    End Sub

    Private Sub newexitbut_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles newexitbut.VisibleChanged
        If Me.Visible = True Then
            ' loadfile sets settingsLoaded to 1, so the setup file is read only on the first show.
            If settingsLoaded = 0 Then
                loadfile()
            End If

            StartRowBox.Text = ("1")
            setsetings()
            ' ReDim without Preserve drops any earlier contents and gives 1001 slots, 0 to 1000.
            If stickercount = 0 Then ReDim barcode0(1000)
        End If
        Exit Sub
    End Sub

    Sub loadfile()
        ' Any failing step, such as a missing file or an out-of-range value, is skipped and the
        ' rest still run.
        On Error Resume Next
        ' The computer name is part of the file name, so each machine keeps its own setup.
        Dim sfile As String = "StkSetup" & computer & ".fil"
        loadone(sfile, 0, 1, 27, priceSetupln)
        settingsLoaded = 1
        ' Val gives 0 for blank or non-numeric text, so such a value selects the first symbology.
        Dim ixx As Integer = Val(priceSetup0.barcodeType0)
        ComboBox_Symbology.SelectedIndex = ixx
        BarWidthBox.Text = Trim(priceSetup0.BarWidth0)
        barHeightBox.Text = Trim(priceSetup0.Barcodeheight0)
        pagealineBox.Text = Val(priceSetup0.pagetop0).ToString
        LeftpageBox.Text = Val(priceSetup0.pageleft0).ToString
        VgapBox.Text = Trim(priceSetup0.Vgap0)
        WidthBox.Text = Trim(priceSetup0.stkWidth0)
        NumColumnsBox.Text = Trim(priceSetup0.colAcross0)
        ' A flag checks its box only when its stored text reads as exactly 1.
        binCk.Checked = Val(priceSetup0.AddBin0) = 1
        bnoteCk.Checked = Val(priceSetup0.hidenote0) = 1
        catlogCk.Checked = Val(priceSetup0.catOnBarcode0) = 1
        bNameCk.Checked = Val(priceSetup0.ShowBusName0) = 1
        PriceCk.Checked = Val(priceSetup0.showPrice0) = 1
        DescripCk.Checked = Val(priceSetup0.showDescription0) = 1
        priceRightJustCk.Checked = Val(priceSetup0.priceRightJust0) = 1
        addchecksumCk.Checked = Val(priceSetup0.Addchecksum0) = 1
        extaxCk.Checked = Val(priceSetup0.priceextax0) = 1
        leftMarginBox.Text = Val(priceSetup0.LeftMargin0).ToString
        RightMarginBox.Text = Val(priceSetup0.RightMargin0).ToString
        noteBox.Text = Trim(priceSetup0.NoteOnBarcode0)
        ' The maxima are raised before the values are set, because a NumericUpDown rejects values
        ' above its default maximum of 100.
        NoteUpDown.Maximum = 160
        BNameUpDown.Maximum = 160
        barcodeUpDown.Maximum = 160
        PriceUpDown.Maximum = 160
        DescriptionUpDown.Maximum = 160
        NoteUpDown.Value = CInt(Val(priceSetup0.TopBNote0))
        BNameUpDown.Value = CInt(Val(priceSetup0.TopBusName0))
        barcodeUpDown.Value = CInt(Val(priceSetup0.TopBarcode0))
        PriceUpDown.Value = CInt(Val(priceSetup0.TopPrice0))
        DescriptionUpDown.Value = CInt(Val(priceSetup0.TopDescription0))
        ' A blank page length adjustment becomes -10 and is also written back into priceSetup0.
        If Trim(priceSetup0.PageLenAdj0) = "" Then priceSetup0.PageLenAdj0 = "-10"
        pagelenBox.Text = Trim(priceSetup0.PageLenAdj0)
        noteFontcombo.Text = Trim(priceSetup0.fontBNote0)
        bNameCombo.Text = Trim(priceSetup0.fontBusName0)
        PriceCombo.Text = Trim(priceSetup0.fontPrice0)
        DescriptionCombo.Text = Trim(priceSetup0.fontDescription0)

        lcfBox.Text = Val(priceSetup0.lcfmod0).ToString
        setsetings()
    End Sub

End Class
