' Shows a pick list of either suppliers (catlistType 0) or categories (catlistType 1) in a virtual
' ListView, and writes the chosen record number back to custnum or catnum. Each time the form
' becomes visible it reloads the data and sets colours, and resetlistall then fills the list.
' resetlistall sorts by the starred column and reselects the record held in listrecnum. Typing a
' number or name prefix jumps to the first matching row. OK, Enter and double-click all store the
' selection before closing, while Exit clears both globals.
Imports EaseWinControl
Public Class catsuppform
    ''' <summary>
    ''' Index of the column currently used as the sort key, whose header carries a leading "*".
    ''' </summary>
    Private sort As Integer
    ''' <summary>
    ''' Record number (not row position) to reselect after a reload or re-sort.
    ''' </summary>
    Private listrecnum As Integer
    ''' <summary>
    ''' Zero-based ListView row; the data arrays are 1-based, so row r reads array entry r + 1.
    ''' </summary>
    Private listindex As Integer

    Private Sub partinputform_Load(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load
        If Utilfile0.windowsXP0 = "1" Then
            listcats.GridLines = False
        Else
            listcats.GridLines = True
        End If
        ' For categories the starting sort column comes from setup; suppliers always start sorted
        ' on Name.
        If catlistType Then
            sort = Val(pinSetup0.catsort0)
        Else
            sort = 1
        End If
        listcats.Columns(0).Text = "No."
        listcats.Columns(1).Text = "Name"
        ' Starring the header here lets ColumnClick later strip exactly one leading character from
        ' it.
        listcats.Columns(sort).Text = "*" & listcats.Columns(sort).Text

    End Sub

    Private Sub catsuppform_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged


        ' A dialog closed after ShowDialog is kept, not disposed, so data and colours are reloaded every time it is
        ' shown.
        If Me.Visible Then
            If catlistType = 0 Then
                ' Seeding listrecnum from the last chosen record makes resetlistall preselect it.
                listrecnum = custnum
                Loadcust("SNamedata.bw3", custendi, custln)
                Me.Text = "                                          SUPPLIERS LIST"
                Me.BackColor = RGB(241, 221, 158)
                okbut.FlatAppearance.BorderColor = RGB(205, 166, 84)
                exitbut.FlatAppearance.BorderColor = RGB(205, 166, 84)
                okbut.FlatAppearance.MouseDownBackColor = RGB(205, 166, 84)
                exitbut.FlatAppearance.MouseDownBackColor = RGB(205, 166, 84)
                okbut.FlatAppearance.MouseOverBackColor = RGB(251, 240, 180)
                exitbut.FlatAppearance.MouseOverBackColor = RGB(251, 240, 180)
            End If


            If catlistType = 1 Then
                listrecnum = catnum
                LOADFile("catnames.fil", 150, 2, catln)
                Me.Text = "                                           CATEGORY LIST"
                Me.BackColor = RGB(215, 238, 187)
                okbut.FlatAppearance.BorderColor = Color.Green
                exitbut.FlatAppearance.BorderColor = Color.Green
                okbut.FlatAppearance.MouseDownBackColor = Color.Green
                exitbut.FlatAppearance.MouseDownBackColor = Color.Green
                okbut.FlatAppearance.MouseOverBackColor = Color.Honeydew
                exitbut.FlatAppearance.MouseOverBackColor = Color.Honeydew
            End If


            resetlistall()
        End If
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets the method carry on past any error.
    ''' </summary>
    Public Sub resetlistall()
        On Error Resume Next
        If catlistType = 0 Then
            ' An out-of-range remembered row falls back to the first row; the search below
            ' overrides it whenever the record is found.
            If (catlistnum = 0) Or (catlistnum > custendi) Then
                catlistnum = 1
            End If
            listcats.BeginUpdate()
            listcats.VirtualListSize = custendi

            ' ArraySort is called with the starred column as key over entries 1 to custendi, and
            ' only when there is more than one entry.
            If custendi > 1 Then ArraySort(custaray0, sort, 1, custendi)

            ' Locates the row now holding listrecnum so the selection follows the record after
            ' re-sorting.
            For I = 1 To custendi

                If (listrecnum = Val(custaray0(I).custnum0)) Then
                    catlistnum = I
                    Exit For
                End If
            Next
        Else


            ' The category list is a fixed 50 rows, copied from cat0 entries 101 to 150 into
            ' inccat0 entries 1 to 50 before being passed to ArraySort.
            For I = 1 To 50
                inccat0(I) = cat0(I + 100)
            Next
            If (catlistnum = 0) Or (catlistnum > 50) Then
                catlistnum = 1
            End If
            listcats.BeginUpdate()
            listcats.VirtualListSize = 50
            ArraySort(inccat0, sort, 1, 50)
            For I = 1 To 50

                If (listrecnum = Val(inccat0(I).catrec0)) Then
                    catlistnum = I
                    Exit For
                End If
            Next
        End If
        ' Converts to a zero-based row, e.g. a record found at array entry 3 selects row 2.
        listindex = catlistnum - 1
        listcats.MultiSelect = False
        listcats.Items(listindex).Focused = True
        listcats.Items(listindex).Selected = True
        listcats.EnsureVisible(listindex)
        listcats.Focus()
        listcats.EndUpdate()
    End Sub

    ''' <summary>
    ''' In virtual mode rows are built only when displayed, so they always reflect the current array
    ''' order.
    ''' </summary>
    Private Sub listcats_RetrieveVirtualItem(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles listcats.RetrieveVirtualItem
        If catlistType = 0 Then
            e.Item = New ListViewItem(Format(Val(custaray0(e.ItemIndex + 1).custnum0), "0"))
            e.Item.ForeColor = RGB(64, 0, 0)
            ' Background alternates on the 1-based row number: even rows get the darker shade.
            If (e.ItemIndex + 1) Mod 2 = 0 Then
                e.Item.BackColor = Color.FromArgb(250, 245, 220)
            Else
                e.Item.BackColor = Color.FromArgb(255, 250, 240)
            End If
            e.Item.SubItems.Add(Trim(custaray0(e.ItemIndex + 1).name0))

        Else
            e.Item = New ListViewItem(inccat0(e.ItemIndex + 1).catrec0)
            e.Item.ForeColor = RGB(0, 64, 0)
            If (e.ItemIndex + 1) Mod 2 = 0 Then
                e.Item.BackColor = Color.FromArgb(235, 250, 225)
            Else
                e.Item.BackColor = Color.FromArgb(243, 255, 233)
            End If
            ' A category whose name is "XXX" is displayed with a blank name.
            If Trim(inccat0(e.ItemIndex + 1).catnam0) = "XXX" Then
                e.Item.SubItems.Add(" ")
            Else
                e.Item.SubItems.Add(Trim(inccat0(e.ItemIndex + 1).catnam0))
            End If
        End If

    End Sub

    Private Sub listcats_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles listcats.ColumnClick
        ' Removes the "*" from the old key column, e.g. "*Name" becomes "Name", before starring
        ' the clicked one.
        listcats.Columns(sort).Text = Mid(listcats.Columns(sort).Text, 2, Len(listcats.Columns(sort).Text) - 1)
        sort = e.Column
        listcats.Columns(sort).Text = "*" & listcats.Columns(sort).Text
        ' The focused record's number is captured before re-sorting so resetlistall can find and
        ' reselect it afterwards.
        listindex = listcats.FocusedItem.Index
        If catlistType = 0 Then
            listrecnum = Val(custaray0(listindex + 1).custnum0)
        Else
            listrecnum = Val(inccat0(listindex + 1).catrec0)
        End If

        resetlistall()
        listcats.Focus()

    End Sub

    Private Sub exitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.Click
        ' Calls ArraySort on the supplier array with column 0 as key before closing.
        If (catlistType = 0) And (custendi > 1) Then ArraySort(custaray0, 0, 1, custendi)
        ' Zeroing both numbers tells the caller nothing was chosen.
        custnum = 0
        catnum = 0
        listcats.Select()
        Me.Close()
    End Sub


    Private Sub listcats_KeyDown(ByVal sender As Object, _
                  ByVal e As System.Windows.Forms.KeyEventArgs) Handles listcats.KeyDown


        If e.Alt Then Exit Sub
        If e.KeyData = Keys.Enter Then
            okbut_Click(0, e)
            Exit Sub

        End If

        ' Space starts a new search text.
        If e.KeyData = Keys.Space Then
            keysfind = ""
        End If
        ' Key codes outside 48 to 90 do not add to the search text.
        If e.KeyValue < 48 Or e.KeyValue > 90 Then Exit Sub
        If listcats.Items.Count = 0 Then Exit Sub
        ' Digits and letters build an uppercase prefix, e.g. pressing A then B searches for "AB".
        keysfind = UCase(keysfind & Chr(e.KeyValue))
        Dim incx As Integer

        Dim beeped As Integer = 0
        ' Suppressing the key press keeps the ListView's own key handling out of the search.
        e.SuppressKeyPress = True
nextchar:
        Labelfind.Text = keysfind

        listcats.BeginUpdate()


        H = -1

        For I = H + 1 To listcats.Items.Count - 1
            ' The number column is padded with spaces so Left always returns as many characters as
            ' the search text, letting a prefix match only when all its characters agree.
            If Strings.Left(Trim(listcats.Items(I).Text) + Space(30), Len(keysfind)) = keysfind Then
                H = I  'row of results

                incx = I
                Exit For
            End If
            ' The name is compared in upper case, so "AB" matches "Abbott".
            If Strings.Left(UCase(listcats.Items(I).SubItems(1).Text), Len(keysfind)) = keysfind Then
                H = I      'row of results
                incx = I
                Exit For
            End If

        Next
        listcats.Items(incx).Focused = True
        listcats.Items(incx).Selected = True
        listcats.EndUpdate()


        listcats.Focus()
        listcats.EnsureVisible(incx)
        ' With no match the search restarts from just the last key, with one beep; the beeped flag
        ' allows only this single retry.
        If H = -1 And beeped = 0 Then
            keysfind = Chr(e.KeyValue)
            beeped = 1
            Beep()
            GoTo nextchar

        End If

        Exit Sub
    End Sub

    Private Sub okbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okbut.Click
        If listcats.FocusedItem Is Nothing Then Exit Sub
        listindex = listcats.FocusedItem.Index
        If catlistType = 0 Then
            listrecnum = Val(custaray0(listindex + 1).custnum0)
            custnum = listrecnum
            ' Before closing, ArraySort is called on the supplier array with column 0 as key, just
            ' as in the Exit handler.
            If custendi > 1 Then ArraySort(custaray0, 0, 1, custendi)
        Else
            listrecnum = Val(inccat0(listindex + 1).catrec0)
            catnum = listrecnum
        End If

        listcats.Select()
        Me.Close()
    End Sub

    Private Sub listcats_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles listcats.DoubleClick
        okbut_Click(0, e)
    End Sub

    Private Sub upBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseDown
        ' Each scroll button passes keyRepeat a key string for listcats.
        Call keyRepeat("{UP}", listcats, Nothing)
    End Sub
    Private Sub DnBut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseDown
        Call keyRepeat("{DOWN}", listcats, Nothing)

    End Sub

    Private Sub PUpBut_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PUpBut.MouseDown
        Call keyRepeat("{PGUP}", listcats, Nothing)
    End Sub

    Private Sub PDnBut_MouseDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDnBut.MouseDown
        Call keyRepeat("{PGDN}", listcats, Nothing)
    End Sub

    Private Sub upBut_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseUp, PDnBut.MouseUp, DnBut.MouseUp, PUpBut.MouseUp
        ' Releasing or leaving any of the four scroll buttons sets keyrept to 0 and returns focus
        ' to the list.
        keyrept = 0
        listcats.Focus()
    End Sub

    Private Sub upBut_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upBut.MouseLeave, DnBut.MouseLeave, PUpBut.MouseLeave, PDnBut.MouseLeave
        keyrept = 0
        listcats.Focus()
    End Sub

End Class
