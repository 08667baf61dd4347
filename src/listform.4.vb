' Runs the invoice list window: column sorting, type-ahead search, totals for all or only the
' selected invoices, window sizing, returning to the calling form, and printing, previewing or
' exporting documents. List row i always corresponds to IvAray0 entry i+1. The shared fields sort,
' listallnum, InvNumber and Pre are read by resetlistall when it rebuilds the list. printtype
' clears K, shows utilform, then reads K to choose an action: printing through PrintDocument1
' (whose PrintPage handler dispatches on doctype), a preview in viewform, or a page-by-page
' export. Callers set doctype and copys first, and every page loop stops once pageNum is 0.
Imports System.Drawing.Drawing2D

Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the "*" marker from the old sort column's header to the clicked one. It then records
    ''' the focused invoice's number and prefix so resetlistall can rebuild the list in the new
    ''' order.
    ''' </summary>
    Private Sub Listall_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles Listall.ColumnClick
        If Listall.Items.Count = 0 Then Exit Sub
        ' Mid$ from position 2 drops the first character, so the current sort column's header must
        ' start with "*"; for example "*Date" becomes "Date".
        Listall.Columns(sort).Text = Mid$(Listall.Columns(sort).Text, 2, Len(Listall.Columns(sort).Text) - 1)
        sort = e.Column
        Listall.Columns(sort).Text = "*" & Listall.Columns(sort).Text
        ' Rows are zero-based and IvAray0 is one-based, so row 4 reads entry 5.
        listallindex = Listall.FocusedItem.Index
        listallnum = listallindex + 1
        InvNumber = Val(IvAray0(listallnum).recordnum0)
        Pre = IvAray0(listallnum).IPre0
        resetlistall()
        Listall.Focus()
    End Sub
    Private Sub Listall_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listall.MouseEnter
        ' The refresh happens at most once per setting of rf, because rf is cleared straight
        ' after, and only when the windowsXP0 setting is "1".
        If rf = 1 And Utilfile0.windowsXP0 = "1" Then Listall.Refresh() : rf = 0
        If listPanel.Enabled = True Then Listall.Focus()
        ' Each control keeps its help text in its Tag, and that text is copied to helpbox.
        helpbox.Text = (sender.tag)
    End Sub
    ''' <summary>
    ''' listreturn 3 returns to ordform and 2 returns to custForm, and both reset it to 0. Any other
    ''' value returns to ordform and leaves listreturn unchanged.
    ''' </summary>
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        If listreturn = 3 Then
            listreturn = 0
            ordform.Show()
            Me.Hide()
            Exit Sub
        End If
        If listreturn = 2 Then
            listreturn = 0
            custForm.Show()
            Me.Hide()
            Exit Sub
        End If
        ordform.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Cycles the window size using the stored geometry topp, Ht and wt. A maximized window returns
    ''' to the stored size. A window more than 2 pixels smaller than stored is restored. Otherwise
    ''' the window is maximized or stretched to almost the full height Hgt.
    ''' </summary>
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        Listall.Focus()
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.Top = topp
            Me.Height = Ht
            Me.Width = wt
            Exit Sub
        End If
        If Me.Height < Ht - 2 Or Me.Width < wt - 2 Then
            Me.Top = topp
            Me.Height = Ht
            Me.Width = wt
            Exit Sub
        End If
        ' And binds tighter than Or, so this reads (taller than Ht+1 And not maximized) Or Hgt <
        ' 780; with Hgt 768 this branch always maximizes.
        If Me.Height > Ht + 1 And Me.WindowState <> FormWindowState.Maximized Or Hgt < 780 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            ' Example: Hgt 1080 gives top 5 and height 1060, with the stored width.
            Me.Top = 5
            Me.Height = Hgt - 20
            Me.Width = wt
        End If
    End Sub
    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        ' Passes 0 as sender; texitbut_Click never reads it.
        texitbut_Click(0, e)
    End Sub
    ''' <summary>
    ''' Restores the lavender labels and the grand totals for the whole list. The ex-tax figure is
    ''' total minus tax: 115 total and 15 tax show 100.
    ''' </summary>
    Private Sub nottagbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nottagbut.Click
        NotPaidLabel.BackColor = Color.Lavender
        PaidLabel.BackColor = Color.Lavender
        taxLabel.BackColor = Color.Lavender
        extotLabel.BackColor = Color.Lavender
        totLabel.BackColor = Color.Lavender
        NotPaidLabel.Text = Format(listNPaid, "currency")
        PaidLabel.Text = Format(listpaid, "currency")
        taxLabel.Text = Format(listTax, "currency")
        extotLabel.Text = Format(listtot - listTax, "currency")
        totLabel.Text = Format(listtot, "currency")
        Listall.Focus()

    End Sub
    ''' <summary>
    ''' Yellow labels show totals for the selected rows only, built up in the sub* accumulators,
    ''' which are cleared first.
    ''' </summary>
    Private Sub taggedbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taggedbut.Click
        NotPaidLabel.BackColor = Color.Yellow
        PaidLabel.BackColor = Color.Yellow
        taxLabel.BackColor = Color.Yellow
        extotLabel.BackColor = Color.Yellow
        totLabel.BackColor = Color.Yellow
        I = 0 : sublisttot = 0 : sublistNPaid = 0 : sublistpaid = 0 : subtotTax = 0
        ' SelectedIndices are zero-based row numbers, so each row reads IvAray0(I + 1).
        For Each I In Listall.SelectedIndices
            ' Statuses R and C are subtracted. C takes its whole total off paid, while R takes its
            ' part payment off paid and its remainder off not-paid.
            If IvAray0(I + 1).Stat0 = "R" Or IvAray0(I + 1).Stat0 = "C" Then
                sublisttot = sublisttot - Val(IvAray0(I + 1).invTotal0)
                subtotTax = subtotTax - Val(IvAray0(I + 1).invtaxtot0)
                If IvAray0(I + 1).Stat0 = "C" Then
                    sublistpaid = sublistpaid - Val(IvAray0(I + 1).invTotal0)
                Else
                    sublistpaid = sublistpaid - Val(IvAray0(I + 1).PartPaid0)
                    sublistNPaid = sublistNPaid - (Val(IvAray0(I + 1).invTotal0) - Val(IvAray0(I + 1).PartPaid0))
                End If
            Else
                sublisttot = sublisttot + Val(IvAray0(I + 1).invTotal0)
                subtotTax = subtotTax + Val(IvAray0(I + 1).invtaxtot0)
                ' Status Q adds to total and tax only. P counts the whole total as paid. Any other
                ' status splits into part paid and remainder: total 200 with 50 part paid adds 50
                ' paid and 150 not paid.
                If IvAray0(I + 1).Stat0 <> "Q" Then
                    If IvAray0(I + 1).Stat0 = "P" Then
                        sublistpaid = sublistpaid + Val(IvAray0(I + 1).invTotal0)
                    Else
                        sublistpaid = sublistpaid + Val(IvAray0(I + 1).PartPaid0)
                        sublistNPaid = sublistNPaid + (Val(IvAray0(I + 1).invTotal0) - Val(IvAray0(I + 1).PartPaid0))
                    End If
                End If
            End If
        Next
        NotPaidLabel.Text = Format(sublistNPaid, "currency")
        PaidLabel.Text = Format(sublistpaid, "currency")
        taxLabel.Text = Format(subtotTax, "currency")
        extotLabel.Text = Format(sublisttot - subtotTax, "currency")
        totLabel.Text = Format(sublisttot, "currency")
        Listall.Focus()
    End Sub

    ''' <summary>
    ''' Any click on the list drops the selection totals and shows the full totals again.
    ''' </summary>
    Private Sub Listall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listall.Click
        nottagbut_Click(0, e)
    End Sub

    Private Sub Listall_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listall.DoubleClick
        nottagbut_Click(0, e)
        ' A double-click opens an invoice only when at most one row is selected and listPanel is
        ' enabled.
        If Listall.SelectedIndices.Count > 1 Then Exit Sub
        If listPanel.Enabled = True Then showbut_Click(0, e)
    End Sub

    Private Sub Listall_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Listall.KeyDown
        nottagbut_Click(0, e)
        ' Enter opens the focused invoice. Up and Down clear the type-ahead buffer and return
        ' before Timer1 is touched, while any other key disables Timer1.
        If e.KeyData = Keys.Enter Then If listPanel.Enabled = True Then showbut_Click(0, e)
        If e.KeyData = Keys.Up Then keysfind = "" : Exit Sub
        If e.KeyData = Keys.Down Then keysfind = "" : Exit Sub
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Type-ahead search: each printable character (codes 32 to 126) is added to keysfind, which is
    ''' matched case-insensitively against the start of prefix plus record number. The first IvAray0
    ''' entry that matches is taken, and any other character clears the buffer.
    ''' </summary>
    Private Sub listall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Listall.KeyPress
