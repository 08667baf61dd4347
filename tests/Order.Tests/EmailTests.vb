Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' E-mail: orders and suppliers sent through EmailForm to a small SMTP listener on
' 127.0.0.1, or through the Outlook stand-in, each from the program's own buttons. The listener
' takes a free port, set as the setup's SMTP port, so test runs side by side don't collide on 25.
Public Class EmailTests

    Private Function Frm() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a new folder, the mail setup pointed at this machine, supplier 2 (e-mail
    ' sales@acme.example, contact 1 orders@acme.example) and orders A1 and A2 of one line each.
    Private Sub MakeData()
        ResetProgram()
        NewWorkFolder()
        Using New Answerer("Yes")
            Frm.ordform.Show()
            Pump(1500)
            pinSetup0.EmailSMTP0 = "127.0.0.1"
            pinSetup0.EmailAdd0 = "shop@example.com"
            pinSetup0.useOutlook0 = "0"
            HEAD0(1).textdata0 = "Test Shop"
            Savenewcust("SNamedata.bw3", 0, custrecnum, custln)
            custrec0.name0 = "Acme Supplies"
            custrec0.email0 = "sales@acme.example"
            saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
            ReDim contactaray0.cLine0(4)
            contactaray0.cLine0(0).cemail0 = "orders@acme.example"
            saveone("SNamecont.bw1", 0, custrecnum, 13, 750)
            For n As Integer = 1 To 2
                cleanInvTop(IvTopRec0)
                IvTopRec0.IPre0 = "A" : IvTopRec0.Stat0 = "N" : IvTopRec0.Actnum0 = custrecnum.ToString
                IvTopRec0.name0 = "Acme Supplies" : IvTopRec0.PageLen0 = "1"
                IvTopRec0.invTotal0 = (11 * n).ToString : IvTopRec0.invtaxtot0 = n.ToString
                For J = 1 To 80
                    cleanInvline(ivlist0(J))
                Next
                ivlist0(1).Qty0 = n.ToString : ivlist0(1).partnum0 = "BOLT-" & n : ivlist0(1).partname0 = "Hex bolt " & n
                ivlist0(1).cost0 = "10" : ivlist0(1).tax0 = "10"
                saveOrder("A", n)
            Next
        End Using
    End Sub


    Private Function SavedOrder(ByVal n As Integer) As InvTop
        loadOrder("A", n)
        Return IvTopRec0
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ' Opens order A<n> in the order window, in edit when asked, and clicks button there.
    Private Sub OrderWindowClick(ByVal n As Integer, ByVal edit As Boolean, ByVal button As Button)
        Pre = "A" : InvNumber = n
        Frm.ordTopForm.Show()
        Pump()
        If edit Then
            Frm.ordTopForm.editBut.PerformClick()
            Pump()
        End If
        button.PerformClick()
        Pump()
    End Sub

    ' From the main window's order list, e-mails the order on the given row through the list's
    ' Selected Orders Email.
    Private Sub EmailListedOrder(ByVal row As Integer)
        Frm.ordform.listallbut.PerformClick()
        Pump(500)
        Dim lf = Frm.listForm
        lf.AllBut_Click(Nothing, Nothing)
        Pump(300)
        lf.Listall.SelectedIndices.Clear()
        lf.Listall.Items(row).Selected = True
        lf.printEmailSelbut.PerformClick()
        lf.emailSelBut.PerformClick()
        Pump()
    End Sub

    ' Answers utilform with the given e-mail button, the mail dialog with mailButton (Send unless
    ' given) and an InputBox with "1".
    Private Shared Function Answers(ByVal emailChoice As String, Optional ByVal mailButton As String = "sendBut") As Action(Of Form)
        Return Sub(f As Form)
                   If TypeOf f Is utilform Then
                       Click(f, emailChoice)
                   ElseIf TypeOf f Is EmailForm Then
                       Click(f, mailButton)
                   ElseIf f.Controls.OfType(Of TextBox).Any() Then
                       f.Controls.OfType(Of TextBox).First().Text = "1"
                       f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                   End If
               End Sub
    End Function

    ' Job 1: the order window's Email button, HTML body: the supplier's contact gets the order.
    <Fact>
    Public Sub OrderWindowEmailsOrderAsHtml()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut")
            OrderWindowClick(1, False, Frm.ordTopForm.EmailBut)
            Assert.Equal(1, smtp.Messages.Count)
            Dim m = smtp.Messages(0)
            Assert.Contains("RCPT TO:<orders@acme.example>", m)
            Assert.Contains("Subject: Order A0001", m)
            Assert.Contains("Acme Supplies", m)
            Assert.Contains("Hex bolt 1", m)
            Assert.Contains("11.00", m)
            Assert.True(Frm.ordTopForm.YesEmailedCk.Checked)
            Assert.Equal("2", SavedOrder(1).sentEmail0)
        End Using
        CloseAll()
    End Sub

    ' Job 1: Save & Email with the PDF choice: the order goes as the exported PDF attachment.
    <Fact>
    Public Sub OrderWindowEmailsOrderAsPdf()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmPdfBut")
            OrderWindowClick(2, True, Frm.ordTopForm.emailsaveBut)
            Assert.Equal(1, smtp.Messages.Count)
            Dim m = smtp.Messages(0)
            Assert.Contains("is Attached as a PDF File", m)
            Assert.Contains("Order-A2.PDF", m)
            Assert.Contains("JVBERi", m)
            Assert.Equal("2", SavedOrder(2).sentEmail0)
        End Using
        CloseAll()
    End Sub

    ' Job 1: the order window's supplier e-mail (CEmailBut) with the letterhead; a second
    ' address typed after a comma goes as a copy (CC).
    <Fact>
    Public Sub OrderWindowEmailsSupplierWithCopyAddress()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Sub(f As Form)
                             Dim ef = TryCast(f, EmailForm)
                             If ef Is Nothing Then Return
                             ef.ToTxt.Text = "orders@acme.example,boss@acme.example"
                             ef.MessageTxt.Text = "Please call us"
                             ef.sendBut.PerformClick()
                         End Sub
            OrderWindowClick(1, True, Frm.ordTopForm.CEmailBut)
            Assert.Equal(1, smtp.Messages.Count)
            Dim m = smtp.Messages(0)
            Assert.Contains("RCPT TO:<orders@acme.example>", m)
            Assert.Contains("RCPT TO:<boss@acme.example>", m)
            Assert.Contains("Cc: boss@acme.example", m)
            Assert.Contains("Test Shop", m)
            Assert.Contains("Please call us", m)
        End Using
        CloseAll()
    End Sub

    ' Return in the message box starts a new line: a message typed on two lines goes on two lines.
    <Fact>
    Public Sub MessageTypedOnTwoLinesGoesOnTwoLines()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            Dim typed = False
            ans.OnForm = Sub(f As Form)
                             Dim ef = TryCast(f, EmailForm)
                             If ef Is Nothing Then Return
                             If Not typed Then
                                 typed = True
                                 ef.MessageTxt.Text = ""
                                 ef.MessageTxt.Focus()
                                 Xdo("type --delay 30 ""Line one""") : Xdo("key Return") : Xdo("type --delay 30 ""Line two""")
                             ElseIf ef.MessageTxt.Text.EndsWith("two") Then
                                 ef.sendBut.PerformClick()
                             End If
                         End Sub
            OrderWindowClick(1, True, Frm.ordTopForm.CEmailBut)
            Assert.Equal(1, smtp.Messages.Count)
            Assert.Contains("Line one<BR>Line two", smtp.Messages(0))
        End Using
        CloseAll()
    End Sub

    ' Job 2: two orders selected on the list go as two messages without the dialog, each with a
    ' read receipt and a copy to the sender, and both show as e-mailed.
    <Fact>
    Public Sub ListEmailsSelectedOrders()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer("OK", "Yes", "Yes")
            ans.OnForm = Answers("EmHtmlBut")
            Frm.ordform.listallbut.PerformClick()
            Pump(500)
            Dim lf = Frm.listForm
            lf.AllBut_Click(Nothing, Nothing)
            Pump(300)
            Assert.Equal(2, lf.Listall.Items.Count)
            lf.Listall.Items(0).Selected = True
            lf.Listall.Items(1).Selected = True
            lf.printEmailSelbut.PerformClick()
            lf.emailSelBut.PerformClick()
            Pump()
            Assert.Equal(4, smtp.Messages.Count)
            Dim sent = smtp.Messages.Where(Function(m) m.Contains("RCPT TO:<orders@acme.example>")).ToList()
            Assert.Equal(2, sent.Count)
            Assert.Contains(sent, Function(m) m.Contains("Hex bolt 1"))
            Assert.Contains(sent, Function(m) m.Contains("Hex bolt 2"))
            Assert.All(sent, Sub(m) Assert.Contains("Disposition-Notification-To: shop@example.com", m))
            Dim copies = smtp.Messages.Where(Function(m) m.Contains("RCPT TO:<shop@example.com>")).ToList()
            Assert.Equal(2, copies.Count)
            Assert.All(copies, Sub(m) Assert.Contains("(COPY) Sent: Acme Supplies", m))
            Assert.Equal("2", SavedOrder(1).sentEmail0)
            Assert.Equal("2", SavedOrder(2).sentEmail0)
            lf.Listall.Refresh()
            For i = 0 To 1
                Assert.Contains(lf.Listall.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "Emailed")
            Next
        End Using
        CloseAll()
    End Sub

    ' From a fresh start (module state as a new run has it, no order window opened),
    ' the list's selected orders are drawn with their lines: the PDF that its selected-orders
    ' send makes (the printer-less way through the same page routine) shows ink on line 1.
    <Fact>
    Public Sub SelectedOrdersPrintTheirLinesFromAFreshStart()
        GetType(ordModule).TypeInitializer.Invoke(Nothing, Nothing)
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmPdfBut")
            EmailListedOrder(0)
        End Using
        Dim pdf = Directory.GetFiles(Path.Combine(CurDir(), "documents", "computer" & computer), "*.PDF").Single()
        Using doc = PdfSharp.Pdf.IO.PdfReader.Open(pdf, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Dim img = CType(CType(doc.Pages(0).Resources.Elements.GetDictionary("/XObject").Elements.Values.First(), PdfSharp.Pdf.Advanced.PdfReference).Value, PdfSharp.Pdf.PdfDictionary)
            Dim w As Integer = img.Elements.GetInteger("/Width"), rgb = img.Stream.UnfilteredValue
            ' Line 1 at 3.85 in down, its text from 1 in across (150 dpi): dark pixels there.
            Dim dark = From y In Enumerable.Range(578, 22), x In Enumerable.Range(150, 150) Where rgb((y * w + x) * 3) < 128
            Assert.True(dark.Count() > 50, "line 1 drew " & dark.Count() & " dark pixels")
        End Using
        CloseAll()
    End Sub

    ' An order e-mailed from the list keeps its place: sorted by Order again, the list
    ' runs A1, A2 with A2 the one e-mailed.
    <Fact>
    Public Sub ListSortsByOrderAfterSelectedOrdersEmail()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut")
            EmailListedOrder(1)
        End Using
        Dim lf = Frm.listForm
        lf.Listall.FocusedItem = lf.Listall.Items(0)
        GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lf.Listall, {New ColumnClickEventArgs(lf.InvNumcol.Index)})
        Assert.Equal({"1 0", "2 2"}, {Val(IvAray0(1).recordnum0) & " " & IvAray0(1).sentEmail0, Val(IvAray0(2).recordnum0) & " " & IvAray0(2).sentEmail0})
        CloseAll()
    End Sub

    ' Job 3: the supplier list's Email button mails the supplier's own address, the letterhead
    ' picture first and carried inside the mail.
    <Fact>
    Public Sub SupplierListEmailsSupplier()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("")
            Using pic As New Bitmap(20, 10)
                pic.Save(Path.Combine(CurDir(), "lheadpic-" & computer & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
            Frm.ordform.addbut.PerformClick()
            Pump(300)
            Dim cf = Frm.custForm
            Dim row = Enumerable.Range(0, cf.custlist.Items.Count).Select(Function(i) cf.custlist.Items(i)).First(Function(r) r.SubItems(1).Text.Contains("Acme"))
            cf.custlist.SelectedIndices.Clear()
            row.Selected = True
            cf.custlist.FocusedItem = row
            cf.Emailbut.PerformClick()
            Pump()
            Assert.Equal(1, smtp.Messages.Count)
            Assert.Contains("RCPT TO:<sales@acme.example>", smtp.Messages(0))
            Assert.Contains("Subject: Mail From Test Shop", smtp.Messages(0))
            Assert.Contains("<img src=""cid:pic1""", smtp.Messages(0))
            Assert.Matches("(?i)content-id: <pic1>", smtp.Messages(0))
        End Using
        CloseAll()
    End Sub

    ' Job 4: with the Outlook setting on, the order goes through the Outlook stand-in (a .eml
    ' in outlook-sent) with no dialog, and the order is marked e-mailed.
    <Fact>
    Public Sub OutlookSettingSendsThroughOutlook()
        MakeData()
        pinSetup0.useOutlook0 = "1"
        Using ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut")
            OrderWindowClick(1, False, Frm.ordTopForm.EmailBut)
        End Using
        Dim eml = Directory.GetFiles(Path.Combine(CurDir(), "outlook-sent"), "*.eml")
        Assert.Equal(1, eml.Length)
        Dim text = File.ReadAllText(eml(0))
        Assert.Contains("To: orders@acme.example", text)
        Assert.Contains("Subject: Order A0001", text)
        Assert.Equal("2", SavedOrder(1).sentEmail0)
        pinSetup0.useOutlook0 = "0"
        CloseAll()
    End Sub

    ' Outlook with no address: Outlook refuses the mail, the program's Outlook error shows and the
    ' order stays not e-mailed.
    <Fact>
    Public Sub OutlookRefusesOrderWithNoAddress()
        MakeData()
        ReDim contactaray0.cLine0(4)
        saveone("SNamecont.bw1", 0, custrecnum, 13, 750)
        pinSetup0.useOutlook0 = "1"
        Using ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut")
            OrderWindowClick(1, False, Frm.ordTopForm.EmailBut)
            Assert.Contains(ans.Texts, Function(t) t.Contains("ERROR in sending email through Outlook"))
        End Using
        Assert.False(Directory.Exists(Path.Combine(CurDir(), "outlook-sent")) AndAlso Directory.GetFiles(Path.Combine(CurDir(), "outlook-sent")).Any())
        Assert.Equal("0", SavedOrder(1).sentEmail0)
        pinSetup0.useOutlook0 = "0"
        CloseAll()
    End Sub

    ' Job 5: no server listening: the list's send shows the program's error, Skip (No) leaves
    ' the order not e-mailed.
    <Fact>
    Public Sub FailingSendShowsErrorAndLeavesOrderUnmarked()
        MakeData()
        Call New SmtpSink().Dispose()   ' a port no one listens on
        Using ans As New Answerer("No")
            ans.OnForm = Answers("EmHtmlBut")
            EmailListedOrder(0)
            Assert.Contains(ans.Texts, Function(t) t.Contains("ERROR in sending email"))
        End Using
        Assert.Equal("0", SavedOrder(1).sentEmail0)
        Assert.Equal("0", SavedOrder(2).sentEmail0)
        CloseAll()
    End Sub

    ' Exit (Cancel) in the mail dialog: nothing is sent and the order stays not e-mailed.
    <Fact>
    Public Sub CancelInMailDialogSendsNothing()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut", "cancelBut")
            OrderWindowClick(1, False, Frm.ordTopForm.EmailBut)
            Assert.Empty(smtp.Messages)
            Assert.False(Frm.ordTopForm.YesEmailedCk.Checked)
            Assert.Equal("0", SavedOrder(1).sentEmail0)
        End Using
        CloseAll()
    End Sub

    ' On the list, a send cancelled in the mail dialog after an order went leaves it not e-mailed.
    <Fact>
    Public Sub ListCancelAfterASentOrderLeavesItUnmarked()
        MakeData()
        Using smtp As New SmtpSink(), ans As New Answerer()
            ans.OnForm = Answers("EmHtmlBut")
            EmailListedOrder(0)
            ans.OnForm = Answers("EmHtmlBut", "cancelBut")
            EmailListedOrder(1)
        End Using
        Assert.Equal("2", SavedOrder(1).sentEmail0)
        Assert.Equal("0", SavedOrder(2).sentEmail0)
        CloseAll()
    End Sub

    ' Default program choice: the order's PDF goes into an unsent .eml draft for the system's mail
    ' program; with none here to open it the user is told and the order stays not e-mailed.
    <Fact>
    Public Sub DefaultProgramChoiceWritesDraftWithPdf()
        MakeData()
        Using ans As New Answerer()
            ans.OnForm = Answers("defBut")
            OrderWindowClick(1, False, Frm.ordTopForm.EmailBut)
            Assert.Contains(ans.Texts, Function(t) t.Contains("default email program could not be opened"))
        End Using
        Dim eml = Directory.GetFiles(Path.Combine(CurDir(), "documents", "computer" & computer, "mail"), "*.eml")
        Assert.Equal(1, eml.Length)
        Dim text = File.ReadAllText(eml(0))
        Assert.Contains("X-Unsent: 1", text)
        Assert.Contains("To: orders@acme.example", text)
        Assert.Contains("Order-A1.PDF", text)
        Assert.Equal("0", SavedOrder(1).sentEmail0)
        CloseAll()
    End Sub

End Class

' Enough SMTP on 127.0.0.1 (a free port, put in pinSetup0.port0) to take messages; each is kept
' as its envelope lines and data (quoted-printable soft breaks joined).
Public Class SmtpSink
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New()
        listener.Start()
        pinSetup0.port0 = CType(listener.LocalEndpoint, IPEndPoint).Port.ToString
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Try
            Do
                Using c = listener.AcceptTcpClient(), s = c.GetStream(), r As New StreamReader(s), w As New StreamWriter(s)
                    w.NewLine = vbCrLf : w.AutoFlush = True
                    w.WriteLine("220 localhost")
                    Dim env As String = "", line As String = r.ReadLine()
                    Do While line IsNot Nothing
                        Dim cmd = line.ToUpperInvariant()
                        If cmd.StartsWith("DATA") Then
                            w.WriteLine("354 go on")
                            Dim data As New Text.StringBuilder()
                            line = r.ReadLine()
                            Do While line IsNot Nothing AndAlso line <> "."
                                data.AppendLine(line)
                                line = r.ReadLine()
                            Loop
                            SyncLock Messages
                                Messages.Add(env & data.ToString().Replace("=" & vbCrLf, "").Replace("=3D", "="))
                            End SyncLock
                            env = ""
                            w.WriteLine("250 queued")
                        ElseIf cmd.StartsWith("QUIT") Then
                            w.WriteLine("221 bye")
                            Exit Do
                        Else
                            If cmd.StartsWith("MAIL") OrElse cmd.StartsWith("RCPT") Then env &= line & vbCrLf
                            w.WriteLine("250 OK")
                        End If
                        line = r.ReadLine()
                    Loop
                End Using
            Loop
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class
