Partial Public Class salesForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the lines LOADinvlines gathered into plist0, entries 1 to saleslistendi.
    ''' </summary>
    Private Sub salesForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form is hidden, so the list is rebuilt only when it
        ' is shown.
        If Me.Visible = False Then Exit Sub
        Dim tot As Decimal = 0
        salesList.BeginUpdate()
        salesList.Items.Clear()
        ' plist0 is read from entry 1, not 0, up to saleslistendi; if saleslistendi is below 1 the
        ' list stays empty and the total is 0.
        For x As Integer = 1 To saleslistendi
            ' Val turns non-numeric text into 0, so such a line adds nothing; Qty0 "3" and cost0
            ' "2.50" give 7.50.
            Dim lt As Decimal = CDec(Val(plist0(x).Qty0) * Val(plist0(x).cost0))
            Dim it As New ListViewItem(Trim(plist0(x).spare0) & Val(plist0(x).linkQty0).ToString)
            Dim dt As String = plist0(x).TotQtyRecv0
            ' TotQtyRecv0 is read as year, month and day digits and shown as day/month/year.
            it.SubItems.Add(Mid(dt, 7, 2) & "/" & Mid(dt, 5, 2) & "/" & Mid(dt, 1, 4))
            it.SubItems.Add(Trim(plist0(x).partnum0))
            it.SubItems.Add(Trim(plist0(x).partname0))
            it.SubItems.Add(Trim(plist0(x).Qty0))
            it.SubItems.Add(Format(Val(plist0(x).cost0), CF))
            it.SubItems.Add(Format(lt, CF))
            salesList.Items.Add(it)
            tot = tot + lt
        Next
        salesList.EndUpdate()
        totLabel.Text = saleslistendi.ToString & " Lines    Total " & CY & Format(tot, CF)
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        listForm.Show()
        Me.Hide()
    End Sub

    Private Sub salesForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A user close is cancelled and routed through exitbut, so the form is only hidden and
        ' listForm reappears.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : exitbut.PerformClick()
    End Sub
End Class
