' Lets the user pick a parts file, filters its records into a working list, shows that list in a
' virtual ListView and displays details of the focused part. The flow runs from fileBox and
' FileListBox1 to loadparts, which reloads the file only when its name changes, then to
' loadAllParts, which copies the records that pass the checked options from part0 into the 1-based
' parttemp0. From there resetStocklist sorts the list, refocuses the same record and sizes the
' list, and PartsList_RetrieveVirtualItem builds each row on demand. The handlers share plistnum
' (1-based row), plistindex (0-based row), partrecnum (record number kept across re-sorts) and
' keysfind/typedIn (typed search text). Clicks and key releases restart Timer1, so the detail
' labels refresh once, 300 ms after activity stops.
Imports System.Runtime.InteropServices
Imports System.IO
Imports RareFind.DigitalDocumentCreation
Imports C1.Win.C1Spell

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based ListView index of the focused row, always set as plistnum - 1 because parttemp0
    ''' starts at 1.
    ''' </summary>
    Private plistindex As Integer
    ''' <summary>
    ''' Set to 1 after a failed prefix search has been retried with the key alone, so a second
    ''' failure gives up instead of looping.
    ''' </summary>
    Private repeat As Integer
    ''' <summary>
    ''' Characters typed into the list since the last reset; in scan mode they are echoed
    ''' upper-cased into ScanBox.
    ''' </summary>
    Private typedIn As String

    ''' <summary>
    ''' Overlays the file list on the text box and preselects the current file.
    ''' </summary>
    Private Sub fileBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fileBox.Enter

        ' fileBox stays disabled until a file is chosen or the choice is cancelled in
        ' FileListBox_DoubleClick.
        fileBox.Enabled = False
        FileListBox1.Height = 164 : FileListBox1.Width = 152
        FileListBox1.Top = fileBox.Top : FileListBox1.Left = fileBox.Left

        FileListBox1.Visible = True : FileListBox1.Refresh()
        ' Selecting each item in turn moves the selection until one matches the typed name plus
        ' ".Pbr", ignoring case; with no match the last item stays selected.
        For I = 0 To FileListBox1.Items.Count - 1
            FileListBox1.SetSelected(I, True)
            If UCase(Trim(FileListBox1.Text)) = UCase(Trim(fileBox.Text) & ".Pbr") Then
                Exit For
            End If
        Next I
        FileListBox1.Focus()

    End Sub

    ''' <summary>
    ''' Enter acts like a double-click, so the keyboard can confirm the choice.
    ''' </summary>
    Private Sub FileListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListBox1.KeyDown
        If e.KeyData = Keys.Return Then FileListBox_DoubleClick(sender, e)
    End Sub

    Private Sub FileListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileListBox1.DoubleClick
        On Error Resume Next
        If FileListBox1.SelectedIndex > -1 And Trim(FileListBox1.Text) <> "" Then

            Dim temp As String
            temp = Trim(FileListBox1.Text)
            ' Drops the last four characters (the ".Pbr" extension) before storing the name, e.g.
            ' "Tools.Pbr" becomes "Tools" before BCaseF is applied.
            temp = BCaseF(Mid(temp, 1, Len(temp) - 4), 0, 0)
            fileBox.Text = temp
            CompSetup0.PartFileName0 = temp
            ' The chosen name goes into CompSetup0 first and is written to this computer's
            ' OrdSetup file, so it is saved before the parts are loaded.
            saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
            loadparts()
            FileListBox1.Visible = False
            fileBox.Enabled = True
            ScanBox.Select()
        Else
            FileListBox1.Visible = False
            fileBox.Enabled = True
            MsgBox("No File was selected") : ScanBox.Select()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the part file only when the typed name differs from FILENAME, then always re-filters
    ''' the records held in memory.
    ''' </summary>
    Public Sub loadparts()
        On Error Resume Next

        FileListBox1.Visible = False : fileBox.Enabled = True

        If Trim(fileBox.Text) <> "" Then
            Dim r As String
            r = BCaseF(Trim(fileBox.Text), 0, 0)

            ' Comparing against FILENAME skips rereading the same file, so callers such as the
            ' right-click edit only re-filter part0.
            If FILENAME <> r Then
                FILENAME = BCaseF(r, 0, 0)
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                LOADpartFile(FILENAME & ".Pbr", partarayENDI, 448)
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        End If

        loadAllParts()
    End Sub

    ''' <summary>
    ''' Rebuilds parttemp0 from part0 by applying the backorder, supplier and reorder filters;
    ''' temparayENDI ends as the count kept.
    ''' </summary>
    Public Sub loadAllParts()

        ' Sized to the full part count plus 500, so every record can be kept without going past
        ' the end.
        ReDim parttemp0(partarayENDI + 500)
        temparayENDI = 0

        Dim d As Decimal
        Dim I As Integer
        For I = 1 To partarayENDI
            ' With the backorder option on, parts that have no backorder are skipped.
            If BkOrderOpt.Checked And Val(part0(I).backord0) = 0 Then
            Else
                If BkOrderOpt.Checked Then
                    ' Negative stock on a part whose minstk0 is "1" counts as zero. Available
                    ' stock is d - backorder + on order; a part is dropped if that is above its
                    ' reorder point, e.g. stock 5, backorder 2, on order 0 gives 3 and is kept
                    ' when ReOrderAt0 is 4.
                    If Val(part0(I).Stock0) < 0 And part0(I).minstk0 = "1" Then
                        d = 0
                    Else
                        d = Val(part0(I).Stock0)
                    End If
                    If (d - Val(part0(I).backord0)) + Val(part0(I).OnOrder0) > Val(part0(I).ReOrderAt0) Then
                        Continue For
                    End If
                End If
                ' The supplier filter keeps only parts whose supplier account equals
                ' IvTopRec0.Actnum0.
                If TSuppCk.Checked And Val(part0(I).SuppAct0) <> Val(IvTopRec0.Actnum0) Then
                    Continue For
                End If

                ' The reorder option keeps only parts that need ordering: stock parts (or all,
                ' when nonStockList0 is "1"), parts normally held or backordered (or all, when
                ' notheldList0 is "1"), parts with a nonzero shortfall and parts at or below their
                ' reorder point.
                If ReOderOpt.Checked Then
                    If part0(I).AddValInStock0 <> "Y" And AllSetup0.nonStockList0 <> "1" Then
                        Continue For
                    End If
                    If Val(part0(I).Stock0) < 0 And part0(I).minstk0 = "1" Then
                        d = 0
                    Else
                        d = Val(part0(I).Stock0)
                    End If
                    If Val(part0(I).NormHeld0) = 0 And AllSetup0.notheldList0 <> "1" And Val(part0(I).backord0) = 0 Then
                        Continue For
                    End If
                    If (d - Val(part0(I).backord0)) + Val(part0(I).OnOrder0) = 0 And Val(part0(I).NormHeld0) = 0 Then
                        Continue For
                    End If
                    ' Shortfall is NormHeld + backorder - on order - d; exactly zero means nothing
                    ' to order, e.g. held 10, backorder 0, on order 4, stock 6 gives 0.
                    If Val(part0(I).NormHeld0) + Val(part0(I).backord0) - Val(part0(I).OnOrder0) - d = 0 Then Continue For
                    If (d - Val(part0(I).backord0)) + Val(part0(I).OnOrder0) > Val(part0(I).ReOrderAt0) Then
                        Continue For
                    End If
                End If
                ' Blank part numbers, those starting with Chr(0) and the "[" entry are never
                ' listed.
                If Trim(part0(I).partnum0) <> "" And Mid(Trim(part0(I).partnum0), 1, 1) <> Chr(0) And Trim(part0(I).partnum0) <> "[" Then
                    temparayENDI = temparayENDI + 1 : parttemp0(temparayENDI) = part0(I)
                End If
            End If
        Next I

        resetStocklist()
    End Sub

    ''' <summary>
    ''' Virtual mode: ItemIndex is zero-based, so row n shows parttemp0(n + 1).
    ''' </summary>
    Private Sub PartsList_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles PartsList.RetrieveVirtualItem
        On Error Resume Next
        e.Item = New ListViewItem(parttemp0(e.ItemIndex + 1).recordNum0 & " ")
        ' Colour order: linked parts are orange. Parts not normally held are grey if in stock and
        ' firebrick if not. Held parts are dark green when stock is positive but below the reorder
        ' point, grey when at or above it, and red when stock is zero or less.
        If Trim(parttemp0(e.ItemIndex + 1).LinkPartNum0) <> "" Then
            e.Item.ForeColor = RGB(255, 118, 0)
        ElseIf Val(parttemp0(e.ItemIndex + 1).NormHeld0) = 0 Then
            If Val(parttemp0(e.ItemIndex + 1).Stock0) > 0 Then
                e.Item.ForeColor = RGB(74, 74, 74)
            Else
                e.Item.ForeColor = Color.Firebrick
            End If
        Else
            If Val(parttemp0(e.ItemIndex + 1).Stock0) > 0 Then
                If Val(parttemp0(e.ItemIndex + 1).Stock0) < Val(parttemp0(e.ItemIndex + 1).ReOrderAt0) Then
                    e.Item.ForeColor = Color.DarkGreen
                Else
                    e.Item.ForeColor = RGB(74, 74, 74)
                End If
            Else
                e.Item.ForeColor = Color.Red
            End If
        End If

        ' Alternate rows are white and light green, counted from 1; a positive rollback code then
        ' overrides both colours.
        If (e.ItemIndex + 1) Mod 2 = 0 Then
            e.Item.BackColor = Color.FromArgb(255, 255, 255)
        Else
            e.Item.BackColor = Color.FromArgb(243, 255, 233)
        End If
        If Val(parttemp0(e.ItemIndex + 1).RollBackCode0) > 0 Then
            e.Item.BackColor = Color.FromArgb(230, 255, 255) : e.Item.ForeColor = RGB(127, 96, 0)
        End If

        e.Item.SubItems.Add(Trim(parttemp0(e.ItemIndex + 1).partnum0) & " ")
        e.Item.SubItems.Add(Trim(parttemp0(e.ItemIndex + 1).partname0) & " ")
        e.Item.SubItems.Add(" " & Trim(parttemp0(e.ItemIndex + 1).catalogNum0) & " ")
        ' The buy price always shows at least two decimals and at most four, e.g. 12.5 shows as
        ' 12.50 and 3.14159 as 3.1416, prefixed by CY.
        e.Item.SubItems.Add(CY & Format(Val(parttemp0(e.ItemIndex + 1).buy0), "0.00##"))
    End Sub


    ''' <summary>
    ''' Sorts the filtered list, keeps focus on the record in partrecnum, and sizes and labels the
    ''' virtual list.
    ''' </summary>
    Public Sub resetStocklist()
        On Error Resume Next

        ' Keeps plistnum in range 1..temparayENDI before it is used as an index.
        If plistnum = 0 Or plistnum > temparayENDI Then plistnum = 1
        PartsList.BeginUpdate()
        If temparayENDI > 1 Then ArraySort(parttemp0, sort, 1, temparayENDI)

        Dim I As Integer
        For I = 1 To temparayENDI
            ' Sorting moves rows, so the row is found again by record number; without this the
            ' focus would stay on the old position, now a different part.
            If partrecnum = Val(parttemp0(I).recordNum0) Then
                plistnum = I : Exit For
            End If
        Next

        ' VirtualListSize must be set before Items() is indexed, or the focused row could lie
        ' outside the list.
        PartsList.VirtualListSize = temparayENDI
        plistindex = plistnum - 1 : PartsList.Items(plistindex).Focused = True : PartsList.Items(plistindex).Selected = True

        ' Column 2 gets the part count; its leading "*" marks it as the sort column, matching what
        ' PartsList_ColumnClick puts on the header.
        If sort = 2 Then
            PartsList.Columns(2).Text = " *    Part Description          ( " & temparayENDI.ToString & " PARTS LISTED )"
        Else
            PartsList.Columns(2).Text = "      Part Description          ( " & temparayENDI.ToString & " PARTS LISTED )"
        End If
        If sort < 4 Then
            PartsList.EnsureVisible(plistindex)
        End If
        PartsList.EndUpdate()
        ' Restarting the timer makes the detail labels follow the newly focused row.
        Timer1.Enabled = False : Timer1.Interval = 300 : Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Entering scan mode relabels the button "&amp;Select" (Alt+S), clears the scan text and
    ''' re-filters; the list-size handler runs on every change.
    ''' </summary>
    Private Sub ScanCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanCk.CheckedChanged

        If ScanCk.Checked Then
            OkScanBut.Text = "&Select" : ScanBox.Text = ""
            loadAllParts()
        End If

        Call ListSizeSmBut_Click(Nothing, Nothing)
    End Sub


    Private Sub PartsList_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles PartsList.ColumnClick
        If Me.PartsList.Items.Count = 0 Then Exit Sub
        ' Strips the "*" from the old sort column's header, then marks the clicked column, so only
        ' one header carries it.
        Me.PartsList.Columns(sort).Text = Mid(Me.PartsList.Columns(sort).Text, 2, Len(Me.PartsList.Columns(sort).Text) - 1)
        sort = e.Column : PartsList.Columns(sort).Text = "*" & PartsList.Columns(sort).Text

        ' Records the focused record number so resetStocklist can refocus the same part after
        ' sorting.
        plistindex = PartsList.FocusedItem.Index : plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        If PartsList.Items.Count > 1 Then resetStocklist()
    End Sub

    ''' <summary>
    ''' Click and key release only restart the 300 ms timer, so fast scrolling loads details once,
    ''' when it stops.
    ''' </summary>
    Private Sub PartsList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.Click
        Timer1.Enabled = False : Timer1.Interval = 300 : Timer1.Enabled = True
    End Sub

    Private Sub PartsList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartsList.KeyUp
        Timer1.Enabled = False : Timer1.Interval = 300 : Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' If the user has selected something in the lists...
        If Me.PartsList.SelectedIndices.Count > 0 Then
            plistindex = PartsList.FocusedItem.Index : plistnum = plistindex + 1
            partrecnum = Val(parttemp0(plistnum).recordNum0)
            If partrecnum < 1 Then Exit Sub
            ' Rereads the focused record from the file and copies partrec0 into both the filtered
            ' row and the master array, so both lists show current values.
            loadone(FILENAME + ".Pbr", partarayENDI, partrecnum, 1, 448)

            parttemp0(plistnum) = partrec0 : part0(partrecnum) = partrec0

            stocklabel.Text = Trim(partrec0.Stock0) : BOrderLabel.Text = Trim(partrec0.backord0) : DateLabel.Text = partrec0.PartDate0
            ' The suggested reorder is shown only at or below the reorder point and never below 0,
            ' e.g. stock 2, backorder 1, on order 0, reorder at 3, held 10 gives available 1 and
            ' suggests 10 + 1 - 0 - 2 = 9.
            If Val(partrec0.Stock0) - Val(partrec0.backord0) + Val(partrec0.OnOrder0) <= Val(partrec0.ReOrderAt0) Then
                reorderLabel.Text = Trim(((Val(partrec0.NormHeld0) + Val(partrec0.backord0)) - Val(partrec0.OnOrder0) - Val(partrec0.Stock0)).ToString)
            Else : reorderLabel.Text = "0"
            End If
            If Val(reorderLabel.Text) < 1 Then reorderLabel.Text = "0"
            onOrderLabel.Text = Trim(partrec0.OnOrder0) : binLabel.Text = Trim(partrec0.bin0)
            packLabel.Text = Trim(partrec0.PerPack0)

            Dim temp As String = UCase(Trim(parttemp0(plistnum).partpict0))
            ' Takes the text after the last dot; with no dot LastIndexOf is -1, so the whole name
            ' is used.
            temp = temp.Substring(temp.LastIndexOf(".") + 1)

            picturePanel.Visible = False
            ' Requiring a position above 1 rules out an empty extension, which InStr reports at
            ' position 1; a matching extension turns the picture button yellow.
            If InStr("-GIF-JPG-JPEG-BMP-WMF-PNG-ICO", temp) > 1 Then
                showPictBut.BackColor = Color.Yellow
            Else : showPictBut.BackColor = Color.Transparent
            End If
        Else
            onOrderLabel.Text = " " : binLabel.Text = " " : packLabel.Text = " " : reorderLabel.Text = " "
            stocklabel.Text = " " : DateLabel.Text = " " : BOrderLabel.Text = " "
        End If

        ' Tick runs once per restart, because it disables the timer.
        Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Enter opens the part outside scan mode or checks the scan in scan mode; any other key
    ''' extends the incremental part-number search.
    ''' </summary>
    Private Sub PartsList_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PartsList.KeyPress
        ' Unless sound is turned off in CompSetup0, each branch plays its confirm or error sound
        ' before acting.
        If Asc(e.KeyChar) = 13 And ScanCk.Checked = False Then
            'if not scan searching then select part
            If CompSetup0.Osoundoff0 <> "1" Then
                On Error Resume Next
                Dim filestring As String = "posdone.wav"
                Dim mySoundPlayer As System.Media.SoundPlayer = New System.Media.SoundPlayer(filestring)
                mySoundPlayer.Play()
            End If
            PartsList_DoubleClick(sender, e) : e.KeyChar = Chr(0) : keysfind = "" : typedIn = "" : PartsList.Focus()
            Exit Sub
        ElseIf Asc(e.KeyChar) = 13 And ScanCk.Checked = True Then

            ' In scan mode the focused part must match the scanned text exactly, ignoring case and
            ' padding, before OkScanBut_Click runs.
            plistindex = PartsList.FocusedItem.Index : plistnum = plistindex + 1
            partrecnum = Val(parttemp0(plistnum).recordNum0)
            'if the Part  matches then select part
            If UCase(Trim(ScanBox.Text)) = UCase(Trim(parttemp0(plistnum).partnum0)) Then
                If CompSetup0.Osoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim filestring As String = "posdone.wav"
                    Dim mySoundPlayer As System.Media.SoundPlayer = New System.Media.SoundPlayer(filestring)
                    mySoundPlayer.Play()
                End If
                OkScanBut_Click(sender, e)
                e.KeyChar = Chr(0) : keysfind = "" : typedIn = ""
                PartsList.Focus() : PartsList.Select()
                ScanFindLabel.Text = ""
                ScanBox.Text = ""
            Else
                If CompSetup0.Osoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim filestring As String = "POSnot.WAV"
                    Dim mySoundPlayer As System.Media.SoundPlayer = New System.Media.SoundPlayer(filestring)
                    mySoundPlayer.Play()
                End If
                keysfind = "" : typedIn = "" : PartsList.Focus() : PartsList.Select()
                ' On a mismatch the label keeps what was scanned and ScanBox shows the focused
                ' part number instead.
                ScanFindLabel.Text = "Scanned- " & Trim(ScanBox.Text)
                ScanBox.Text = UCase(Trim(parttemp0(plistnum).partnum0))
            End If
            Exit Sub
        Else
            Dim I As Integer
search:
            ' Only printable ASCII 32 to 126 extends the search; any other key clears it.
            If Asc(e.KeyChar) < 32 Or Asc(e.KeyChar) > 126 Then
                keysfind = "" : typedIn = "" : Exit Sub
            End If
            keysfind = keysfind & e.KeyChar
            ' If the current row already starts with the prefix, focus stays put; otherwise the
            ' first row from the top that starts with it is taken.
            If Mid(UCase(parttemp0(plistnum).partnum0), 1, Len(keysfind)) <> UCase(keysfind) Then
                For I = 1 To temparayENDI
                    If Mid(UCase(parttemp0(I).partnum0), 1, Len(keysfind)) = UCase(keysfind) Then
                        plistnum = I : repeat = 0 : Exit For
                    End If
                Next
                ' If nothing matches, the first miss clears the prefix and retries with this key
                ' alone, e.g. "AB" then "X" retries as "X". A second miss beeps and stops.
                If I = temparayENDI + 1 Then
                    If repeat = 1 Then
                        keysfind = "" : Beep() : repeat = 0 : typedIn = typedIn & e.KeyChar : e.KeyChar = Chr(0) : Exit Sub
                    Else
                        Beep() : keysfind = "" : typedIn = "" : ScanFindLabel.Text = "" : ScanBox.Text = "" : repeat = 1
                        GoTo search
                    End If
                End If
            End If
        End If
        typedIn = typedIn & e.KeyChar : e.KeyChar = Chr(0) : plistindex = plistnum - 1
        PartsList.Items(plistindex).Focused = True : PartsList.Items(plistindex).Selected = True
        PartsList.EnsureVisible(plistindex)
        If Asc(e.KeyChar) <> 13 And ScanCk.Checked = True Then ScanBox.Text = UCase(typedIn)

    End Sub

    Private Sub ScanBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ScanBox.KeyDown

        ' The arrow keys move focus from ScanBox into the list.
        If e.KeyData = Keys.Down Then PartsList.Select()
        If e.KeyData = Keys.Up Then PartsList.Select()
        ' In scan mode, list typing continues from the text already in the box.
        If ScanCk.Checked = True Then
            keysfind = LTrim(ScanBox.Text) : typedIn = LTrim(ScanBox.Text)
        End If
    End Sub

    Private Sub ScanBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScanBox.KeyPress
        ' Enter runs the OK action only outside scan mode; in scan mode Enter is handled from the
        ' list.
        If Asc(e.KeyChar) = 13 And ScanCk.Checked = False Then
            OkScanBut_Click(sender, e) : e.KeyChar = Chr(0) : keysfind = "" : typedIn = "" : Exit Sub
        ElseIf ScanCk.Checked = False Then

        End If
    End Sub

    Private Sub PartsList_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PartsList.MouseClick
        plistindex = PartsList.FocusedItem.Index : plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        If ScanCk.Checked = True Then
            ScanBox.Text = UCase(parttemp0(plistnum).partnum0)
            keysfind = "" : typedIn = ""
        End If
        ' A right-click opens the focused part for editing. If newinvtag is positive and an
        ' order-change pin is set, the pin is asked for first, and a password of 0 after the
        ' dialog ends the edit.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If PartsList.SelectedIndices.Count = 0 Then Exit Sub
            If newinvtag > 0 Then
                If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                    PasswordForm.Label2.Text = "Order Change Pin" : password = 15 : PasswordForm.ShowDialog() : Activate() : Me.BringToFront()
                    If password = 0 Then Exit Sub
                End If
            End If
            plistindex = PartsList.FocusedItem.Index : plistnum = plistindex + 1
            partrecnum = Val(parttemp0(plistnum).recordNum0)

            loadone(FILENAME + ".Pbr", partarayENDI, partrecnum, 1, 448)
            ' partnew = 0 opens the existing record that loadone just read; loadparts afterwards
            ' re-filters the list to show any changes.
            partnew = 0 : setToQut = 0 : partInputForm.ShowDialog() : Activate() : Me.BringToFront()
            loadparts()
        End If
    End Sub

End Class