retry:
        If Asc(e.KeyChar) < 32 Or Asc(e.KeyChar) > 126 Then
            keysfind = ""
            Exit Sub
        End If

        ' Searching always switches the sort to column 1, moving the "*" marker and rebuilding the
        ' list around the focused invoice, if there is one.
        If sort <> 1 Then
            Listall.Columns(sort).Text = Mid$(Listall.Columns(sort).Text, 2, Len(Listall.Columns(sort).Text) - 1)
            sort = 1
            Listall.Columns(sort).Text = "*" & Listall.Columns(sort).Text
            If Listall.FocusedItem IsNot Nothing Then
                listallindex = Listall.FocusedItem.Index
                listallnum = listallindex + 1
                InvNumber = Val(IvAray0(listallnum).recordnum0)
                Pre = IvAray0(listallnum).IPre0
            End If
            resetlistall()
            Listall.Focus()
        End If

        keysfind = keysfind & e.KeyChar
        For I = 1 To IvArayEndi
            If UCase$(Mid$(IvAray0(I).IPre0 & IvAray0(I).recordnum0, 1, Len(keysfind))) = UCase$(keysfind) Then
                listallnum = I
                repeat = 0
                Exit For
            End If
        Next
        If I = IvArayEndi + 1 Then
            If repeat = 1 Then
                keysfind = ""
                Beep()
                repeat = 0
                Exit Sub
            End If
            Beep()
            keysfind = ""
            repeat = 1
            GoTo retry
        End If
        ' Chr(0) stops the ListView from also handling the key.
        e.KeyChar = Chr(0)
        listallindex = listallnum - 1
        ' With MultiSelect off, selecting the found row leaves it the only selection; multi-select
        ' is turned back on afterwards.
        Listall.MultiSelect = False
        Listall.Items(listallindex).Focused = True
        Listall.Items(listallindex).Selected = True
        Listall.EnsureVisible(listallindex)
        Listall.Focus()
        Listall.MultiSelect = True
    End Sub

    Private Sub findBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit Sub
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' One handler gives every listed control the same help behaviour: its Tag text is shown in
    ''' helpbox.
    ''' </summary>
    Private Sub exitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.MouseEnter, _
