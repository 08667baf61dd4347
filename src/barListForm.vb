''' <summary>
''' Lets the user choose order parts to print barcode stickers for, in a virtual ListView filled
''' from the order lines. Each time the form becomes visible, Loadbarlist copies every order line
''' that has a file name and a positive record number into the 1-based array bartemp0, and
''' resetlistall sorts it and reselects a row. RetrieveVirtualItem builds each displayed row on
''' demand from bartemp0, so the array and barENDI must be filled before the list is redrawn.
''' Sticker quantities are edited in bartemp0 itself. barcodeForm is driven through shared state
''' such as partrecnum, stickercount and barcode0.
''' </summary>
Public Class barListForm
    Dim listindex As Integer
    Dim sort As Integer
    Dim Hgt As Integer
    Dim topp As Integer

    Private Sub barListForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Hgt = Screen.PrimaryScreen.WorkingArea.Size.Height
        ' Centres a 730-pixel-tall window, for example a working height of 1030 gives topp 150;
        ' below 780 the form is pinned near the top.
        topp = (Hgt - 730) / 2
        If Hgt < 780 Then topp = 5

        If pinSetup0.Maxheight0 = "1" Or pinSetup0.MaxList0 = "1" Then
            Top = 5
            Height = Hgt - 20
            Width = 784

        Else
            Top = topp
            Height = 612
            Width = 784

        End If
    End Sub

    Private Sub barListForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible = True Then
            Loadbarlist()
            Text = CurDir() + "\ Orders - " + bizName
            topLabel.Text = "Pick Parts to Print Barcodes"
            resetlistall()


        End If
    End Sub

    Sub Loadbarlist()
        Dim pbrnameES As String
        Dim I As Integer
        Dim k As Integer
        reDim bartemp0(80)
        barENDI = 0
        k = 1
        ' Skipped lines leave no gaps, because k advances only for kept rows. barENDI ends as the
        ' count of kept rows.
        For I = 1 To Val(IvTopRec0.PageLen0)
            If Trim(ivlist0(I).FileName0) <> "" And CInt(Val(ivlist0(I).recordNum0)) > 0 Then
                pbrnameES = Trim(ivlist0(I).FileName0)
                ' Each kept row copies partrec0 right after this load, then replaces its Stock0
                ' with the order quantity, so the default sticker count is the quantity ordered.
                rwmod.loadone(pbrnameES + ".Pbr", 0, CInt(Val(ivlist0(I).recordNum0)), 1, 448)
                bartemp0(k) = partrec0
                bartemp0(k).Stock0 = Trim(ivlist0(I).Qty0)
                barENDI = k
                k = k + 1
            End If
        Next
    End Sub

    Sub resetlistall()
        ' Any failing line is passed over, so with barENDI 0 the item lookups below do not stop
        ' the routine before EndUpdate.
        On Error Resume Next
        barList.BeginUpdate()

        ' Row i of the list is bartemp0(i + 1), so the size is just the number of filled entries.
        barList.VirtualListSize = barENDI
        ' Sorts only the filled part, indexes 1 to barENDI, by the key held in sort.
        If barENDI > 1 Then rwmod.ArraySort(bartemp0, sort, 1, barENDI)

        ' Selects the row whose record number equals partrecnum; with no match listnum ends as 1,
        ' the first row.
        For I = 1 To barENDI
            If partrecnum = Val(bartemp0(I).recordNum0) Then
                listnum = I
                Exit For
            Else
                listnum = 1
            End If
        Next I

        ' Converts the 1-based array position to the 0-based list index.
        listindex = listnum - 1


        barList.Items.Item(listindex).Focused = True
        barList.Items.Item(listindex).Selected = True
        barList.EnsureVisible(listindex)
        barList.Focus()

        barList.MultiSelect = True


        barList.EndUpdate()
    End Sub

    Private Sub Donebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Donebut.Click, texitbut.Click
        ' A DialogResult as well as Hide lets Mono enable the order window again.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub barList_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles barList.RetrieveVirtualItem
        e.Item = New ListViewItem((e.ItemIndex + 1).ToString())
        ' A part name starting with "*" shows in red, all others in dark green.
        If Mid(bartemp0(e.ItemIndex + 1).partname0, 1, 1) = "*" Then e.Item.ForeColor = Color.Red Else e.Item.ForeColor = RGB(0, 64, 0)

        ' Shades alternate rows by their 1-based number: even rows are slightly darker.
        If (e.ItemIndex + 1) Mod 2 = 0 Then e.Item.BackColor = Color.FromArgb(235, 250, 225) Else e.Item.BackColor = Color.FromArgb(243, 255, 233)

        e.Item.SubItems.Add(Trim(bartemp0(e.ItemIndex + 1).partnum0))
        e.Item.SubItems.Add(Trim(bartemp0(e.ItemIndex + 1).partname0))
        e.Item.SubItems.Add(Trim(bartemp0(e.ItemIndex + 1).catalogNum0))
        e.Item.SubItems.Add(Trim(bartemp0(e.ItemIndex + 1).Stock0))
    End Sub

    Private Sub setupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setupBut.Click
        barList.Focus()
        If barList.Items.Count = 0 Then
            MsgBox("No Items In List ")

        ElseIf barList.SelectedIndices.Count = 0 Then
            MsgBox("A Record Was Not Selected")
        Else

            ' Stores the focused row's record number in partrecnum. resetlistall uses it to
            ' reselect that part after barcodeForm closes.
            listindex = barList.FocusedItem.Index
            listnum = listindex + 1

            partrecnum = Val(bartemp0(listnum).recordNum0)

            barcodeForm.ShowDialog()
            Activate()
            BringToFront()

        End If

    End Sub


    Private Sub PrintBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBut.Click
        ' Settings are read from file only on first use, then the start row is forced to 1 before
        ' they are applied.
        If settingsLoaded = 0 Then barcodeForm.loadfile()

        barcodeForm.StartRowBox.Text = "1"
        barcodeForm.setsetings()

        ' Clears the counters and the sticker buffer, so each print starts with an empty queue.
        J = 0
        stickercount = 0

        ReDim barcode0(1000)

        barcodeForm.AddToPrintBut_Click(Nothing, Nothing)
        ' Nothing queued (the add refused it): nothing to print.
        If stickercount > 0 Then barcodeForm.PrintBut_Click(Nothing, Nothing)
    End Sub

    Private Sub selectallBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectallBut.Click
        For I = 1 To barENDI
            barList.Items.Item(I - 1).Selected = True
        Next
        barList.Focus()
    End Sub

    Private Sub QtyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QtyBut.Click
        barList.Focus()
        If barList.Items.Count = 0 Then
            MsgBox("No Items In List ")

        ElseIf barList.SelectedIndices.Count = 0 Then
            MsgBox("A Record Was Not Selected")
        Else


            ' The prompt defaults to the focused row's quantity, even when several rows are
            ' selected.
            If barList.SelectedIndices.Count = 1 Then A = InputBox("Input the Quantity of Barcode Stickers to print for this Part", "Quantity To Print", bartemp0(barList.FocusedItem.Index + 1).Stock0, -1, -1)
            If barList.SelectedIndices.Count > 1 Then A = InputBox("Input the Quantity of Barcode Stickers to print for All Highlighted Part", "Quantity To Print", bartemp0(barList.FocusedItem.Index + 1).Stock0, -1, -1)


            ' Val keeps only the leading number, so "12abc" stores "12" and text with no digits
            ' stores "0" for every selected row.
            For Each J In barList.SelectedIndices
                bartemp0(J + 1).Stock0 = Val(A).ToString
            Next J
        End If
    End Sub

    Private Sub QtyBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles QtyBut.MouseEnter, selectallBut.MouseEnter, PrintBut.MouseEnter, Donebut.MouseEnter, helpbox.MouseEnter, tmaxbut.MouseEnter, texitbut.MouseEnter, setupBut.MouseEnter, helpBut.MouseEnter
        ' Each hovered control's Tag text becomes the help line.
        helpbox.Text = sender.tag
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("orbarlst.htm")
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' Toggles between sizes. A normal 612-high form grows to nearly full height: a working
        ' height of 1050 gives Height 1030 at Top 5, and one of 700 gives 720. A form already that
        ' tall, or a small one, goes back to 612 and is centred.
        If Height < 610 Or Width < 780 Then
            Top = (Hgt - 612) / 2
            Height = 612
            Width = 784
        ElseIf Height < 720 Then
            Top = 5
            If Hgt - 10 < 730 Then Height = 720 Else Height = Hgt - 20

            Width = 784

        Else
            Top = (Hgt - 612) / 2
            Height = 612
            Width = 784
        End If
    End Sub

    Private Sub barList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles barList.DoubleClick
        ' A double-click acts only when at most one row is selected and the button panel is
        ' enabled.
        If barList.SelectedIndices.Count < 2 Then
            If ButPanel.Enabled Then setupBut_Click(0, e)
        End If
    End Sub

    Private Sub barList_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles barList.ColumnClick

        If barList.Items.Count = 0 Then Return

        ' Column 4 is stored as sort key 5, so it is mapped back to a column number before the
        ' header is edited.
        If sort = 5 Then sort = 4

        ' Drops the leading "*" from the old sorted column's header, and the next lines mark the
        ' clicked column with one.
        barList.Columns(sort).Text = Mid(barList.Columns(sort).Text, 2, Len(barList.Columns(sort).Text) - 1)
        sort = e.Column
        barList.Columns(sort).Text = "*" & barList.Columns(sort).Text

        ' Keeps the column-4-to-key-5 mapping before resorting through resetlistall.
        If sort = 4 Then sort = 5
        listindex = barList.FocusedItem.Index
        listnum = listindex + 1
        resetlistall()

        barList.Focus()

    End Sub

    Private Sub barList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles barList.KeyDown
        If e.KeyData = Keys.Enter Then
            If ButPanel.Enabled Then setupBut_Click(0, e)
        End If
    End Sub

    Private Sub barList_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles barList.MouseClick
        If e.Button = MouseButtons.Right Then
            ' A right-click opens the quantity prompt for the current selection.
            If ButPanel.Enabled Then QtyBut_Click(0, e)
        End If
    End Sub

    Private Sub barList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles barList.MouseEnter
        helpbox.Text = sender.tag
    End Sub
End Class
