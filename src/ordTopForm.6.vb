' Routes keyboard shortcuts to the form's buttons according to InvMode. It also switches the scan
' box between find, refind and scan modes, either by key or by the first character typed into it.
' Find and refind both turn on a default set of search fields when none is ticked, and may enlarge
' the parts list. Only find reloads all parts. The two size buttons move the stock panel between a
' fixed 172-pixel height and a height that reaches the panel below it. In scan mode, picking a row
' in the parts list copies its part number into the scan box.
Imports EaseWinControl

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    Private Sub InvTopForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 opens help in every mode and does not end the handler, so the mode branches below
        ' still see the key.
        If e.KeyData = Keys.F1 Then loadhelp("ortop.htm")
        ' InvMode 2 gets the widest key set, mode 1 binds only Escape, F7, F3 and F2, and any
        ' value other than 0, 1 or 2 gets F1 alone.
        If InvMode = 2 Then
            ' KeyCode compares the key alone (on Mono KeyValue also carries the modifiers, so the
            ' key tests here and in the grid use KeyCode), so Shift with 187 would also match the
            ' plain 187 branch below. This shifted test must stay first so Shift gives Refind and the bare
            ' key gives Find.
            If e.KeyCode = 107 Or (e.Shift And e.KeyCode = 187) Then 'keypad +
                RefindCK.Checked = True
                e.SuppressKeyPress = True
                ScanBox.Select()
                ScanBox.SelectAll()
            ElseIf e.KeyCode = 187 Then
                FindCk.Checked = True
                e.SuppressKeyPress = True
                ScanBox.Select()
                ScanBox.SelectAll()
            ElseIf e.KeyData = Keys.F7 Then
                e.SuppressKeyPress = True
                ' F7 reuses the part-column click handler with TextBox1 as sender and no mouse
                ' arguments; the same call appears in all three modes.
                partCol_MouseClick(Me.TextBox1, Nothing)
            ElseIf e.KeyData = Keys.F6 Then
                ScanCk.Checked = True
                e.SuppressKeyPress = True
                ScanBox.Select()
                ScanBox.SelectAll()
            ElseIf e.KeyData = Keys.F5 Then
                Call fileBox_Enter(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.F4 Then
                Call editBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.F3 Then
                Call stockBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.F2 Then
                Call viewBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.Control And e.KeyCode = Keys.Down Then
                Call ListSizeLgBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.Control And e.KeyCode = Keys.Up Then
                Call ListSizeSmBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.Escape Then
                Call ExitStockBut_Click(sender, e)
                e.SuppressKeyPress = True
            End If

        ElseIf InvMode = 1 Then
                ' In mode 1, Escape saves instead of leaving stock mode as it does in mode 2.
                If e.KeyData = Keys.Escape Then
                    Call SaveBut_Click(sender, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = Keys.F7 Then
                    e.SuppressKeyPress = True
                    partCol_MouseClick(Me.TextBox1, Nothing)
                ElseIf e.KeyData = Keys.F3 Then
                    Call stockBut_Click(sender, e)
                    e.SuppressKeyPress = True
                ElseIf e.KeyData = Keys.F2 Then
                    Call viewBut_Click(sender, e)
                    e.SuppressKeyPress = True
                End If
        ElseIf Me.InvMode = 0 Then
            If e.KeyData = Keys.F4 Then
                Call editBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.F3 Then
                Call stockBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.F7 Then
                e.SuppressKeyPress = True
                partCol_MouseClick(Me.TextBox1, Nothing)
            ElseIf e.KeyData = Keys.Escape Then
                Call FormExitBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.Control And e.KeyCode = Keys.Right Then
                Call InvUpBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.Control And e.KeyCode = Keys.Left Then
                Call InvDnBut_Click(sender, e)
                e.SuppressKeyPress = True
            ElseIf e.KeyData = Keys.PageUp Then
                ' AutoScrollPosition reads back negative but is set with positive offsets, so -Y
                ' is the current depth. PageUp moves up 420 pixels and snaps to the top when less
                ' than 420 is scrolled: Y = -1000 gives 580, and Y = -300 gives 0.
                If invBotPanel.AutoScrollPosition.Y > -420 Then
                    invBotPanel.AutoScrollPosition = New Point(0, 0)
                Else
                    invBotPanel.AutoScrollPosition = New Point(0, -invBotPanel.AutoScrollPosition.Y - 420)
                End If
            ElseIf e.KeyData = Keys.PageDown Then
                ' PageDown moves down 420 pixels, and past a depth of 840 it jumps to 1260: Y =
                ' -300 gives 720, Y = -840 gives 1260 through the Else branch, and Y = -900 gives
                ' 1260.
                If invBotPanel.AutoScrollPosition.Y < -840 Then
                    invBotPanel.AutoScrollPosition = New Point(0, 1260)
                Else
                    invBotPanel.AutoScrollPosition = New Point(0, -invBotPanel.AutoScrollPosition.Y + 420)
                End If
            End If
        End If
    End Sub

    Private Sub ScanBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanBox.TextChanged
        ' Only the first non-blank character counts, and an empty box yields an empty string and
        ' changes nothing. Checking a box that is already checked raises no CheckedChanged, so
        ' typing after the prefix does not rerun the mode handlers.
        If Mid(Trim(ScanBox.Text), 1, 1) = "=" Then
            FindCk.Checked = True
        End If
        If Mid(Trim(ScanBox.Text), 1, 1) = "+" Then
            RefindCK.Checked = True
        End If
        If Mid(Trim(ScanBox.Text), 1, 1) = "#" Then
            ScanCk.Checked = True
        End If
    End Sub
    Private Sub FindCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindCk.CheckedChanged
        If (FindCk.Checked) Then
            ' When no search field is ticked, four defaults are turned on and the note field stays
            ' off.
            If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
                ' checkstop is set to 1 before each of the first three checks, but not before
                ' groupCk.
                checkstop = 1
                partnumCk.Checked = True
                checkstop = 1
                descripCk.Checked = True
                checkstop = 1
                catalogCk.Checked = True
                groupCk.Checked = True
            End If
            ' The ampersand makes Alt+S the button's access key.
            OkScanBut.Text = "&Search"
            If listfullCk.Checked Then Call ListSizeLgBut_Click(Nothing, Nothing)
            ' Find reloads all parts, while RefindCK_CheckedChanged skips this step and leaves the
            ' current list in place.
            Call loadAllParts()
        End If
    End Sub


    Private Sub RefindCK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefindCK.CheckedChanged
        If RefindCK.Checked Then
            If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
                checkstop = 1
                partnumCk.Checked = True
                checkstop = 1
                descripCk.Checked = True
                checkstop = 1
                catalogCk.Checked = True
                groupCk.Checked = True
            End If
            OkScanBut.Text = "&Search"
            If listfullCk.Checked Then Call ListSizeLgBut_Click(Nothing, Nothing)
        End If
    End Sub


    Private Sub ListSizeLgBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListSizeLgBut.Click
        ' A height above 200 means the list is already large (the small size is 172), so a repeat
        ' call does nothing.
        If Me.StockPanel.Height > 200 Then Exit Sub
        ' Drawing of the list is held off, and botstklistPanel is hidden, while the panel resizes;
        ' both are restored at the end.
        Me.PartsList.BeginUpdate()
        botstklistPanel.Visible = False
        ' The panel stretches down to whichever bottom panel is showing.
        If HotKeyPanel.Visible Then
            StockPanel.Height = HotKeyPanel.Top - StockPanel.Top
        Else : StockPanel.Height = botpanel.Top - StockPanel.Top
        End If
        ' Both size buttons put FindOPTPanel at the same fixed position.
        FindOPTPanel.Top = 224
        FindOPTPanel.Left = 720
        Me.PartsList.EndUpdate()
        botstklistPanel.Visible = True
    End Sub
    Private Sub ListSizeSmBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListSizeSmBut.Click
        Me.StockPanel.Height = 172
        FindOPTPanel.Top = 224
        FindOPTPanel.Left = 720
    End Sub
    Private Sub PartsList_ItemSelectionChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles PartsList.ItemSelectionChanged
        ' Acting only while the list has focus ignores selection changes made while focus is
        ' elsewhere.
        If ScanCk.Checked And PartsList.ContainsFocus Then
            plistindex = PartsList.FocusedItem.Index
            ' parttemp0 is read 1-based, so the first row (index 0) maps to entry 1.
            plistnum = plistindex + 1
            ' Val gives 0 for a record number that has no leading digits.
            partrecnum = Val(parttemp0(plistnum).recordNum0)
            ScanBox.Text = UCase(parttemp0(plistnum).partnum0)
        End If
    End Sub
End Class