salesbut.MouseEnter, NotPaidLabel.MouseEnter, PABut.MouseEnter, paidBut.MouseEnter, AllBut.MouseEnter, _
npaidBut.MouseEnter, nottagbut.MouseEnter, taggedbut.MouseEnter, printSelbut.MouseEnter, printBut.MouseEnter, emailSelBut.MouseEnter, printEmailSelbut.MouseEnter, _
totLabel.MouseEnter, showbut.MouseEnter, OneActBut.MouseEnter, AllActBut.MouseEnter, findBox.MouseEnter, bookBox.MouseEnter, helpBut.MouseEnter, _
tmaxbut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, PHBox.MouseEnter, Mobbox.MouseEnter, copyIvBut.MouseEnter, newIvBut.MouseEnter, delInvBut.MouseEnter, _
Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter, OkAllBut.MouseEnter, Ok20But.MouseEnter, OkTopBut.MouseEnter, _
helpbox.MouseEnter, Button2.MouseEnter, Button1.MouseEnter
        helpbox.Text = (sender.tag)

    End Sub

    Private Sub printBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles printBut.Click
        Listall.Select()
        If Listall.Items.Count = 0 Then MsgBox("No Items In List ") : Exit Sub
        CNT = 0
        ' With several rows selected, Yes (6) keeps CNT at 6 to print only the selected rows,
        ' while No sets 0 for all rows; the labels switch to selection totals either way.
        If Listall.SelectedIndices.Count > 1 Then
            CNT = MsgBox("Press YES to print Selected Items Only" & Chr(13) & "Press NO to print All items.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "More than one Item was selected")
            If CNT <> 6 Then CNT = 0
            taggedbut_Click(0, e)
        End If
        ' doctype 4 is sent to printlist by the page dispatchers.
        doctype = 4 : copys = 1
        printtype()
        Me.Activate()
        Me.BringToFront()
    End Sub
    Sub printtype()
start2:
        ' K, P and emailType are cleared so that a dialog which sets nothing leaves K at 0, and
        ' the method exits.
        K = 0 : P = 0 : emailType = 0
        ' doctype 4 hides the view and bin buttons and shows condensed print; doctype below 4
        ' shows view and bins; doctypes 6, 7 and 15 show view.
        If doctype = 4 Then utilform.viewbut.Visible = False : utilform.condPrintbut.Visible = True : utilform.binBut.Visible = False : utilform.binViewBut.Visible = False
        If doctype < 4 Then utilform.viewbut.Visible = True : utilform.binBut.Visible = True : utilform.binViewBut.Visible = True
        If doctype = 6 Then utilform.viewbut.Visible = True
        If doctype = 7 Or doctype = 15 Then utilform.viewbut.Visible = True
        utilform.PrintPanel.Visible = True
        utilform.Width = 239
        utilform.ShowDialog()
        Me.BringToFront()
        ' This is read after the dialog, so any paper chosen there applies. With no printer
        ' installed there is no paper to read and pagelenth keeps its A4 length for an export.
        pagelenth = PaperLength(PrintDocument1)
        ' K selects the action: 0 ends, 1 prints, 2 runs printer setup and shows the dialog again,
        ' 4 previews, 5 prints conditions, 6 prepares conditions and falls into the export, and 3
        ' exports.
        If K = 0 Then Exit Sub
        If K = 1 Then
            Me.Cursor = Cursors.WaitCursor
            ' The alignment settings are scaled by 3.935; a LEFTaline0 of 10 gives an offset of
            ' 39.35.
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            If paperbin IsNot Nothing Then PrintDocument1.DefaultPageSettings.PaperSource = paperbin

            If doctype < 4 And doctype > -1 Then
                printToT = 6
                ' And binds before Or: the question is asked when (OAskAmounts0 is "1" and P is 0)
                ' or the top record is status Q; otherwise printToT stays 6, the Yes value.
                If CompSetup0.OAskAmounts0 = "1" And P = 0 Or IvTopRec0.Stat0 = "Q" Then
                    printToT = MsgBox("Do you wish to show item Prices on Order?" & vbCrLf & vbCrLf & "Note this message can be turned off in Print Layouts setup", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Order")
                End If
            End If
            ' A copy count of 0 is treated as 1.
            If copys = 0 Then copys = 1
            For start = 1 To copys
                ' Counters and totals are reset before each copy so that every copy starts again
                ' at page 1.
                J = 0 : I = 0 : pageNum = 1 : temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
                PrintDocument1.Print()
            Next start
            start = 0
        End If
        If K = 2 Then
            Me.Cursor = Cursors.WaitCursor
            ' The value returned by PrinterSetup becomes the copy count, and the dialog is shown
            ' again.
            copys = PrinterSetup(PrintDocument1, True, False, System.Drawing.Printing.PaperKind.A4, copys)
            Me.Cursor = Cursors.Default
            GoTo start2
        End If
        If K = 4 Then
            Me.Cursor = Cursors.WaitCursor
            J = 0 : I = 0 : pageNum = 1 : temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            If doctype < 4 And doctype > -1 Then
                printToT = 6
                ' Unlike direct printing, this test ignores P.
                If CompSetup0.OAskAmounts0 = "1" Or IvTopRec0.Stat0 = "Q" Then
                    printToT = MsgBox("Do you wish to show item Prices on Order?" & vbCrLf & vbCrLf & "Note this message can be turned off in Print Layouts setup", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Order")
                End If
            End If
            ' viewform reads viewtype to know which document to render.
            viewtype = doctype
            viewform.ShowDialog()
            Me.Activate()
            Me.BringToFront()
        End If
        If K = 5 Then
            Me.Cursor = Cursors.WaitCursor
            J = 0 : I = 0 : pageNum = 1 : payoptPrn = 0
            If MsgBox("Do you wish to Print Payment Details as well as Conditions of Sales.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Conditions") = MsgBoxResult.Yes Then payoptPrn = 1
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            If paperbin IsNot Nothing Then PrintDocument1.DefaultPageSettings.PaperSource = paperbin
            ' doctype is forced to 6 for this print, and PrinterSetup's result sets the number of
            ' print runs; 0 cancels.
            doctype = 6
            pag = PrinterSetup(PrintDocument1, True, False, System.Drawing.Printing.PaperKind.A4, copys)
            If pag = 0 Then Me.Cursor = Cursors.Default : Exit Sub
            For start = 1 To pag
                J = 0 : I = 0 : pageNum = 1
                PrintDocument1.Print()
            Next start
            copys = 0 : start = 0
        End If

        If K = 6 Then
            Me.Cursor = Cursors.WaitCursor
            payoptPrn = 0
            If MsgBox("Do you wish to Print Payment Details as well as Conditions of Sales.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Conditions") = MsgBoxResult.Yes Then payoptPrn = 1
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            doctype = 6
            ' Setting K to 3 makes the export block below run in this same call.
            K = 3
        End If
        If K = 3 Then
            ' P becomes 1 only for a Yes (6) answer and 0 otherwise.
            If doctype = 4 Then P = MsgBox("Do you wish to Export condensed", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "EXPORT ") : If P = 6 Then P = 1 Else P = 0
            I = 0
            utilform.formatPanel.Visible = True
            utilform.Width = 239
            utilform.ShowDialog()
            Me.Activate()
            Me.BringToFront()
            If I = 0 Then Me.Cursor = Cursors.Default : Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' The current folder is saved here so ChDir can return to it later.
            Dim exportpath As String = CurDir() & "\"
            Dim ddc As New RareFind.DigitalDocumentCreation.Graphics()
            Dim ddcgraphics As New PrintGraphicsWrapper(ddc)
            ddc.LicenseKey = "YOUR-LICENSE-KEY"
            If I = 1 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.PDF
            If I = 2 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.HTML
            If I = 3 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.Document
            If I = 4 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.Image
            If I = 5 Then ddc.SelectedFormat = RareFind.DigitalDocumentCreation.DocumentFormats.Excel
            ddc.SilentMode = False
            ddc.ShowPropertiesDialog = True
            ' From here on, a run-time error ends the export with a message. Kill runs only when
            ' the folder has files.
            On Error GoTo exporterr
            If MsgBox("It is recommended to clear all old export files before doing a new Export" & vbCrLf & vbCrLf & "Press Yes to Clear Files", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Export") = MsgBoxResult.Yes Then
                If Dir(NetPath & "documents\computer" & computer & "\*.*") <> "" Then Kill(NetPath & "documents\computer" & computer & "\*.*")
            End If
            ' Every format writes its files into the documents\computer folder for this computer
            ' under NetPath, and opens that folder rather than the file.
            ddc.DOCProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.DOC"
            ddc.DOCProperties.Save.ViewCreatedFile = False : ddc.DOCProperties.Save.OpenFolder = True
            ddc.DOCProperties.Save.CreateNewFolder = False
            ddc.HTMLProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.HTM"
            ddc.HTMLProperties.Save.ViewCreatedFile = False : ddc.HTMLProperties.Save.OpenFolder = True
            ddc.HTMLProperties.Save.CreateNewFolder = False
            ddc.HTMLProperties.ImageFolder = NetPath & "documents\computer" & computer & "\"
            ddc.HTMLProperties.Pages.AllPagesInSingleFile = False
            ddc.HTMLProperties.Pages.PageEndLines = True
            ddc.HTMLProperties.StyleSheet.SaveStylesInCSSFile = False : ddc.HTMLProperties.Navigator.ShowNavigator = False
            ddc.ImageProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.JPG"
            ddc.ImageProperties.Save.ViewCreatedFile = False : ddc.ImageProperties.Save.OpenFolder = True
            ddc.ImageProperties.Save.CreateNewFolder = False
            ddc.PDFProperties.Save.FileName = NetPath & "documents\computer" & computer & "\Page.PDF"
            ddc.PDFProperties.Save.ViewCreatedFile = False : ddc.PDFProperties.Save.OpenFolder = True
            ddc.PDFProperties.Save.CreateNewFolder = False
            ddc.ExcelProperties.Save.FileName = NetPath & "documents\computer" & computer & "\page.XLS"
            ddc.ExcelProperties.Save.ViewCreatedFile = False : ddc.ExcelProperties.Save.OpenFolder = True
            ddc.ExcelProperties.Save.CreateNewFolder = False
            ' Page state is reset the same way as for a printed run.
            J = 0 : I = 0 : pageNum = 1 : temptot = 0 : tot = 0 : subtot = 0 : Gtot = 0
            alinex = Val(CompSetup0.LEFTaline0) * 3.935
            aliney = Val(CompSetup0.TOPaline0) * 3.935
            ddc.BeginDoc()
            ddc.BeginPage()
            If doctype < 4 And doctype > -1 Then
                printToT = 6
                If CompSetup0.OAskAmounts0 = "1" Or IvTopRec0.Stat0 = "Q" Then
                    printToT = MsgBox("Do you wish to show item Prices on Order?" & vbCrLf & vbCrLf & "Note this message can be turned off in Print Layouts setup", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Order")
                End If
            End If
            ' exportboxs stays 1 for the whole export; it is cleared on normal completion and by
            ' the error handler.
            ChDir(exportpath) : exportboxs = 1
            ' Each pass draws one page through the wrapper, and a new page is begun only while
            ' pageNum is above 0. With two pages, the first pass ends page 1 and begins page 2;
            ' the second pass sets pageNum to 0, and the EndPage after the loop closes page 2.
            Do While pageNum <> 0
                If doctype = 0 Then PrintSTDformData(ddcgraphics)
                If doctype = 1 Then PrintcutformData(ddcgraphics)
                If doctype = 2 Then PrintsmallformData(ddcgraphics)
                If doctype = 3 Then PrintlongformData(ddcgraphics)
                If doctype = 4 Then printlist(ddcgraphics)
                If doctype = 7 Then PrintTotalspage(ddcgraphics)
                If doctype = 15 Then barcodeprint(ddcgraphics)
                If pageNum > 0 Then ddc.EndPage() : ddc.BeginPage()
            Loop
            Me.Focus()
            ddc.EndPage()
            ddc.EndDoc()
            exportboxs = 0

        End If
        ' A normal finish exits here, before the error handler.
        Me.Cursor = Cursors.Default
        Exit Sub
exporterr:
        exportboxs = 0
        Me.Cursor = Cursors.Default
        MsgBox("The export could not be completed: " & Err.Description, MsgBoxStyle.Exclamation, "Export")
    End Sub
    ''' <summary>
    ''' Runs once per printed page and keeps requesting more pages until the page routine leaves
    ''' pageNum at 0.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' For doctype below 4 with a positive fax value, the trimmed fax value plus a space is
        ' placed on the clipboard.
        If doctype < 4 And Val(IvTopRec0.fax0) > 0 Then Clipboard.Clear() : Clipboard.SetText(Trim$(IvTopRec0.fax0) & " ")
        If doctype = 0 Then PrintSTDformData(e)
        If doctype = 1 Then PrintcutformData(e)
        If doctype = 2 Then PrintsmallformData(e)
        If doctype = 3 Then PrintlongformData(e)
        If doctype = 4 Then printlist(e)
        If doctype = 7 Then PrintTotalspage(e)
        If doctype = 15 Then barcodeprint(e)
        If pageNum = 0 Then e.HasMorePages = False Else e.HasMorePages = True
        Me.Focus()

    End Sub

End Class
