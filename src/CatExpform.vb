''' <summary>
''' A category picker dialog. It copies the 100 entries of cat0 into a local array, sorts that array
''' by the chosen column and shows it in a virtual ListView, which reads rows from the copy on
''' demand. When the dialog is shown, it selects the row whose record number equals catnum. OK,
''' Enter or a double-click writes the focused row's record number back to catnum and closes; Exit
''' or Escape sets catnum to 0. Clicking a column header changes the sort column and keeps the same
''' record selected, and typing jumps to the first row matching the typed prefix.
''' </summary>
Public Class CatExpform
    ''' <summary>
    ''' sort is the column index used both by ArraySort and for the "*" header mark. listrecnum is
    ''' the record number that must stay selected across re-sorts.
    ''' </summary>
    Private sort%, catlistnum%, listindex%, listrecnum%
    ''' <summary>
    ''' Slot 0 is never filled: sorted rows 1..100 map to list indices 0..99.
    ''' </summary>
    Dim expCat0(0 To 100) As catarray
    Private Sub partinputform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Utilfile0.windowsXP0 = "1" Then listcats.GridLines = False Else listcats.GridLines = True
        sort = Val(pinSetup0.catsort0)
        listcats.Columns.Item(0).Text = "No."
        listcats.Columns.Item(1).Text = "Name"
        ' The "*" prefix must be exactly one character, because ColumnClick removes the mark by
        ' dropping the first character of the header text.
        listcats.Columns.Item(sort).Text = "*" & listcats.Columns.Item(sort).Text
    End Sub
    Private Sub catsuppform_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            listrecnum = catnum
            LOADFile("catnames.fil", 150, 2, catln)
            Text = "                                           CATEGORY LIST"
            BackColor = RGB(215, 238, 187)
            okbut.FlatAppearance.BorderColor = Color.Green
            exitbut.FlatAppearance.BorderColor = Color.Green
            okbut.FlatAppearance.MouseDownBackColor = Color.Green
            exitbut.FlatAppearance.MouseDownBackColor = Color.Green
            okbut.FlatAppearance.MouseOverBackColor = Color.Honeydew
            exitbut.FlatAppearance.MouseOverBackColor = Color.Honeydew
        End If
        ' This call sits outside the If, so the list is also rebuilt when the form is hidden.
        resetlistall()
    End Sub
    Sub resetlistall()
        On Error Resume Next
        For I = 1 To 100
            expCat0(I) = cat0(I)
        Next
        ' Row 1 is the fallback when no sorted row matches listrecnum.
        If catlistnum = 0 Or catlistnum > 100 Then catlistnum = 1
        listcats.BeginUpdate()
        listcats.VirtualListSize = 100
        ArraySort(expCat0, sort, 1, 100)
        For I = 1 To 100
            ' After sorting, this finds where the kept record now sits. For example, if record 7
            ' lands at sorted position 3, then catlistnum is 3 and listindex is 2.
            If listrecnum = Val(expCat0(I).catrec0) Then catlistnum = I : Exit For
        Next
        listindex = catlistnum - 1
        listcats.MultiSelect = False
        listcats.Items.Item(listindex).Focused = True
        listcats.Items.Item(listindex).Selected = True
        listcats.EnsureVisible(listindex)
        listcats.Focus()
        listcats.EndUpdate()
    End Sub
    Private Sub listcats_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles listcats.RetrieveVirtualItem
        ' List index 0 reads expCat0(1), which matches the 1-based fill in resetlistall.
        e.Item = New ListViewItem(expCat0(e.ItemIndex + 1).catrec0)
        e.Item.ForeColor = RGB(0, 64, 0)
        If (e.ItemIndex + 1) Mod 2 = 0 Then e.Item.BackColor = System.Drawing.Color.FromArgb(235, 250, 225) Else e.Item.BackColor = System.Drawing.Color.FromArgb(243, 255, 233)
        ' A name of "XXX" is shown as a blank cell.
        If Trim(expCat0(e.ItemIndex + 1).catnam0) = "XXX" Then e.Item.SubItems.Add(" ") Else e.Item.SubItems.Add(Trim(expCat0(e.ItemIndex + 1).catnam0))
    End Sub
    Private Sub listcats_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles listcats.ColumnClick
        listcats.Columns.Item(sort).Text = Mid(listcats.Columns.Item(sort).Text, 2, Len(listcats.Columns.Item(sort).Text) - 1)
        sort = e.Column
        listcats.Columns.Item(sort).Text = "*" & listcats.Columns.Item(sort).Text
        ' The focused record is captured before the re-sort so resetlistall can select it again in
        ' its new position.
        listindex = listcats.FocusedItem.Index
        listrecnum = Val(expCat0(listindex + 1).catrec0)
        resetlistall()
        listcats.Focus()
    End Sub
    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        catnum = 0
        ' Close, not Hide: a dialog ended by Hide leaves the windows it disabled disabled under Mono.
        Close()
    End Sub
    Private Sub listcats_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles listcats.KeyDown
        If e.Alt Then Exit Sub
        If e.KeyData = Keys.Enter Then okbut_Click(0, e) : Exit Sub
        If e.KeyData = Keys.Space Then keysfind = ""
        ' KeyCode, not KeyValue: under Mono KeyValue also carries Shift, so capitals were dropped.
        If e.KeyCode < 48 Or e.KeyCode > 90 Then Exit Sub
        keysfind = UCase(keysfind & Chr(e.KeyCode))
        Dim beepc%, J%
        beepc = 0
        e.SuppressKeyPress = True
100:    Labelfind.Text = keysfind
        listcats.BeginUpdate()
        H = -1
        For I = H + 1 To listcats.Items.Count - 1
            ' The number text is padded with spaces, so a number shorter than the prefix cannot
            ' match just its first few characters.
            If Strings.Left(Trim(listcats.Items.Item(I).Text) & Space(30), Len(keysfind)) = keysfind Then H = I : J = I : Exit For
            If Strings.Left(UCase(listcats.Items.Item(I).SubItems.Item(1).Text), Len(keysfind)) = keysfind Then H = I : J = I : Exit For
        Next
        ' J stays 0 when nothing matched, so the first row gets the focus.
        listcats.Items.Item(J).Focused = True
        listcats.Items.Item(J).Selected = True
        listcats.EndUpdate()
        listcats.Focus()
        listcats.EnsureVisible(J)
        ' On a miss, the search restarts once using only the last key. beepc stops a second retry,
        ' so a key that still matches nothing beeps once and ends.
        If H = -1 And beepc = 0 Then keysfind = Chr(e.KeyCode) : beepc = 1 : Beep() : GoTo 100
    End Sub
    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click
        If listcats.FocusedItem Is Nothing Then Exit Sub
        listindex = listcats.FocusedItem.Index
        ' The list index is turned back into a record number through the same +1 offset used for
        ' display.
        listrecnum = Val(expCat0(listindex + 1).catrec0)
        catnum = listrecnum
        Close()
    End Sub
    Private Sub listcats_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles listcats.DoubleClick
        okbut_Click(0, e)
    End Sub
    Private Sub catsuppform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then exitbut_Click(0, e) : e.SuppressKeyPress = True
    End Sub
    Private Sub upBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseDown
        keyRepeat("{UP}", listcats, Nothing)
    End Sub
    Private Sub DnBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseDown
        keyRepeat("{DOWN}", listcats, Nothing)
    End Sub
    Private Sub PUpBut_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PUpBut.MouseDown
        keyRepeat("{PGUP}", listcats, Nothing)
    End Sub
    Private Sub PDnBut_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PDnBut.MouseDown
        keyRepeat("{PGDN}", listcats, Nothing)
    End Sub
    Private Sub upBut_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseUp, upBut.MouseUp, PUpBut.MouseUp, PDnBut.MouseUp
        ' MouseUp and MouseLeave clear keyrept in the same way for all four scroll buttons, so
        ' either way of ending a press leaves the same state.
        keyrept = 0
        listcats.Focus()
    End Sub
    Private Sub upBut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DnBut.MouseLeave, upBut.MouseLeave, PUpBut.MouseLeave, PDnBut.MouseLeave
        keyrept = 0
        listcats.Focus()
    End Sub
End Class
