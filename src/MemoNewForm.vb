Partial Public Class MemoNewForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The memo file in memoPath, beside UserName6.fil, read by Memo Mail.
    ''' </summary>
    Public Const MemoFile As String = "Memo6.fil"

    ''' <summary>
    ''' The combo is filled only on the first show, so a form shown again keeps the staff member
    ''' chosen last time. It lists users 1 to 50, and item 0 is selected when nothing is chosen.
    ''' </summary>
    Private Sub MemoNewForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Item H is user H + 1 of UserName6.fil, as in the salesperson combos.
        If userCombo.Items.Count = 0 Then
            For I = 1 To 50
                userCombo.Items.Add(I.ToString & " - " & Trim(User0(I).username0))
            Next
        End If
        If userCombo.SelectedIndex = -1 Then userCombo.SelectedIndex = 0
        memoBox.Focus()
        memoBox.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' A memo needs a staff member and some non-blank text; blank text only beeps. Item 0 maps to U
    ''' = 1 and item 49 to U = 50.
    ''' </summary>
    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click
        If userCombo.SelectedIndex = -1 Then
            MsgBox("Choose the Staff member the Memo is for.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(memoBox.Text) = "" Then Beep() : Exit Sub
        Dim U As Integer = userCombo.SelectedIndex + 1
        memorec0.memotag0 = "0"
        memorec0.read0 = "0"
        memorec0.day0 = Trim(dayBox.Text)
        memorec0.Month0 = Trim(monthBox.Text)
        memorec0.year0 = Trim(yearBox.Text)
        memorec0.time0 = Trim(TimeBox.Text)
        ' From0 is never zero for a used record: FindEmptyMemoRecAndSave takes a zero one as free.
        memorec0.From0 = Format(U, "00")
        ' An unchosen combo (-1) is stored as "0".
        memorec0.memotype0 = Math.Max(typeCombo.SelectedIndex, 0).ToString
        memorec0.urgent0 = Math.Max(urgentCombo.SelectedIndex, 0).ToString
        memorec0.Account0 = Trim(AccountBox.Text)
        memorec0.description0 = memoBox.Text
        ' The email comes from the same user U chosen in the combo.
        memorec0.email0 = Trim(User0(U).userEmail0)
        memorec0.spare0 = ""
        Dim endi, rcnum As Integer
        ' endi and rcnum start at 0; the memo is written into a free record of Memo6.fil.
        rwmod.FindEmptyMemoRecAndSave(MemoFile, endi, rcnum, memoLn)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub MemoNewForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitbut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub
End Class
