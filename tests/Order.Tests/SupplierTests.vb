Imports System.IO

' Suppliers: the supplier list (custForm), the supplier card (custInputForm), contacts,
' memos, documents and spelling, each through the program's own forms from its start.
Public Class SupplierTests

    Private Function Forms() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a fresh folder with module state as a new start has it (ordform's Load and
    ' first paint set the rest), then the supplier list from the main window's button 1.
    Private Function StartList() As custForm
        ResetProgram()
        NewWorkFolder()
        memoPath = "" : custtempendi = 0 : subfind = 0 : CUSTfindList = 0 : custdelnum = 0 : custrecnum = 0 : FILENAME = ""
        Using New Answerer("Yes")
            Forms.ordform.Show()
            WaitUntil(Function() loadtest = 1)
            Forms.ordform.addbut.PerformClick()
            Pump(300)
        End Using
        Return Forms.custForm
    End Function

    ' Until the list's detail timer has ticked: it reads the memo file, which must not happen
    ' while a message box of a save has the data file open.
    Private Sub Settle(ByVal cf As custForm)
        Dim stopAt = Now.AddSeconds(2)
        Do
            Pump(50)
        Loop While cf.Timer1.Enabled And Now < stopAt
    End Sub

    ' Opens the card with a button of the list and runs work on it once; other modal forms go to
    ' other. The card fills its boxes after a DoEvents in its VisibleChanged, where the answerer
    ' may already see it, so work waits for its second tick. Returns what message boxes said.
    Private Function OnCard(ByVal cf As custForm, ByVal but As Button, ByVal work As Action(Of custInputForm),
                            Optional ByVal other As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As Integer
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             Dim c = TryCast(d, custInputForm)
                             If c Is Nothing And other IsNot Nothing Then other(d)
                             If c IsNot Nothing Then seen += 1
                             If seen = 2 And c IsNot Nothing Then work(c)
                         End Sub
            but.PerformClick()
            Settle(cf)
            Return ans.Texts
        End Using
    End Function

    ' Add Supplier on the list; the card is filled and saved with Ok Save.
    Private Sub AddSupplier(ByVal cf As custForm, ByVal name As String, ByVal city As String, Optional ByVal notes As String = "")
        OnCard(cf, cf.addbut, Sub(c)
                                  c.namebox.Text = name : c.Contactbox.Text = "Bob Smith"
                                  c.Addressbox1.Text = "1 Main St" : c.citybox1.Text = city : c.Pcodebox1.Text = "6000"
                                  c.notesbox.Text = notes
                                  c.okbut.PerformClick()
                              End Sub)
    End Sub

    ' Change on the list for the named supplier; edit is done to the card, then Ok Save.
    Private Sub ChangeSupplier(ByVal cf As custForm, ByVal name As String, ByVal edit As Action(Of custInputForm))
        SelectRow(cf, name)
        OnCard(cf, cf.changebut, Sub(c)
                                     edit(c)
                                     c.okbut.PerformClick()
                                 End Sub)
    End Sub

    ' A control's event raised as its window raises it (a click, a double-click).
    Private Sub Raise(ByVal c As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' The list is a virtual ListView: rows are reached by index.
    Private Sub SelectRow(ByVal cf As custForm, ByVal name As String)
        cf.custlist.SelectedIndices.Clear()
        Dim n As Integer = Names(cf).IndexOf(name)
        cf.custlist.Items(n).Selected = True
        cf.custlist.FocusedItem = cf.custlist.Items(n)
    End Sub

    Private Function Names(ByVal cf As custForm) As List(Of String)
        Dim l As New List(Of String)
        For n = 0 To cf.custlist.Items.Count - 1
            l.Add(cf.custlist.Items(n).SubItems(1).Text.Trim())
        Next
        Return l
    End Function

    ' Job 1: browse, find and sub-find; the sub-find keeps the first of the earlier results.
    <Fact>
    Public Sub ListFindsAndSubFindsSuppliers()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Acme Paints", "Perth WA")
        AddSupplier(cf, "Bolt World", "Perth WA")
        Assert.Equal(3, cf.custlist.Items.Count)
        cf.findBut.PerformClick()
        cf.findtickBut.PerformClick()
        cf.findTextBox.Text = "acme"
        cf.findOkBut.PerformClick()
        Assert.Equal({"Acme Hardware", "Acme Paints"}, Names(cf).ToArray())
        cf.findBut.PerformClick()
        cf.findTextBox.Text = "a"
        cf.SubFindBut.PerformClick()
        Assert.Equal({"Acme Hardware", "Acme Paints"}, Names(cf).ToArray())
        CloseAll()
    End Sub

    ' Job 1: a deactivated supplier is hidden while Hide Deactivated is ticked.
    <Fact>
    Public Sub HideDeactivatedLeavesOutDeactivatedSupplier()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Old Mill", "Perth WA")
        ChangeSupplier(cf, "Old Mill", Sub(c) c.DeactivateCK.Checked = True)
        cf.DeactivateCK.Checked = True
        cf.Hide() : cf.Show() : Pump(100)
        Assert.Equal({"Acme Hardware"}, Names(cf).ToArray())
        cf.DeactivateCK.Checked = False
        cf.Hide() : cf.Show() : Pump(100)
        Assert.Equal(2, cf.custlist.Items.Count)
        CloseAll()
    End Sub

    ' Job 2: add, change, delete and undelete; every change is in SNamedata.bw3.
    <Fact>
    Public Sub AddChangeDeleteUndeleteSupplier()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Bolt World", "Perth WA")
        ChangeSupplier(cf, "Acme Hardware", Sub(c) c.Addressbox1.Text = "99 New Road")
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Assert.Equal("99 New Road", Trim(custrec0.add0))

        SelectRow(cf, "Bolt World")
        ' Delete asks, then the save asks to blank the name; undelete's save asks to put it back.
        Using New Answerer("OK", "OK")
            cf.deletebut.PerformClick()
            Settle(cf)
        End Using
        Assert.Equal({"Acme Hardware"}, Names(cf).ToArray())
        Using New Answerer("OK")
            cf.undeletebut.PerformClick()
            Settle(cf)
        End Using
        Assert.Equal(2, cf.custlist.Items.Count)
        loadone("SNamedata.bw3", 0, 3, 10, custln)
        Assert.Equal("Bolt World", Trim(custrec0.name0))
        ' The card and the message boxes have closed: the list and then the main window answer.
        Assert.True(cf.Enabled)
        cf.exitbut.PerformClick()
        Pump(100)
        Assert.True(Forms.ordform.Visible And Forms.ordform.Enabled)
        CloseAll()
    End Sub

    ' Job 2: a reportable contractor needs an 11-digit ABN; with 10 digits the option is refused.
    <Fact>
    Public Sub ContractorOptionRefusesShortAbn()
        Dim cf = StartList()
        Dim refused As Boolean
        Dim said = OnCard(cf, cf.addbut, Sub(c)
                                             c.namebox.Text = "Sparky" : c.Contactbox.Text = "Sam"
                                             c.Addressbox1.Text = "2 High St" : c.citybox1.Text = "Hobart TAS" : c.Pcodebox1.Text = "7000"
                                             c.taxbox.Text = "5100000000"
                                             ' Later steps open message boxes, so they run after this tick.
                                             c.BeginInvoke(New MethodInvoker(Sub()
                                                                                 c.optContr.Checked = True
                                                                                 refused = c.optStd.Checked
                                                                                 c.taxbox.Text = "51 000 000 000"
                                                                                 c.optContr.Checked = True
                                                                                 c.okbut.PerformClick()
                                                                             End Sub))
                                         End Sub)
        Assert.True(refused)
        Assert.Contains(said, Function(t) t.Contains("11 number ABN"))
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Assert.Equal("C", custrec0.employTag0)

        ' A change that the contractor check refuses, then Exit and Abort: the card as saved stays.
        SelectRow(cf, "Sparky")
        said = OnCard(cf, cf.changebut, Sub(c)
                                            c.namebox.Text = "Sparks Ltd" : c.Pcodebox1.Text = ""
                                            c.BeginInvoke(New MethodInvoker(Sub()
                                                                                c.okbut.PerformClick()
                                                                                c.texitbut.PerformClick()
                                                                            End Sub))
                                        End Sub)
        Assert.Contains(said, Function(t) t.Contains("Post code not entered"))
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Assert.Equal("Sparky", Trim(custrec0.name0))
        CloseAll()
    End Sub

    ' Job 3: contacts are picked and edited in contactform; the chosen one fills the card and
    ' all five are kept in SNamecont.bw1.
    <Fact>
    Public Sub ContactPickedFillsCardAndIsSaved()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        SelectRow(cf, "Acme Hardware")
        Dim shown As String = ""
        Dim stage As Integer = -1
        Using ans As New Answerer()
            ' Each tick: (from the card's second, see OnCard) Contacts on the card, then the picker
            ' is answered, then (a tick after the picker has gone) the card is read and saved.
            ans.OnForm = Sub(d As Form)
                             Dim k = TryCast(d, contactform)
                             If k IsNot Nothing Then
                                 k.contactList.SelectedIndex = 1
                                 k.nameBox.Text = "Jane Doe" : k.phBox.Text = "0299990000"
                                 k.emailBox.Text = "Jane@Acme.example"
                                 k.exitbut.PerformClick()
                                 stage = 2
                             ElseIf TypeOf d Is custInputForm Then
                                 Dim card = DirectCast(d, custInputForm)
                                 If stage = 0 Then stage = 1 : card.contactsBut.PerformClick()
                                 If stage = -1 Then stage = 0
                                 If stage >= 2 Then stage += 1
                                 If stage = 4 Then
                                     shown = card.contactNumbox.Text & "|" & card.Contactbox.Text & "|" & card.EmailBox.Text
                                     card.okbut.PerformClick()
                                 End If
                             End If
                         End Sub
            cf.changebut.PerformClick()
            Settle(cf)
        End Using
        Assert.Equal("2|Jane Doe|jane@acme.example", shown)
        ReDim contactaray0.cLine0(4)
        loadone("SNamecont.bw1", 0, 2, 13, 750)
        Assert.Equal("Jane Doe", Trim(contactaray0.cLine0(1).contactname0))
        Assert.Equal("0299990000", Trim(contactaray0.cLine0(1).cph0))
        CloseAll()
    End Sub

    ' Job 4: Memo Mail on the list writes a memo for a staff user into the memo file.
    <Fact>
    Public Sub MemoIsSavedAndFoundInMemoFile()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        SelectRow(cf, "Acme Hardware")
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             Dim m = TryCast(d, MemoNewForm)
                             If m Is Nothing Then d.Close() : Return
                             m.urgentCombo.SelectedIndex = 1
                             m.memoBox.Text = "Ring Bob about bolts" & m.memoBox.Text
                             m.okbut.PerformClick()
                         End Sub
            cf.memoMBut.PerformClick()
            Pump(200)
        End Using
        FileOpen(1, memoPath & MemoNewForm.MemoFile, OpenMode.Random, , , memoLn)
        FileGet(1, mtemprec0, 1)
        FileClose(1)
        Assert.Equal(2, CInt(Val(mtemprec0.Account0)))
        Assert.Equal(1, CInt(Val(mtemprec0.From0)))
        Assert.Equal("1", mtemprec0.urgent0)
        Assert.StartsWith("Ring Bob about bolts", mtemprec0.description0)
        Assert.Contains("Acme Hardware", mtemprec0.description0)
        CloseAll()
    End Sub

    ' Job 4: a second memo takes the next record, and a freed record (From 0) is used again.
    <Fact>
    Public Sub MemoTakesFirstFreeRecord()
        StartList()
        memorec0.From0 = "03" : memorec0.description0 = "one"
        rwmod.FindEmptyMemoRecAndSave(MemoNewForm.MemoFile, 0, 0, memoLn)
        memorec0.description0 = "two"
        rwmod.FindEmptyMemoRecAndSave(MemoNewForm.MemoFile, 0, 0, memoLn)
        FileOpen(1, memoPath & MemoNewForm.MemoFile, OpenMode.Random, , , memoLn)
        FileGet(1, mtemprec0, 1) : mtemprec0.From0 = "00" : FilePut(1, mtemprec0, 1)
        FileClose(1)
        memorec0.description0 = "three"
        Dim rc As Integer
        rwmod.FindEmptyMemoRecAndSave(MemoNewForm.MemoFile, 0, rc, memoLn)
        Assert.Equal(1, rc)
        Assert.Equal(2 * memoLn, New FileInfo(memoPath & MemoNewForm.MemoFile).Length)
        CloseAll()
    End Sub

    ' Job 5: Documents on the list: a file is added, listed, copied and the supplier is flagged.
    <Fact>
    Public Sub DocumentIsAddedListedAndFlagged()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Bolt World", "Perth WA")
        Dim src As String = Path.Combine(CurDir(), "quote.txt")
        File.WriteAllText(src, "Quote for bolts")
        Dim listed As New List(Of String)
        Dim flagged As New List(Of Boolean)
        For Each who In {"Acme Hardware", "Bolt World"}
            SelectRow(cf, who)
            Dim added As Boolean = False
            Using ans As New Answerer()
                ans.OnForm = Sub(d As Form)
                                 Dim m = TryCast(d, docmanform)
                                 If m Is Nothing Then d.Close() : Return
                                 If Not added And who = "Acme Hardware" Then m.adddoc(src)
                                 added = True
                                 listed.Add(who & ":" & String.Join(",", m.docList.Items.Cast(Of String)()))
                                 m.exitbut.PerformClick()
                             End Sub
                cf.DocBut.PerformClick()
                Settle(cf)
            End Using
            flagged.Add(cf.DocBut.BackColor = Color.DeepSkyBlue)
        Next
        ' The Documents button shows blue only for the supplier that has documents.
        Assert.Equal({True, False}, flagged.ToArray())
        Assert.EndsWith("quote.txt", listed(0))
        Assert.Equal("Bolt World:", listed(1))
        Assert.True(File.Exists(Path.Combine(CurDir(), "documents", "S2-quote.txt")))
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Assert.Equal("1", custrec0.doc0)
        CloseAll()
    End Sub

    ' Job 6: Spelling on the card offers the misspelt note word and puts in the change.
    <Fact>
    Public Sub SpellingCorrectsNotes()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW", "Good suplier of bolts")
        SelectRow(cf, "Acme Hardware")
        Dim asked As String = ""
        Dim notes As String = ""
        OnCard(cf, cf.changebut, Sub(c) c.BeginInvoke(New MethodInvoker(Sub()
                                                                          c.spellnoteBut.PerformClick()
                                                                          notes = c.notesbox.Text
                                                                          c.okbut.PerformClick()
                                                                      End Sub)),
               Sub(d)
                   asked = d.Controls("wordLabel").Text
                   CType(d.Controls("changeButton"), Button).PerformClick()
               End Sub)
        Assert.Contains("suplier", asked)
        Assert.Equal("Good supplier of bolts", notes)
        loadone("SNameNote.bw1", 0, 2, 12, 2000)
        Assert.Equal("Good supplier of bolts", Trim(notes0.TextNotes0))
        CloseAll()
    End Sub

    ' Job 7: with a part book holding a part below its reorder level, Parts Needed lists only
    ' that part's supplier; Back Orders lists only suppliers of back-ordered parts.
    <Fact>
    Public Sub ReorderListsSuppliersOfNeededParts()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Bolt World", "Perth WA")
        AddSupplier(cf, "Nut House", "Perth WA")
        ' Part 1: Acme, 2 in stock, reorder at 5, held. Part 2: Bolt World, 9 in stock.
        ' Part 3: Nut House, 1 in stock, 1 back ordered, not normally held.
        Dim rows = {New String() {"2", "2", "0", "5", "1"}, New String() {"3", "9", "0", "5", "1"}, New String() {"4", "1", "1", "5", "0"}}
        For n = 1 To 3
            partrec0 = New Partrec
            partrec0.partnum0 = "P" & n
            partrec0.SuppAct0 = rows(n - 1)(0) : partrec0.Stock0 = rows(n - 1)(1)
            partrec0.backord0 = rows(n - 1)(2) : partrec0.ReOrderAt0 = rows(n - 1)(3)
            partrec0.NormHeld0 = rows(n - 1)(4) : partrec0.OnOrder0 = "0"
            saveone("Stock.Pbr", 0, n, 1, partln)
        Next
        ' The book is picked in the panel's list (a click on its box opens it) as a fresh start has it.
        cf.findBut.PerformClick()
        cf.stockfindbut.PerformClick()
        Raise(cf.fileBox, "OnClick")
        Assert.Equal({"Stock.Pbr"}, cf.FileListBox1.Items.Cast(Of String)().ToArray())
        cf.FileListBox1.SelectedIndex = 0
        Raise(cf.FileListBox1, "OnDoubleClick")
        Pump(100)
        Assert.False(cf.FileListBox1.Visible)
        Assert.Equal("Stock", cf.fileBox.Text)
        cf.needBut.PerformClick()
        Assert.Equal({"Acme Hardware"}, Names(cf).ToArray())
        cf.findBut.PerformClick()
        cf.stockfindbut.PerformClick()
        cf.fBOrderBut.PerformClick()
        Assert.Equal({"Nut House"}, Names(cf).ToArray())
        CloseAll()
    End Sub

    ' Job 8: List All for the supplier opens the order list for its account; Last Order with
    ' none recorded says so and stays on the list.
    <Fact>
    Public Sub ListOrdersOfSupplierAndNoLastOrder()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        SelectRow(cf, "Acme Hardware")
        Using ans As New Answerer()
            cf.LastInvBut.PerformClick()
            Pump(200)
            Assert.Contains(ans.Texts, Function(t) t.Contains("No last Order Number"))
        End Using
        Assert.True(cf.Visible)
        Using New Answerer()
            cf.listbut.PerformClick()
            Pump(500)
        End Using
        Assert.False(cf.Visible)
        Assert.True(Forms.listForm.Visible)
        Assert.Equal("List Orders For Account 2", Forms.listForm.FindTopLabel.Text)
        CloseAll()
    End Sub

    ' Job 8 the other way: the order list's 1 Supplier opens the supplier list as a dialog (after
    ' it was shown before); it can be used, and Select returns the pick to the order list.
    <Fact>
    Public Sub OneSupplierFromOrderListPicksSupplier()
        Dim cf = StartList()
        AddSupplier(cf, "Acme Hardware", "Sydney NSW")
        AddSupplier(cf, "Bolt World", "Perth WA")
        cf.exitbut.PerformClick()
        Forms.ordform.listallbut.PerformClick()
        Pump(300)
        Dim usable As Boolean
        Using ans As New Answerer()
            ans.OnForm = Sub(d As Form)
                             If d IsNot cf Then Return
                             ' Enabled again after the note, so a failing run still ends.
                             usable = cf.Enabled : cf.Enabled = True
                             SelectRow(cf, "Bolt World")
                             cf.Selectbut.PerformClick()
                         End Sub
            Forms.listForm.OneActBut.PerformClick()
            Pump(200)
        End Using
        Assert.True(usable)
        Assert.False(cf.Visible)
        Assert.Equal("List Orders For Bolt World", Forms.listForm.FindTopLabel.Text)
        CloseAll()
    End Sub

End Class
