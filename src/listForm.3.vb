' Shows the order records held in IvAray0 as a virtual list and rebuilds it each time the form
' becomes visible. Load sizes and places the window from the pinSetup0 flags, fills in blank list
' prefixes and ticks one of three book options from listbooktype0. resetlistall sorts entries 1
' through IvArayEndi, selects one row, sizes the virtual list and shows the running totals.
' Listall_RetrieveVirtualItem builds each row only when the list asks for it, reading the 1-based
' array, so list row n comes from element n+1.
Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    Private Sub listForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding the form also raises VisibleChanged, so returning here limits the rebuild and
        ' re-sort to when the form is shown.
        If Me.Visible = False Then Exit Sub
    
        ' Users 1 through 50 are listed afresh on every showing, keeping the pick.
        Dim S As Integer = salesCombo.SelectedIndex
        salesCombo.Items.Clear()
        I = 1
        Do While I <= 50
            salesCombo.Items.Add(User0(I).userNum0 + " - " + User0(I).username0)
            I = I + 1
        Loop
        salesCombo.SelectedIndex = S

        listPanel.Enabled = True
        totalPanel.Visible = True

        ' The re-sort and reselect run on every showing, so records added while the form was
        ' hidden appear in sorted order.
        Call resetlistall()
        Listall.Focus()

    End Sub

    Private Sub listForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = CurDir() & "\ Orders - " & bizName

        Hgt = Screen.PrimaryScreen.WorkingArea.Size.Height

        ' This centres the window vertically: for example, a working height of 1040 and Ht of 700
        ' give (1040 - 700) / 2 = 170.
        topp = (Hgt - Ht) / 2

        ' When the working area is under 780 pixels high, the window is pinned 5 pixels from the
        ' top instead of being centred.
        If Hgt < 780 Then
            topp = 5
        End If

        ' MaxList0 takes priority. Only when it is not "1" does Maxheight0 choose between a
        ' full-height window starting at 5 and the centred size.
        If pinSetup0.MaxList0 = "1" Then
            Me.WindowState = FormWindowState.Maximized
        Else
            If pinSetup0.Maxheight0 = "1" Then
                Me.Top = 5
                Me.Height = Hgt - 20
                Me.Width = wt
            Else
                Me.Top = topp
                Me.Height = Ht
                Me.Width = wt
            End If
        End If

        If pinSetup0.scrollbut0 = "1" Then
            scrollPanel.Visible = True
            openSBarBut.Visible = False
        End If


        ' Trim is tested first with OrElse, so Asc is never called on an empty string, where it
        ' would throw. The Asc test catches a value that starts with a null character, which Trim
        ' does not remove.
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = CompSetup0.ordprefix0
        End If
        ' If ordprefix0 was blank as well, both prefixes fall back to "A".
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = "A"
            CompSetup0.ordprefix0 = "A"
        End If

        bookBox.Text = CompSetup0.ordprelist0
        ' All three boxes are cleared so that only the matching click handler ticks one. A
        ' listbooktype0 value other than 0, 1 or 2 leaves all three unticked.
        BookAllCk.Checked = False
        CurrentBkCk.Checked = False
        EnteredBkCk.Checked = False

        If Val(CompSetup0.listbooktype0) = 0 Then
            Call BookAllCk_Click(Nothing, Nothing)
        End If
        If Val(CompSetup0.listbooktype0) = 1 Then
            Call CurrentBkCk_Click(Nothing, Nothing)
        End If
        If Val(CompSetup0.listbooktype0) = 2 Then
            Call EnteredBkCk_Click(Nothing, Nothing)
        End If

    End Sub

    Sub resetlistall()
        ' With Resume Next, a failing step is skipped and the rest still runs. For example,
        ' selecting item 0 of an empty list fails, yet the cursor, totals and EndUpdate are still
        ' reached.
        On Error Resume Next

        LoadingLabel.Visible = True
        LoadingLabel.Text = " Sorting List "
        LoadingLabel.Refresh()

        Me.Cursor = Cursors.WaitCursor

        ' This keeps the remembered row within 1 to IvArayEndi before it is used.
        If listallnum = 0 Or listallnum > IvArayEndi Then
            listallnum = 1
        End If

        Listall.BeginUpdate()

        If IvArayEndi > 1 Then
            ' The sort only covers positions 1 to IvArayEndi, and it is skipped when there are
            ' fewer than two entries.
            Call ArraySort(IvAray0, sort, 1, IvArayEndi)
        End If

        ' A record matches only when both its number and its prefix equal InvNumber and Pre. If
        ' nothing matches, the row from the clamp above stays selected. If InvNumber is not
        ' positive, the last row is chosen.
        If InvNumber > 0 Then
            I = 1
            Dim INDX As Integer = IvArayEndi
            While I <= INDX
                If InvNumber = Val(IvAray0(I).recordnum0) And Pre = IvAray0(I).IPre0 Then
                    listallnum = I
                    Exit While
                End If
                I = I + 1
            End While
        Else
            listallnum = IvArayEndi
        End If
        ' The size is set after sorting, so rows fetched on demand come out in sorted order.
        Listall.VirtualListSize = IvArayEndi

        ' Array positions start at 1 and list indexes at 0, so listallnum 1 becomes index 0.
        listallindex = listallnum - 1

        ' Multi-select is off while the row is picked, so only that one row ends up selected. It
        ' is turned back on afterwards.
        Listall.MultiSelect = False

        Listall.Items(listallindex).Focused = True
        Listall.Items(listallindex).Selected = True
        Listall.EnsureVisible(listallindex)

        Listall.Focus()

        Listall.MultiSelect = True

        NotPaidLabel.BackColor = Color.Lavender
        PaidLabel.BackColor = Color.Lavender
        taxLabel.BackColor = Color.Lavender
        extotLabel.BackColor = Color.Lavender
        totLabel.BackColor = Color.Lavender

        NotPaidLabel.Text = Format(listNPaid, "currency")
        PaidLabel.Text = Format(listpaid, "currency")
        taxLabel.Text = Format(listTax, "currency")
        ' The ex-tax figure is the total less tax: a listtot of 110 with listTax of 10 shows 100.
        extotLabel.Text = Format((listtot - listTax), "currency")
        totLabel.Text = Format(listtot, "currency")

        Me.Cursor = Cursors.Default
        LoadingLabel.Visible = False
        LoadingLabel.Refresh()

        Listall.EndUpdate()
        Timer1.Enabled = True

        If IvArayEndi < 1 Then
            howToLabel.Visible = True
        Else
            howToLabel.Visible = False
        End If

    End Sub
    Private Sub Listall_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles Listall.RetrieveVirtualItem
        ' Every array read in this handler uses e.ItemIndex + 1 to match the 1-based array.
        e.Item = New ListViewItem(IvAray0(e.ItemIndex + 1).ArayRecNum0)
        taglink = "    "
        ' Statuses N, Q, R and D each have an "-OD" label and a colour of their own when hiretag0
        ' is "O".
        If IvAray0(e.ItemIndex + 1).Stat0 = "N" Then
            If IvAray0(e.ItemIndex + 1).hiretag0 <> "O" Then
                listage = "Order"
                e.Item.ForeColor = Color.Navy
            Else
                listage = "Order-OD"
                e.Item.ForeColor = Color.Firebrick
            End If
        End If

        If IvAray0(e.ItemIndex + 1).Stat0 = "Q" Then
            If IvAray0(e.ItemIndex + 1).hiretag0 <> "O" Then
                listage = "P / A"
                e.Item.ForeColor = Color.BlueViolet
            Else
                listage = "P / A-OD"
                e.Item.ForeColor = Color.Purple
            End If
        End If

        If IvAray0(e.ItemIndex + 1).Stat0 = "R" Then
            If IvAray0(e.ItemIndex + 1).hiretag0 <> "O" Then
                listage = "Return"
                e.Item.ForeColor = Color.LimeGreen
            Else
                listage = "Return-OD"
                e.Item.ForeColor = Color.Red
            End If
        End If

        If IvAray0(e.ItemIndex + 1).Stat0 = "P" Then
            listage = "Finalised"
            e.Item.ForeColor = RGB(32, 32, 32)
        End If

        If IvAray0(e.ItemIndex + 1).Stat0 = "D" Then
            If IvAray0(e.ItemIndex + 1).hiretag0 <> "O" Then
                listage = "Supplied"
                e.Item.ForeColor = Color.DodgerBlue
            Else
                listage = "Supply-OD"
                e.Item.ForeColor = Color.Sienna
            End If
        End If

        If IvAray0(e.ItemIndex + 1).Stat0 = "C" Then
            listage = "Credited"
            e.Item.ForeColor = Color.Green
        End If

        ' The stripes alternate by 1-based position, so list row 0 (element 1) gets the darker
        ' shade.
        If (e.ItemIndex + 1) Mod 2 = 0 Then
            e.Item.BackColor = Color.FromArgb(247, 250, 255)
        Else
            e.Item.BackColor = Color.FromArgb(235, 245, 255)
        End If

        ' A record that is neither printed nor emailed is highlighted yellow, replacing the stripe
        ' colour.
        If IvAray0(e.ItemIndex + 1).printStat0 = "0" And IvAray0(e.ItemIndex + 1).sentEmail0 = "0" Then
            e.Item.BackColor = Color.LightGoldenrodYellow
        End If

        ' Val drops leading zeros from the number, so a prefix "A" with "000123" shows as "A123".
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).IPre0) & Val(IvAray0(e.ItemIndex + 1).recordnum0).ToString)

        ' The "# " marker goes in front of both the account and the name columns when the record
        ' has a linked account number.
        If Val(IvAray0(e.ItemIndex + 1).LinkedActnum0) > 0 Then
            taglink = "# "
        Else
            taglink = "  "
        End If
        e.Item.SubItems.Add(taglink & Val(IvAray0(e.ItemIndex + 1).Actnum0).ToString)

        e.Item.SubItems.Add(taglink & Trim(IvAray0(e.ItemIndex + 1).name0) & "  " & Trim(IvAray0(e.ItemIndex + 1).first0))
        e.Item.SubItems.Add(listage)
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).md0 & "-" & IvAray0(e.ItemIndex + 1).term0))
        ' The eight-character crdate0 is read as yyyymmdd and shown as dd-mm-yyyy, followed by the
        ' time.
        e.Item.SubItems.Add(Trim(Mid(IvAray0(e.ItemIndex + 1).crdate0, 7, 2) & "-" & Mid(IvAray0(e.ItemIndex + 1).crdate0, 5, 2) & "-" & Mid(IvAray0(e.ItemIndex + 1).crdate0, 1, 4)) & "  " & IvAray0(e.ItemIndex + 1).time0)
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).IDay0 & "-" & IvAray0(e.ItemIndex + 1).IMonth0 & "-" & IvAray0(e.ItemIndex + 1).IYear0))

        taglink = " No "
        If IvAray0(e.ItemIndex + 1).sentEmail0 = "2" Then taglink = "Emailed"
        If IvAray0(e.ItemIndex + 1).printStat0 = "1" Then taglink = "Printed"
        ' This is checked last, so it overrides the single labels when the record is both printed
        ' and emailed.
        If IvAray0(e.ItemIndex + 1).printStat0 = "1" And IvAray0(e.ItemIndex + 1).sentEmail0 = "2" Then taglink = "Email+Print"
        e.Item.SubItems.Add(taglink)

        ' The marker is "<" when part paid, "<-" when part paid and status R, "-" for status R and
        ' always for C, and a space otherwise. It is appended to the outstanding, tax and paid
        ' columns.
        If Val(IvAray0(e.ItemIndex + 1).PartPaid0) <> 0 Then
            taglink = "<"
            If IvAray0(e.ItemIndex + 1).Stat0 = "R" Then
                taglink = "<-"
            End If
        Else
            If IvAray0(e.ItemIndex + 1).Stat0 = "R" Then
                taglink = "-"
            Else
                taglink = " "
            End If
        End If
        If IvAray0(e.ItemIndex + 1).Stat0 = "C" Then
            taglink = "-"
        End If

        ' Outstanding is the invoice total less the part payment: a total of 150 with 50 paid
        ' shows $100.00 plus the marker.
        e.Item.SubItems.Add(Format(Val(IvAray0(e.ItemIndex + 1).invTotal0) - Val(IvAray0(e.ItemIndex + 1).PartPaid0), "c") & taglink)
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).job0))
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).order0))
        e.Item.SubItems.Add(Format(Val(IvAray0(e.ItemIndex + 1).invtaxtot0), "c") & taglink)
        e.Item.SubItems.Add(Trim(IvAray0(e.ItemIndex + 1).contact0))
        e.Item.SubItems.Add(Format(Val(IvAray0(e.ItemIndex + 1).PartPaid0), "c") & taglink)

    End Sub


End Class
