''' <summary>
''' Price-options dialog. Both OK buttons close it with an OK result and differ only in the value
''' they leave in partShowtag. Checking DontRetailCk enables the four price boxes and clears the
''' rounding checkboxes, and checking either rounding checkbox clears DontRetailCk. Enter, Down and
''' Up move focus between the inputs, and F1 opens the help page.
''' </summary>
Public Class PricesDialog

    ''' <summary>
    ''' Close on a form shown with ShowDialog keeps it undisposed, so its control values stay
    ''' readable after ShowDialog returns (Hide would leave the windows it disabled disabled under Mono).
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        partShowtag = 0
        Me.Close()
    End Sub

    Private Sub okShowbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles okShowbut.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' A value of 1 here, and 0 from OK_Button, is the only way to tell after closing which
        ' button was used.
        partShowtag = 1
        Me.Close()
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("orfill.htm")
    End Sub
    Private Sub PricesDialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.F1 Then
            ' Reuses the button handler, which ignores its sender and event arguments.
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        Else

        End If
    End Sub
    Private Sub DontRetailCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DontRetailCk.CheckedChanged
        If DontRetailCk.Checked Then
            ' Clearing these fires roundCk_CheckedChanged with an unchecked sender, which does
            ' nothing, so the handlers never loop.
            roundCk.Checked = False
            Plus5Ck.Checked = False
            wholeBox.Enabled = True
            bulkBox.Enabled = True
            tradeBox.Enabled = True
            retailBox.Enabled = True
            wholeBox.Select()
            wholeBox.SelectAll()
        Else
            wholeBox.Enabled = False
            bulkBox.Enabled = False
            tradeBox.Enabled = False
            retailBox.Enabled = False
        End If
    End Sub


    Private Sub wholeBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles retailBox.KeyDown, tradeBox.KeyDown, bulkBox.KeyDown, wholeBox.KeyDown, roundCk.KeyDown, averageCk.KeyDown, NoChangeCk.KeyDown, _
    PricesDialogshowCk.KeyDown, DontRetailCk.KeyDown, changepriceCk.KeyDown
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            ' With wrap set to True, Down on the last control moves focus back to the first.
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        ElseIf e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        Else

        End If
    End Sub

    Private Sub roundCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles roundCk.CheckedChanged, Plus5Ck.CheckedChanged
        ' Only checking clears DontRetailCk, so unchecking one rounding option leaves the
        ' manual-price setting unchanged.
        If sender.checked = True Then DontRetailCk.Checked = False
    End Sub
End Class
