Imports System.Windows.Forms
Imports System.Drawing
Imports RareFind.DigitalDocumentCreation
Imports System.IO

Partial Public Class listForm
    Inherits Form

    Sub PrintlongformData(ByVal e As Object)
        Dim stat As String = " "
        ' The Or forces both blocks whenever exportBoxs is 1, so an exported PDF gets the
        ' letterhead and boxes even when the print setup turns them off.
        If Val(CompSetup0.OprintLhead0) = 1 Or ordModule.exportBoxs = 1 Then PrintLetterhead(e) 'letterhead
        If Val(CompSetup0.OprintBox0) = 1 Or ordModule.exportBoxs = 1 Then PrintlongformBoxs(e) 'boxs
        Printing.PFontName = Trim(CompSetup0.PrintFont0)
        Printing.PFontSize = 16
        Printing.PFontBold = True
        Printing.PFontItalic = False
        Printing.PFontUnderline = False
        Printing.PForeColor = Color.Black


        ' stat is passed to OrderStatus before it is used as the label prefix in the totals block
        ' below.
        OrderStatus(stat)
        Dim X, Top As Integer
        Dim lintsub As String
        ' The width is measured after the 16-point bold font is set, so these font lines must stay
        ' above it.
        X = Printing.TextWidth(e, Rub)
        ' Centres Rub in a 250-unit field that starts at HEAD0(1).width0. For example, a text
        ' width of 100 gives an offset of (250 - 100) / 2 = 75.
        Printing.PrintText(e, Rub, Val(HEAD0(1).width0) + ((250 - X) / 2), CInt(Val(HEAD0(1).height0)) + 5, True)
        ' Q starts at 960 and is tested after printOrderbody. A zero means the body ran past this
        ' page.
        Q = 960
        printOrderbody(e, stat, Q) 'order data
        If Q = 0 Then  'carry on to next page
            ' Advancing pageNum keeps the export loop going. Control then drops to the "TOTAL ON
            ' NEXT PAGE" line at the end.
            pageNum = pageNum + 1

        Else
            If P = 1 Then
                Printing.PFontSize = 10
                Printing.PFontName = Trim(CompSetup0.PrintFont0)
                Printing.PFontBold = False
                Printing.PFontItalic = False
                ' Setting pageNum to 0 is what ends the page loop in exportToEmail.
                pageNum = 0
                Exit Sub ' /- only one page get out
            End If
            ' 6 is the Yes value of MsgBox. Totals print by default, or when the user answered Yes
            ' to showing prices. A No answer (7) skips this block.
            If printToT = 6 Then
                Printing.PFontSize = 12
                ' Each of the three rows sits 19 units below the last: 1005, 1024, 1043. Labels go
                ' at x 625 and amounts at x 768.
                Top = 1005
                lintsub = "Ex-" + taxL + " Total"
                Printing.PrintText(e, lintsub, 625, Top, False)
                lintsub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.invtaxtot0), "currency")
                Printing.PrintText(e, lintsub, 768, Top, False)
                Top = Top + 19
                lintsub = taxL + " Total"
                Printing.PrintText(e, lintsub, 625, Top, False)
                lintsub = Format(Val(IvTopRec0.invtaxtot0), "currency")
                Printing.PrintText(e, lintsub, 768, Top, False)
                Top = Top + 19
                lintsub = "Total With " + taxL
                Printing.PrintText(e, lintsub, 625, Top, False)
                lintsub = Format(Val(IvTopRec0.invTotal0), "currency")
                Printing.PrintText(e, lintsub, 768, Top, False)
                Top = Top + 19
                ' The test reads as (PartPaid = 0) = False, so this branch runs when something is
                ' part-paid or the status is P or C.
                If Val(IvTopRec0.PartPaid0) = 0 = False Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                    ' A P or C order is settled, so the whole invoice total is shown as filled or
                    ' credited and the outstanding amount is fixed at zero.
                    If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                        If IvTopRec0.Stat0 = "P" Then
                            lintsub = "Filled Amount"
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        End If
                        If IvTopRec0.Stat0 = "C" Then
                            lintsub = "Credited Amount"
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        End If
                        lintsub = Format(Val(IvTopRec0.invTotal0), "currency")
                        Printing.PrintText(e, lintsub, 768, Top, False)
                        Top = Top + 27
                        lintsub = "Outstanding Total "
                        Printing.PrintText(e, lintsub, 625, Top, False)
                        lintsub = Format(0, "currency")
                        Printing.PrintText(e, lintsub, 768, Top, False)
                    Else
                        ' A part-paid N or D order is labelled Filled and an R order Credited. Any
                        ' other status gets no label, but its amount still prints.
                        If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                            lintsub = "Filled Amount"
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        End If
                        If IvTopRec0.Stat0 = "R" Then
                            lintsub = "Credited Amount"
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        End If
                        lintsub = Format(Val(IvTopRec0.PartPaid0), "currency")
                        Printing.PrintText(e, lintsub, 768, Top, False)
                        Top = Top + 27
                        If InStr("NRD", IvTopRec0.Stat0) > 0 Then
                            lintsub = "Outstanding Total "
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        Else
                            lintsub = stat + " Total "
                            Printing.PrintText(e, lintsub, 625, Top, False)
                        End If
                        ' Outstanding is the total less the part payment. For example, a total of
                        ' 500 with 200 paid prints 200 above and 300 here.
                        lintsub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                        Printing.PrintText(e, lintsub, 768, Top, False)
                    End If
                Else
                    ' With no part payment, the full total prints under the status label after the
                    ' same 27-unit gap.
                    Top = Top + 27
                    lintsub = stat + " Total "
                    Printing.PrintText(e, lintsub, 625, Top, False)
                    lintsub = Format(Val(IvTopRec0.invTotal0) - Val(IvTopRec0.PartPaid0), "currency")
                    Printing.PrintText(e, lintsub, 768, Top, False)
                End If
            End If

            Printing.PFontSize = 10
            Top = 1005
            If CompSetup0.OPrintSpare0 = "1" And Trim(IvTopRec0.spare10) <> "" Then
                ' The spare and code fields are each centred in a 140-unit column at x 15 and x
                ' 170. The label goes on Top and the value 16 units below. For example, a width of
                ' 60 gives X = 40, so the text starts at 55.
                X = (140 - Printing.TextWidth(e, Trim(AllSetup0.OrdSpareName0))) / 2
                Printing.PrintText(e, Trim(AllSetup0.OrdSpareName0), 15 + X, Top, True)
                X = (140 - Printing.TextWidth(e, Trim(IvTopRec0.spare10))) / 2
                Printing.PrintText(e, Trim(IvTopRec0.spare10), 15 + X, Top + 16, True)
            End If
            If CompSetup0.OPrintCode0 = "1" And Trim(IvTopRec0.code0) <> "" Then
                X = (140 - Printing.TextWidth(e, Trim(AllSetup0.OrdCodeName0))) / 2
                Printing.PrintText(e, Trim(AllSetup0.OrdCodeName0), 170 + X, Top, True)
                X = (140 - Printing.TextWidth(e, Trim(IvTopRec0.code0))) / 2
                Printing.PrintText(e, Trim(IvTopRec0.code0), 170 + X, Top + 16, True)
            End If
            Printing.PFontBold = True
            If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                ' User0 is indexed directly by the numeric value of Staff0.
                lintsub = "Goods  Ordered By - " + Trim(User0(Val(IvTopRec0.Staff0)).username0) + "  :  Signature."
                Printing.PrintText(e, lintsub, 30, 983, True)
            End If
            If IvTopRec0.Stat0 = "Q" Then
                lintsub = "P & A  is Requested By - " + Trim(User0(Val(IvTopRec0.Staff0)).username0)
                Printing.PrintText(e, lintsub, 30, 983, True)
            End If
            If IvTopRec0.Stat0 = "R" Then
                lintsub = "Goods  Returned By - " + Trim(User0(Val(IvTopRec0.Staff0)).username0)
                Printing.PrintText(e, lintsub, 30, 983, True)
                Printing.PFontBold = False
            End If

            ' The two note lines and the status line use fixed heights of 1041, 1066 and 1092,
            ' below the totals block.
            Top = 1041
            Printing.PFontSize = 10
            Printing.TextLongprint(e, CompSetup0.Ordnote10, 425, 18, Top, 2, 12, 0)
            Top = 1066
            Printing.PFontSize = 10
            Printing.TextLongprint(e, CompSetup0.Ordnote20, 425, 18, Top, 2, 12, 0)
            Printing.PFontBold = True
            Top = 1092
            Printing.PFontSize = 10
            Dim overdueday As Double
            If InStr("ND", IvTopRec0.Stat0) > 0 Then
                ' The due day is counted on a 360-day year of 30-day months plus the term. The
                ' month flag M adds a flat 30; otherwise the invoice day is added. For example,
                ' year 10, month 3, term 30 and day 5 give 3600 + 90 + 30 + 5 = 3725. todaynumber
                ' must be counted on the same scale.
                overdueday = (Val(IvTopRec0.IYear0) * 360) + (Val(IvTopRec0.IMonth0) * 30) + Val(IvTopRec0.term0)
                If IvTopRec0.md0 = "M" Then
                    overdueday = overdueday + 30
                Else
                    overdueday = overdueday + Val(IvTopRec0.IDay0)
                End If
                If todaynumber > overdueday Then
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then
                        ' Red is used only when OBlueBox0 is 1. The colour is set back to black
                        ' right after, so later text is not red.
                        If Val(CompSetup0.OBlueBox0) = 1 Then Printing.PForeColor = Color.Red
                        Printing.PrintText(e, CompSetup0.OrdOverDueNote0, 18, Top, True) 'Overdue 
                        Printing.PForeColor = Color.Black
                    End If
                Else
                    If IvTopRec0.Stat0 = "N" Or IvTopRec0.Stat0 = "D" Then Printing.PrintText(e, CompSetup0.notfillNote0, 18, Top, True) ' NOT FILLED
                End If
            End If
            If IvTopRec0.Stat0 = "P" Then Printing.PrintText(e, CompSetup0.FilledNote0, 18, Top, True) ' FILLED
            If IvTopRec0.Stat0 = "Q" Then Printing.TextLongprint(e, "NOTE: This is NOT an Order, only a Price and Availability request. ", 425, 18, Top, 2, 12, 0)
            Printing.PFontBold = False
            ' The final page is done, so pageNum = 0 stops the export loop.
            pageNum = 0
            Exit Sub 'finsh
        End If
        'print total on next page
        lintsub = "TOTAL ON NEXT PAGE"
        ' Reached only when Q came back as 0.
        Printing.PrintText(e, lintsub, 470, 1090, True)

    End Sub

    Sub exportToEmail()
        ' The working directory is captured here and restored before the page loop.
        Dim curp = CurDir() & "\"

        Dim stat As String = " "
        OrderStatus(stat)
        Cursor = Cursors.WaitCursor

        Dim printGraphics As RareFind.DigitalDocumentCreation.Graphics
        printGraphics = New RareFind.DigitalDocumentCreation.Graphics()
        Dim PrintGraphicsWrapper = New Printing.PrintGraphicsWrapper(printGraphics)
        printGraphics.LicenseKey = "YOUR-LICENSE-KEY"
        printGraphics.SelectedFormat = DocumentFormats.PDF
        printGraphics.SilentMode = False
        printGraphics.ShowPropertiesDialog = False

        ' From here to the end, any error stops the export with a message, so a failed delete or
        ' save does not leave a missing or old file to be mailed unseen.
        On Error GoTo EXPORTFAIL
        Dim loc As FileInfo
        ' The file name combines stat, IPre0 and the record number passed through Val, so "00042"
        ' becomes "42". emailRemit builds the same path to attach the file, so the two must stay
        ' in step.
        loc = New FileInfo(NetPath + "documents\computer" + computer + "\" + stat + "-" + IvTopRec0.IPre0 + Val(IvTopRec0.recordnum0).ToString + ".PDF")
        If loc.Exists Then
            ' An existing file is deleted first so the save writes a fresh copy.
            Kill(NetPath + "documents\computer" + computer + "\" + stat + "-" + IvTopRec0.IPre0 + Val(IvTopRec0.recordnum0).ToString + ".PDF")
        End If
        printGraphics.PDFProperties.Save.FileName = NetPath + "documents\computer" + computer + "\" + stat + "-" + IvTopRec0.IPre0 + Val(IvTopRec0.recordnum0).ToString + ".PDF"
        ' Whether the created file is opened and whether its folder is shown both follow the
        ' checkboxes on utilform.
        printGraphics.PDFProperties.Save.ViewCreatedFile = utilform.ShowCk.Checked
        printGraphics.PDFProperties.Save.OpenFolder = utilform.folderCk.Checked
        printGraphics.PDFProperties.Save.CreateNewFolder = False

        ' These module-level counters are zeroed before the first page. pageNum = 1 is what lets
        ' the loop below start.
        J = 0
        pageNum = 1
        temptot = 0
        tot = 0
        subtot = 0
        Gtot = 0
        ' Both setup offsets are scaled by the same factor into print units.
        Printing.alinex = Val(CompSetup0.LEFTaline0) * 3.935
        Printing.aliney = Val(CompSetup0.TOPaline0) * 3.935
        printGraphics.BeginDoc()
        printGraphics.BeginPage()
        ChDir(curp)
        ' Only doctype 0 to 3 gets the price question. The default of 6 matches a Yes answer, so
        ' totals show unless the user answers No.
        If doctype < 4 And doctype > -1 Then
            printToT = 6
            'master code
            If CompSetup0.OAskAmounts0 = "1" Or IvTopRec0.Stat0 = "Q" Then
                printToT = MsgBox("Do you wish to show item Prices on Order?" + vbCr + vbCr + "Note this message can be turned off in Print Layouts setup", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Order")
            End If
        End If
        ' Set to 1 for the whole run and cleared on both the success and failure exits.
        exportBoxs = 1
        ' doctype must be 0 to 3. Otherwise no routine runs, and pageNum never reaches 0.
        Do While pageNum <> 0
            If doctype = 0 Then PrintSTDformData(PrintGraphicsWrapper) 'standard
            If doctype = 1 Then PrintcutformData(PrintGraphicsWrapper) 'cut
            If doctype = 2 Then PrintsmallformData(PrintGraphicsWrapper) 'small
            If doctype = 3 Then PrintlongformData(PrintGraphicsWrapper) 'long
            ' A new page is opened only while more pages follow. The last page is closed after the
            ' loop.
            If pageNum > 0 Then
                printGraphics.EndPage()
                printGraphics.BeginPage()
            End If
        Loop

        Focus()
        printGraphics.EndPage()
        printGraphics.EndDoc()
        exportBoxs = 0
        Cursor = Cursors.Default
        Exit Sub

EXPORTFAIL:
        exportBoxs = 0
        Cursor = Cursors.Default
        MsgBox("The order could not be exported for e-mail " & Str(Err.Number) & " " & Err.Description, MsgBoxStyle.Critical, "Export")

    End Sub ' end sub

    Overloads Sub emailRemit()

        Dim strfiles As String = ""
        emailCleantag = 1
        EmailForm.lheadCk.Visible = False
        EmailForm.lheadCk.Checked = False

        EmailForm.Host = Trim(pinSetup0.EmailSMTP0) + " "
        EmailForm.From = Trim(pinSetup0.EmailAdd0) + " "
        ' When no e-mail address is set up, the sender falls back to HEAD0(6).textdata0.
        If Trim(pinSetup0.EmailAdd0) = "" Then EmailForm.From = Trim(HEAD0(6).textdata0)

        ' contactnum0 is 1-based while cLine0 is 0-based, so values below 1 are forced to 1 to
        ' keep the index at 0 or above.
        If Val(IvTopRec0.contactnum0) < 1 = True Then IvTopRec0.contactnum0 = "1"
        ivemailto = Trim(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemail0)
        Dim kk As Integer
        ' cemaillink0 holds up to three one-digit contact numbers. Each nonzero digit k adds
        ' contact k's address, if it has an @ after its first character. For example, "203" adds
        ' contacts 2 and 3, separated by commas.
        For linkPos As Integer = 1 To 3
            kk = Val(Mid(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemaillink0, linkPos, 1))
            If kk > 0 Then
                If InStr(Trim(contactaray0.cLine0(kk - 1).cemail0), "@") > 1 Then ivemailto = ivemailto + "," + Trim(contactaray0.cLine0(kk - 1).cemail0)
            End If
        Next

        EmailForm.To = ivemailto
        OrderStatus(strfiles)

        EmailForm.Subject = strfiles + " " + IvTopRec0.IPre0 + IvTopRec0.recordnum0 + " From " + Trim(HEAD0(1).textdata0)
        EmailForm.Message = " To " + Trim(IvTopRec0.first0) + " " + Trim(IvTopRec0.name0) + " ... Supplier No. " + IvTopRec0.actnum0 + " ..... From " + Trim(HEAD0(1).textdata0) + " .. " + Trim(HEAD0(2).textdata0) + " .. " + Trim(HEAD0(3).textdata0)

        ' emailType 2 or 4 sends the PDF text and attachment, and 1 or 3 the HTML text. Any other
        ' value leaves HTMLMessage as it was.
        If emailType = 2 Or emailType = 4 Then
            EmailForm.HTMLMessage = GetPdfMessage()
        End If
        If emailType = 1 Or emailType = 3 Then
            EmailForm.HTMLMessage = GetHTMLMessage()
        End If
        EmailForm.attachLHeadFile = True
        EmailForm.Attachlst.Items.Clear()
        EmailForm.Attachments = Nothing
        If emailType = 2 Or emailType = 4 Then
            EmailForm.Attachlst.Items.Add(NetPath + "documents\computer" + computer + "\" + strfiles + "-" + IvTopRec0.IPre0 + Val(IvTopRec0.recordnum0).ToString + ".PDF")
            ' Attachments was set to Nothing above, so Resize creates a new array sized to the
            ' list before the paths are copied in.
            Array.Resize(EmailForm.Attachments, EmailForm.Attachlst.Items.Count)
            EmailForm.Attachlst.Items.CopyTo(EmailForm.Attachments, 0)
            EmailForm.defaultbut.Visible = True
        Else
            EmailForm.defaultbut.Visible = False
        End If

REPEATMAIL:
        ' A nonzero useOutlook0 skips the dialog and sends straight through SendOutlookEmail with
        ' the fields prepared above.
        If Val(pinSetup0.useOutlook0) = 0 = False Then
            GoTo REMAIL2
        End If
        ordTopForm.Cursor = Cursors.WaitCursor
        DocManType = 1
        EmailForm.ShowDialog() 'show mail form
        Activate()
        BringToFront()
        ordTopForm.Select()
        ' Cancel or Ignore ends without sending and clears the attachments.
        If EmailForm.DialogResult = DialogResult.Cancel Or EmailForm.DialogResult = DialogResult.Ignore Then
            EmailForm.Attachments = Nothing
            ordTopForm.Cursor = Cursors.Default
            Exit Sub
        End If

        ordTopForm.Cursor = Cursors.WaitCursor

        Dim string1 As String = ""
        Dim stringa As String = ""
        ' The To text is split at its first comma. For example, "a@x,b@y,c@z" gives stringa "a@x"
        ' and string1 "b@y, c@z". A comma at position 0 leaves the whole text in stringa.
        I = EmailForm.ToTxt.Text.IndexOf(",")
        If I > 0 Then
            stringa = EmailForm.ToTxt.Text.Substring(0, I)
            string1 = Trim(EmailForm.ToTxt.Text.Substring(I + 1))
            string1 = Replace(string1, ",", ", ")
        Else
            stringa = EmailForm.ToTxt.Text
        End If
        ' A True result is treated as a failure. The error is shown and control returns to
        ' REPEATMAIL, which shows the dialog again for another try.
        If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, stringa, string1, EmailForm.SubjectTxt.Text, EmailForm.Attachments) Then
            MsgBox("ERROR in sending mail please check the " + Rub, MsgBoxStyle.Critical, "EMAIL ERROR")
            ordTopForm.Cursor = Cursors.Default
            GoTo REPEATMAIL
        End If


        If EmailForm.copyCk.Checked Then
            Dim subname As String
            subname = "Sent: " + Trim(custrec0.name0)
            ' The copy goes to the sender's own address. A failure here is only reported and is
            ' not retried.
            If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), EmailForm.Message, EmailForm.HTMLMessage, EmailForm.FromTxt.Text, EmailForm.FromTxt.Text, " ", "(COPY) " + subname + " / " + EmailForm.SubjectTxt.Text + " / " + stringa, EmailForm.Attachments) Then
                MsgBox("ERROR in sending email '" + "COPY" + "' please check " + Rub + " settings", MsgBoxStyle.Critical, "EMAIL ERROR")
            End If
        End If
        ordTopForm.Cursor = Cursors.Default
        ' Jumps over the REMAIL2 branch.
        GoTo MAILDONE


REMAIL2:
        EmailForm.attachLHeadFile = True
        EmailForm.SendOutlookEmail(Trim(EmailForm.Message) + "<BR>", EmailForm.HTMLMessage, EmailForm.To, EmailForm.Subject, EmailForm.Attachments)


MAILDONE:
        ' Both send paths end here, so the attachment array is cleared before the next e-mail.
        EmailForm.Attachments = Nothing
        ordTopForm.Cursor = Cursors.Default
    End Sub

End Class
