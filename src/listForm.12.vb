' Runs the order-list window. A setup panel of check boxes, a book string and a search text builds
' a filter, and OkListSetupBut loads the matching order headers from each book's Ordtop.iv3 file
' into IvAray0. The ListView Listall shows these headers, and row index i always maps to IvAray0(i
' + 1). Buttons then act on the highlighted rows: open, copy or blank out one order, or gather the
' lines of many orders for the sales form. State is passed through shared variables such as
' IvAray0, IvArayEndi, toptext, custrecnum, Pre and InvNumber, so AllActBut or OneActBut must set
' toptext and custrecnum before an OK button runs the load.
Option Explicit On
Imports System.IO
Imports System.Media


Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' topBase holds the list title as a setup button left it, and topLast holds the title as it
    ''' stood after the last load; comparing the two stops filter suffixes from piling up across
    ''' reloads.
    ''' </summary>
    Private topBase, topLast As String

    ''' <summary>
    ''' Collects the lines of the chosen orders into plist0 by calling LOADinvlines once per order,
    ''' then hands over to salesForm.
    ''' </summary>
    Private Sub salesbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles salesbut.Click

        Dim LoadingCount As Integer

        Listall.Select()
        ' saleslistendi is passed to every LOADinvlines call and read back afterwards as the
        ' running line count, so it must start at zero with a freshly cleared plist0.
        saleslistendi = 0
        J = 0
        ReDim plist0(100000)
        LoadingCount = 0

        If Listall.Items.Count = 0 Then
            MsgBox(" No Items In List! ", 16, "Error")
        Else
            CNT = 0
            ' Style 36 is Yes/No plus the question icon, and MsgBox returns 6 for Yes; any other
            ' answer is forced back to 0 so that the whole list is used.
            If Listall.SelectedIndices.Count > 1 Then
                CNT = MsgBox("Press YES to List Sales for Selected Items Only" & Chr(13) & "Press NO to List Sales for All items.", 36, "More than one Order was selected")
                If CNT <> 6 Then
                    CNT = 0
                End If
            End If
            LoadingLabel.Visible = True
            If CNT = 6 Then
                Dim focusedItemIndex As Integer
                ' Loop through all selected Invoices
                For Each focusedItemIndex In Listall.SelectedIndices
                    J = focusedItemIndex
                    InvNumber = Val(IvAray0(J + 1).recordnum0)
                    Pre = IvAray0(J + 1).IPre0
                    LOADinvlines(Pre, saleslistendi, Val(IvAray0(J + 1).PageLen0), Val(IvAray0(J + 1).Page2recnum0), InvNumber, IvAray0(J + 1).IYear0 & IvAray0(J + 1).IMonth0 & IvAray0(J + 1).IDay0)
                    ' The 99900 check leaves head room below the 100000 array bound, because one
                    ' order can add many lines before the next check runs.
                    If saleslistendi > 99900 Then
                        LoadingLabel.Visible = False
                        MsgBox("More then 100000 items were found!  Please reduse the number of Orders to view. ", MsgBoxStyle.Information, "List Full")
                        Exit For
                    End If
                    LoadingCount += 1
                    ' The label is redrawn only once every 100 orders, which keeps the repainting
                    ' cost low on long lists.
                    If LoadingCount = 100 Then
                        LoadingLabel.Text = " Loading Sales "
                        LoadingLabel.Refresh()
                        LoadingCount = 0
                    End If
                Next
            Else
                ' Loop through all Invoices in the list
                While J < IvArayEndi
                    InvNumber = Val(IvAray0(J + 1).recordnum0)
                    Pre = IvAray0(J + 1).IPre0
                    LOADinvlines(Pre, saleslistendi, Val(IvAray0(J + 1).PageLen0), Val(IvAray0(J + 1).Page2recnum0), InvNumber, IvAray0(J + 1).IYear0 & IvAray0(J + 1).IMonth0 & IvAray0(J + 1).IDay0)
                    If saleslistendi > 99900 Then
                        LoadingLabel.Visible = False
                        MsgBox("More then 100000 items were found!  Please reduse the number of Orders to view. ", MsgBoxStyle.Information, "List Full")
                        ' Setting J to IvArayEndi and then adding 1 ends the While loop after the
                        ' current order.
                        J = IvArayEndi
                    End If
                    J = J + 1
                    LoadingCount += 1
                    If LoadingCount = 100 Then
                        LoadingLabel.Text = " Loading Sales "
                        LoadingLabel.Refresh()
                        LoadingCount = 0
                    End If
                End While
            End If
            LoadingLabel.Visible = False
            salesForm.Show()
            Me.Hide()

        End If

    End Sub


    ''' <summary>
    ''' Shows the hovered or focused control's Tag in helpbox; sender.tag is late bound, so the Tag
    ''' text is read at run time from whichever control raised the event.
    ''' </summary>
    Private Sub exitbut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles salesbut.Enter, printBut.Enter, OneActBut.Enter, showbut.Enter, exitbut.Enter, taggedbut.Enter, nottagbut.Enter, tmaxbut.Enter, texitbut.Enter, Tminbut.Enter, helpBut.Enter, Label2.MouseEnter, findBox.Enter, bookBox.Enter, AllActBut.Enter, OkAllBut.Enter, Ok20But.Enter, OkTopBut.Enter, copyIvBut.Enter, newIvBut.Enter
        helpbox.Text = sender.tag
    End Sub

    Private Sub perLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaidLabel.MouseEnter, taxLabel.MouseEnter, extotLabel.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub FormAllCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormAllCk.CheckedChanged

        ' Only the checking direction is handled: checking All also checks the three type boxes,
        ' but unchecking it leaves them as they are.
        If FormAllCk.CheckState = CheckState.Checked Then
            IvCk.CheckState = CheckState.Checked
            LaybuyCk.CheckState = CheckState.Checked
            PandACk.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Clicking All turns on both payment states; the CheckedChanged handler below does the same
    ''' when the box is set from code.
    ''' </summary>
    Private Sub PayAllCk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayAllCk.Click
        PayAllCk.CheckState = CheckState.Checked
        NotPaidCk.CheckState = CheckState.Checked
        PaidCk.CheckState = CheckState.Checked
    End Sub

    Private Sub PayAllCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayAllCk.CheckedChanged
        If PayAllCk.CheckState = CheckState.Checked Then
            NotPaidCk.CheckState = CheckState.Checked
            PaidCk.CheckState = CheckState.Checked
        End If
    End Sub


    ''' <summary>
    ''' NotPaidCk and PaidCk clicks make the payment choice exclusive, so OkListSetupBut sees at
    ''' most one of them checked.
    ''' </summary>
    Private Sub NotPaidCk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotPaidCk.Click
        PayAllCk.CheckState = CheckState.Unchecked
        NotPaidCk.CheckState = CheckState.Checked
        PaidCk.CheckState = CheckState.Unchecked
    End Sub

    Private Sub PaidCk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaidCk.Click
        PayAllCk.CheckState = CheckState.Unchecked
        NotPaidCk.CheckState = CheckState.Unchecked
        PaidCk.CheckState = CheckState.Checked
    End Sub

    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FormAllCk.CheckState = CheckState.Unchecked
        IvCk.Enabled = True
        LaybuyCk.Enabled = True
    End Sub


    Private Sub SalesCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesCk.CheckedChanged
        ' When SalesCk is checked, no salesman is picked, so the combo is disabled.
        If SalesCk.Checked Then
            salesCombo.Enabled = False
        Else
            salesCombo.Enabled = True
        End If
    End Sub
  
    Private Sub salesTrigerlabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SalesCk.CheckState = CheckState.Unchecked
        salesCombo.Enabled = True
    End Sub

    Private Sub bookTrigerLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bookTrigerLabel.Click
        BookAllCk.CheckState = CheckState.Unchecked
        bookBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the filter from the setup panel, loads every matching order header from each listed
    ''' book into IvAray0, sets the title and count, and redraws the list; bot1 and bot2 are passed
    ''' through to LOADInvListFile unchanged.
    ''' </summary>
    Private Sub OkListSetupBut(ByVal bot1 As Integer, ByVal bot2 As Integer)

        LoadingLabel.Visible = True
        ' Example: AllActBut sets "Orders For All Suppliers", which differs from topLast, so it is
        ' saved in topBase. A Pending run makes it "Orders For All Suppliers Pending ", and that
        ' becomes topLast. On the next run toptext equals topLast, so it is reset to topBase
        ' before new suffixes are added.
        If toptext <> topLast Then topBase = toptext Else toptext = topBase
        newIvListPanel.Visible = False
        Refresh()
        Cursor = Cursors.WaitCursor
        IvArayEndi = 0
        ' The header array is cleared and bounded to 50000 entries, which is the limit the warning
        ' below refers to.
        ReDim IvAray0(50000)
        Dim Findsalesman As Integer
        ' 0 means any salesman; otherwise the combo index plus 1 is used, so the first entry gives
        ' 1 and no selection (index -1) also gives 0.
        If SalesCk.Checked = True Then Findsalesman = 0 Else Findsalesman = salesCombo.SelectedIndex + 1
        Dim FindStat As Integer
        ' FindStat is 0 for all, 1 for pending and 2 for finalised; if neither box is checked it
        ' keeps its default of 0.
        If PayAllCk.Checked = True Then
            FindStat = 0
        Else
            If NotPaidCk.Checked = True Then
                toptext = toptext & " Pending "
                FindStat = 1
            End If
            If PaidCk.Checked = True Then
                toptext = toptext & " Finalised "
                FindStat = 2
            End If
        End If
        Dim custtype As String
        ' "0" means every form type. Otherwise the last checked type box wins, and custtype stays
        ' Nothing if none is checked.
        If FormAllCk.Checked = True Then
            custtype = "0"
        Else
            If IvCk.CheckState = CheckState.Checked Then
                custtype = "1"
            End If
            If LaybuyCk.CheckState = CheckState.Checked Then
                custtype = "2"
            End If
            If PandACk.CheckState = CheckState.Checked Then
                custtype = "3"
            End If
        End If
        FindText = UCase(Trim(findBox.Text))
        If FindText <> "" Then
            toptext = toptext & "With " & BCaseF(FindText, 0, 0)
        End If
        totalPanel.Enabled = True
        toppanel.Enabled = True
        Listall.Enabled = True
        ' All running totals and subtotals are zeroed before any book is loaded.
        listTax = 0
        listtot = 0
        listpaid = 0
        listNPaid = 0
        subtotTax = 0
        sublisttot = 0
        sublistpaid = 0
        sublistNPaid = 0

        Dim aa As FileInfo
        Dim books As String = UCase(Trim(bookBox.Text))
        Dim sbook As String
        Dim x As Integer
        ' Each character of bookBox is one book prefix. For example, "AB0" looks for AOrdtop.iv3,
        ' BOrdtop.iv3 and 0Ordtop.iv3 under netpath, and skips any file that is missing.
        For x = 1 To Len(books)
            sbook = Mid(books, x, 1)
            aa = New FileInfo(netpath + sbook & "Ordtop.iv3")
            If aa.Exists Then
                aa = Nothing
                LOADInvListFile(sbook, IvArayEndi, FindText, Findsalesman, FindStat, custtype, custrecnum, bot1, bot2, 0, 1)
                ' The check runs after each book, so the message can appear once for every book
                ' loaded past the limit.
                If IvArayEndi > 49997 Then MsgBox("More then 50,000 Orders were found try redusing the number of books to search in!", MsgBoxStyle.Exclamation, "List Full")
            Else
                aa = Nothing

            End If
        Next

        ' Recording the finished title lets the next call tell a new setup title from a reload.
        topLast = toptext
        toplabel.Text = toptext
        countLabel.Text = IvArayEndi.ToString
        resetlistall()
        listPanel.Enabled = True
        LoadingLabel.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub OkTopBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkTopBut.Click
        ' The three OK buttons differ only in the bot1 and bot2 pair, which is (0,0), (1,0) or
        ' (1,1).
        OkListSetupBut(0, 0)
    End Sub

    Private Sub Ok20But_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ok20But.Click
        OkListSetupBut(1, 0)
    End Sub

    Private Sub OkAllBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkAllBut.Click
        OkListSetupBut(1, 1)
    End Sub

    Private Sub ExitListSetupBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Closes the setup panel without loading and re-enables the parts a setup button disabled.
        LoadingLabel.Visible = False
        newIvListPanel.Visible = False
        listPanel.Enabled = True
        totalPanel.Enabled = True
        toppanel.Enabled = True
        Listall.Enabled = True

    End Sub


    Private Sub AllActBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllActBut.Click
        howToLabel.Visible = False
        ' custrecnum 0 is the value that selects all suppliers; the list is locked while the setup
        ' panel is open.
        custrecnum = 0
        FindTopLabel.Text = "List Orders For All Suppliers"
        toptext = "Orders For All Suppliers"
        newIvListPanel.Visible = True
        listPanel.Enabled = False
        toppanel.Enabled = False
        findBox.Text = ""

    End Sub

    Private Sub OneActBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OneActBut.Click
        howToLabel.Visible = False
        custlisttype = 3
        ' The choice is read from custrecnum after the modal dialog closes; if it is 0, the setup
        ' panel stays closed.
        custForm.ShowDialog()
        Activate()
        BringToFront()
        If custrecnum = 0 Then
            Exit Sub
        End If
        FindTopLabel.Text = "List Orders For " & Trim(custaray0(custrecnum).name0)
        toptext = "Orders For " & Trim(custaray0(custrecnum).name0)
        newIvListPanel.Visible = True
        listPanel.Enabled = False
        toppanel.Enabled = False
        findBox.Text = ""
    End Sub

    Private Sub cashbut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' custrecnum 1 selects the cash accounts here.
        custrecnum = 1
        FindTopLabel.Text = "List Orders For Cash Accounts"
        toptext = "Orders For Cash Accounts"
        newIvListPanel.Visible = True
        listPanel.Enabled = False
        totalPanel.Enabled = False
        toppanel.Enabled = False
        Listall.Enabled = False
        findBox.Text = ""
    End Sub
    ''''''''''''''''''This switches the option for books go to
    Private Sub CurrentBkCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentBkCk.Click
        ' The three book options act as radio buttons; Current fills the box with the current
        ' order prefix and locks it.
        BookAllCk.Checked = False
        CurrentBkCk.Checked = True
        EnteredBkCk.Checked = False
        bookBox.Text = CompSetup0.ordprefix0
        bookBox.Enabled = False
    End Sub

    Private Sub BookAllCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookAllCk.Click
        BookAllCk.Checked = True
        CurrentBkCk.Checked = False
        EnteredBkCk.Checked = False
        ' All 26 letters plus "0" are used as book prefixes.
        bookBox.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0"
        bookBox.Enabled = False
    End Sub

    Private Sub EnteredBkCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnteredBkCk.Click
        ' The blank test comes first because OrElse short-circuits, so Asc never sees an empty
        ' string. If the saved list is blank or starts with Chr(0), it falls back to the current
        ' prefix, and if that is blank too, both become "A".
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then CompSetup0.ordprelist0 = CompSetup0.ordprefix0
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = "A"
            CompSetup0.ordprefix0 = "A"
        End If
        bookBox.Text = CompSetup0.ordprelist0
        BookAllCk.Checked = False
        CurrentBkCk.Checked = False
        EnteredBkCk.Checked = True
        bookBox.Enabled = True

    End Sub

    ''' <summary>
    ''' The timer fires once: each tick turns it off, so the phone boxes update once per key release
    ''' instead of on every key event.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If IvArayEndi > 0 Then
            listallindex = Listall.FocusedItem.Index
            Mobbox.Text = Trim(IvAray0(listallindex + 1).MOB0)
            PHBox.Text = Trim(IvAray0(listallindex + 1).ph0)
        End If
    End Sub

    Private Sub Listall_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Listall.KeyUp
        Timer1.Enabled = True
    End Sub

    Private Sub showbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles showbut.Click

        Listall.Select()
        If Listall.Items.Count = 0 Then
            MsgBox("No Items In List ", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count = 0 Then
            MsgBox("A Reccord Was Not Selected", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count > 1 Then
            MsgBox("More then one Order was Highlighted please reselect!", 16, "Order list ")
            Exit Sub
        ElseIf Not Listall.FocusedItem.Selected Then
            ' Display text indicating no item is focused.
            MsgBox("The Last Order clicked was not Highlighted with focus." & Chr(13) & "Please Click and Highlight the Last Order Even if it looks ok.", 16, "Order list ")
            Exit Sub
        Else
            listallindex = Listall.FocusedItem.Index
            listallnum = listallindex + 1
            InvNumber = Val(IvAray0(listallnum).recordnum0)
            Pre = IvAray0(listallnum).IPre0
            ' Loads the chosen order by its book prefix and record number; invreturn 1 is set
            ' before ordTopForm is shown.
            loadOrder(Pre, InvNumber)
            invreturn = 1
            ordTopForm.Show()
            Me.Hide()

        End If

    End Sub
    Private Sub bookBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles findBox.KeyDown, bookBox.KeyDown
        ' Enter or Down moves to the next control and Up to the previous one; SuppressKeyPress
        ' keeps the key from reaching the text box.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub findBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles findBox.Leave
        ' Only searches longer than one character are added to the autocomplete list, and repeated
        ' searches are added again each time.
        If Len(Trim(findBox.Text)) > 1 Then findBox.AutoCompleteCustomSource.Add(findBox.Text)
    End Sub

    Private Sub newIvBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles newIvBut.Click
        Listall.Select()
        ordform.addbut_Click(sender, e)
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Loads the selected order, reserves a free record in the current book rather than the source
    ''' book, resets the header fields that belong to a new order, and saves it as a new order.
    ''' </summary>
    Private Sub copyIvBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles copyIvBut.Click
        Listall.Select()
        Pre = CompSetup0.ordprefix0
        If Listall.Items.Count = 0 Then
            MsgBox("No Items In List ", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count = 0 Then
            MsgBox("A Reccord Was Not Selected", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count > 1 Then
            MsgBox("More then one Order was Highlighted please reselect!", 16, "Order list ")
            Exit Sub
        Else
            listallindex = Listall.FocusedItem.Index
            listallnum = listallindex + 1
            Dim Z As Integer = Val(IvAray0(listallnum).recordnum0)
            Dim Y As String = IvAray0(listallnum).IPre0
            loadOrder(Y, Z)

            ' InvNumber comes back as 0 when the current book has no free record left.
            FindEmptyOrder(Pre & "Ordtop.iv3", 0, InvNumber, IvTopLn)
            If InvNumber = 0 Then
                MsgBox("Order max size is set to " & AllSetup0.OrdPerBook0 & Chr(13) & "And Order book " & Pre & " is Full!" & Chr(13) & "Please change Book Prefix first.", 16)
                Exit Sub
            Else

                IvTopRec0.Page2recnum0 = "0"

                ' Status "Q" keeps the copy editable, according to the status rule noted further
                ' down in delInvBut_Click.
                IvTopRec0.Stat0 = "Q"

                IvTopRec0.IPre0 = Pre
                ' The new order is dated from the shared date parts, and crdate0 joins them year,
                ' month, day.
                IvTopRec0.IDay0 = dateday0
                IvTopRec0.IMonth0 = datemonth0
                IvTopRec0.IYear0 = dateyear0
                IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0
                IvTopRec0.sentEmail0 = "0"
                IvTopRec0.printStat0 = "0"
                saveOrder(Pre, InvNumber)
                newinvtag = 1
                invreturn = 1
                ordTopForm.Show()
                Me.Hide()
            End If
        End If

    End Sub

    Private Sub PayAllCk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles salesCombo.MouseEnter, PayAllCk.MouseEnter, FormAllCk.MouseEnter, PaidCk.MouseEnter, NotPaidCk.MouseEnter, BookAllCk.MouseEnter, SalesCk.MouseEnter, EnteredBkCk.MouseEnter, CurrentBkCk.MouseEnter, LaybuyCk.MouseEnter, IvCk.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' Blanks the selected order in place instead of removing its record, after an optional PIN
    ''' check and a confirm box.
    ''' </summary>
    Private Sub delInvBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delInvBut.Click
        Listall.Select()
        ' The PIN dialog runs only when an order-change PIN is set; password 0 after the dialog
        ' means it was not passed.
        If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
            PasswordForm.Label2.Text = "Order Change Pin"
            password = 15
            PasswordForm.ShowDialog()
            Activate()
            BringToFront()
            If password = 0 Then Exit Sub
        End If
        Pre = CompSetup0.ordprefix0
        If Listall.Items.Count = 0 Then
            MsgBox("No Items In List ", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count = 0 Then
            MsgBox("A Reccord Was Not Selected", 16, "Order list ")
            Exit Sub
        ElseIf Listall.SelectedIndices.Count > 1 Then
            MsgBox("More then one Order was Highlighted please reselect!", 16, "Order list ")
            Exit Sub
        ElseIf Not Listall.FocusedItem.Selected Then
            ' Display text indicating no item is focused.
            MsgBox("The Last Order clicked was not Highlighted with focus." & Chr(13) & "Please Click and Highlight the Last Order Even if it looks ok.", 16, "Order list ")
            Exit Sub
        Else
            listallindex = Listall.FocusedItem.Index
            listallnum = listallindex + 1
            Dim Z As Integer = Val(IvAray0(listallnum).recordnum0)
            Dim Y As String = IvAray0(listallnum).IPre0
            loadOrder(Y, Z)

            ' Style 292 is Yes/No with the question icon and No as the default button, so pressing
            ' Enter does not delete.
            If MsgBox("Do you wish to DELETE this Order" & Chr(13) & Y & Z.ToString & "  " & Trim(IvTopRec0.name0) & Chr(13) & Trim(IvTopRec0.add0) & Chr(13) & Trim(IvTopRec0.city0) & Chr(13) & Format(Val(IvTopRec0.invTotal0), "c"), 292, "DELETE ORDER") = MsgBoxResult.No Then
                ' The No path reloads through loadone and then signals with the wav file, or with
                ' Beep when Osoundoff0 is "1".
                loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
                If CompSetup0.Osoundoff0 <> "1" Then
                    ' Once On Error Resume Next runs, errors in the rest of this procedure are
                    ' skipped, so a missing sound file does not raise an error.
                    On Error Resume Next
                    Dim play As New SoundPlayer("poscans.wav")
                    play.Play()

                Else
                    Beep()

                End If

            Else
                J = MsgBox("Do you wish to remove Stock changes form this form", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Order")
                'set all lines to no stock item
                For I = 1 To 80
                    If J = 6 Then   'remove stock changes
                        'remove old value from stock
                        AdjustStockAndSales(ivlist0(I), IvTopRec0.Stat0, 0, 0, 0)
                    End If
                    cleanInvline(ivlist0(I))
                    IvListOrig0(I) = ivlist0(I)
                Next
                cleanInvTop(IvTopRec0)
                ' The name is padded with 29 spaces after the marker; the account number, the
                ' status and the original book prefix are set on the cleaned header.
                IvTopRec0.name0 = "* DELETED *" & Space(29)
                IvTopRec0.Actnum0 = "00001"
                IvTopRec0.Stat0 = "P"            'supplier (not relavent here) but havinf it at anything but q means can not change/delete the order
                IvTopRec0.IPre0 = Y
                ' The blank record overwrites the same prefix and number it was loaded from.
                saveOrder(Y, Z)
                ' The list entry takes the new header, but its ArayRecNum0 is kept in Rub and
                ' written back because the header record does not carry it.
                Rub = IvAray0(listallnum).ArayRecNum0
                IvAray0(listallnum) = IvTopRec0
                IvAray0(listallnum).ArayRecNum0 = Rub
                Listall.Refresh()
            End If
        End If

    End Sub

    Private Sub PHBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PHBox.MouseDoubleClick, Mobbox.MouseDoubleClick
        ' Dials the double-clicked number through the serial port and baud rate in pinSetup0.
        DialComPort(Trim(pinSetup0.PhComPort0), Trim(pinSetup0.PhBaudRate0), sender.text)
    End Sub

    Private Sub IvCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IvCk.Click
        ' The three type boxes act as radio buttons, and choosing one clears FormAllCk.
        IvCk.Checked = True
        LaybuyCk.Checked = False
        FormAllCk.Checked = False
        PandACk.Checked = False
    End Sub

    Private Sub LaybuyCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaybuyCk.Click
        IvCk.Checked = False
        LaybuyCk.Checked = True
        FormAllCk.Checked = False
        PandACk.Checked = False
    End Sub

    Private Sub PandACk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PandACk.Click
        IvCk.Checked = False
        LaybuyCk.Checked = False
        FormAllCk.Checked = False
        PandACk.Checked = True
    End Sub

    Private Sub bookBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bookBox.Leave
        agebooks = UCase(Trim(bookBox.Text))
        Dim Back As String = ""
        For I = 1 To Len(agebooks)
            ' Keeps only A-Z and 0-9 after upper-casing, so "a b-1" becomes "AB1"; bookBox.Text
            ' itself is not rewritten.
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789", Mid(agebooks, I, 1)) > 0 Then
                Back = Back + Mid(agebooks, I, 1)
            End If
        Next
        agebooks = Back
        ' A trailing space is stored after the filtered books, and the settings file is written
        ' only while the Entered option is on.
        CompSetup0.ordprelist0 = agebooks & " "
        Dim fname As String
        If EnteredBkCk.Checked Then
            fname = "OrdSetup" & computer & ".fil"
            saveone(fname, 0, 1, 7, compsetupln)
        End If


    End Sub

    ''' <summary>
    ''' Preset list: any salesman, all types, no search text and pending only, loaded as OkTopBut
    ''' does it; afterwards the boxes are set back to all types and all payment states.
    ''' </summary>
    Public Sub npaidBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles npaidBut.Click
        InvNumber = 0
        SalesCk.Checked = True
        FormAllCk.CheckState = CheckState.Checked
        findBox.Text = ""
        NotPaidCk_Click(Nothing, Nothing)
        OkTopBut_Click(Nothing, Nothing)
        FormAllCk.CheckState = CheckState.Checked
        PayAllCk_Click(Nothing, Nothing)
    End Sub

    Private Sub paidBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paidBut.Click
        InvNumber = 0
        SalesCk.Checked = True
        FormAllCk.CheckState = CheckState.Checked
        findBox.Text = ""
        PaidCk_Click(Nothing, Nothing)
        OkTopBut_Click(Nothing, Nothing)
        FormAllCk.CheckState = CheckState.Checked
        PayAllCk_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Like the pending preset, but it loads all payment states and leaves the boxes as set.
    ''' </summary>
    Public Sub AllBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllBut.Click
        InvNumber = 0
        SalesCk.Checked = True
        FormAllCk.CheckState = CheckState.Checked
        findBox.Text = ""
        PayAllCk_Click(Nothing, Nothing)
        OkTopBut_Click(Nothing, Nothing)
    End Sub

    Private Sub PABut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PABut.Click
        InvNumber = 0
        SalesCk.Checked = True
        ' Loads P and A forms for all payment states; FormAllCk is checked only after the load,
        ' which checks all three type boxes again.
        PandACk_Click(Nothing, Nothing)
        PayAllCk_Click(Nothing, Nothing)
        findBox.Text = ""
        OkTopBut_Click(Nothing, Nothing)
        FormAllCk.CheckState = CheckState.Checked
    End Sub

    Private Sub savebookBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savebookBut.Click
        Dim filename As String
        ' listbooktype0 is "0" for All, "1" for Current and "2" for Entered; it is saved to the
        ' per-computer setup file.
        If BookAllCk.Checked = True Then CompSetup0.listbooktype0 = "0"
        If CurrentBkCk.Checked = True Then CompSetup0.listbooktype0 = "1"
        If EnteredBkCk.Checked = True Then CompSetup0.listbooktype0 = "2"
        filename = "OrdSetup" & computer & ".fil"
        saveone(filename, 0, 1, 7, compsetupln)
    End Sub

    Private Sub openSBarBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openSBarBut.Click, openBut.Click

        ' Toggles the scroll panel; the open button is shown only while the panel is hidden.
        If scrollPanel.Visible = True Then
            scrollPanel.Visible = False
            openSBarBut.Visible = True
        Else
            scrollPanel.Visible = True
            openSBarBut.Visible = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        findBox.Text = ""
    End Sub

    Private Sub PTopBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PTopBut.Click

        ' Focuses the list and sends HOME, waiting for it to be processed, so the first row
        ' becomes focused.
        Listall.Focus()
        My.Computer.Keyboard.SendKeys("{HOME}", True)
    End Sub


End Class
