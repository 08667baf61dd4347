Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    Private Sub LinkPartnumBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkPartnumBox.Enter
        LinkPartnumBox.Text = Trim(LinkPartnumBox.Text)
        helpbox.Text = sender.tag
        ordTopForm.C1Spell1.CheckTyping(LinkPartnumBox)
    End Sub

    Private Sub LinkQtyBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkQtyBox.Enter
        LinkQtyBox.Text = Trim(LinkQtyBox.Text)
        helpbox.Text = sender.tag
        ordTopForm.C1Spell1.CheckTyping(LinkQtyBox)
    End Sub

    ''' <summary>
    ''' catlistType 1 makes the shared list dialog show categories. A non-numeric box gives catnum
    ''' 0, and the box is only updated when the dialog leaves catnum above 0.
    ''' </summary>
    Private Sub listCatBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCatBut.Click
        catlistType = 1
        catnum = Val(Catbox.Text)
        catsuppform.ShowDialog()
        ' Brings this form back to the front after the modal list closes.
        Activate()
        BringToFront()
        If catnum > 0 Then
            Catbox.Text = Trim(Str(catnum))
            catLabel.Text = cat0(catnum).catnam0
        End If
    End Sub

    Private Sub listsuppBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listsuppBut.Click
        ' catlistType 0 makes the same dialog list suppliers, returning the choice in custnum.
        catlistType = 0
        custnum = Val(supplierbox.Text)
        catsuppform.ShowDialog()
        Activate()
        BringToFront()

        If custnum > 0 Then
            supplierbox.Text = Trim(Str(custnum))
            Dim path = "SNamedata.bw3"
            Dim filnum = 0
            ' Reads supplier record custnum from SNamedata.bw3. The name shown is then taken from
            ' custrec0.
            Call loadone(path, filnum, custnum, 10, custln)
            supLabel.Text = custrec0.name0
        End If
    End Sub

    Private Sub groupChangeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupChangeBut.Click
        H = groupComboBox.SelectedIndex
        If H = -1 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Rub = Trim(groupComboBox.Text)
            Exit Sub
        End If
        ' Group names are matched trimmed and case-insensitive against slots 1 to 100 of pgroup0.
        Dim ugrou = UCase(Trim(groupComboBox.Items(H).ToString))
        J = 1
        Do
            If UCase(Trim(pgroup0(J).groupname0)) = ugrou Then Exit Do
            J = J + 1
        Loop Until J > 100
        If J = 100 Then
            Beep()
            MsgBox("Select a place in the list to change First.")
            Exit Sub
        End If
        ' A group shown as "XXX" is not offered as the default name.
        If UCase(Trim(groupComboBox.Text)) <> "XXX" Then Rub = Trim(groupComboBox.Text)
        Rub = BCaseF(InputBox(" Type in Group Name in 20 characters ", "Change Group Name", Rub), 0, 0)
        If Rub <> "" Then
            ' Pads or cuts the name to exactly 20 characters, so "Bolts" is stored with 15
            ' trailing spaces.
            pgroup0(J).groupname0 = Mid(Trim(Rub) + Space(20), 1, 20)

            groupComboBox.Items(H) = Mid(Trim(Rub) + Space(20), 1, 20)
        End If
        Dim path = "partgroup.fil"
        Dim filnum = 0
        Call saveone(path, filnum, J, 17, pgroupln)
    End Sub

    Private Sub groupComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles groupComboBox.DropDownClosed
        ' Moves on to the next tab stop once a choice is made, wrapping at the end.
        SelectNextControl(sender, True, True, True, True)
    End Sub

    Private Sub Catologbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Catologbox.Leave
        Catologbox.Text = UCase(Trim(Catologbox.Text))
        ' An existing part that keeps its own catalogue number needs no duplicate scan.
        If partnew = 0 And Catologbox.Text = Trim(partrec0.catalogNum0) Then Exit Sub
        If PartBox.Enabled Then
            Cursor = Cursors.WaitCursor
            For I = 1 To partarayENDI
                If Trim(part0(I).catalogNum0) = Catologbox.Text Then
                    ' A match on the part's own record number is not a duplicate.
                    If partnew = 0 And Val(partrec0.recordNum0) = Val(part0(I).recordNum0) Then
                    Else
                        Catologbox.BackColor = Color.Lime
                        catlogREPLabel.Visible = True
                        Beep()
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                End If
            Next
        End If
        Catologbox.BackColor = Color.White
        catlogREPLabel.Visible = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' One handler shows the Tag help for all four size boxes.
    ''' </summary>
    Private Sub WeightBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeightBox.MouseEnter, DepthBox.MouseEnter, WidthBox.MouseEnter, HeightBox.MouseEnter
        helpbox.Text = sender.tag
    End Sub
End Class
