' Runs the supplier list window: each time it is shown it reloads the supplier file state, setup
' captions, the 50-user combo and the recent list, then sorts the temporary array custtemparay0
' and points a virtual ListView at it. Rows are built on demand from that 1-based array, while
' add, change, delete, undelete and print map the focused row to a record number through
' custtemparay0 and read or write it with loadone and saveone. The handlers share custlistnum
' (1-based row), custlistindex (0-based row), custrecnum (record number), custtempendi (row count)
' and csort (sort column). Delete and undelete rebuild the list by calling the VisibleChanged
' handler directly.
Imports System.IO
Imports System.Drawing
Imports System
Imports System.Drawing.Printing

Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    Sub custForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged also fires when the form is hidden, so the reload runs only on the way to
        ' visible; direct calls from delete, undelete and exit pass through because the form is
        ' already visible.
        If Me.Visible = False Then Exit Sub
        ' Shown as a dialog (listForm's 1 Supplier) after an earlier Show, Mono leaves the list
        ' disabled and under the window that opened it.
        If Modal Then Enabled = True : BringToFront()
        ' The panel stays disabled until the end of this handler, so the list can't be clicked
        ' while its data and size are being rebuilt.
        listPanel.Enabled = False
        loadone("SNamedata.bw3", H, 0, 0, custLN)

        ' If the header read leaves H above the in-memory end custendi and no sub-find is active,
        ' Loadcust reloads from custendi onward; during a sub-find the found list is kept as it
        ' is.
        If H > custendi And subfind = 0 Then
            Loadcust("SNamedata.bw3", custendi, custLN)
        End If
        loadone("AllSetup.fil", 0, 1, 6, allSUln)
        ' A blank caption gets default text and is written back to the setup file at once, so
        ' later shows read the saved value.
        If Trim(AllSetup0.OrdCodeName0) = "" Then
            AllSetup0.OrdCodeName0 = "     Code Field"
            saveone("AllSetup.fil", 0, 1, 6, allSUln)
        End If
        If Trim(AllSetup0.OrdSpareName0) = "" Then
            AllSetup0.OrdSpareName0 = "    Spare field"
            saveone("AllSetup.fil", 0, 1, 6, allSUln)
        End If
        CodeLabel.Text = Trim(AllSetup0.OrdCodeName0)
        spareLabel.Text = Trim(AllSetup0.OrdSpareName0)

        ' Refilled on each show with the 50 users, keeping the pick, so item H stays user H + 1.
        Dim S As Integer = salesCombo.SelectedIndex
        salesCombo.Items.Clear()
        For I = 1 To 50
            salesCombo.Items.Add(User0(I).userNum0 & " - " & User0(I).username0)
        Next
        ' Restoring the saved index keeps the user's pick across the refill; if nothing was
        ' picked, S is -1, which leaves the combo with no selection.
        salesCombo.SelectedIndex = S

        ' The recent list is refilled only while it holds fewer than two items, so after the first
        ' show it keeps its entries and the 20 slots of this computer's file are not read again.
        If recentList.Items.Count < 2 Then
            recentList.Items.Clear()
            For I = 1 To 20
                loadone("recentSupp" & computer & ".bw1", 20, I, 32, 35)
                recentList.Items.Add(rcb0.recentcust0 & " ")
            Next
        End If

        listPanel.Visible = True
        totalPanel.Visible = True
        listPanel.Visible = True

        CountLabel.Text = Str(custtempendi)
        ' List types 2 and 3 are the ones exitbut returns to ordTopForm and listForm; for them the
        ' not-paid, last-invoice and list buttons are disabled.
        If custlisttype = 2 Or custlisttype = 3 Then
            LNotPaid.Enabled = False
            LastInvBut.Enabled = False
            listbut.Enabled = False
        Else
            LNotPaid.Enabled = True
            LastInvBut.Enabled = True
            listbut.Enabled = True
        End If
        finddatasub()
        ' resetlistall must run after the data is ready, because it sorts custtemparay0 and sizes
        ' the list from custtempendi.
        resetlistall()

        custlist.Select()
        custlist.Focus()

        Timer1.Enabled = True

        listPanel.Enabled = True

    End Sub

    ''' <summary>
    ''' Sorts the temporary array on column csort, then finds the row holding record custrecnum, so
    ''' the selection follows the same supplier after a re-sort or reload. If that record is absent,
    ''' custlistnum keeps its value, or becomes 1 when it is 0 or past the end: with 5 rows and
    ''' custlistnum 7 it becomes 1, and custlistindex 0. On an empty list Items(0) raises an error,
    ''' which On Error Resume Next steps over.
    ''' </summary>
    Sub resetlistall()
        On Error Resume Next
        If custlistnum = 0 Or custlistnum > custtempendi Then custlistnum = 1

        custlist.BeginUpdate()

        ' A single row needs no sort; ArraySort is passed the column index csort and the 1-based
        ' range 1 to custtempendi.
        If custtempendi > 1 Then ArraySort(custtemparay0, csort, 1, custtempendi)

        For I = 1 To custtempendi
            If custrecnum = Val(custtemparay0(I).custnum0) Then
                custlistnum = I
                Exit For
            End If
        Next I

        ' In virtual mode the ListView asks RetrieveVirtualItem for each visible row, so setting
        ' the size is what makes the new array contents show.
        custlist.VirtualListSize = custtempendi
        custlistindex = custlistnum - 1
        ' Multi-select is off while the row is selected so only that one row ends up selected; it
        ' is turned back on so several rows can be picked for list printing.
        custlist.MultiSelect = False
        custlist.Items(custlistindex).Focused = True
        custlist.Items(custlistindex).Selected = True
        custlist.EnsureVisible(custlistindex)
        custlist.MultiSelect = True
        custlist.EndUpdate()

        CountLabel.Text = Str(custtempendi)
        custlist.Focus()

    End Sub
    Private Sub custlist_RetrieveVirtualItem(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles custlist.RetrieveVirtualItem

        ' ItemIndex is 0-based and custtemparay0 is 1-based, hence the + 1 throughout; the first
        ' column is the record number as an integer.
        e.Item = New ListViewItem(Format(Val(custtemparay0(e.ItemIndex + 1).custnum0), "0"))

        ' Records with deActive0 equal to 1 show in magenta, all others in dark green.
        If Val(custtemparay0(e.ItemIndex + 1).deActive0) = 1 Then
            e.Item.ForeColor = Color.Magenta
        Else
            e.Item.ForeColor = RGB(0, 64, 0)
        End If

        ' Rows alternate white and a tint by 1-based position (row 2 white, row 1 or 3 tinted);
        ' the tint is pink while CUSTfindList is nonzero, marking a find list, and cream
        ' otherwise.
        If (e.ItemIndex + 1) Mod 2 = 0 Then
            e.Item.BackColor = Color.FromArgb(255, 255, 255)
        Else
            If CUSTfindList = 0 Then
                e.Item.BackColor = Color.FromArgb(250, 245, 220)
            Else
                e.Item.BackColor = Color.FromArgb(255, 225, 225)
            End If
        End If

        ' A leading "# " marks records whose LINK0 is above 1; other rows get two spaces so names
        ' line up.
        If Val(custtemparay0(e.ItemIndex + 1).LINK0) > 1 Then
            e.Item.SubItems.Add("# " & Trim(custtemparay0(e.ItemIndex + 1).name0) & "  " & _
                Trim(custtemparay0(e.ItemIndex + 1).first0))
        Else
            e.Item.SubItems.Add("  " & Trim(custtemparay0(e.ItemIndex + 1).name0) & "  " & _
                Trim(custtemparay0(e.ItemIndex + 1).first0))
        End If
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).contact0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).add0) & " " & _
            Trim(custtemparay0(e.ItemIndex + 1).city0) & " " & Trim(custtemparay0(e.ItemIndex + 1).post0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).Dadd0) & " " & _
            Trim(custtemparay0(e.ItemIndex + 1).Dcity0) & " " & Trim(custtemparay0(e.ItemIndex + 1).Dpost0))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).email0))
        ' The sub-items are added in column order, so csort and the column headers index the same
        ' fields; the balance uses currency format.
        e.Item.SubItems.Add(Format(Val(custtemparay0(e.ItemIndex + 1).pointBAL0), "c"))
        e.Item.SubItems.Add(Trim(custtemparay0(e.ItemIndex + 1).term0) & _
            Trim(custtemparay0(e.ItemIndex + 1).md0))
        ' The last column shows the 1-based row position, not the record number.
        e.Item.SubItems.Add(Str(e.ItemIndex + 1))
    End Sub
    Private Sub custlist_ColumnClick(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles custlist.ColumnClick
        If custlist.Items.Count = 0 Then Exit Sub
        ' Drops the first character of the old sort column's header, which is the "*" added when
        ' that column was chosen, then marks the clicked column the same way.
        custlist.Columns(csort).Text = Mid(custlist.Columns(csort).Text, 2, Len(custlist.Columns(csort).Text) - 1)
        csort = e.Column
        custlist.Columns(csort).Text = "*" & custlist.Columns(csort).Text
        custlistindex = custlist.FocusedItem.Index
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        ' The focused row's record is remembered so resetlistall can find it again after sorting;
        ' a record number of 0 falls back to 1.
        custlistindex = custlist.FocusedItem.Index
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum = 0 Then custrecnum = 1

        resetlistall()

    End Sub
    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        exitbut_Click(0, e)
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        custlist.Focus()
        ' Cycles sizes: maximized returns to the stored topp, Ht and wt; a window smaller than
        ' stored is restored to them. And binds tighter than Or, so a taller-than-stored window
        ' that is not maximized, or any screen with Hgt under 780, is maximized. For example, with
        ' Ht 600 a 500-high window is restored and a 650-high one is maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.Top = topp
            Me.Height = Ht
            Me.Width = wt
        ElseIf Me.Height < Ht - 2 Or Me.Width < wt - 2 Then
            Me.Top = topp
            Me.Height = Ht
            Me.Width = wt
        ElseIf Me.Height > Ht + 1 And Me.WindowState <> FormWindowState.Maximized Or Hgt < 780 Then
            Me.WindowState = FormWindowState.Maximized
        ElseIf Val(pinSetup0.Maxheight0) > 0 And Val(pinSetup0.MaxList0) = 0 Then
            Me.Top = 5
            Me.Height = Hgt - 20
            Me.Width = wt
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        ' Leaving a find list first drops back to the full list instead of leaving the form.
        If CUSTfindList > 0 Then
            CUSTfindList = 0
            subfind = 0
            custForm_VisibleChanged(0, e)
            Exit Sub
        End If
        If custlisttype = 2 Then
            ' For type 2 the record named by IvTopRec0.Actnum0 is reloaded before returning to
            ' ordTopForm.
            custrecnum = Val(IvTopRec0.Actnum0)
            loadone("SNamedata.bw3", 0, custrecnum, 10, custLN)
            ordTopForm.Show()
            Me.Hide()
        ElseIf custlisttype = 3 Then
            custrecnum = 0
            listForm.Show()
            Me.Close()
        Else
            ordform.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub addbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbut.Click
        custlist.Select()

        CUSTNEW = 1
        ' Savenewcust takes the current end in H and hands back the next free record, or 0 when
        ' the file is full.
        H = custendi    'end record of list
        Savenewcust("SNamedata.bw3", H, custrecnum, custLN)    ' returns H as next available record
        If H = 0 Then
            MsgBox("file full 20000 records")
            Exit Sub
        End If

        ' A fresh five-line contact array (indices 0 to 4) gives the new record empty contacts;
        ' CUSTNEW 1 here and 0 in changebut tell apart the two uses of custInputForm.
        ReDim contactaray0.cLine0(4)
        custendi = H

        custInputForm.ShowDialog()

        Activate()
        BringToFront()

    End Sub

    Private Sub changebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changebut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        custlistindex = custlist.FocusedItem.Index
        ' The focused row may differ from the selected one, so acting is allowed only when the
        ' focused row is itself selected and is the only selection.
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus.(Note click on text not blank spaces)" & Chr(13) & "Please Click and Highlight the Supplier Even if it looks ok.", 16, "Order list ")
            Exit Sub
        ElseIf custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", 48)
            Exit Sub
        End If

        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' Record numbers below 2 are never opened for change, delete or print.
        If custrecnum < 2 Then
            Beep()
            Exit Sub
        End If

        loadone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        ' A lock tag of "1" marks the record in use; MsgBox style 1 + 64 gives OK/Cancel and 2
        ' means Cancel.
        If custrec0.locktag0 = "1" Then
            I = MsgBox("THIS RECORD IS TAGGED AS IN USE BY ANOTHER USER PLEASE CHECK" & Chr(13) & _
                "THAT NO OTHER USER HAS THIS RECORD OPEN " & Chr(13) & _
                "Press OK if safe to change only.", 1 + 64)
            If I = 2 Then Exit Sub
        End If
        ' The lock tag is written to the file before the dialog opens, so another user sees the
        ' record as in use.
        custrec0.locktag0 = "1"
        saveone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        ' Memo, note, bank and contact files are read at the same record number with their own
        ' fixed lengths.
        loadone("SNameMemo.bw1", 0, custrecnum, 11, 256)
        loadone("SNameNote.bw1", 0, custrecnum, 12, 2000)
        loadone("SNamebank.bw1", 0, custrecnum, 14, 128)

        ReDim contactaray0.cLine0(4)
        loadone("SNamecont.bw1", 0, custrecnum, 13, 750)

        RecentListAadd()

        CUSTNEW = 0
        custInputForm.ShowDialog()

        Activate()
        BringToFront()

    End Sub

    Private Sub deletebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus." & Chr(13) & "Please Click and Highlight the Last Supplier Even if it looks ok.", 16, "Order list ")
            Exit Sub
        ElseIf custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", 48)
            Exit Sub
        End If
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum < 2 Then
            Beep()
            Exit Sub
        End If
        loadone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        If custrec0.locktag0 = "1" Then
            I = MsgBox("THIS RECORD IS TAGGED AS IN USE BY ANOTHER USER PLEASE CHECK" & Chr(13) & _
                "THAT NO OTHER USER HAS THIS RECORD OPEN " & Chr(13) & _
                "Press OK if safe to change only.", 1 + 64)
            If I = 2 Then Exit Sub
        End If
        ' H is reused to hold the confirm answer; 2 means Cancel.
        H = MsgBox("Do you wish to delete " & Trim(custrec0.name0) & " " & Trim(custrec0.first0) & Chr(13) & _
            Trim(custrec0.add0) & Chr(13) & Trim(custrec0.city0) & " " & Trim(custrec0.post0), 1 + 32, " DELETE SUPPLIER ")
        If H = 2 Then Exit Sub
        ' A copy of the record and its number are kept for a one-level undelete before the slot is
        ' cleared and saved blank, and the in-memory array gets the blank record too.
        custdelnum = custrecnum
        custDEL0 = custrec0
        ClearcustRecord()
        saveone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        custaray0(custrecnum) = custrec0
        ' When the last row is deleted, custrecnum moves to the row above, so resetlistall selects
        ' a neighbour; with 10 rows, deleting row 10 selects row 9's record.
        If custlistindex + 1 = custlist.Items.Count Then custrecnum = Val(custtemparay0(custlistnum - 1).custnum0)
        custForm_VisibleChanged(0, e)
    End Sub

    Private Sub undeletebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undeletebut.Click
        custlist.Focus()
        If custdelnum = 0 Then
            Beep()
            Exit Sub
        End If
        custrecnum = custdelnum
        loadone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        ' A slot with a name has been reused since the delete, so the saved copy is dropped rather
        ' than written over it.
        If Trim(custrec0.name0) <> "" Then
            MsgBox("CAN NOT UNDELETE AS RECORD PLACE HAS BEEN RE-FILLED", 16)
            custdelnum = 0
            Exit Sub
        End If
        If custrec0.locktag0 = "1" Then
            I = MsgBox("THIS RECORD IS TAGGED AS IN USE BY ANOTHER USER PLEASE CHECK" & Chr(13) & _
                "THAT NO OTHER USER HAS THIS RECORD OPEN " & Chr(13) & _
                "Press OK if safe to change only.", 1 + 64)
            If I = 2 Then Exit Sub
        End If
        ' The copy is restored with its lock tag cleared, into both custaray0 and custrec0, before
        ' saving.
        custDEL0.locktag0 = "0"
        custaray0(custrecnum) = custDEL0
        custrec0 = custaray0(custrecnum)
        saveone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        custdelnum = 0
        custForm_VisibleChanged(0, e)
    End Sub

    Private Sub printBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printBut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If

        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus." & Chr(13) & "Please Click and Highlight the Last Supplier Even if it looks ok.", 16, "Order list ")
            Exit Sub
        ElseIf MsgBox("Press YES to print 1 Selected Supplier" & Chr(13) & "Press NO to print all or Multi-Selected List items.", 4 + 32, "PRINTOUT TYPE") = 7 Then
            printlistbut()
            Exit Sub
        ElseIf custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", 48)
            Exit Sub
        End If

        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        If custrecnum < 2 Then
            Beep()
            Exit Sub
        End If
        ' Single printing reads the record, memo, note and contacts, but not the bank file, and
        ' sets doctype 1 for printtype.
        loadone("SNamedata.bw3", 0, custrecnum, 10, custLN)
        loadone("SNameMemo.bw1", 0, custrecnum, 11, 256)
        loadone("SNameNote.bw1", 0, custrecnum, 12, 2000)
        ReDim contactaray0.cLine0(4)
        loadone("SNamecont.bw1", 0, custrecnum, 13, 750)
        RecentListAadd()
        doctype = 1
        printtype()
        Activate()
        BringToFront()
    End Sub

    Private Sub printlistbut()
        CNT = 0
        If custlist.SelectedIndices.Count > 1 Then
            ' CNT ends as 6 to print only the selected rows, or 0 to print all; prContact and
            ' doctype 2 are also set for printtype.
            CNT = MsgBox("Press YES to print Selected Items Only" & Chr(13) & "Press NO to print All items.", 4 + 32, "More than one Item was selected")
            If CNT <> 6 Then CNT = 0
        End If
        If MsgBox("Do you wish to Include Contacts as well", 4 + 32, "Include Contacts") = 6 Then
            prContact = 1
        Else
            prContact = 0
        End If
        doctype = 2
        printtype()
        Activate()
        BringToFront()
    End Sub

    Private Sub exitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            findOkBut.MouseEnter, findOkBut.Enter, tmaxbut.MouseEnter, tmaxbut.Enter, texitbut.MouseEnter, texitbut.Enter, _
            Tminbut.MouseEnter, Tminbut.Enter, helpBut.MouseEnter, helpBut.Enter, helpbox.MouseEnter, _
            Selectbut.MouseEnter, Selectbut.Enter, changebut.MouseEnter, changebut.Enter, deletebut.MouseEnter, deletebut.Enter, _
            undeletebut.MouseEnter, undeletebut.Enter, addbut.MouseEnter, addbut.Enter, exitbut.MouseEnter, exitbut.Enter, _
            listbut.MouseEnter, listbut.Enter, findBut.MouseEnter, findBut.Enter, Emailbut.MouseEnter, Emailbut.Enter, _
            printBut.MouseEnter, printBut.Enter, findLabel.MouseEnter, findLabel.Enter, CountLabel.MouseEnter, CountLabel.Enter, _
            DocBut.MouseEnter, DocBut.Enter, findTextBox.MouseEnter, findTextBox.Enter, findLetBox.MouseEnter, findLetBox.Enter, _
            SubFindBut.MouseEnter, SubFindBut.Enter, findsavebut.MouseEnter, findsavebut.Enter, FindExitBut.MouseEnter, FindExitBut.Enter, _
            finduntickBut.MouseEnter, findtickBut.MouseEnter, memoMBut.MouseEnter, HideCk.MouseEnter, DeactivateCK.MouseEnter
        ' The help box shows the Tag of whichever control the pointer or focus entered; sender is
        ' read late-bound as Object.
        helpbox.Text = sender.tag
    End Sub

End Class
