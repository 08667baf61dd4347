Partial Public Class HotKeyEditForm
    ''' <summary>
    ''' The hot key record (1 to 164) being edited, set by the caller before ShowDialog.
    ''' </summary>
    Public hotindex As Integer

    ''' <summary>
    ''' Fills the boxes from record hotindex of hotkey0. A flag shows ticked only when its stored
    ''' text is exactly "1", so a blank or any other value shows unticked. color0 and hotmode0 go
    ''' through Val, so a blank field selects item 0, and each stored number must lie within its
    ''' combo's item range.
    ''' </summary>
    Private Sub HotKeyEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Hot Key " & hotindex.ToString
        captionBox.Text = Trim(hotkey0(hotindex).caption0)
        findBox.Text = Trim(hotkey0(hotindex).finddata0)
        colorBox.SelectedIndex = Val(hotkey0(hotindex).color0)
        modeBox.SelectedIndex = Val(hotkey0(hotindex).hotmode0)
        AskQutCk.Checked = hotkey0(hotindex).AskQut0 = "1"
        AskPriceCk.Checked = hotkey0(hotindex).AskPrice0 = "1"
        AskDisCk.Checked = hotkey0(hotindex).AskDis0 = "1"
        partnumCk.Checked = hotkey0(hotindex).findpartnum0 = "1"
        descripCk.Checked = hotkey0(hotindex).findpartdes0 = "1"
        catalogCk.Checked = hotkey0(hotindex).findpartcatalog0 = "1"
        groupCk.Checked = hotkey0(hotindex).findpartgroup0 = "1"
        noteCk.Checked = hotkey0(hotindex).findpartnote0 = "1"
        fullListCk.Checked = hotkey0(hotindex).fullList0 = "1"
        exstendCk.Checked = hotkey0(hotindex).exstend0 = "1"
        PrecodeCk.Checked = hotkey0(hotindex).Precode0 = "1"
    End Sub

    ''' <summary>
    ''' Writes every control back into hotkey0(hotindex), then saves only that record. Flags are
    ''' written as "1" or "0", the same text Load tests for, so a record saved here reads back
    ''' exactly as it was left.
    ''' </summary>
    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click
        Dim endi As Integer
        Dim rc As Integer = hotindex
        hotkey0(hotindex).caption0 = captionBox.Text
        hotkey0(hotindex).finddata0 = findBox.Text
        ' With no item chosen, SelectedIndex is -1 and is stored as "-1"; on the next Load, Val
        ' gives -1, which leaves the combo empty.
        hotkey0(hotindex).color0 = colorBox.SelectedIndex.ToString
        hotkey0(hotindex).hotmode0 = modeBox.SelectedIndex.ToString
        If AskQutCk.Checked Then hotkey0(hotindex).AskQut0 = "1" Else hotkey0(hotindex).AskQut0 = "0"
        If AskPriceCk.Checked Then hotkey0(hotindex).AskPrice0 = "1" Else hotkey0(hotindex).AskPrice0 = "0"
        If AskDisCk.Checked Then hotkey0(hotindex).AskDis0 = "1" Else hotkey0(hotindex).AskDis0 = "0"
        If partnumCk.Checked Then hotkey0(hotindex).findpartnum0 = "1" Else hotkey0(hotindex).findpartnum0 = "0"
        If descripCk.Checked Then hotkey0(hotindex).findpartdes0 = "1" Else hotkey0(hotindex).findpartdes0 = "0"
        If catalogCk.Checked Then hotkey0(hotindex).findpartcatalog0 = "1" Else hotkey0(hotindex).findpartcatalog0 = "0"
        If groupCk.Checked Then hotkey0(hotindex).findpartgroup0 = "1" Else hotkey0(hotindex).findpartgroup0 = "0"
        If noteCk.Checked Then hotkey0(hotindex).findpartnote0 = "1" Else hotkey0(hotindex).findpartnote0 = "0"
        If fullListCk.Checked Then hotkey0(hotindex).fullList0 = "1" Else hotkey0(hotindex).fullList0 = "0"
        If exstendCk.Checked Then hotkey0(hotindex).exstend0 = "1" Else hotkey0(hotindex).exstend0 = "0"
        If PrecodeCk.Checked Then hotkey0(hotindex).Precode0 = "1" Else hotkey0(hotindex).Precode0 = "0"
        ' hotkey0 is changed only in this handler and is saved after every field is set, so Cancel
        ' leaves both the array and hotkeys.fil as they were loaded. rc is hotindex, and endi is
        ' passed as 0.
        saveone("hotkeys.fil", endi, rc, 25, hotln)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything back.
    ''' </summary>
    Private Sub cancelbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelbut.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
