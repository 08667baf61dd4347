' The part card, stock picking, hotkeys, PricesDialog and PDA import, from the order
' window's stock panel on a new part book "Tools".
Imports System.IO
Imports System.Reflection

Public Class PartsTests
    Implements IDisposable

    Private Shared ReadOnly Property Frm As Global.Order.My.MyProject.MyForms
        Get
            Return Global.Order.My.MyProject.Forms
        End Get
    End Property

    ' Starts the program in a new folder and opens the order window's stock panel on book Tools.
    Private Shared Function OpenStock() As ordTopForm
        NewWorkFolder()
        FILENAME = "" : partarayENDI = 0 : NetPath = ""
        Using ans As New Answerer()
            Frm.ordform.Show() : Pump(1500)
            Frm.ordTopForm.Show() : Pump(800)
            Frm.ordTopForm.fileBox.Text = "Tools"
            Frm.ordTopForm.StockBut.PerformClick() : Pump(300)
        End Using
        Return Frm.ordTopForm
    End Function

    ' Runs act once for each modal form the answerer finds. It is posted to the form rather than
    ' run inside the answerer's tick, so message boxes that act opens are answered too.
    Private Shared Sub OnDialogs(ans As Answerer, act As Action(Of Form))
        Dim busy As New List(Of Form)
        ans.OnForm = Sub(f)
                         If busy.Contains(f) Then Return
                         busy.Add(f)
                         f.BeginInvoke(Sub()
                                           Try
                                               act(f)
                                           Catch ex As Exception
                                               Console.WriteLine(ex.ToString())
                                           Finally
                                               busy.Remove(f)
                                           End Try
                                       End Sub)
                     End Sub
    End Sub

    Private Shared Sub CallPrivate(o As Object, name As String, ParamArray args() As Object)
        o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, args)
    End Sub

    ' Types into a box as a user does, so its Enter and Leave run.
    Private Shared Sub Typ(box As Control, text As String)
        box.Focus() : box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    Private Shared Function ReadPart(rec As Integer) As Partrec
        loadone("Tools.Pbr", 0, rec, 8, 448)
        Return CHECKPart0
    End Function

    ' Adds HAMMER1 (buy 10, tax 10, retail markup 50, trade typed 22), saves it with Save & Copy
    ' as HAMMER2, then Save & New and SAW1 (buy 20, retail markup 25) with Save.
    Private Shared Sub AddThreeParts(top As ordTopForm)
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim p = DirectCast(f, partInputForm)
                               If p.PartBox.Text = "" Then
                                   Typ(p.PartBox, "HAMMER1") : Typ(p.Desbox, "Claw hammer")
                                   Typ(p.buyBox, "10") : Typ(p.Taxbox, "10") : Typ(p.RetailPerBox, "50") : Typ(p.Tradebox, "22")
                                   Typ(p.Stockbox, "4")
                                   p.OkCOPYBut.PerformClick()
                                   Typ(p.PartBox, "HAMMER2") : Typ(p.Stockbox, "1")
                                   p.OkNextBut.PerformClick()
                                   Typ(p.PartBox, "SAW1") : Typ(p.Desbox, "Hand saw")
                                   Typ(p.buyBox, "20") : Typ(p.Taxbox, "10") : Typ(p.RetailPerBox, "25") : Typ(p.Stockbox, "2")
                                   p.okbut.PerformClick()
                               End If
                           End Sub)
            CallPrivate(top, "PAddBut_Click", top.PAddBut, EventArgs.Empty)
        End Using
        Pump(100)
    End Sub

    Private Shared Function LineOf(partnum As String) As Integer
        For i = 1 To 80
            If Trim(ivlist0(i).partnum0) = partnum Then Return i
        Next
        Return 0
    End Function

    ' Job 1: prices follow markups and markups follow a typed price; Save, Save & Copy and Save
    ' & New each write a record to Tools.Pbr, and each new part gets its three years of sales.
    <Fact>
    Public Sub AddPartsWritesBookAndSalesFiles()
        Dim top = OpenStock()
        AddThreeParts(top)
        Assert.Equal(3 * 448, New FileInfo("Tools.Pbr").Length)
        For y = 0 To 2
            Assert.Equal(3 * 624, New FileInfo("Tools" & (Val(taxyear) - y).ToString & ".Pbs").Length)
        Next
        Dim h1 = ReadPart(1), h2 = ReadPart(2), saw = ReadPart(3)
        Assert.Equal("HAMMER1", Trim(h1.partnum0))
        Assert.Equal(16.5, Val(h1.Retail0))          ' 10 + 50% + 10% tax
        Assert.Equal(22, Val(h1.Trade0))
        Assert.Equal("HAMMER2", Trim(h2.partnum0))
        Assert.Equal(16.5, Val(h2.Retail0))
        Assert.Equal(27.5, Val(saw.Retail0))         ' 20 + 25% + 10% tax
        Assert.Equal(2, Val(saw.Stock0))
        Assert.Equal(3, top.PartsList.VirtualListSize)
        Assert.True(top.Enabled)                     ' the closed card leaves the order window usable
    End Sub

    Private Shared Sub SelectPart(top As ordTopForm, partnum As String)
        For i = 1 To temparayENDI
            If Trim(parttemp0(i).partnum0) = partnum Then
                top.PartsList.Items(i - 1).Selected = True
                top.PartsList.Items(i - 1).Focused = True
            End If
        Next
    End Sub

    ' Job 2: the card opens on the chosen part; a new cost moves the sell prices by their
    ' markups; a change made by another user in between is refused.
    <Fact>
    Public Sub EditPartShowsItAndRefusesAnotherUsersChange()
        Dim top = OpenStock()
        AddThreeParts(top)
        Dim shown As String = ""
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim p = DirectCast(f, partInputForm)
                               shown = p.PartBox.Text & " " & p.Retailbox.Text
                               Typ(p.Pricebox, "12") : Typ(p.Stockbox, "7")
                               p.okbut.PerformClick()
                           End Sub)
            SelectPart(top, "HAMMER1")
            CallPrivate(top, "PEditBut_Click", top.PEditBut, EventArgs.Empty)
        End Using
        Assert.Equal("HAMMER1 16.50", shown)
        Assert.Equal(19.8, Val(ReadPart(1).Retail0))
        Assert.Equal(7, Val(ReadPart(1).Stock0))

        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim p = DirectCast(f, partInputForm)
                               Dim other = ReadPart(1)
                               other.Stock0 = "99"
                               FileOpen(9, "Tools.Pbr", OpenMode.Random, , OpenShare.Shared, 448)
                               FilePut(9, other, 1)
                               FileClose(9)
                               Typ(p.Stockbox, "5")
                               p.okbut.PerformClick()
                           End Sub)
            SelectPart(top, "HAMMER1")
            CallPrivate(top, "PEditBut_Click", top.PEditBut, EventArgs.Empty)
            Assert.Contains(ans.Texts, Function(t) t.Contains("changed by someone else"))
        End Using
        Assert.Equal(99, Val(ReadPart(1).Stock0))
    End Sub

    Private Shared Function FindText(c As Control) As TextBox
        For Each x As Control In c.Controls
            If TypeOf x Is TextBox Then Return x
            Dim t = FindText(x)
            If t IsNot Nothing Then Return t
        Next
        Return Nothing
    End Function

    ' Find Picture on the card: the file dialog gives a "/" path; the picture is copied into
    ' Pictures, the card keeps its bare name and shows it.
    <Fact>
    Public Sub FindPictureWithSlashPathShowsPicture()
        Dim top = OpenStock()
        Dim dir = CurDir()
        Directory.CreateDirectory("pics")
        Using b As New Bitmap(40, 30) : b.Save(dir & "/pics/drill.png", Imaging.ImageFormat.Png) : End Using
        Dim name As String = "", shown As Size
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               If TypeOf f Is partInputForm Then
                                   Dim p = DirectCast(f, partInputForm)
                                   CallPrivate(p, "PictBut_Click", p.PictBut, EventArgs.Empty)
                                   name = p.PictureBox.Text : Pump(500)    ' the picture loads in the background
                                   If p.Pictureview.Image IsNot Nothing Then shown = p.Pictureview.Image.Size
                                   CallPrivate(p, "exitbut_Click", p.exitbut, EventArgs.Empty)
                               Else
                                   ' The file dialog: its file name box is its one editable combo box.
                                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = dir & "/pics/drill.png"
                                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                               End If
                           End Sub)
            CallPrivate(top, "PAddBut_Click", top.PAddBut, EventArgs.Empty)
        End Using
        Assert.Equal("drill.png", name)
        Assert.True(File.Exists(dir & "/Pictures/drill.png"))
        Assert.Equal(New Size(40, 30), shown)
    End Sub

    ' Job 3: the category picker fills the card's category; a group is renamed and kept in
    ' partgroup.fil; a name not among the groups is refused.
    <Fact>
    Public Sub CategoryPickerAndGroupRename()
        Dim top = OpenStock()
        Dim cat As String = "", groupText As String = "", asked As New List(Of Form)
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               If TypeOf f Is catsuppform Then
                                   Dim c = DirectCast(f, catsuppform)
                                   c.listcats.Items(2).Focused = True
                                   CallPrivate(c, "okbut_Click", c.okbut, EventArgs.Empty)
                               ElseIf TypeOf f Is partInputForm Then
                                   Dim p = DirectCast(f, partInputForm)
                                   CallPrivate(p, "listCatBut_Click", p.listCatBut, EventArgs.Empty)
                                   cat = p.Catbox.Text
                                   p.groupComboBox.SelectedIndex = 0
                                   CallPrivate(p, "groupChangeBut_Click", p.groupChangeBut, EventArgs.Empty)
                                   groupText = p.groupComboBox.Items(0).ToString
                                   p.groupComboBox.SelectedIndex = p.groupComboBox.Items.Add("Nowhere")
                                   CallPrivate(p, "groupChangeBut_Click", p.groupChangeBut, EventArgs.Empty)
                                   CallPrivate(p, "exitbut_Click", p.exitbut, EventArgs.Empty)
                               Else
                                   If Not asked.Contains(f) Then asked.Add(f)
                                   FindText(f).Text = "Bolts"
                                   f.AcceptButton.PerformClick()
                               End If
                           End Sub)
            CallPrivate(top, "PAddBut_Click", top.PAddBut, EventArgs.Empty)
            ' A group not in the list is refused before any rename is asked.
            Assert.Single(asked)
            Assert.Contains(ans.Texts, Function(t) t.Contains("Select a place"))
        End Using
        Assert.Equal("103", cat)
        Assert.Equal("Bolts", Trim(groupText))
        Assert.Contains("Bolts", File.ReadAllText("partgroup.fil"))
    End Sub

    ' The card's supplier List names the picked supplier (Beta Saws) on the card and
    ' leaves the open order's supplier record (Acme Tools) as it was.
    <Fact>
    Public Sub SupplierPickKeepsTheOrdersSupplier()
        Dim top = OpenStock()
        Dim picked As String = ""
        Using ans As New Answerer()
            For n As Integer = 2 To 3
                custrec0 = New cust
                custrec0.custnum0 = CStr(n) : custrec0.name0 = If(n = 2, "Acme Tools", "Beta Saws")
                saveone("SNamedata.bw3", 0, n, 10, custln)
            Next
            loadone("SNamedata.bw3", 0, 2, 10, custln)
            OnDialogs(ans, Sub(f)
                               If TypeOf f Is catsuppform Then
                                   Dim c = DirectCast(f, catsuppform)
                                   c.listcats.Items(Enumerable.Range(0, c.listcats.VirtualListSize).First(Function(i) Trim(c.listcats.Items(i).SubItems(1).Text) = "Beta Saws")).Focused = True
                                   CallPrivate(c, "okbut_Click", c.okbut, EventArgs.Empty)
                               ElseIf TypeOf f Is partInputForm Then
                                   Dim p = DirectCast(f, partInputForm)
                                   CallPrivate(p, "listsuppBut_Click", p.listsuppBut, EventArgs.Empty)
                                   picked = p.supLabel.Text
                                   CallPrivate(p, "exitbut_Click", p.exitbut, EventArgs.Empty)
                               End If
                           End Sub)
            CallPrivate(top, "PAddBut_Click", top.PAddBut, EventArgs.Empty)
        End Using
        Assert.Equal("Beta Saws", Trim(picked))
        Assert.Equal("Acme Tools", Trim(custrec0.name0))
    End Sub

    ' Job 4: find lists the matching parts; one is added to the order with the quantity asked,
    ' its sound (POSQUT.WAV) on as a first start sets it.
    <Fact>
    Public Sub FindAndPickPartIntoOrder()
        Dim top = OpenStock()
        AddThreeParts(top)
        Assert.NotEqual("1", CompSetup0.Osoundoff0)
        top.FindCk.Checked = True
        top.ScanBox.Text = "hamm"
        CallPrivate(top, "OkScanBut_Click", top.OkScanBut, EventArgs.Empty)
        Assert.Equal(2, temparayENDI)
        top.askQutCk.Checked = True
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim u = DirectCast(f, utilform)
                               u.TextBox.Text = "3"
                               CallPrivate(u, "okBut_Click", u.okBut, EventArgs.Empty)
                           End Sub)
            SelectPart(top, "HAMMER2")
            CallPrivate(top, "PartsList_DoubleClick", top.PartsList, EventArgs.Empty)
        End Using
        Dim ln = LineOf("HAMMER2")
        Assert.True(ln > 0)
        Assert.Equal(3, Val(ivlist0(ln).Qty0))
        Assert.Equal(10, Val(ivlist0(ln).cost0))
    End Sub

    ' Job 5: a hotkey edited by right-click is kept in hotkeys.fil, and a left click adds its part.
    <Fact>
    Public Sub HotkeyEditIsSavedAndAddsItsPart()
        Dim top = OpenStock()
        AddThreeParts(top)
        CallPrivate(top, "hotkeyBut_Click", top.hotkeyBut, EventArgs.Empty)
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim h = DirectCast(f, HotKeyEditForm)
                               h.captionBox.Text = "Saw"
                               h.findBox.Text = "SAW1"
                               h.okbut.PerformClick()
                           End Sub)
            CallPrivate(top, "b1_MouseDown", top.b1, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        End Using
        Assert.Equal("Saw", top.b1.Text)
        Dim rec As New hotkey
        FileOpen(9, "hotkeys.fil", OpenMode.Random, , OpenShare.Shared, 80)
        FileGet(9, rec, 1)
        FileClose(9)
        Assert.Equal("SAW1", Trim(rec.finddata0))
        Assert.Equal(164 * 80, New FileInfo("hotkeys.fil").Length)

        Using ans As New Answerer()
            CallPrivate(top, "b1_MouseDown", top.b1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        End Using
        Assert.True(LineOf("SAW1") > 0)
    End Sub

    ' Writes one part to Tools.Pbr as record 1 in a fresh folder: buy and cost 10, tax 10
    ' (tax on sell), retail 16.50, 5 in stock.
    Private Shared Sub OnePart()
        NetPath = NewWorkFolder() & "\"
        clearpart(partrec0)
        partrec0.partnum0 = "HAMMER1" : partrec0.buy0 = "10" : partrec0.cost0 = "10" : partrec0.tax0 = "10"
        partrec0.TaxBeforMarkup0 = "0" : partrec0.Retail0 = "16.50" : partrec0.Stock0 = "5"
        saveone("Tools.Pbr", 0, 1, 1, 448)
    End Sub

    Private Shared Function Received(cost As String) As InvLine
        Dim ln As New InvLine
        cleanInvline(ln)
        ln.FileName0 = "Tools" : ln.recordNum0 = "1" : ln.partnum0 = "HAMMER1"
        ln.cost0 = cost : ln.Qty0 = "5" : ln.TotQtyRecv0 = "5"
        Return ln
    End Function

    ' Job 6: a part received at a new buy price; "change" takes the new price and the sell
    ' prices keep their markups, rounded to cents; "average" weighs the old and new buy prices.
    <Fact>
    Public Sub PricesDialogChangeAndAverage()
        OnePart()
        Dim ln = Received("12")
        PricesDialogshow = 0
        Using ans As New Answerer()
            OnDialogs(ans, Sub(f)
                               Dim d = DirectCast(f, PricesDialog)
                               d.changepriceCk.Checked = True : d.roundCk.Checked = True
                               d.OK_Button.PerformClick()
                           End Sub)
            AdjustStockAndSales(ln, "R", 0, 1, 0)
        End Using
        Dim p = ReadPart(1)
        Assert.Equal(12, Val(p.buy0))
        Assert.Equal(19.8, Val(p.Retail0))            ' 12 * 1.5 + 10% tax
        Assert.Equal(10, Val(p.Stock0))

        ' Receives ln with "average" ticked in the PricesDialog.
        Dim receiveAveraged = Sub()
                                  Using ans As New Answerer()
                                      OnDialogs(ans, Sub(f)
                                                         Dim d = DirectCast(f, PricesDialog)
                                                         d.averageCk.Checked = True
                                                         d.OK_Button.PerformClick()
                                                     End Sub)
                                      AdjustStockAndSales(ln, "R", 0, 1, 0)
                                  End Using
                              End Sub
        OnePart()
        ln = Received("12")
        receiveAveraged()
        Assert.Equal(11, Val(ReadPart(1).buy0))         ' (5 * 10 + 5 * 12) / 10

        ' With 5 received onto -5 in stock there is nothing to average over: the buy price stays.
        OnePart()
        partrec0.Stock0 = "-5" : saveone("Tools.Pbr", 0, 1, 1, 448)
        ln = Received("12")
        receiveAveraged()
        Assert.Equal(10, Val(ReadPart(1).buy0))
    End Sub

    ' Job 7: a PDA file, named with "/" as the file dialog gives it, adds its known parts to the
    ' order; the unknown one is resaved to the import file (unfound.txt beside it, renamed).
    <Fact>
    Public Sub PdaImportAddsLinesAndKeepsUnfound()
        Dim top = OpenStock()
        AddThreeParts(top)
        Dim dir = CurDir()
        Directory.CreateDirectory("pda")
        File.WriteAllText("pda/pda.csv", "HAMMER1,2" & vbCrLf & "NOSUCH99,1" & vbCrLf)
        Using ans As New Answerer("No")
            OnDialogs(ans, Sub(f)
                               Dim i = DirectCast(f, ImportForm)
                               i.fileTextBox.Text = dir & "/pda/pda.csv"
                               i.doimportBut.PerformClick()
                           End Sub)
            CallPrivate(top, "PDABut_Click", top.PDABut, EventArgs.Empty)
        End Using
        Dim ln = LineOf("HAMMER1")
        Assert.True(ln > 0)
        Assert.Equal(2, Val(ivlist0(ln).Qty0))
        Assert.Equal(0, LineOf("NOSUCH99"))
        Assert.Contains("NOSUCH99,1", File.ReadAllText("pda/pda.csv"))
        Assert.DoesNotContain("HAMMER1", File.ReadAllText("pda/pda.csv"))
        Assert.False(File.Exists("unfound.txt") Or File.Exists("pda/unfound.txt"))
    End Sub

    ' A file too small to import loads no rows, even after a larger import.
    <Fact>
    Public Sub PdaLoadOfTooSmallFileGivesNoRows()
        NewWorkFolder()
        File.WriteAllText("big.csv", "HAMMER1,2" & vbCrLf & "SAW1,1" & vbCrLf)
        File.WriteAllText("small.csv", "A,1" & vbCrLf)
        Dim n As Integer
        LoadPDAdata("big.csv", n, 2, 44)
        Assert.Equal(2, n)
        Using ans As New Answerer()
            LoadPDAdata("small.csv", n, 2, 44)
        End Using
        Assert.Equal(0, n)
    End Sub

    ' A quantity of 0 is refused and adds no line.
    <Fact>
    Public Sub ScanToOrderRefusesZeroQuantity()
        Dim top = OpenStock()
        AddThreeParts(top)
        Dim done As Integer = 5
        Using ans As New Answerer()
            top.fileScanSendToOrd("SAW1", 0, done)
            Assert.Contains(ans.Texts, Function(t) t.Contains("Quantity to big"))
        End Using
        Assert.Equal(0, done)
        Assert.Equal(0, LineOf("SAW1"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Frm.partInputForm = Nothing
        Frm.catsuppform = Nothing
        Frm.utilform = Nothing
        Frm.HotKeyEditForm = Nothing
        Frm.ImportForm = Nothing
        Frm.PricesDialog = Nothing
        Frm.ordTopForm = Nothing
        Frm.ordform = Nothing
    End Sub

End Class
