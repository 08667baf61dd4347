Imports System.IO
Imports System.Net.Mail

''' <summary>
''' The mail dialog. Callers fill Host, From, To, Subject, Message, HTMLMessage and Attachments, show
''' it, and on Send read the boxes back and call SendSMTPEmail; with the Outlook setting on they
''' call SendOutlookEmail instead. Cancel and Ignore (Skip, or the default program) mean "don't
''' send". The form is only hidden, so its boxes stay readable after ShowDialog.
''' </summary>
Partial Public Class EmailForm
    Inherits System.Windows.Forms.Form

    Public Host As String = ""
    Public From As String = ""
    Public [To] As String = ""
    Public Subject As String = ""
    Public Message As String = ""
    Public HTMLMessage As String = ""
    Public Attachments As String()
    ' When True, pictures the body links from local files (the letterhead) travel inside the mail.
    Public attachLHeadFile As Boolean

    ' Error text of the last send, Nothing when it went.
    Private sendError As String

    Private Sub EmailForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        ToTxt.Text = Trim([To])
        FromTxt.Text = Trim(From)
        SubjectTxt.Text = Subject
        HostnameTxt.Text = Trim(Host)
        MessageTxt.Text = Message
        Attachlst.Items.Clear()
        If Attachments IsNot Nothing Then Attachlst.Items.AddRange(Attachments)
        sendBut.Select()
    End Sub

    ''' <summary>Takes the boxes back into the fields the callers send from.</summary>
    Private Sub TakeBoxes()
        [To] = ToTxt.Text
        From = FromTxt.Text
        Subject = SubjectTxt.Text
        Message = MessageTxt.Text
        If Attachlst.Items.Count = 0 Then
            Attachments = Nothing
        Else
            ReDim Attachments(Attachlst.Items.Count - 1)
            Attachlst.Items.CopyTo(Attachments, 0)
        End If
    End Sub

    Private Sub sendBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sendBut.Click
        If InStr(ToTxt.Text, "@") < 2 Or InStr(FromTxt.Text, "@") < 2 Then
            MsgBox("Please type in a To and a From email address", MsgBoxStyle.Exclamation, "EMAIL")
            Exit Sub
        End If
        TakeBoxes()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Hide()
    End Sub

    Private Sub cancelBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBut.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Hide()
    End Sub

    ' Skip leaves this mail unsent (with several orders, the run goes on to the next).
    Private Sub skipBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles skipBut.Click
        DialogResult = System.Windows.Forms.DialogResult.Ignore
        Hide()
    End Sub

    ' Hands the mail as shown to the default mail program; the callers then send nothing themselves.
    Private Sub defaultbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles defaultbut.Click
        TakeBoxes()
        If SendDefaultProgram() Then
            DialogResult = System.Windows.Forms.DialogResult.Ignore
            Hide()
        End If
    End Sub

    Private Sub attachBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles attachBut.Click
        Dim dlg As New OpenFileDialog
        dlg.Title = "Attach a file"
        If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then Attachlst.Items.Add(dlg.FileName)
        dlg.Dispose()
    End Sub

    Private Sub removeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeBut.Click
        If Attachlst.SelectedIndex > -1 Then Attachlst.Items.RemoveAt(Attachlst.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The letterhead as HTML: the computer's letterhead picture when there is one, else the
    ''' business name and address lines.
    ''' </summary>
    Public Function letterheadhtml() As String
        Dim pic As String = NetPath & "lheadpic-" & computer & ".jpg"
        If NetPath = "" Then pic = CurDir() & "\" & "lheadpic-" & computer & ".jpg"
        If File.Exists(pic) Then
            Return "<img src=""" & pic & """ border=""0""><BR>"
        End If
        Return "<font face=""Arial"" size=""4""><strong>" & Trim(HEAD0(1).textdata0) & "</strong></font><BR>" _
            & "<font face=""Arial"" size=""2"">" & Trim(HEAD0(2).textdata0) & "<BR>" & Trim(HEAD0(3).textdata0) & "</font><BR>"
    End Function

    ''' <summary>
    ''' The mail body as HTML: the letterhead when lheadCk is ticked, the typed text with its line
    ''' breaks kept, then the HTML part (the order) the caller made.
    ''' </summary>
    Private Function MakeBody(ByVal text As String, ByVal html As String) As String
        Dim body As String = ""
        If lheadCk.Checked Then body = letterheadhtml()
        text = System.Net.WebUtility.HtmlEncode(text & "")
        body = body & "<font face=""Arial"" size=""2"">" & Replace(Replace(text, vbCrLf, "<BR>"), vbLf, "<BR>") & "</font><BR>"
        Return "<html><body>" & body & html & "</body></html>"
    End Function

    ''' <summary>
    ''' Builds a MailMessage with an HTML body; with attachLHeadFile or the letterhead ticked, each
    ''' picture the body takes from a local file goes with the mail as a linked resource.
    ''' </summary>
    Private Function MakeMail(ByVal text As String, ByVal body As String, ByVal from As String, ByVal sendTo As String, ByVal cc As String, ByVal subject As String, ByVal files() As String) As MailMessage
        Dim mail As New MailMessage(Trim(from), Trim(sendTo))
        If Trim(cc) <> "" Then mail.CC.Add(Replace(Trim(cc), ", ", ","))
        mail.Subject = Trim(subject)
        Dim links As New List(Of LinkedResource)
        If attachLHeadFile Or lheadCk.Checked Then
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(body, "src=""([^""]+)""", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                Dim pic As String = m.Groups(1).Value
                Dim path As String = pic
                If path.StartsWith("file:///") And Mid(path, 10, 1) = ":" Then path = path.Substring(8)
                If path.StartsWith("file://") Then path = path.Substring(7)
                If File.Exists(path) Then
                    Dim link As New LinkedResource(path, "image/jpeg")
                    link.ContentId = "pic" & (links.Count + 1).ToString
                    links.Add(link)
                    body = body.Replace("src=""" & pic & """", "src=""cid:" & link.ContentId & """")
                End If
            Next
        End If
        Dim view As AlternateView = AlternateView.CreateAlternateViewFromString(body, System.Text.Encoding.UTF8, "text/html")
        For Each link As LinkedResource In links
            view.LinkedResources.Add(link)
        Next
        ' A plain text part first, so the HTML part travels with its pictures (multipart).
        mail.Body = text & ""
        mail.BodyEncoding = System.Text.Encoding.UTF8
        mail.AlternateViews.Add(view)
        If ReadreceiptCk.Checked Then mail.Headers.Add("Disposition-Notification-To", Trim(from))
        If files IsNot Nothing Then
            For Each f As String In files
                If Trim(f & "") <> "" Then mail.Attachments.Add(New Attachment(Trim(f)))
            Next
        End If
        Return mail
    End Function

    ''' <summary>
    ''' Sends through the SMTP host (port, SSL and login from the PIN setup). The send runs
    ''' asynchronously; its completion sets mailSent (and clears redone) and this waits for it
    ''' with the window still drawing. Returns 0 when the mail went, 1 when it failed.
    ''' </summary>
    Public Function SendSMTPEmail(ByVal host As String, ByVal text As String, ByVal html As String, ByVal from As String, ByVal sendTo As String, ByVal cc As String, ByVal subject As String, ByVal files() As String) As Integer
        Dim mail As MailMessage = Nothing
        mailSent = False
        sendError = Nothing
        Try
            mail = MakeMail(text, MakeBody(text, html), from, sendTo, cc, subject, files)
            Dim client As New SmtpClient(Trim(host))
            If Val(pinSetup0.port0) > 0 Then client.Port = Val(pinSetup0.port0)
            client.EnableSsl = (pinSetup0.SSL0 = "1")
            If Trim(pinSetup0.smtpUser0) <> "" Then client.Credentials = New System.Net.NetworkCredential(Trim(pinSetup0.smtpUser0), Trim(pinSetup0.smtpPassword0))
            AddHandler client.SendCompleted, AddressOf SendCompleted
            client.SendAsync(mail, Nothing)
            Do While mailSent = False
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(10)
            Loop
        Catch ex As Exception
            sendError = ex.Message
            mailSent = True
        End Try
        ' Frees the attached files.
        If mail IsNot Nothing Then mail.Dispose()
        If sendError Is Nothing Then Return 0
        Return 1
    End Function

    Private Sub SendCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Error IsNot Nothing Then
            sendError = e.Error.Message
            If e.Error.InnerException IsNot Nothing Then sendError = sendError & " " & e.Error.InnerException.Message
        ElseIf e.Cancelled Then
            sendError = "cancelled"
        End If
        ' A failed send is reported by SendSMTPEmail's result; the caller asks about resending.
        redone = 0
        mailSent = True
    End Sub

    ''' <summary>
    ''' Sends through Outlook, late bound: a new mail item with the HTML body (text then the HTML
    ''' part), the To list and the attachments.
    ''' </summary>
    Public Sub SendOutlookEmail(ByVal text As String, ByVal html As String, ByVal sendTo As String, ByVal subject As String, ByVal files() As String)
        Dim olApp As Object
        Dim olMail As Object
        On Error GoTo OUTLOOKERR
        olApp = CreateObject("Outlook.Application")
        olMail = olApp.CreateItem(0)
        olMail.To = Replace(Trim(sendTo), ",", ";")
        olMail.Subject = Trim(subject)
        olMail.HTMLBody = "<html><body>" & text & html & "</body></html>"
        If files IsNot Nothing Then
            For Each f As String In files
                If Trim(f & "") <> "" Then olMail.Attachments.Add(Trim(f))
            Next
        End If
        If attachLHeadFile Then
            Dim pic As String = NetPath & "lheadpic-" & computer & ".jpg"
            If InStr(text & html, "lheadpic-" & computer & ".jpg") > 0 And File.Exists(pic) Then olMail.Attachments.Add(pic)
        End If
        olMail.Send()
        DialogResult = System.Windows.Forms.DialogResult.OK
        Exit Sub
OUTLOOKERR:
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        MsgBox("ERROR in sending email through Outlook" & vbCr & Err.Description, MsgBoxStyle.Critical, "EMAIL ERROR")
    End Sub

    ''' <summary>
    ''' Hands the current order with its exported PDF to the default mail program (order window,
    ''' choice 8). DialogResult is OK when the program took it and Cancel when not.
    ''' </summary>
    Public Sub emailDefaultDirect()
        Dim ORD As String = " "
        listForm.OrderStatus(ORD)
        If Val(IvTopRec0.contactnum0) < 1 Then IvTopRec0.contactnum0 = "1"
        [To] = Trim(contactaray0.cLine0(Val(IvTopRec0.contactnum0) - 1).cemail0)
        From = Trim(pinSetup0.EmailAdd0)
        If From = "" Then From = Trim(HEAD0(6).textdata0)
        Subject = ORD & " " & IvTopRec0.IPre0 & IvTopRec0.recordnum0 & " From " & Trim(HEAD0(1).textdata0)
        Message = " To " & Trim(IvTopRec0.first0) & " " & Trim(IvTopRec0.name0) & " ... Supplier No. " & IvTopRec0.Actnum0 & " ..... From " & Trim(HEAD0(1).textdata0)
        ReDim Attachments(0)
        Attachments(0) = NetPath & "documents\computer" & computer & "\" & ORD & "-" & IvTopRec0.IPre0 & Val(IvTopRec0.recordnum0).ToString & ".PDF"
        If SendDefaultProgram() Then
            DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Attachments = Nothing
    End Sub

    ''' <summary>
    ''' Writes the mail as an unsent .eml draft in documents\computerN\mail and opens it with the
    ''' program the system gives .eml files. False (after a message) when none opens it.
    ''' </summary>
    Private Function SendDefaultProgram() As Boolean
        Dim folder As String = NetPath & "documents\computer" & computer & "\mail"
        Dim mail As MailMessage = Nothing
        Dim emlName As String = ""
        Try
            Directory.CreateDirectory(folder)
            mail = MakeMail(Message, MakeBody(Message, HTMLMessage), IIf(Trim(From) = "", "nobody@localhost", From), [To], "", Subject, Attachments)
            mail.Headers.Add("X-Unsent", "1")
            Dim client As New SmtpClient()
            client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
            client.PickupDirectoryLocation = Path.GetFullPath(folder)
            Dim before As New List(Of String)(Directory.GetFiles(folder, "*.eml"))
            client.Send(mail)
            For Each f As String In Directory.GetFiles(folder, "*.eml")
                If Not before.Contains(f) Then emlName = f
            Next
            mail.Dispose()
            Process.Start(emlName)
            Return True
        Catch ex As Exception
            If mail IsNot Nothing Then mail.Dispose()
            MsgBox("The default email program could not be opened" & vbCr & ex.Message & IIf(emlName = "", "", vbCr & "The email is saved as " & emlName), MsgBoxStyle.Exclamation, "EMAIL")
            Return False
        End Try
    End Function

    Private Sub EmailForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.F1 Then
            loadhelp("email.htm")
            e.SuppressKeyPress = True
        End If
    End Sub
End Class
