Imports System.IO
Imports System.Reflection

' The main window (ordform), the order list (listForm), the PIN prompt, the sales window and
' the trial check, driven through their own buttons as a user would.
Public Class MainTests

    Private ReadOnly Property Main As ordform
        Get
            Return Global.Order.My.MyProject.Forms.ordform
        End Get
    End Property

    Private ReadOnly Property List As listForm
        Get
            Return Global.Order.My.MyProject.Forms.listForm
        End Get
    End Property

    ' Module state as a new start has it, then the main window shown in dir (a new folder when
    ' Nothing); the first-start questions are answered Yes / OK.
    Private Function StartMain(Optional ByVal dir As String = Nothing, Optional ByVal onForm As Action(Of Form) = Nothing) As ordform
        If dir Is Nothing Then NewWorkFolder() Else Directory.SetCurrentDirectory(dir)
        ResetProgram()
        Using ans As New Answerer()
            ans.OnForm = onForm
            Main.Show()
            ' Until the first paint has asked the PIN and loaded the suppliers.
            Dim stopAt = Now.AddSeconds(10)
            Do
                Pump(100)
            Loop Until loadtest = 1 Or Now > stopAt
            Pump(300)
        End Using
        Return Main
    End Function


    ' A new data folder that the module's file routines (NetPath) already point at.
    Private Function NewDataFolder() As String
        Dim dir = NewWorkFolder()
        NetPath = dir & "\"
        Return dir
    End Function

    Private Sub SetPins(ByVal openPin As String, ByVal changePin As String, ByVal stockPin As String)
        pinSetup0 = New pinSetup
        pinSetup0.pinOrder0 = openPin : pinSetup0.pinChangeOrd0 = changePin : pinSetup0.pinChangeSk0 = stockPin
        saveone("pinSetup1.fil", 0, 1, 26, pinsetupln)
    End Sub

    ' Answers the PIN prompt with the PIN typed and notes "<label>:<password asked>".
    Private Function PinAnswer(ByVal typed As String, ByVal asked As List(Of String)) As Action(Of Form)
        Return Sub(frm As Form)
                   Dim p = TryCast(frm, PasswordForm)
                   If p Is Nothing OrElse p.Tag IsNot Nothing Then Return
                   p.Tag = "answered"
                   asked.Add(p.Label2.Text & ":" & password)
                   p.pinBox.Text = typed
                   ' Clicked after this tick, so the "Wrong Pin" box it may open is answered too.
                   p.BeginInvoke(Sub()
                                     p.OK_Button.PerformClick()
                                     p.Tag = Nothing
                                 End Sub)
               End Sub
    End Function

    ' Answers the utilform number prompt (copy / load / delete) with text.
    Private Function NumberAnswer(ByVal text As String) As Action(Of Form)
        Return Sub(frm As Form)
                   Dim u = TryCast(frm, utilform)
                   If u Is Nothing Then Return
                   u.TextBox.Text = text
                   u.okBut.PerformClick()
               End Sub
    End Function

    ' Writes an order through the program's own saveOrder: one line of 2 parts at total / 2.
    Private Sub MakeOrder(ByVal pre As String, ByVal num As Integer, ByVal name As String, ByVal actnum As Integer, ByVal stat As String,
                          ByVal total As Decimal, Optional ByVal paid As Decimal = 0, Optional ByVal staff As Integer = 1, Optional ByVal day As Date = Nothing)
        If day = Nothing Then day = Today
        If IvBot10.line0 Is Nothing Then ReDim IvBot10.line0(19) : ReDim IvBot20.line0(59)
        cleanInvTop(IvTopRec0)
        For n As Integer = 1 To 80 : cleanInvline(ivlist0(n)) : Next
        IvTopRec0.IPre0 = pre : IvTopRec0.name0 = name : IvTopRec0.Actnum0 = Format(actnum, "00000") : IvTopRec0.Stat0 = stat
        IvTopRec0.invTotal0 = Format(total, "0.00") : IvTopRec0.PartPaid0 = Format(paid, "0.00")
        IvTopRec0.Staff0 = Format(staff, "00") : IvTopRec0.PageLen0 = "20" : IvTopRec0.Page2recnum0 = "0"
        IvTopRec0.IDay0 = Format(day, "dd") : IvTopRec0.IMonth0 = Format(day, "MM") : IvTopRec0.IYear0 = Format(day, "yyyy")
        IvTopRec0.crdate0 = Format(day, "yyyyMMdd")
        ivlist0(1).partnum0 = "P" & pre & num : ivlist0(1).partname0 = "Part of " & name
        ivlist0(1).Qty0 = "2" : ivlist0(1).cost0 = Format(total / 2, "0.00")
        saveOrder(pre, num)
    End Sub

    Private Function OrderName(ByVal pre As String, ByVal num As Integer) As String
        loadOrder(pre, num)
        Return Trim(IvTopRec0.name0)
    End Function

    ' Job 1: with a PIN set, the right PIN opens the program; the trial check keeps this
    ' program's (4th) record of pup.fil; the last order number of the current book shows.
    <Fact>
    Public Sub StartWithPinOpensAndRunsTrialCheck()
        Dim dir = NewDataFolder()
        MakeOrder("A", 1, "Acme", 1, "N", 10)
        MakeOrder("A", 2, "Acme", 1, "N", 10)
        SetPins("1234", "", "")
        Dim asked As New List(Of String)
        Dim f = StartMain(dir, PinAnswer("1234", asked))
        Assert.Equal({"Bizz Wizz Order's Pin:7"}, asked.ToArray())
        Assert.True(f.Visible)
        Assert.Equal("Last Order  A2", f.loadedLabel.Text.Trim())
        Dim endi As Integer
        loadNoPath("pup.fil", endi, 4, 30, pupln)
        Assert.Equal("Tri", pupfile0.serial0)
        Assert.Equal(Format(Today, "yyyy/MM/dd"), pupfile0.startDate0)
        CloseAll()
    End Sub

    ' The PIN prompt checks the PIN its caller asks for: 7 the program's, 15 the change PIN,
    ' 16 the stock PIN; a wrong PIN or Cancel leaves password 0, the caller's refusal.
    <Fact>
    Public Sub PinPromptChecksTheAskedPinAndRefusesOthers()
        NewWorkFolder()
        pinSetup0 = New pinSetup
        pinSetup0.pinOrder0 = "1111" : pinSetup0.pinChangeOrd0 = "2222" : pinSetup0.pinChangeSk0 = "3333"
        Dim cases As (Integer, String, Boolean)() = {(7, "1111", True), (7, "2222", False), (15, "2222", True), (15, "1111", False), (16, "3333", True), (16, "", False)}
        For Each c As (Integer, String, Boolean) In cases
            Dim asked As New List(Of String)
            Using ans As New Answerer("OK")
                ans.OnForm = PinAnswer(c.Item2, asked)
                password = c.Item1
                Global.Order.My.MyProject.Forms.PasswordForm.ShowDialog()
                Pump(100)
                Assert.Equal(c.Item3, password = c.Item1)
                If Not c.Item3 Then Assert.Equal(0, password) : Assert.Contains(ans.Texts, Function(t) t.Contains("Wrong Pin"))
            End Using
        Next
        ' Cancel refuses too.
        Using ans As New Answerer()
            ans.OnForm = Sub(frm) If TypeOf frm Is PasswordForm Then CType(frm, PasswordForm).Cancel_Button.PerformClick()
            password = 15
            Global.Order.My.MyProject.Forms.PasswordForm.ShowDialog()
            Assert.Equal(0, password)
        End Using
    End Sub

    ' The trial check: every serial runs as a trial; the first day is written once and kept
    ' through a change of serial, and the days count from it.
    <Fact>
    Public Sub TrialCheckCountsFromFirstDayWhateverTheSerial()
        NewWorkFolder()
        Dim d As String = "x"
        PUP("ABC", d, 4)
        Assert.Equal("Trial day 1", d)
        pupfile0.serial0 = "Tri" : pupfile0.startDate0 = Format(Today.AddDays(-9), "yyyy/MM/dd")
        saveNoPath("pup.fil", 0, 4, 30, pupln)
        PUP("XYZ", d, 4)
        Assert.Equal("Trial day 10", d)
        Dim endi As Integer
        loadNoPath("pup.fil", endi, 4, 30, pupln)
        Assert.Equal(Format(Today.AddDays(-9), "yyyy/MM/dd"), pupfile0.startDate0)
    End Sub

    ' Job 2: setup panels save to OrdSetup1.fil / AllSetup.fil / pinSetup1.fil and read back
    ' after a restart.
    <Fact>
    Public Sub SetupPanelsAreSavedAndBackAfterRestart()
        Dim f = StartMain()
        Dim dir = CurDir()
        f.setupBut.PerformClick()
        Assert.True(f.setupPanel.Visible)
        f.noteBox1.Text = "Thank you"
        f.TotInvBox.Text = "500"
        f.CodeBox.Text = "dept"
        f.GstCk.Checked = False
        f.STaxBox.Text = "ST123"
        f.emailCk.Checked = True
        f.invSetupBut.PerformClick()
        Assert.True(f.invsetupPanel.Visible)
        f.InvFormBox.Text = "2"
        f.boxsChk.Checked = True
        f.okBut1.PerformClick()
        Assert.True(f.mainpanel.Visible)
        CloseAll()

        f = StartMain(dir)
        f.setupBut.PerformClick()
        Assert.Equal("Thank you", f.noteBox1.Text)
        Assert.Equal("500", f.TotInvBox.Text)
        Assert.Equal("Dept", f.CodeBox.Text)
        Assert.False(f.GstCk.Checked)
        Assert.Equal("ST123", f.STaxBox.Text)
        Assert.True(f.emailCk.Checked)
        Assert.Equal("2", f.InvFormBox.Text)
        Assert.True(f.boxsChk.Checked)
        CloseAll()
    End Sub

    ' A category file of fewer than 150 records, as another program of the suite may keep it, is
    ' filled up to 150 at the start and keeps its own categories.
    <Fact>
    Public Sub StartKeepsTheCategoriesOfAShortCategoryFile()
        Dim dir = NewWorkFolder()
        FileOpen(1, "catnames.fil", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, catln)
        For i = 1 To 10
            cat0(i).catrec0 = Format(i, "000") : cat0(i).catnam0 = "Cat " & i : cat0(i).catgroup0 = "2"
            FilePut(1, cat0(i), i)
        Next
        FileClose(1)
        ReDim cat0(155)
        StartMain(dir)
        Assert.Equal("Cat 3", Trim(cat0(3).catnam0))
        Assert.Equal("XXX", Trim(cat0(11).catnam0))
        Assert.Equal(150 * catln, New FileInfo("catnames.fil").Length)
        CloseAll()
    End Sub

    ' The setup is behind the change PIN: a wrong one keeps the panel shut.
    <Fact>
    Public Sub SetupAsksTheChangePin()
        Dim dir = NewDataFolder()
        SetPins("", "2222", "")
        Dim f = StartMain(dir)
        Dim asked As New List(Of String)
        Using ans As New Answerer("OK")
            ans.OnForm = PinAnswer("1111", asked)
            f.setupBut.PerformClick()
        End Using
        Assert.Equal({"Order Change Pin:15"}, asked.ToArray())
        Assert.False(f.setupPanel.Visible)
        Using ans As New Answerer()
            ans.OnForm = PinAnswer("2222", asked)
            f.setupBut.PerformClick()
        End Using
        Assert.True(f.setupPanel.Visible)
        CloseAll()
    End Sub

    ' Job 3: the book buttons move the prefix; each book keeps its own orders and last number.
    <Fact>
    Public Sub BooksKeepTheirOrdersApart()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 10)
        f.bookDnBut.PerformClick()
        Assert.Equal("B", f.PreBox.Text)
        Assert.Equal("Last Order  B0", f.loadedLabel.Text.Trim())
        MakeOrder("B", 1, "Bolt Co", 2, "N", 20)
        MakeOrder("B", 2, "Bolt Co", 2, "N", 20)
        f.BookUpbut.PerformClick()
        Assert.Equal("Last Order  A1", f.loadedLabel.Text.Trim())
        Assert.Equal("Acme", OrderName("A", 1))
        Assert.Equal("Bolt Co", OrderName("B", 1))
        CloseAll()
    End Sub

    ' Job 4: copy an order, load old and last orders, delete one (its number is reused).
    <Fact>
    Public Sub CopyLoadAndDeleteOrders()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "P", 40, 40, 1, Today.AddDays(-40))
        Using ans As New Answerer()
            ans.OnForm = NumberAnswer("A1")
            f.copyBut.PerformClick()
            Pump(300)
        End Using
        Global.Order.My.MyProject.Forms.ordTopForm.FormExitBut.PerformClick()
        Assert.Equal(2, InvNumber)
        Assert.Equal("Acme", OrderName("A", 2))
        Assert.Equal("N", IvTopRec0.Stat0)
        Assert.Equal(Format(Today, "yyyyMMdd"), IvTopRec0.crdate0)

        Using ans As New Answerer()
            ans.OnForm = NumberAnswer("A1")
            f.loadoldBut.PerformClick()
            Pump(300)
        End Using
        Global.Order.My.MyProject.Forms.ordTopForm.FormExitBut.PerformClick()
        Assert.Equal(1, InvNumber)

        f.Button1.PerformClick()
        Pump(300)
        Global.Order.My.MyProject.Forms.ordTopForm.FormExitBut.PerformClick()
        Assert.Equal(2, InvNumber)

        ' Delete sits on the setup panel.
        f.setupBut.PerformClick()
        Using ans As New Answerer("Yes", "No")
            ans.OnForm = NumberAnswer("A2")
            f.DelLastInvbut.PerformClick()
            Pump(300)
        End Using
        Assert.Equal("* DELETED *", OrderName("A", 2))
        ' The next copy takes the deleted number again.
        f.mainbut.PerformClick()
        Using ans As New Answerer()
            ans.OnForm = NumberAnswer("A1")
            f.copyBut.PerformClick()
            Pump(300)
            Assert.Contains(ans.Texts, Function(t) t.Contains("saved to A2"))
        End Using
        Global.Order.My.MyProject.Forms.ordTopForm.FormExitBut.PerformClick()
        Assert.Equal("Acme", OrderName("A", 2))
        CloseAll()
    End Sub

    ' Job 5: Totals over this month, all salespeople and then salesperson 1: returns come off
    ' the totals as the list counts them.
    <Fact>
    Public Sub TotalsAddUpTheMatchingOrders()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 100, 30, 1)
        MakeOrder("A", 2, "Bolt", 2, "P", 50, 50, 2)
        MakeOrder("A", 3, "Acme", 1, "R", 20, 0, 1)
        MakeOrder("A", 4, "Acme", 1, "N", 999, 0, 1, Today.AddYears(-1))
        f.totalBut.PerformClick()
        f.PreToTotBox.Text = "A"
        f.MYOpt.Checked = True
        f.jobCk.Checked = True
        f.listBut.PerformClick()
        Assert.Equal(Format(130D, "c"), f.InvTotLabel.Text)
        Assert.Equal(Format(80D, "c"), f.PartPaidLabel.Text)
        Assert.Equal(Format(50D, "c"), f.OStandingLabel.Text)

        f.salesCk.Checked = True
        f.salesCombo.SelectedIndex = 0
        f.listBut.PerformClick()
        Assert.Equal(Format(80D, "c"), f.InvTotLabel.Text)
        CloseAll()
    End Sub

    ' Totals: the salesperson list is filled once however often Totals opens, and a month
    ' past 12 falls back to this month.
    <Fact>
    Public Sub TotalsPanelKeepsItsListsRight()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 10)
        f.totalBut.PerformClick()
        f.mainbut.PerformClick()
        f.totalBut.PerformClick()
        Assert.Equal(50, f.salesCombo.Items.Count)
        f.MYOpt.Checked = True
        f.monBox.Text = "13"
        f.noDateOpt.Checked = True
        f.MYOpt.Checked = True
        Assert.Equal(Format(Today, "MM"), f.monBox.Text)
        CloseAll()
    End Sub

    ' Job 6: the order list: all orders, one supplier's pending orders, a quick list back to
    ' all, the tagged totals and the sales of the listed orders.
    <Fact>
    Public Sub OrderListFiltersAndShowsSales()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 100, 30)
        MakeOrder("A", 2, "Acme", 1, "P", 50, 50)
        MakeOrder("A", 3, "Bolt", 2, "N", 20)
        MakeOrder("A", 4, "Acme", 1, "C", 10, 10)
        f.listAllInvBut.PerformClick()
        Pump(300)
        Dim l = List
        Assert.Equal(4, l.Listall.Items.Count)
        ' Paid: 30 part paid + 50 finalised, less the 10 credited.
        Assert.Equal(Format(70D, "currency"), l.PaidLabel.Text)

        ' One supplier's pending orders: the panel as the supplier button opens it for supplier 1,
        ' then its quick list.
        l.AllActBut.PerformClick()
        custrecnum = 1
        l.npaidBut.PerformClick()
        Assert.Equal(1, l.Listall.Items.Count)
        Assert.Equal("A1", Trim(IvAray0(1).IPre0) & Val(IvAray0(1).recordnum0))

        ' Then all orders of all suppliers.
        l.AllActBut.PerformClick()
        l.AllBut.PerformClick()
        Assert.Equal(4, l.Listall.Items.Count)

        ' Tagged totals of the selected orders: the credit comes off.
        For n As Integer = 0 To l.Listall.Items.Count - 1
            l.Listall.Items(n).Selected = True
        Next
        l.taggedbut.PerformClick()
        Assert.Equal(Format(160D, "currency"), l.totLabel.Text)

        ' Sales of all listed orders.
        l.Listall.SelectedIndices.Clear()
        l.salesbut.PerformClick()
        Pump(200)
        Dim s = Global.Order.My.MyProject.Forms.salesForm
        Assert.True(s.Visible)
        Assert.Equal(4, s.salesList.Items.Count)
        Assert.Contains("180.00", s.totLabel.Text)
        s.exitbut.PerformClick()
        Assert.True(l.Visible)
        CloseAll()
    End Sub

    ' Find in Top & First 20 Lines finds an order by a word of one of its lines (OrdBot.iv4).
    <Fact>
    Public Sub OrderListFindsOrderByLineWord()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 100)
        MakeOrder("A", 2, "Bolt", 2, "N", 20)
        f.listAllInvBut.PerformClick()
        Pump(300)
        List.AllActBut.PerformClick()
        List.findBox.Text = "PA2"
        List.Ok20But.PerformClick()
        Assert.Equal(1, List.Listall.Items.Count)
        Assert.Equal("A2", Trim(IvAray0(1).IPre0) & Val(IvAray0(1).recordnum0))
        CloseAll()
    End Sub

    ' The list's tax and ex-tax stay the list's own after an order is opened from the
    ' list and closed again (the order window totals its own tax).
    <Fact>
    Public Sub ListTaxStaysAfterAnOrderIsOpenedFromIt()
        Dim f = StartMain()
        MakeOrder("A", 1, "Acme", 1, "N", 1100)
        IvTopRec0.invtaxtot0 = "100.00" : saveOrder("A", 1)
        f.listAllInvBut.PerformClick()
        Pump(300)
        Dim l = List
        l.Listall.Items(0).Selected = True
        l.Listall.FocusedItem = l.Listall.Items(0)
        Using New Answerer()
            l.showbut.PerformClick()
            Pump(500)
            Global.Order.My.MyProject.Forms.ordTopForm.FormExitBut.PerformClick()
            Pump(300)
        End Using
        l.nottagbut.PerformClick()
        Assert.Equal(Format(100D, "currency"), l.taxLabel.Text)
        Assert.Equal(Format(1000D, "currency"), l.extotLabel.Text)
        CloseAll()
    End Sub

    ' A click on the Total heading sorts the list by amount.
    <Fact>
    Public Sub SortByTotalIsByAmount()
        Dim f = StartMain()
        Dim totals() As Decimal = {110, 132, 66, 726}
        For n As Integer = 1 To 4
            MakeOrder("A", n, "Acme", 1, "N", totals(n - 1))
        Next
        f.listAllInvBut.PerformClick()
        Pump(300)
        Dim l = List
        l.Listall.FocusedItem = l.Listall.Items(0)
        GetType(ListView).GetMethod("OnColumnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l.Listall, {New ColumnClickEventArgs(l.TotalCol.Index)})
        Assert.Equal({66D, 110D, 132D, 726D}, Enumerable.Range(1, 4).Select(Function(n) CDec(Val(IvAray0(n).invTotal0))))
        CloseAll()
    End Sub

    ' Deleting from the list is behind the change PIN; the record reads "* DELETED *".
    <Fact>
    Public Sub ListDeleteAsksPinAndMarksRecordDeleted()
        Dim dir = NewDataFolder()
        SetPins("", "2222", "")
        Dim f = StartMain(dir)
        MakeOrder("A", 1, "Acme", 1, "N", 100)
        f.listAllInvBut.PerformClick()
        Pump(300)
        Dim l = List
        l.Listall.Items(0).Selected = True
        l.Listall.FocusedItem = l.Listall.Items(0)
        Dim asked As New List(Of String)
        Using ans As New Answerer("OK")
            ans.OnForm = PinAnswer("9999", asked)
            l.delInvBut.PerformClick()
        End Using
        Assert.Equal("Acme", OrderName("A", 1))
        Using ans As New Answerer("Yes", "No")
            ans.OnForm = PinAnswer("2222", asked)
            l.delInvBut.PerformClick()
            Pump(200)
        End Using
        Assert.Equal(2, asked.Count)
        Assert.Equal("* DELETED *", OrderName("A", 1))
        CloseAll()
    End Sub

    ' Job 7: help opens CurDir\help\<page> (shipped beside the program); the suite's other
    ' programs start when CurDir\<name>.exe exists and are reported missing otherwise.
    <Fact>
    Public Sub HelpPagesAndOtherProgramsAreFoundInTheWorkingFolder()
        Dim f = StartMain()
        Using New Answerer()
            f.helpBut.PerformClick()
        End Using
        Assert.EndsWith("ormain.htm", Rub)
        Assert.Contains("Orders - Main Window", File.ReadAllText(Rub))
        Using ans As New Answerer()
            f.abkbut.PerformClick()
            Assert.Contains(ans.Texts, Function(t) t.Contains("COULD NOT LOAD") And t.EndsWith("Ledger.exe"))
        End Using
        File.WriteAllText("Creditors.exe", "#!/bin/sh" & vbLf & "touch started" & vbLf)
        Process.Start("chmod", "+x Creditors.exe").WaitForExit()
        Using ans As New Answerer()
            f.creditorsbut.PerformClick()
            Pump(1000)
            Assert.Empty(ans.Texts)
        End Using
        Assert.True(File.Exists("started"))

        f.listAllInvBut.PerformClick()
        Using New Answerer()
            List.helpBut.PerformClick()
        End Using
        Assert.Contains("Orders - Order List", File.ReadAllText(Rub))
        CloseAll()
    End Sub

    ' Job 8: dialling a supplier's number from the list answers the code's own checks: no
    ' number, then no port set up.
    <Fact>
    Public Sub DialingWithoutNumberOrPortSaysSo()
        Dim f = StartMain()
        f.listAllInvBut.PerformClick()
        Pump(200)
        Dim l = List
        Dim dial = GetType(listForm).GetMethod("PHBox_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using ans As New Answerer()
            l.PHBox.Text = ""
            dial.Invoke(l, {l.PHBox, Nothing})
            l.PHBox.Text = "0299998888"
            dial.Invoke(l, {l.PHBox, Nothing})
            Assert.Equal(2, ans.Texts.Count)
            Assert.Contains("No Phone Number", ans.Texts(0))
            Assert.Contains("No Phone Dialing Setups", ans.Texts(1))
        End Using
        CloseAll()
    End Sub

End Class
