Imports System.IO
Imports System.Reflection

' Finalising an order, from the program's start: a supplier added on the supplier
' list, a new order typed in the order window and saved (F2), then Finalise Order / Part Fill:
' the expense category (CatExpform), freight and stock, and Payinputform posting to creditors
' (credrec.led) or to the ledger (<MM>-<YYYY>.LG3, bank.fil, ABA\BANK-<n>-<reel>.ABA).
Public Class FillTests
    Implements IDisposable

    Private Function Forms() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' Fresh start; categories 3 "Stock Purchases" and 7 "Bank Fees" (50% personal); parts BOLT10
    ' and NUT10 (buy 10.00, tax 10) in Stock.Pbr; supplier "Acme Supplies" added on the supplier
    ' list, then Select and New Order: the order window in Edit mode.
    Private Function NewOrder() As ordTopForm
        ResetProgram()
        NewWorkFolder()
        Dim m = Forms.ordform
        Using New Answerer("Yes")
            m.Show()
            Pump(1500)
            AllSetup0.taxdefault0 = "10" : saveone("AllSetup.fil", 0, 1, 6, allSUln)
            LOADFile("catnames.fil", 150, 2, catln)
            LOADFile("catnames.fil", 150, 2, catln)
            cat0(3).catnam0 = "Stock Purchases" : saveone("catnames.fil", 0, 3, 2, catln)
            cat0(7).catnam0 = "Bank Fees" : cat0(7).catper0 = "50" : saveone("catnames.fil", 0, 7, 2, catln)
            Dim n = 0
            For Each num In {"BOLT10", "NUT10"}
                n += 1
                partrec0 = New Partrec
                partrec0.partnum0 = num : partrec0.partname0 = "Part " & num
                partrec0.buy0 = "10" : partrec0.cost0 = "10" : partrec0.tax0 = "10"
                partrec0.Stock0 = "0" : partrec0.OnOrder0 = "0" : partrec0.backord0 = "0"
                partrec0.catalogNum0 = Space(20) : partrec0.LinkPartrecnum0 = Space(5)
                saveone("Stock.Pbr", 0, n, 1, partln)
            Next
            m.addbut.PerformClick()
            Pump(300)
        End Using
        Dim cf = Forms.custForm
        Dim done As Boolean
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             Dim c = TryCast(d, custInputForm)
                             If c Is Nothing OrElse done Then Return
                             done = True
                             c.namebox.Text = "Acme Supplies" : c.Contactbox.Text = "Bob Smith"
                             c.Addressbox1.Text = "1 Main St" : c.citybox1.Text = "Perth WA" : c.Pcodebox1.Text = "6000"
                             c.okbut.PerformClick()
                         End Sub
            cf.addbut.PerformClick()
            Pump(200)
        End Using
        ' The supplier card ends its dialog with Hide, which under Mono leaves the main window disabled.
        m.Enabled = True
        Return OrderFromList()
    End Function

    ' On the supplier list: Select the supplier, then New Order.
    Private Function OrderFromList() As ordTopForm
        Dim cf = Forms.custForm
        Dim row = cf.custlist.Items(cf.custlist.Items.Count - 1)
        row.Selected = True
        cf.custlist.FocusedItem = row
        Using New Answerer()
            cf.Selectbut.PerformClick()
            Pump(200)
            cf.OrderBut.PerformClick()
            Pump(500)
        End Using
        Return Forms.ordTopForm
    End Function

    ' Stock lines as the PDA import puts them on ("BOLT10=2"), a freight line of the given cost,
    ' then F2 saves the order.
    Private Sub Lines(ByVal o As ordTopForm, ByVal freight As String, ByVal ParamArray parts() As String)
        Using New Answerer("OK")
            o.fileBox.Text = "Stock"
            FILENAME = ""
            o.StockBut.PerformClick()
            Pump(100)
            For Each pq As String In parts
                Dim ok As Integer
                o.fileScanSendToOrd(pq.Split("="c)(0), CDec(pq.Split("="c)(1)), ok)
            Next
            o.ExitStockBut.PerformClick()
            If freight <> "" Then
                Dim r = parts.Length + 1
                Type(o, Box(o, r), "- Freight -") : Type(o, Box(o, 80 + r), freight)
                Type(o, Box(o, 160 + r), "10") : Type(o, Box(o, 240 + r), "1")
            End If
            Key(o.namebox, Keys.F2)
            Pump(100)
        End Using
    End Sub

    Private Function Box(ByVal o As ordTopForm, ByVal n As Integer) As TextBox
        Return DirectCast(o.Controls.Find("TextBox" & n, True)(0), TextBox)
    End Function

    Private Sub Type(ByVal o As ordTopForm, ByVal b As TextBox, ByVal text As String)
        b.Focus()
        b.Text = text
        o.namebox.Focus()
    End Sub

    ' A key on a control: the form first (KeyPreview), then the control.
    Private Sub Key(ByVal c As Control, ByVal k As Keys)
        Dim e As New KeyEventArgs(k)
        Raise(c.FindForm(), "OnKeyDown", e)
        If TypeOf c IsNot Form AndAlso Not e.SuppressKeyPress Then Raise(c, "OnKeyDown", e)
    End Sub

    Private Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        Dim m = c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    ' A box of the payment form as a user fills it: into it, type, out of it.
    Private Sub Enter(ByVal b As Control, ByVal text As String)
        Raise(b, "OnEnter")
        b.Text = text
        Raise(b, "OnLeave")
    End Sub

    ' Clicks a fill button and answers its dialogs: the category list by pick, Payinputform by
    ' pay (which ends with one of its buttons), the price dialog with OK. Message boxes take the
    ' answers in turn; returns what they said.
    Private Function Finalise(ByVal but As Button, ByVal pick As Action(Of CatExpform), ByVal pay As Action(Of Payinputform), ByVal ParamArray answers() As String) As List(Of String)
        Dim paid As Boolean
        Using ans As New Answerer(answers)
            ans.OnForm = Sub(d As Form)
                             If TypeOf d Is CatExpform Then
                                 pick(DirectCast(d, CatExpform))
                             ElseIf TypeOf d Is Payinputform And Not paid Then
                                 paid = True
                                 d.BeginInvoke(New Action(Sub() pay(DirectCast(d, Payinputform))))
                             ElseIf TypeOf d Is PricesDialog Then
                                 DirectCast(d, PricesDialog).OK_Button.PerformClick()
                             End If
                         End Sub
            but.PerformClick()
            Pump(300)
            Return ans.Texts
        End Using
    End Function

    ' The category on row n of the list (sorted by number, so row 2 is category 3), then Ok.
    Private Function Row(ByVal n As Integer) As Action(Of CatExpform)
        Return Sub(c)
                   c.listcats.Items(n).Focused = True
                   c.okbut.PerformClick()
               End Sub
    End Function

    ' After each test: closes the open windows and drops the hidden ones, so the next start is a
    ' fresh one.
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Function PartOf(ByVal n As Integer) As Partrec
        loadone("Stock.Pbr", 0, n, 1, partln)
        Return partrec0
    End Function

    Private Function Supplier() As cust
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Return custrec0
    End Function

    Private Function LedgerFile() As String
        Return Format(Month(Now), "00") & "-" & Year(Now) & ".LG3"
    End Function

    ' Bank 1 set up for ABA files in bank.fil, last cheque 100.
    Private Sub Bank1()
        LOADFile("bank.fil", 40, 8, bkln)
        LOADFile("bank.fil", 40, 8, bkln)
        bank0(1).bankname0 = "Westpac" : bank0(1).bankcode0 = "WBC" : bank0(1).bankuserNo0 = "123456"
        bank0(1).bankBSB0 = "032-000" : bank0(1).bankactnum0 = "111222333" : bank0(1).banklastchq0 = "100"
        bank0(1).bankreelNo0 = "0"
        saveone("bank.fil", 0, 1, 8, bkln)
    End Sub

    ' Job 1: two stock lines and freight, Finalise Order; the category list sorted by name and
    ' found by typing "ST"; invoice, description and bank details, Ok & Save to Creditors:
    ' credrec.led, the supplier's balance and bank details, the order finalised with its stock
    ' received and the freight spread into the part cost; the order window usable again.
    <Fact>
    Public Sub FillSavesToCreditors()
        Dim o = NewOrder()
        Lines(o, "20", "BOLT10=2", "NUT10=1")
        Assert.Equal(2, CInt(Val(PartOf(1).OnOrder0)))
        Dim shown As New List(Of String)
        Dim said = Finalise(o.PayInvBut, Sub(c)
                                             ' Holding the down button scrolls on until it is let go.
                                             c.listcats.Items(0).Focused = True
                                             Threading.Tasks.Task.Delay(800).ContinueWith(Sub(t) keyrept = 0)
                                             Raise(c.DnBut, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                                             shown.Add(If(c.listcats.FocusedItem.Index > 1, "held", "one step"))
                                             Raise(c.listcats, "OnColumnClick", New ColumnClickEventArgs(1))
                                             shown.Add(c.listcats.Items(0).SubItems(1).Text & "," & c.listcats.Items(1).SubItems(1).Text)
                                             Key(c.listcats, Keys.Shift Or Keys.S)
                                             Key(c.listcats, Keys.Shift Or Keys.T)
                                             shown.Add(c.Labelfind.Text)
                                             c.okbut.PerformClick()
                                         End Sub,
                            Sub(p)
                                shown.Add(p.catnumlabel.Text.Trim() & "|" & p.amtbox.Text & "|" & p.taxbox.Text)
                                Enter(p.desbox, "Bolts and nuts")
                                Enter(p.invbox, "INV100")
                                Enter(p.cqhbox, "D")
                                Enter(p.bsbNoBox, "062000")
                                p.acctBox.Text = "987654321"
                                p.bsbnameBox.Text = "Acme Supplies Pty"
                                p.okbut.PerformClick()
                            End Sub, "Yes")
        Assert.Equal({"held", "Bank Fees,Stock Purchases", "ST", "3|55.00|5.00"}, shown.ToArray())
        Assert.Contains(said, Function(t) t.Contains("Freight"))
        Dim rec = File.ReadAllText("credrec.led")
        Assert.Equal(256, rec.Length)
        Assert.StartsWith("1    003" & Format(Month(Now), "00") & Year(Now), rec)
        Assert.Contains("INV100      DDeposit  01000000055.00 00000000.00 A1 ", rec)
        Assert.Equal(CDec(55), CDec(Val(Supplier().pointBAL0)))
        Assert.Equal("3", Trim(custrec0.ccat0))
        loadone("SNamebank.bw1", 0, 2, 14, 128)
        Assert.Equal("Bolts And Nuts", Trim(custbank0.description0))
        Assert.Equal("062-000987654321", Trim(custbank0.BsbAcct0))
        loadOrder("A", 1)
        Assert.Equal("P", IvTopRec0.Stat0)
        Assert.Equal("0", IvTopRec0.locktag0)
        Assert.Equal("2", Trim(ivlist0(1).TotQtyRecv0))
        Assert.Equal(2, CInt(Val(PartOf(1).Stock0)))
        Assert.Equal(0, CInt(Val(PartOf(1).OnOrder0)))
        ' Freight 22.00 with tax over 3 part units is 7.33 a unit on top of the buy price.
        Assert.Equal(CDec(17.33), CDec(Val(PartOf(1).cost0)))
        Assert.True(o.Enabled)
    End Sub

    ' Job 2: Part Fill (Edit mode) of 1 of 2 received adds its value to PartPaid0 and keeps the
    ' order open; the rest received later fills it and, answered Yes, finalises it.
    <Fact>
    Public Sub PartFillKeepsOrderOpenUntilAllReceived()
        Dim o = NewOrder()
        Lines(o, "", "BOLT10=2")
        Dim ok As Action(Of Payinputform) = Sub(p)
                                                Enter(p.invbox, "INV" & p.amtbox.Text)
                                                p.okbut.PerformClick()
                                            End Sub
        For Each answer In {"", "Yes"}
            Using New Answerer()
                Key(o, Keys.F4)
                Type(o, Box(o, 321), "1")
            End Using
            Dim said = Finalise(o.partpayBut, Row(2), ok, answer)
            loadOrder("A", 1)
            If answer = "" Then
                Assert.Equal("N", IvTopRec0.Stat0)
                Assert.Equal(CDec(11), CDec(Val(IvTopRec0.PartPaid0)))
                Assert.Equal(1, CInt(Val(PartOf(1).Stock0)))
                Assert.Equal(1, CInt(Val(PartOf(1).OnOrder0)))
            Else
                Assert.Contains(said, Function(t) t.Contains("Order is Fully Paid"))
                Assert.Equal("P", IvTopRec0.Stat0)
                Assert.Equal(2, CInt(Val(PartOf(1).Stock0)))
                Assert.Equal(0, CInt(Val(PartOf(1).OnOrder0)))
            End If
        Next
        Assert.Equal(CDec(22), CDec(Val(Supplier().pointBAL0)))
        Assert.Equal(512, File.ReadAllText("credrec.led").Length)
    End Sub

    ' Job 3: Pay To Ledger by cheque: N gives the bank's next cheque number, kept in bank.fil;
    ' the payment lands in this month's ledger file and not in creditors.
    <Fact>
    Public Sub PayToLedgerByChequeKeepsChequeNumber()
        Dim o = NewOrder()
        Bank1()
        Lines(o, "", "NUT10=1")
        Finalise(o.PayInvBut, Row(2), Sub(p)
                                          Enter(p.invbox, "INV300")
                                          Raise(p.cqhbox, "OnEnter")
                                          Key(p.cqhbox, Keys.N)
                                          Raise(p.cqhbox, "OnLeave")
                                          p.Paybut.PerformClick()
                                      End Sub)
        LOADFile("bank.fil", 40, 8, bkln)
        Assert.Equal("101", Trim(bank0(1).banklastchq0))
        Dim led = File.ReadAllText(LedgerFile())
        Assert.Equal(320, led.Length)
        Assert.Contains("INV300      101       01000000011.00", led)
        Assert.False(File.Exists("credrec.led"))
        Assert.Equal(CDec(11), CDec(Val(Supplier().pointBAL0)))
        loadOrder("A", 1)
        Assert.Equal("P", IvTopRec0.Stat0)
    End Sub

    ' Job 3: Pay To Ledger by direct deposit with the ABA box ticked writes the bulk file for
    ' bank 1, reel 1, with the amount in whole cents (4.35 is 435, not 434).
    <Fact>
    Public Sub PayToLedgerWithAbaWritesBulkFileToTheCent()
        Dim o = NewOrder()
        Bank1()
        Lines(o, "", "NUT10=1")
        Dim said = Finalise(o.PayInvBut, Row(2), Sub(p)
                                                     Enter(p.invbox, "INV200")
                                                     Enter(p.amtbox, "4.35")
                                                     Enter(p.cqhbox, "D")
                                                     Enter(p.bsbNoBox, "062000")
                                                     p.acctBox.Text = "987654321"
                                                     p.bsbnameBox.Text = "Acme Supplies Pty"
                                                     p.ABAck.Checked = True
                                                     p.Paybut.PerformClick()
                                                 End Sub, "OK", "Yes")
        Assert.Contains(said, Function(t) t.Contains("new ABA File No.1"))
        Dim aba = File.ReadAllLines(Path.Combine("ABA", "BANK-1-1.ABA"))
        Assert.Equal(3, aba.Length)
        Assert.StartsWith("0                 01WBC", aba(0))
        Assert.Equal("1062-000987654321 530000000435Acme Supplies Pty               INV200            032-000111222333", aba(1).Substring(0, 96))
        Assert.StartsWith("7999-999            00000004350000000435", aba(2))
        Assert.Contains("INV200      DDeposit  01000000004.35", File.ReadAllText(LedgerFile()))
        LOADFile("bank.fil", 40, 8, bkln)
        Assert.Equal("1", Trim(bank0(1).bankreelNo0))
    End Sub

    ' Job 4: an invoice number already in this month's ledger is warned of; the cheque box keys,
    ' the Calc / Zero buttons and the invoice year box do what their help texts say; Change
    ' Category leaves the form usable; Esc then leaves without writing: no creditor, no second
    ' ledger record, the order still open and its stock still on order.
    <Fact>
    Public Sub PaymentFormKeysWarnAndEscWritesNothing()
        Dim o = NewOrder()
        Bank1()
        Lines(o, "", "NUT10=1")
        Finalise(o.PayInvBut, Row(2), Sub(p)
                                          Enter(p.invbox, "INV300")
                                          p.Paybut.PerformClick()
                                      End Sub)
        Using New Answerer()
            o.NewBut.PerformClick()
            Pump(200)
        End Using
        o = OrderFromList()
        Lines(o, "", "NUT10=1")
        Dim seen As New List(Of String)
        Dim said = Finalise(o.PayInvBut, Row(6), Sub(p)
                                                     Enter(p.invbox, "inv300")
                                                     Raise(p.cqhbox, "OnEnter")
                                                     For Each k In {Keys.S, Keys.Add, Keys.Add, Keys.Subtract}
                                                         Key(p.cqhbox, k)
                                                     Next
                                                     seen.Add(p.cqhbox.Text)
                                                     For Each c In {"C", "E", "B", "", "D"}
                                                         Enter(p.cqhbox, c)
                                                         seen.Add(p.cqhbox.Text)
                                                     Next
                                                     Enter(p.amtbox, "110")
                                                     p.tZeroBut.PerformClick() : seen.Add(p.taxbox.Text)
                                                     p.tCalcBut.PerformClick() : seen.Add(p.taxbox.Text)
                                                     p.pCalcBut.PerformClick() : seen.Add(p.personbox.Text)
                                                     p.pZeroBut.PerformClick() : seen.Add(p.personbox.Text)
                                                     For Each y In {"26", "2025"}
                                                         Enter(p.invyearbox, y) : seen.Add(p.invyearbox.Text)
                                                     Next
                                                     p.catbut.PerformClick() : seen.Add(p.Enabled.ToString())
                                                     Key(p, Keys.Escape)
                                                 End Sub)
        Assert.Contains(said, Function(t) t.Contains("An Invoice of the same number was found"))
        Assert.Equal({"101", "Card", "EFTPOS", "BPAY", "Cash", "DDeposit", "0.00", "10.00", "55.00", "0.00",
                      CStr(Year(Now)), "2025", "True"}, seen.ToArray())
        Assert.Equal(0, catnum)
        Assert.False(File.Exists("credrec.led"))
        Assert.Equal(320, File.ReadAllText(LedgerFile()).Length)
        loadOrder("A", 2)
        Assert.Equal("N", IvTopRec0.Stat0)
        Assert.Equal("0", IvTopRec0.locktag0)
        Assert.Equal(1, CInt(Val(PartOf(2).OnOrder0)))
        Assert.True(o.Enabled)
    End Sub

    ' Part Fill of the freight line alone: no part units to spread it over, so no freight
    ' question and no division by zero; its value is still paid and the parts stay on order.
    <Fact>
    Public Sub PartFillOfFreightAloneLeavesPartCosts()
        Dim o = NewOrder()
        Lines(o, "20", "BOLT10=2")
        Using New Answerer()
            Key(o, Keys.F4)
            Type(o, Box(o, 322), "1")
        End Using
        Dim said = Finalise(o.partpayBut, Row(2), Sub(p)
                                                      Enter(p.invbox, "FRT1")
                                                      p.okbut.PerformClick()
                                                  End Sub)
        Assert.DoesNotContain(said, Function(t) t.Contains("Freight"))
        loadOrder("A", 1)
        Assert.Equal("N", IvTopRec0.Stat0)
        Assert.Equal(CDec(22), CDec(Val(IvTopRec0.PartPaid0)))
        Assert.Equal(CDec(10), CDec(Val(PartOf(1).cost0)))
        Assert.Equal(2, CInt(Val(PartOf(1).OnOrder0)))
    End Sub

End Class
