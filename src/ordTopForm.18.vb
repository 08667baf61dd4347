Imports System.reflection
Imports System.Windows
Imports C1.Win.C1Spell
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All status option buttons share one handler and pass their own sender through.
    ''' </summary>
    Private Sub C4Ck_Click(sender As System.Object, e As System.EventArgs) Handles C4Ck.Click, blkbut.Click, C0Ck.Click, c1Ck.Click, C2Ck.Click, C3Ck.Click, C5Ck.Click, C6Ck.Click, C7Ck.Click, C8Ck.Click
        blkbut_CheckedChanged(sender, e)
    End Sub

    Private Sub PUpBut_MouseDown(sender As Object, e As System.EventArgs) Handles PUpBut.MouseDown
        keyRepeat("{PGUP}", PartsList, Timer1)
    End Sub

    Private Sub PDnBut_MouseDown(sender As Object, e As System.EventArgs) Handles PDnBut.MouseDown
        keyRepeat("{PGDN}", PartsList, Timer1)
    End Sub

    Private Sub upBut_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseUp, DnBut.MouseUp, PUpBut.MouseUp, PDnBut.MouseUp
        ' Cleared on both release and leave, so paging stops however the press ends.
        keyrept = 0
        PartsList.Focus()
    End Sub

    Private Sub upBut_MouseLeave(sender As Object, e As System.EventArgs) Handles upBut.MouseLeave, PUpBut.MouseLeave, PDnBut.MouseLeave, DnBut.MouseLeave
        keyrept = 0
        PartsList.Focus()


    End Sub
    Private Sub FindwebBut_Click(sender As System.Object, e As System.EventArgs) Handles FindwebBut.Click
        Rub = Trim(namebox.Text) & "+" & Trim(addBox.Text) & "+" & Trim(CityBox.Text) & "+" & Trim(PostBox.Text)
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)

    End Sub
    Private Sub MapBut1_Click(sender As System.Object, e As System.EventArgs) Handles MapBut1.Click
        ' The same search, but without the customer name.
        Rub = Trim(addBox.Text) & "+" & Trim(CityBox.Text) & "+" & Trim(PostBox.Text)
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)

    End Sub

    Private Sub PDABut_Click(sender As System.Object, e As System.EventArgs) Handles PDABut.Click
        ' Statuses P, D and C block adding parts. Any other value, including blank, goes on to the
        ' import.
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            MsgBox("Parts on Filled Orders or Credited Returns  can not be Added." & Chr(13) & "To Edit, change Order Status to Not Paid", vbCritical, "Edit Order Bottom")
        Else
            stockBut_Click(sender, e)
            ' The default ImportForm instance is reused, so the file box is cleared to stop an
            ' earlier import's file from showing.
            ImportForm.fileTextBox.Text = ""
            ' Timer1 is off while the modal import runs and during editBut_Click, and is turned
            ' back on only after both finish.
            Timer1.Enabled = False
            ImportForm.ShowDialog()
            editBut_Click(sender, e)
            Timer1.Enabled = True
        End If
    End Sub

End Class
