' Runs part of a supplier screen, covering these tasks: choosing and loading a part file, moving
' between entry fields by keyboard, and dialling a phone number. It also builds a memo for the
' highlighted supplier, drives the supplier list from on-screen buttons and keeps a list of
' recently opened suppliers. The handlers share state held outside this class, such as FILENAME,
' custrecnum, custrec0, keyrept, custendi and subfind. Several of them finish by calling
' refreshBut_Click, which clears custendi and subfind and then reruns custForm_VisibleChanged. A
' recent-list pick sets custrecnum first, and the memo button loads the record before it adds the
' supplier to the recent list.
Imports System.Drawing.Brushes
Imports System.Drawing.Pens
Imports System.IO.IsolatedStorage.IsolatedStorageFile
Imports System.IO.IsolatedStorage.IsolatedStorageScope
Imports System.Threading
Imports System.Drawing.Color
Imports System.text
Imports Order.ordModule


Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    Private Sub FileListBox_DoubleClick(sender As Object, e As EventArgs) Handles FileListBox1.DoubleClick
        ' With On Error Resume Next, any failing step is skipped and the remaining lines still
        ' run.
        On Error Resume Next
        If FileListBox1.SelectedIndex > -1 And Trim(FileListBox1.Text) <> "" Then
            Dim filenam As String = Trim(FileListBox1.Text)
            ' The last four characters are cut off before the name is passed to BCaseF, so
            ' "Stock.Pbr" becomes "Stock".
            filenam = BCaseF(Mid(filenam, 1, Len(filenam) - 4), 0, 0)
            fileBox.Text = filenam
            CompSetup0.PartFileName0 = filenam
            ' The setup file name has the computer value appended, so each computer keeps its own
            ' saved part-file choice.
            rwmod.saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)

            loadparts()
            FileListBox1.Visible = False
            fileBox.Enabled = True
        Else
            FileListBox1.Visible = False
            fileBox.Enabled = True
            MsgBox("No File was selected")
        End If
    End Sub
    Sub loadparts()
        On Error Resume Next
        FileListBox1.Visible = False
        fileBox.Enabled = True
        If Trim(fileBox.Text) <> "" Then
            Dim filenam As String = BCaseF(Trim(fileBox.Text), 0, 0)
            ' Picking the file that is already loaded does nothing, and the wait cursor is not
            ' shown.
            If FILENAME = filenam Then
                Exit Sub
            End If
            FILENAME = filenam
            Me.Cursor = Cursors.WaitCursor
            rwmod.LOADpartFile(FILENAME & ".Pbr", partarayENDI, 448)
            ' LOADpartFile tells of a failed load itself. FILENAME is cleared so that the same
            ' file can be picked again.
            If partarayENDI = 0 Then FILENAME = ""
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub stockfindbut_Click(sender As Object, e As EventArgs) Handles stockfindbut.Click

        ' The box is pre-filled with the saved part-file name, and the panel opens at a fixed
        ' position in place of the find panel.
        fileBox.Text = Trim(CompSetup0.PartFileName0)
        partfilePanel.Top = 157
        partfilePanel.Left = 306
        partfilePanel.Visible = True
        findPanel.Visible = False


    End Sub

    Private Sub stockfingexitbut_Click(sender As Object, e As EventArgs) Handles stockfingexitbut.Click
        ' This restores the list and panels so the user can use them again after leaving the
        ' part-file panel.
        custlist.Enabled = True
        toppanel.Enabled = True
        listPanel.Enabled = True
        partfilePanel.Visible = False
    End Sub

    Private Sub jobbox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
    jobbox.KeyDown, Spare1Box.keydown, code1Box.keydown, STaxBox.keydown, DatePicker.keydown, refBox.keydown
        ' KeyData includes the modifier keys, so Shift+Enter or Ctrl+Down do not match.
        ' Suppressing the key stops it from also acting on the control, for example changing the
        ' date in DatePicker.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            ' The arguments mean forward, tab stops only, nested controls included, and wrap from
            ' the last control back to the first.
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub PhBox_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PhBox.MouseDoubleClick, mobbox.MouseDoubleClick, FaxBox.MouseDoubleClick
        ' The late-bound sender.text dials whichever of the phone, mobile or fax boxes was
        ' double-clicked, using the port and baud rate from pinSetup0.
        DialComPort(Trim(pinSetup0.PhComPort0), Trim(pinSetup0.PhBaudRate0), sender.text)

    End Sub

    Private Sub findtickBut_Click(sender As Object, e As EventArgs) Handles findtickBut.Click
        ' This ticks all eleven find-field checkboxes; the next handler clears the same eleven.
        FirstCk.Checked = True
        NameCk.Checked = True
        AddCk.Checked = True
        cityCk.Checked = True
        PostCk.Checked = True
        PhCk.Checked = True
        ContactCk.Checked = True
        SpareCk.Checked = True
        CodeCk.Checked = True
        MobCk.Checked = True
        EmailCk.Checked = True
    End Sub

    Private Sub finduntickBut_Click(sender As Object, e As EventArgs) Handles finduntickBut.Click
        FirstCk.Checked = False
        NameCk.Checked = False
        AddCk.Checked = False
        cityCk.Checked = False
        PostCk.Checked = False
        PhCk.Checked = False
        ContactCk.Checked = False
        SpareCk.Checked = False
        CodeCk.Checked = False
        MobCk.Checked = False
        EmailCk.Checked = False
    End Sub


    Private Sub memoMBut_Click(sender As Object, e As EventArgs) Handles memoMBut.Click
        ' The list is selected first so that FocusedItem reflects the list as the user last left
        ' it.
        custlist.Select()
        If custlist.Items.Count < 1 Then Beep() : Exit Sub
        custlistindex = custlist.FocusedItem.Index
        ' The focused item can differ from the highlighted one, and only a row that is both is
        ' accepted.
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus." & vbCr _
                   & "Please Click and Highlight the Last Supplier Even if it looks ok.", MsgBoxStyle.Critical, "Order list ")
            Exit Sub
        End If
        If custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' custtemparay0 is indexed from 1, so list row 0 maps to entry 1.
        custlistnum = custlistindex + 1
        custrecnum = CInt(Val(custtemparay0(custlistnum).custnum0))

        ' A non-numeric or empty custnum0 gives Val = 0, which falls back to record 1.
        If custrecnum = 0 Then custrecnum = 1
        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)

        ' This must come after the load, because RecentListAadd uses custrecnum and
        ' custrec0.name0.
        RecentListAadd()
        If MemoNewForm.typeCombo.SelectedIndex = -1 Then MemoNewForm.typeCombo.SelectedIndex = 0
        If MemoNewForm.urgentCombo.SelectedIndex = -1 Then MemoNewForm.urgentCombo.SelectedIndex = 0

        ' Right("0" & n, 2) pads to two digits: 9 hours and 5 minutes gives "09:05", while 14
        ' gives "014", which becomes "14".
        MemoNewForm.TimeBox.Text = Microsoft.VisualBasic.Right("0" & DateTime.Now.TimeOfDay.Hours, 2) _
        & ":" & Microsoft.VisualBasic.Right("0" & DateTime.Now.TimeOfDay.Minutes, 2)
        MemoNewForm.dayBox.Text = dateday0
        MemoNewForm.monthBox.Text = datemonth0
        MemoNewForm.yearBox.Text = dateyear0
        MemoNewForm.AccountBox.Text = custrecnum.ToString
        ' The memo text starts with two blank lines, then lists the name, contact, phone numbers,
        ' both addresses, email and last order.
        Rub = vbLf & vbLf & custrec0.name0.Trim & " " & custrec0.first0.Trim & vbLf
        Rub = Rub & custrec0.contact0.Trim & vbLf
        Rub = Rub & "Ph: " & custrec0.ph0.Trim & "  Fax: " & custrec0.fax0.Trim & "   Mob: " & custrec0.MOB0.Trim & vbLf & vbLf
        Rub = Rub & custrec0.add0.Trim & " " & custrec0.city0.Trim & " " & custrec0.post0.Trim & vbLf & vbLf
        Rub = Rub & custrec0.Dadd0.Trim & " " & custrec0.Dcity0.Trim & " " & custrec0.Dpost0.Trim & vbLf & vbLf
        Rub = Rub & custrec0.email0.Trim & vbLf & vbLf
        Rub = Rub & "Last Order: " & custrec0.lastinv0.Trim & vbLf & "Last Date: " & custrec0.lastdate0.Trim & vbLf
        MemoNewForm.memoBox.Text = Rub
        ' The memo form is modal, so focus returns to the list only after it closes.
        MemoNewForm.ShowDialog()

        custlist.Focus()
    End Sub


    Private Sub openSBarBut_Click(sender As Object, e As EventArgs) Handles openBut.Click, openSBarBut.Click
        ' The open button shows only while the scroll panel is hidden.
        If scrollPanel.Visible Then
            scrollPanel.Visible = False
            openSBarBut.Visible = True
        Else
            scrollPanel.Visible = True
            openSBarBut.Visible = False
        End If
    End Sub

    Private Sub PTopBut_Click(sender As Object, e As EventArgs) Handles PTopBut.Click

        custlist.Focus()
        ' SendKeys with wait set to True sends the key to the list, which has just taken focus;
        ' Home goes to the first row.
        My.Computer.Keyboard.SendKeys("{HOME}", True)

    End Sub


    Private Sub PBotBut_Click(sender As Object, e As EventArgs) Handles PBotBut.Click

        custlist.Focus()
        My.Computer.Keyboard.SendKeys("{END}", True)

    End Sub

    Private Sub upBut_MouseDown(sender As Object, e As MouseEventArgs) Handles upBut.MouseDown
        keyRepeat("{UP}", custlist, Timer1)
    End Sub

    Private Sub DnBut_MouseDown(sender As Object, e As MouseEventArgs) Handles DnBut.MouseDown
        keyRepeat("{DOWN}", custlist, Timer1)
    End Sub

    Private Sub PUpBut_MouseDown(sender As Object, e As EventArgs) Handles PUpBut.MouseDown
        keyRepeat("{PGUP}", custlist, Timer1)
    End Sub


    Private Sub PDnBut_MouseDown(sender As Object, e As EventArgs) Handles PDnBut.MouseDown
        keyRepeat("{PGDN}", custlist, Timer1)
    End Sub

    Private Sub upBut_MouseUp(sender As Object, e As MouseEventArgs) Handles upBut.MouseUp, LeftBut.MouseUp, _
     DnBut.MouseUp, RighBut.MouseUp, PDnBut.MouseUp, PUpBut.MouseUp
        ' keyrept is cleared both on release and when the pointer leaves the button, so the
        ' held-button state ends even if the pointer is dragged off before release.
        keyrept = 0 : custlist.Focus()
    End Sub
    Private Sub upBut_MouseLeave(sender As Object, e As EventArgs) Handles upBut.MouseLeave, LeftBut.MouseLeave, _
     DnBut.MouseLeave, RighBut.MouseLeave, PDnBut.MouseLeave, PUpBut.MouseLeave
        keyrept = 0 : custlist.Focus()
    End Sub
    Private Sub LeftBut_MouseDown(sender As Object, e As MouseEventArgs) Handles LeftBut.MouseDown

        keyRepeat("{LEFT}", custlist, Timer1)

    End Sub


    Private Sub RighBut_MouseDown(sender As Object, e As MouseEventArgs) Handles RighBut.MouseDown

        keyRepeat("{RIGHT}", custlist, Timer1)

    End Sub

    Private Sub refreshBut_Click(sender As Object, e As EventArgs) Handles refreshBut.Click
        Me.Cursor = Cursors.WaitCursor
        ' The counters are reset before VisibleChanged runs again, so the screen is rebuilt from a
        ' fresh state rather than from the last find.
        custendi = 0 : subfind = 0


        custForm_VisibleChanged(sender, e)
        Me.Cursor = Cursors.Default
    End Sub

    Sub RecentListAadd()
        ' Record 1 and lower are never added. This includes the fallback record used when a
        ' supplier number is unreadable.
        If custrecnum > 1 Then
            If recentList.Items.Count > 0 Then
                ' Only the top entry is compared, so a supplier that already appears lower down is
                ' inserted again. For custrecnum 42 named Smith, the entry is "00042 - Smith".
                If custrecnum <> Val(Mid(recentList.Items(0).ToString, 1, 5)) Then
                    recentList.Items.Insert(0, Strings.Format(custrecnum, "00000") & " - " & custrec0.name0)
                End If
            Else
                recentList.Items.Insert(0, Strings.Format(custrecnum, "00000") & " - " & custrec0.name0)
            End If
            ' After an insert there are at most 21 entries, and removing index 20 keeps the newest
            ' 20.
            If recentList.Items.Count > 20 Then recentList.Items.RemoveAt(20)

            Dim posn As Integer
            For posn = 1 To recentList.Items.Count
                ' Each entry is padded with spaces and cut to exactly 35 characters, then written
                ' as record posn. The whole list is rewritten in its new order every time.
                rcb0.recentcust0 = (recentList.Items(posn - 1).ToString + Space(35)).Substring(0, 35)

                rwmod.saveone("recentSupp" & computer & ".bw1", 20, posn, 32, 35)
            Next
        End If
    End Sub


    Private Sub recentList_Enter(sender As Object, e As EventArgs) Handles recentList.Enter, recentBut.MouseEnter, recentList.MouseEnter
        recentList.DroppedDown = True
        ' The help text comes from the Tag of whichever control raised the event.
        helpbox.Text = sender.tag
    End Sub

    Private Sub recentList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles recentList.SelectedIndexChanged
        If recentList.SelectedIndex > -1 Then
            ' The first five characters are read as the record number, so "00042 - Smith" gives
            ' 42. An unreadable prefix gives 0 and is ignored.
            If CInt(Val((recentList.SelectedItem.ToString + Space(5)).Substring(0, 5))) > 0 Then
                custrecnum = CInt(Val((recentList.SelectedItem.ToString + Space(5)).Substring(0, 5)))
                ' Choosing a recent supplier leaves find mode, so the refresh shows the full list.
                If CUSTfindList > 0 Then
                    CUSTfindList = 0
                    subfind = 0
                End If
                refreshBut_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub DeactivateCK_CheckedChanged(sender As Object, e As EventArgs) Handles DeactivateCK.CheckedChanged
    End Sub

    Private Sub HideCk_CheckedChanged(sender As Object, e As EventArgs) Handles HideCk.CheckedChanged
    End Sub

    ''' <summary>
    ''' MouseUp is used rather than CheckedChanged, so only a user click reacts. Setting
    ''' HideCk.Checked below fires only its empty CheckedChanged handler, not its MouseUp, so the
    ''' two handlers cannot call each other in a loop.
    ''' </summary>
    Private Sub DeactivateCK_MouseUp(sender As Object, e As MouseEventArgs) Handles DeactivateCK.MouseUp
        If DeactivateCK.Checked Then
            DeactivateCK.BackColor = Color.Magenta
        Else
            DeactivateCK.BackColor = Color.Transparent
        End If
        ' Both boxes are always kept in the same state, and magenta marks them as checked.
        HideCk.Checked = DeactivateCK.Checked
        If HideCk.Checked Then
            HideCk.BackColor = Color.Magenta
        Else
            HideCk.BackColor = Color.Transparent
        End If
        refreshBut_Click(Nothing, e)
    End Sub

    Private Sub HideCk_MouseUp(sender As Object, e As MouseEventArgs) Handles HideCk.MouseUp
        If HideCk.Checked Then
            HideCk.BackColor = Color.Magenta
        Else
            HideCk.BackColor = Color.Transparent
        End If
        ' This mirrors DeactivateCK_MouseUp in the other direction, then refreshes with a Nothing
        ' sender.
        DeactivateCK.Checked = HideCk.Checked
        If DeactivateCK.Checked Then
            DeactivateCK.BackColor = Color.Magenta
        Else
            DeactivateCK.BackColor = Color.Transparent
        End If
        refreshBut_Click(Nothing, e)

    End Sub
End Class
