' Prints or emails the orders selected in the Listall list, and handles the buttons that scroll
' that list. The arrow and page buttons pass a key name to keyRepeat together with Listall and
' Timer1; release or leaving a button sets keyrept to 0 and puts focus back on the list. Printing
' and emailing both walk the order array, reload each selected order with loadOrder, stamp and
' save it, and then copy it back into the array. Emailing first gets a send type K from utilform,
' and emailsSend then builds and sends one message per order over SMTP or Outlook.
Imports VB = Microsoft.VisualBasic
Imports System.Threading


Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Focuses the list and sends the End key, so the selection jumps to the last entry.
    ''' </summary>
    Private Sub PBotBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBotBut.Click
        Listall.Focus()
        My.Computer.Keyboard.SendKeys("{END}", True)
    End Sub
    Private Sub upBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseDown
        keyRepeat("{UP}", Listall, Timer1)
    End Sub

    Private Sub DnBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseDown
        keyRepeat("{DOWN}", Listall, Timer1)
    End Sub

    Private Sub PUpBut_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PUpBut.MouseDown
        keyRepeat("{PGUP}", Listall, Timer1)
    End Sub

    Private Sub PDnBut_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDnBut.MouseDown
        keyRepeat("{PGDN}", Listall, Timer1)
    End Sub

    ''' <summary>
    ''' Shared by all six scroll buttons. Letting go of the mouse and leaving the button both set
    ''' keyrept to 0, so either way of letting go is handled the same.
    ''' </summary>
    Private Sub upBut_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseUp, LeftBut.MouseUp, RighBut.MouseUp, DnBut.MouseUp, PDnBut.MouseUp, PUpBut.MouseUp

        keyrept = 0
        Listall.Focus()
    End Sub

    Private Sub upBut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles upBut.MouseLeave, LeftBut.MouseLeave, RighBut.MouseLeave, DnBut.MouseLeave, PDnBut.MouseLeave, PUpBut.MouseLeave
        keyrept = 0
        Listall.Focus()
    End Sub

    Private Sub LeftBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LeftBut.MouseDown
        keyRepeat("{LEFT}", Listall, Timer1)
    End Sub

    Private Sub RighBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RighBut.MouseDown
        keyRepeat("{RIGHT}", Listall, Timer1)
    End Sub
    ''' <summary>
    ''' Toggles the panel that holds the print and email choices. Both actions hide it again before
    ''' they start.
    ''' </summary>
    Private Sub printEmailSelbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printEmailSelbut.Click
        If PriEmlPanel.Visible = False Then
            PriEmlPanel.Visible = True
        Else
            PriEmlPanel.Visible = False
        End If
    End Sub

    Private Sub printSelbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printSelbut.Click
        PriEmlPanel.Visible = False
        Listall.Focus()
        If Listall.Items.Count = 0 Then
            MsgBox("No Items In List ")
            Exit Sub
        End If
        If Listall.SelectedIndices.Count = 0 Then
            MsgBox("A Order Was Not Selected")
            Exit Sub
        End If
        ' CNT holds the MsgBox result. Style 1+32 is OK/Cancel with a question icon, and OK
        ' returns 1, so any other answer ends the print.
        CNT = 0

        If Listall.SelectedIndices.Count > 1 Then
            CNT = MsgBox("Press OK to print Selected Orders Only" & Chr(13) & "Press Cancel to Exit print." & Chr(13) & _
                "NOTE: If print 2 times is set in setups" & Chr(13) & _
                "then you will get 2 Printouts of each.", 1 + 32, "More than one Item was selected")
            If CNT <> 1 Then Exit Sub
        End If

        loaddate()
        Dim R As Integer
        Dim copyNum As Integer
        Dim recNum As String
        Dim x As Integer = 1
        ' 6 is MsgBoxResult.Yes, so prices are shown unless the setup says to ask and the user
        ' answers No (7).
        printToT = 6
        If CompSetup0.OAskAmounts0 = "1" Then printToT = MsgBox("Do you wish to show item Prices on Order?" & Chr(13) & Chr(13) & "NOTE: This message can be turned off in Print Layouts setup", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Order")

        ' The array is 1-based and the list is 0-based, so list item x-1 matches IvAray0(x). For
        ' example, x=1 checks the first list row.
        Do Until x > IvArayEndi
            If Listall.Items.Item(x - 1).Selected = True Then
                recNum = IvAray0(x).IPre0
                R = Val(IvAray0(x).recordnum0)
                loadOrder(recNum, R)
                ' Order date fields are set to today only the first time an order goes out,
                ' meaning it has neither been printed (printStat0=0) nor emailed (sentEmail0=0). A
                ' reprint keeps the original date.
                If Val(IvTopRec0.printStat0) = 0 And Val(IvTopRec0.sentEmail0) = 0 Then
                    IvTopRec0.IDay0 = dateday0
                    IvTopRec0.IMonth0 = datemonth0
                    IvTopRec0.IYear0 = dateyear0
                End If
                ' The printed flag is saved before the print job runs, so the status is stored
                ' even if printing is abandoned later.
                IvTopRec0.printStat0 = "1"
                saveOrder(IvTopRec0.IPre0, Val(IvTopRec0.recordnum0))
                copys = 1
                doctype = Val(CompSetup0.ordLayout0)
                ' OxTwo0=1 prints every order twice; any other value prints once.
                If Val(CompSetup0.OxTwo0) = 1 Then
                    copys = 2
                Else
                    copys = 1
                End If
                P = 0
                emailType = 0

                If paperbin IsNot Nothing Then
                    PrintDocument1.DefaultPageSettings.PaperSource = paperbin
                End If

                ' The page number and running totals are reset before each copy, so the second
                ' copy starts again at page 1 with zero totals.
                For copyNum = 1 To copys Step 1
                    J = 0
                    I = 0
                    pageNum = 1
                    temptot = 0
                    tot = 0
                    subtot = 0
                    Gtot = 0
                    PrintDocument1.Print()
                Next
                copyNum = 0
                ' This copies the reloaded record back into the list array so it shows the new
                ' status; the entry keeps its own array number.
                Rub = IvAray0(x).ArayRecNum0
                IvAray0(x) = IvTopRec0
                IvAray0(x).ArayRecNum0 = Rub
            End If
            x = x + 1
        Loop
        Activate()
        Me.BringToFront()
        Listall.Focus()
        Listall.Select()
    End Sub

    Private Sub emailSelBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailSelBut.Click
        PriEmlPanel.Visible = False
        Listall.Focus()
        If Listall.Items.Count = 0 Then
            MsgBox("No Items In List ")
            Exit Sub
        End If
        If Listall.SelectedIndices.Count = 0 Then
            MsgBox("A Order Was Not Selected")
            Exit Sub
        End If
        CNT = 0
        If Listall.SelectedIndices.Count > 1 Then
            CNT = MsgBox("Press OK to Email Selected Orders Only" & Chr(13) & "Press Cancel to Exit ", 1 + 32, "More than one Item was selected")
            If CNT <> 1 Then Exit Sub
        End If

        ' The ShowCk option is shown only when a single order is selected. It is made visible
        ' again after the dialog closes, so the next caller finds it visible.
        If Listall.SelectedIndices.Count > 1 Then
            utilform.EmailPanel.Visible = True
            utilform.defBut.Visible = False
            utilform.ShowCk.Visible = False
        Else
            utilform.EmailPanel.Visible = True
            utilform.defBut.Visible = False
            utilform.ShowCk.Visible = True
        End If
        utilform.Width = 239
        utilform.ShowDialog()
        utilform.ShowCk.Visible = True
        Activate()
        Me.BringToFront()

        ' K is read after the utilform dialog closes and selects the email kind. 0 means nothing
        ' was chosen, so nothing is sent.
        If K = 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        emailType = K
        emailsendlable.Visible = True
        sec = 1
        ' The delay and receipt prompts appear only for a batch, and not when K is 6. A single
        ' order keeps a 1-second delay.
        If Listall.SelectedIndices.Count > 1 And K <> 6 Then
            sec = Val(InputBox("Set time delay between emails default is 3 sec." & Chr(13) & "( 1 to 60 )", "Send Timer", "3", -1, -1))
            ' Val returns 0 for text that is not a number, so blank or non-numeric input falls
            ' back to 3 seconds, as does "75".
            If sec < 1 Or sec > 60 Then
                sec = 3
            End If
            ' Style 4+32 is Yes/No with a question icon. The answers set the EmailForm check boxes
            ' that emailsSend reads later.
            If MsgBox("Do you wish to have a Email 'Read Receipt' Returned for emailed Orders?", 4 + 32, " Read Receipt ") = MsgBoxResult.No Then
                EmailForm.ReadreceiptCk.Checked = False
            Else
                EmailForm.ReadreceiptCk.Checked = True
            End If
            If MsgBox("Do you wish to have a Email COPY Sent to Your Default Email Program?", 4 + 32, " COPY TO YOU ") = MsgBoxResult.No Then
                EmailForm.copyCk.Checked = False
            Else
                EmailForm.copyCk.Checked = True
            End If
        End If
        loaddate()
        Dim R As Integer
        Dim copyNum As Integer
        Dim recNum As String
        Dim x As Integer = 1
        printToT = 6
        If CompSetup0.OAskAmounts0 = "1" Then printToT = MsgBox("Do you wish to show item Prices on Order?" & Chr(13) & Chr(13) & "NOTE: This message can be turned off in Print Layouts setup", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Email Order")
        Do Until x > IvArayEndi
            If Listall.Items.Item(x - 1).Selected = True Then
                recNum = IvAray0(x).IPre0
                R = Val(IvAray0(x).recordnum0)
                loadOrder(recNum, R)
                emailsendlable.Visible = True
                ' Refresh repaints the progress label at once, because the loop keeps the UI
                ' thread busy until every order is sent.
                emailsendlable.Text = " Sending Email Order " & IvTopRec0.IPre0 & IvTopRec0.recordnum0 _
                                        & "  " & IvTopRec0.name0
                emailsendlable.Refresh()
                copys = 1
                doctype = Val(CompSetup0.ordLayout0)
                P = 0
                For copyNum = 1 To copys Step 1
                    J = 0
                    I = 0
                    pageNum = 1
                    temptot = 0
                    tot = 0
                    subtot = 0
                    Gtot = 0
                    ' The form is disabled while each message is sent so the list cannot be
                    ' clicked or changed mid-send.
                    Me.Enabled = False
                    ' Kinds 2 and 4 first run exportToEmail, whose PDF emailsSend then attaches.
                    ' Kinds 1 and 3 send an HTML body with no attachment.
                    If K = 4 Or K = 2 Then
                        exportToEmail()
                        emailsSend()
                    End If
                    If K = 1 Or K = 3 Then
                        emailsSend()
                    End If
                    Me.Enabled = True
                Next
                copyNum = 0
                ' eSentOkTag is set by emailsSend. Only a confirmed send marks the order as
                ' emailed ("2") and saves it. The array entry below is still refreshed from the
                ' reloaded record in either case.
                If eSentOkTag = 1 Then
                    If Val(IvTopRec0.printStat0) = 0 And Val(IvTopRec0.sentEmail0) = 0 Then
                        IvTopRec0.IDay0 = dateday0
                        IvTopRec0.IMonth0 = datemonth0
                        IvTopRec0.IYear0 = dateyear0
                    End If
                    IvTopRec0.sentEmail0 = "2"
                    saveOrder(IvTopRec0.IPre0, Val(IvTopRec0.recordnum0))
                End If
                Rub = IvAray0(x).ArayRecNum0
                IvAray0(x) = IvTopRec0
                IvAray0(x).ArayRecNum0 = Rub
            End If
            x = x + 1
        Loop
        Me.Cursor = Cursors.Default
        emailsendlable.Visible = False
        Activate()
        Me.BringToFront()
        Listall.Focus()
        Listall.Select()

    End Sub

    ''' <summary>
    ''' Sends the order currently in IvTopRec0 using the emailType set by the caller, and leaves
    ''' eSentOkTag at 1 on success or 0 on cancel or failure.
    ''' </summary>
    Public Sub emailsSend()
        ' These locals J and K hide any wider fields with the same names inside this method.
        Dim J As Integer
        Dim ORD As String = ""
        Dim tempstr As String = ""
        Dim tempstr2 As String = ""
        emailCleantag = 1
        With EmailForm
            .lheadCk.Visible = False
            .lheadCk.Checked = False
            .Host = Trim(pinSetup0.EmailSMTP0) & " "
            .From = Trim(pinSetup0.EmailAdd0) & " "
            If Trim(pinSetup0.EmailAdd0) = "" Then
                .From = Trim(HEAD0(6).textdata0)
            End If
            ' contactnum0 is 1-based. A missing or zero value is forced to "1" so that the index
            ' contactnum0-1 is never negative.
            If Val(IvTopRec0.contactnum0) < 1 Then IvTopRec0.contactnum0 = "1"
            ivemailto = Trim(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemail0)
            J = 1
            ' Each of the first three characters of cemaillink0 names another contact by 1-based
            ' number. For example, "205" adds contacts 2 and 5 and skips the 0. A linked address
            ' is added only if it has an "@" after its first character.
            Do
                Dim K As Integer = Val(Mid(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemaillink0, J, 1))
                If K > 0 Then
                    If InStr(Trim(contactaray0.cLine0(K - 1).cemail0), "@") > 1 Then ivemailto = ivemailto & "," & Trim(contactaray0.cLine0(K - 1).cemail0)
                End If
                J = J + 1
            Loop While J < 4

            .To = ivemailto

            ' ORD, as left by OrderStatus, is the leading word of both the subject and the PDF
            ' file name.
            OrderStatus(ORD)
            .Subject = ORD & " " & IvTopRec0.IPre0 & IvTopRec0.recordnum0 & " From " & Trim(HEAD0(1).textdata0)
            .Message = " TO " & Trim(IvTopRec0.first0) & " " & Trim(IvTopRec0.name0) & " ... Account No. " & IvTopRec0.Actnum0 _
                                & "... FROM " & Trim(HEAD0(1).textdata0) & " .. " & Trim(HEAD0(2).textdata0) & " .. " & Trim(HEAD0(3).textdata0)


            If emailType = 2 Or emailType = 4 Then
                .HTMLMessage = GetPdfMessage()
            End If
            If emailType = 1 Or emailType = 3 Then
                .HTMLMessage = GetHTMLMessage()
            End If

            .attachLHeadFile = True
            .Attachlst.Items.Clear()
            .Attachments = Nothing
            If emailType = 2 Or emailType = 4 Then
                ' Val(...).ToString drops leading zeros or spaces from the record number, so
                ' "00042" gives "...-<prefix>42.PDF".
                .Attachlst.Items.Add(NetPath & "documents\computer" & computer & "\" & ORD & "-" & IvTopRec0.IPre0 & Val(IvTopRec0.recordnum0).ToString & ".PDF")
                ' The attachment array is sized to match the one list entry and then filled from
                ' it.
                ReDim Preserve .Attachments(.Attachlst.Items.Count - 1)
                .Attachlst.Items.CopyTo(.Attachments, 0)
                .defaultbut.Visible = True
            Else
                .defaultbut.Visible = False
            End If

            ' SMTP is used when Outlook is switched off or when several orders are being sent.
            ' Outlook handles only the single-order case.
            If Val(pinSetup0.useOutlook0) = 0 Or Listall.SelectedIndices.Count > 1 Then
                Me.Cursor = Cursors.WaitCursor
                DocManType = 0
                ' The dialog is shown for a single order, or when the address has no "@" and must
                ' be fixed by hand. A batch with valid addresses fills the fields directly and
                ' sends without asking.
                If Listall.SelectedIndices.Count = 1 Or InStr(.To, "@") = 0 Then
                    .ShowDialog()
                    Me.BringToFront()
                    Activate()
                    ' Cancel or Ignore skips this order without sending, and eSentOkTag is left at
                    ' 0.
                    If .DialogResult = DialogResult.Cancel Or .DialogResult = DialogResult.Ignore Then
                        eSentOkTag = 0
                        .Attachments = Nothing
                        emailsendlable.Visible = False
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                Else
                    .FromTxt.Text = .From
                    .ToTxt.Text = .To
                    .HostnameTxt.Text = .Host
                    .SubjectTxt.Text = .Subject
                    .MessageTxt.Text = .Message
                End If
                Me.Cursor = Cursors.WaitCursor
                Application.DoEvents()
                .Refresh()
                Application.DoEvents()

                I = .ToTxt.Text.IndexOf(",")
                If I > 0 Then
                    tempstr2 = .ToTxt.Text.Substring(0, I)
                    tempstr = Trim(.ToTxt.Text.Substring(I + 1))
                    tempstr = Replace(tempstr, ",", ", ")
                Else
                    tempstr2 = .ToTxt.Text
                    tempstr = ""
                End If
                eSentOkTag = 0

Start_to_send:
                redone = 0
                ' A non-zero return from SendSMTPEmail means the send failed.
                If 0 <> .SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), _
                    .Message, .HTMLMessage, .FromTxt.Text, tempstr2, _
                    tempstr, .SubjectTxt.Text, .Attachments) Then
                    ' Style 4+16+32 is a Yes/No box. Yes waits 10 seconds and goes back to
                    ' Start_to_send, while No moves on with eSentOkTag still 0.
                    If MsgBox("ERROR in sending email please check the " & Rub & _
                    Chr(13) & .ToTxt.Text & Chr(13) & custrec0.custnum0.ToString & " " & Trim(custrec0.name0) & _
                    Chr(13) & "Please wait 2 minutes for host buffer to clear" & _
                    Chr(13) & "Press YES to Resend or NO to Skip", 4 + 16 + 32, "EMAIL ERROR EMAIL NOT SENT") = vbYes Then
                        timedelay(10)
                        mailSent = True
                        GoTo Start_to_send
                    End If
                    timedelay(sec)
                    Me.Cursor = Cursors.Default
                    mailSent = True
                Else
                    eSentOkTag = 1

                End If
                timedelay(sec)
                Me.Cursor = Cursors.Default
                ' The loop keeps processing events until mailSent is True. redone is cleared
                ' before each attempt, and if it is 1 after the wait the same message is sent
                ' again.
                While mailSent = False
                    Application.DoEvents()
                End While
                If redone = 1 Then GoTo Start_to_send
                ' The copy goes to the sender's own address. Its subject begins with "(COPY) Sent:
                ' <customer>" and ends with the main recipient.
                If .copyCk.Checked = True Then
                    Dim custname As String = "Sent: " & Trim(custrec0.name0)
                    If 0 <> .SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), _
                        .Message, .HTMLMessage, .FromTxt.Text, .FromTxt.Text, _
                        " ", "(COPY) " & custname & " / " & .SubjectTxt.Text & " / " & tempstr2, .Attachments) Then
                        MsgBox("ERROR in sending email 'COPY' please check " & Rub & " settings", 16, "EMAIL ERROR")
                    End If
                End If
                timedelay(2)
            Else
                .attachLHeadFile = True
                .SendOutlookEmail(Trim(EmailForm.Message) & "<BR>", EmailForm.HTMLMessage, EmailForm.To, _
        EmailForm.Subject, .Attachments)
                ' For Outlook, success is read from EmailForm's DialogResult: OK counts as sent,
                ' and anything else leaves eSentOkTag at 0.
                If .DialogResult = DialogResult.OK Then eSentOkTag = 1 Else eSentOkTag = 0
            End If
        End With
        EmailForm.Attachments = Nothing
        Me.Cursor = Cursors.Default
        Exit Sub
    End Sub
End Class
