Imports System.IO

' Order entry: the order window ordTopForm, from the program's start.
Public Class OrderTests

    Private Function Forms() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a fresh folder, a new supplier added on the supplier list, then Select and
    ' New Order for it: the order window opens in Edit mode.
    Private Function NewOrder(Optional ByVal notes As String = "") As ordTopForm
        ResetProgram()
        NewWorkFolder()
        Dim m = Forms.ordform
        Using New Answerer("Yes")
            m.Show()
            Pump(1500)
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
                             c.namebox.Text = "Acme Hardware" : c.Contactbox.Text = "Bob Smith"
                             c.Addressbox1.Text = "1 Main St" : c.citybox1.Text = "Perth WA" : c.Pcodebox1.Text = "6000"
                             c.notesbox.Text = notes
                             c.okbut.PerformClick()
                         End Sub
            cf.addbut.PerformClick()
            Pump(200)
        End Using
        ' Mono's modal loop leaves the hidden main window disabled after the supplier card closes.
        m.Enabled = True
        Return OrderFromList()
    End Function

    ' On the supplier list: the supplier (the last row) is selected, then Select and New Order.
    Private Function OrderFromList() As ordTopForm
        Dim cf = Forms.custForm
        For i = 0 To cf.custlist.Items.Count - 1
            cf.custlist.Items(i).Selected = False
        Next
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


    ' A key pressed on a control: the form sees it first (KeyPreview), then the control.
    Private Sub Key(ByVal c As Control, ByVal k As Keys)
        Dim m = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim e As New KeyEventArgs(k)
        m.Invoke(c.FindForm(), {e})
        If TypeOf c IsNot Form AndAlso Not e.SuppressKeyPress Then m.Invoke(c, {e})
    End Sub

    Private Function Box(ByVal o As ordTopForm, ByVal n As Integer) As TextBox
        Return DirectCast(o.Controls.Find("TextBox" & n, True)(0), TextBox)
    End Function

    ' Types into a box as a user does: into it, type, then on to the supplier box (its Leave stores it).
    Private Sub Type(ByVal o As ordTopForm, ByVal b As TextBox, ByVal text As String)
        b.Focus()
        b.Text = text
        o.namebox.Focus()
    End Sub

    ' Grid line r: part text, cost, tax %, quantity and received.
    Private Sub Line(ByVal o As ordTopForm, ByVal r As Integer, ByVal part As String, ByVal cost As String, ByVal tax As String, ByVal qty As String, Optional ByVal recv As String = "")
        Type(o, Box(o, r), part) : Type(o, Box(o, 80 + r), cost) : Type(o, Box(o, 160 + r), tax) : Type(o, Box(o, 240 + r), qty)
        If recv <> "" Then Type(o, Box(o, 320 + r), recv)
    End Sub

    ' A part in the part book Stock.Pbr at record n.
    Private Sub StockPart(ByVal n As Integer, ByVal num As String, Optional ByVal pict As String = "", Optional ByVal build As String = "0")
        partrec0 = New Partrec
        partrec0.recordNum0 = n.ToString : partrec0.partnum0 = num : partrec0.partname0 = "Part " & num
        partrec0.buy0 = "2" : partrec0.tax0 = "10" : partrec0.Stock0 = "0" : partrec0.OnOrder0 = "0"
        partrec0.partpict0 = pict : partrec0.Build0 = build : partrec0.catalogNum0 = Space(20) : partrec0.LinkPartrecnum0 = Space(5)
        saveone("Stock.Pbr", 0, n, 1, partln)
    End Sub

    ' Parts put on the order as the PDA import does: in stock mode, one part number and quantity at a time.
    Private Sub Import(ByVal o As ordTopForm, ByVal ParamArray parts() As String)
        o.fileBox.Text = "Stock"
        FILENAME = ""
        Using New Answerer()
            o.StockBut.PerformClick()
            Pump(100)
            For Each pq As String In parts
                Dim ok As Integer
                o.fileScanSendToOrd(pq.Split("="c)(0), CDec(pq.Split("="c)(1)), ok)
                Assert.Equal(1, ok)
            Next
            o.ExitStockBut.PerformClick()
        End Using
    End Sub

    Private Function PartOf(ByVal n As Integer) As Partrec
        loadone("Stock.Pbr", 0, n, 1, partln)
        Return partrec0
    End Function

    ' Job 1: New Order on the supplier list opens the order window with the supplier's details and
    ' the next order number; New Order in the window makes the next one.
    <Fact>
    Public Sub NewOrderShowsSupplierAndNextNumber()
        Dim o = NewOrder()
        Assert.True(o.Visible)
        Assert.Equal("A1", o.invnumLabel.Text)
        Assert.Equal("Acme Hardware", o.namebox.Text)
        Assert.Equal("1 Main St", o.addBox.Text)
        Assert.Equal("Perth WA", o.CityBox.Text)
        Assert.True(o.EditButPanel.Visible)
        Using New Answerer()
            Key(o.namebox, Keys.F2)
            o.NewBut.PerformClick()
            Pump(200)
        End Using
        Assert.True(Forms.custForm.Visible)
        o = OrderFromList()
        Assert.Equal("A2", o.invnumLabel.Text)
        CloseAll()
    End Sub

    ' Job 2: header and 27 lines (past 20 in OrdBot2.iv4, and rows 45 and 63) are saved with F2 and
    ' come back, with the totals, when the order is reopened from the main window. With the
    ' suite's setup giving 2 points a dollar, the order keeps 2 points for each dollar of its lines.
    <Fact>
    Public Sub OrderLinesSurviveSaveAndReopen()
        Dim o = NewOrder()
        AllSetup0.PointsPerDoll0 = "2"
        Using New Answerer()
            Type(o, o.OrdBox, "PO-77") : Type(o, o.jobBox, "J12")
            For r = 1 To 25
                Line(o, r, "Bolt " & r, "2.50", "10", "4", "1")
            Next
            Line(o, 45, "Washer", "1.00", "10", "2")
            Line(o, 63, "Nut", "3.00", "0", "1")
            Key(o.namebox, Keys.F2)
            Pump(100)
        End Using
        Assert.True(o.ViewButPanel.Visible)
        Assert.True(File.Exists("AOrdBot2.iv4"))
        o.FormExitBut.PerformClick()
        Pump(100)
        For r = 1 To 80 : cleanInvline(ivlist0(r)) : Next
        Forms.ordform.lastinvbut.PerformClick()
        Pump(300)
        Assert.True(o.Visible)
        Assert.Equal("PO-77", o.OrdBox.Text)
        Assert.Equal("J12", o.jobBox.Text)
        Assert.Equal("Bolt 25", o.TextBox25.Text)
        Assert.Equal("1", Box(o, 345).Text)
        Assert.Equal("2.5", Trim(ivlist0(1).cost0))
        Assert.Equal("10", Trim(ivlist0(1).tax0))
        Assert.Equal("1", Trim(ivlist0(45).cost0))
        Assert.Equal("10", Trim(ivlist0(45).tax0))
        Assert.Equal("Nut", Box(o, 63).Text)
        Assert.Equal(CDec(25 * 11 + 2.2 + 3), CDec(Val(IvTopRec0.invTotal0)))
        Assert.Equal(Format(CDec(280.2), "c"), o.InvTotLabel.Text)
        Assert.Equal("560", Trim(IvTopRec0.pointBAL0))
        CloseAll()
    End Sub

    ' Job 3: F4 edits, Ctrl+Left / Ctrl+Right page through the orders, and the grid keys blank,
    ' insert and delete lines and put in freight; word wrap switches and is kept.
    <Fact>
    Public Sub EditPagingAndGridKeys()
        Dim o = NewOrder()
        Using ans As New Answerer()
            Line(o, 1, "First", "1", "0", "1")
            Line(o, 2, "Second", "2", "0", "1")
            Line(o, 3, "Third", "3", "0", "1")
            Key(o.namebox, Keys.F2)
            o.NewBut.PerformClick()
            Pump(100)
            o = OrderFromList()
            Key(o.namebox, Keys.F2)
            Assert.Equal("A2", o.invnumLabel.Text)
            Key(o, Keys.Control Or Keys.Left)
            Assert.Equal("A1", o.invnumLabel.Text)
            Assert.Equal("Second", o.TextBox2.Text)
            Key(o, Keys.Control Or Keys.Right)
            Assert.Equal("A2", o.invnumLabel.Text)
            Key(o, Keys.Control Or Keys.Right)
            Assert.Equal("A2", o.invnumLabel.Text)
            o.InvDnBut.PerformClick()
            Key(o, Keys.F4)
            Assert.True(o.EditButPanel.Visible)

            o.TextBox2.Focus()
            Key(o.TextBox2, Keys.Control Or Keys.B)
            Assert.Equal("", Trim(ivlist0(2).partnum0))
            Assert.Equal(CDec(4), totsell)
            o.TextBox1.Focus()
            Key(o.TextBox1, Keys.Control Or Keys.Insert)
            Assert.Equal("First", o.TextBox2.Text)
            Assert.Equal("Third", o.TextBox4.Text)
            Key(o.TextBox1, Keys.Control Or Keys.F)
            o.namebox.Focus()
            Assert.Equal("- Freight -", Trim(ivlist0(1).partnum0))
            Type(o, o.TextBox81, "5")
            o.TextBox3.Focus()
            Assert.Equal(Format(CDec(5), "c"), o.LabSellLabel.Text)
            Key(o.TextBox3, Keys.Control Or Keys.Delete)
            Assert.Equal("Third", o.TextBox3.Text)
            Assert.Equal("", o.TextBox4.Text)

            ' Page Down from line 20 goes to line 40, which the grid scrolls into view.
            o.TextBox20.Focus()
            Key(o.TextBox20, Keys.PageDown)
            Assert.True(o.TextBox40.Focused)
            Assert.InRange(o.TextBox40.Top, 0, o.invBotPanel.ClientSize.Height - o.TextBox40.Height)

            Dim wrap = o.WordRapCk.Checked
            o.wrapBut.PerformClick()
            Assert.NotEqual(wrap, o.WordRapCk.Checked)
            Assert.Equal(If(wrap, "0", "1"), CompSetup0.wordRAP0)
            Key(o.namebox, Keys.F2)
        End Using
        loadOrder("A", 1)
        Assert.Equal({"- Freight -", "First", "Third", ""}, Enumerable.Range(1, 4).Select(Function(r) Trim(ivlist0(r).partnum0)).ToArray())
        CloseAll()
    End Sub

    ' Job 4: the status moves stock on the part book: Ordered puts the quantity on order,
    ' Finalised (with stock added) moves it into stock, back to Ordered takes it out again.
    <Fact>
    Public Sub StatusChangesAdjustStock()
        Dim o = NewOrder()
        StockPart(1, "P1")
        Import(o, "P1=5")
        Assert.Equal("P1", Trim(ivlist0(1).partnum0))
        Using New Answerer("OK", "Yes")
            Key(o.namebox, Keys.F2)
            Assert.Equal(5, CInt(Val(PartOf(1).OnOrder0)))
            Key(o, Keys.F4)
            o.FilledCk.Checked = True
            Assert.Equal("P", IvTopRec0.Stat0)
            Assert.Equal(5, CInt(Val(PartOf(1).Stock0)))
            Assert.Equal(0, CInt(Val(PartOf(1).OnOrder0)))
            o.OrdCk.Checked = True
            Assert.Equal("N", IvTopRec0.Stat0)
            Assert.Equal(0, CInt(Val(PartOf(1).Stock0)))
            Assert.Equal(5, CInt(Val(PartOf(1).OnOrder0)))
        End Using
        CloseAll()
    End Sub

    ' Job 4 rules: Supplied adds only what was received; a Supplied order cannot go straight to
    ' Finalised, and the refusal leaves the status and stock as they were.
    <Fact>
    Public Sub SuppliedAddsReceivedAndRefusesFinalise()
        Dim o = NewOrder()
        StockPart(1, "P1")
        Import(o, "P1=5")
        Using ans As New Answerer("OK")
            Type(o, o.TextBox321, "2")
            Key(o.namebox, Keys.F2)
            Key(o, Keys.F4)
            o.SuppCk.Checked = True
            Assert.Equal("D", IvTopRec0.Stat0)
            Assert.Equal(2, CInt(Val(PartOf(1).Stock0)))
            Assert.Equal(3, CInt(Val(PartOf(1).OnOrder0)))
            o.FilledCk.Checked = True
            Assert.Contains(ans.Texts, Function(t) t.Contains("Supplied Orders can only be changed"))
            Assert.Equal("D", IvTopRec0.Stat0)
            Assert.True(o.SuppCk.Checked)
            Assert.Equal(2, CInt(Val(PartOf(1).Stock0)))
        End Using
        CloseAll()
    End Sub

    ' Job 5: the notes panel shows the supplier's notes record and keeps what is typed there.
    <Fact>
    Public Sub NotesPanelShowsAndKeepsSupplierNotes()
        Dim o = NewOrder("Ring before delivery")
        o.noteBut.PerformClick()
        Assert.True(o.Notepanel.Visible)
        Assert.Equal("Ring before delivery", o.NotesBox.Text)
        o.NotesBox.Text &= " after 9am"
        o.noteexitBut.PerformClick()
        Assert.False(o.Notepanel.Visible)
        loadone("SNameNote.bw1", 0, Val(IvTopRec0.Actnum0), 12, 2000)
        Assert.Equal("Ring before delivery after 9am", Trim(notes0.TextNotes0))
        CloseAll()
    End Sub

    ' Contacts changed from the order window (the Mobile box, then Save & Exit) are saved into
    ' the supplier's record in SNamedata.bw3, and no file of that name in another case appears.
    <Fact>
    Public Sub ContactsFromOrderWindowLandInSupplierRecord()
        Dim o = NewOrder()
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             Dim c = TryCast(d, contactform)
                             If c Is Nothing Then Return
                             c.mobBox.Text = "0499888777"
                             c.exitbut.PerformClick()
                         End Sub
            o.MobBox.Focus()
            Pump(300)
            o.TextBox1.Focus()
            Pump(200)
        End Using
        loadone("SNamedata.bw3", 0, Val(IvTopRec0.Actnum0), 10, custln)
        Assert.Equal("0499888777", Trim(custrec0.MOB0))
        Assert.Equal({"SNamedata.bw3"}, Directory.GetFiles(".", "*.bw3").Select(Function(f) Path.GetFileName(f)).ToArray())
        CloseAll()
    End Sub

    ' Job 5: the picture panel shows the picture (NetPath\Pictures) of the current line's part;
    ' Down steps to the next line's part, Close hides the panel.
    <Fact>
    Public Sub PicturePanelShowsLinePartPicture()
        Dim o = NewOrder()
        Directory.CreateDirectory("Pictures")
        Using b As New Bitmap(40, 30) : b.Save(Path.Combine("Pictures", "p1.png"), Imaging.ImageFormat.Png) : End Using
        Using b As New Bitmap(20, 50) : b.Save(Path.Combine("Pictures", "p2.png"), Imaging.ImageFormat.Png) : End Using
        StockPart(1, "P1", "p1.png")
        StockPart(2, "P2", "p2.png")
        Import(o, "P1=1", "P2=1")
        o.TextBox1.Focus()
        o.picBut.PerformClick()
        Assert.True(o.picturePanel.Visible)
        Assert.Equal(New Size(40, 30), o.PictureBox1.Image.Size)
        o.dnpicbut.PerformClick()
        Assert.Equal(New Size(20, 50), o.PictureBox1.Image.Size)
        o.exPicbut.PerformClick()
        Assert.False(o.picturePanel.Visible)
        CloseAll()
    End Sub

    ' A build part imported 3 times lists each component at 3 times its per-assembly count.
    <Fact>
    Public Sub ImportedBuildListsComponentsTimesQuantity()
        Dim o = NewOrder()
        StockPart(1, "KIT", build:="1")
        StockPart(2, "BOLT")
        ' Build list of record 1: 4 of part record 2 per kit.
        File.WriteAllText("Stock-1.Bld", "2".PadRight(5) & "BOLT".PadRight(15) & "".PadRight(20) & "Part BOLT".PadRight(45) & "4".PadRight(6) & "2".PadRight(5))
        Using New Answerer("Yes")
            Import(o, "KIT=3")
        End Using
        Assert.Contains(">BUILD FOR<", ivlist0(1).partname0)
        Assert.Equal("BOLT", Trim(ivlist0(2).partnum0))
        Assert.Equal("12", Trim(ivlist0(2).Qty0))
        Assert.Contains(">BUILD END<", ivlist0(3).partname0)
        CloseAll()
    End Sub

End Class
