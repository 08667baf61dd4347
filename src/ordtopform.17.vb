' Event handlers for an order form that tie a parts list, a scan box, customer and contact records
' and order lines together. Selecting a part turns the focused list index (0-based) into plistnum
' (1-based into parttemp0) and then partrecnum, and the stock edit, sales and scan handlers read
' that record number. Several handlers call editBut_Click first when InvMode is 0 and then act on
' the shared Row, ivlist0 and IvTopRec0 state. Stock changes are gated by an optional PIN through
' PasswordForm. Contact choices are written back to the customer record files keyed by
' IvTopRec0.Actnum0.
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only when ScanCk is checked, the focused part's number is copied into ScanBox. The focused
    ''' index is 0-based and parttemp0 is 1-based, so list row 0 reads parttemp0(1). Either way,
    ''' focus goes to ScanBox with its text selected for overtyping.
    ''' </summary>
    Private Sub PartsList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartsList.KeyDown
        ' KeyData includes modifier flags, so Shift+Left or Ctrl+Right do not match here.
        If e.KeyData = Keys.Left Or e.KeyData = Keys.Right Then
            If ScanCk.Checked Then
                plistindex = PartsList.FocusedItem.Index
                plistnum = plistindex + 1
                partrecnum = Val(parttemp0(plistnum).recordNum0)
                ScanBox.Text = UCase(Trim(parttemp0(plistnum).partnum0))
            End If
            ScanBox.Select()
            ScanBox.SelectAll()
        End If
    End Sub
    Dim rf As Integer

    Private Sub PartsList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartsList.MouseLeave
        rf = 1
    End Sub


    ''' <summary>
    ''' Above 200 pixels tall only the shrink button shows, otherwise only the enlarge button, so
    ''' exactly one of the pair is visible.
    ''' </summary>
    Private Sub StockPanel_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockPanel.Resize
        If StockPanel.Height > 200 Then
            ListSizeSmBut.Visible = True
            ListSizeLgBut.Visible = False
        Else
            ListSizeSmBut.Visible = False
            ListSizeLgBut.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' In scan mode, entering ScanBox moves sorting to column 1. Headers mark the sort column with
    ''' a leading "*". For example, "*Desc" loses its first character to become "Desc", and "Part"
    ''' becomes "*Part".
    ''' </summary>
    Private Sub ScanBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanBox.Enter
        If sort <> 1 And ScanCk.Checked Then
            PartsList.Columns(sort).Text = Mid(PartsList.Columns(sort).Text, 2, Len(PartsList.Columns(sort).Text) - 1)
            sort = 1
            PartsList.Columns(sort).Text = "*" + PartsList.Columns(sort).Text
            ' The record number is captured before resetStocklist runs. Lists of zero or one item
            ' are not reset.
            If PartsList.FocusedItem IsNot Nothing Then
                plistindex = PartsList.FocusedItem.Index
                plistnum = plistindex + 1
                partrecnum = Val(parttemp0(plistnum).recordNum0)
            End If
            If PartsList.Items.Count > 1 Then
                resetStocklist()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any of these four option checkboxes hands focus straight back to ScanBox.
    ''' </summary>
    Private Sub askQutCk_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles askQutCk.Click, listfullCk.Click, AskPriceCk.Click, scanbackCk.Click
        ScanBox.Select()
    End Sub

    ''' <summary>
    ''' Shared by the phone, mobile and fax boxes: the clicked box's text is dialled with the port
    ''' and baud rate from pinSetup0, trimmed of padding. sender is Object, so .text is resolved
    ''' late at run time.
    ''' </summary>
    Private Sub PhBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PhBox.MouseDoubleClick, MobBox.MouseDoubleClick, FaxBox.MouseDoubleClick
        DialComPort(Trim(pinSetup0.PhComPort0), Trim(pinSetup0.PhBaudRate0), sender.text)
    End Sub

    ''' <summary>
    ''' After BCaseF reformats the city, an empty PostBox is filled from the first customer in
    ''' custaray0(1..custendi) whose city matches, ignoring case and padding. Each record's main
    ''' city is tested before its delivery city. If custendi is below 1 the loop does nothing.
    ''' </summary>
    Private Sub CityBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CityBox.Leave
        Dim x As Integer
        sender.Text = BCaseF(sender.Text, 0, 0)
        If Trim(PostBox.Text) = "" And Trim(CityBox.Text) <> "" Then
            For x = 1 To custendi
                If UCase(Trim(custaray0(x).city0)) = UCase(Trim(CityBox.Text)) Then
                    PostBox.Text = custaray0(x).post0
                    Exit For
                End If
                If UCase(Trim(custaray0(x).Dcity0)) = UCase(Trim(CityBox.Text)) Then
                    PostBox.Text = custaray0(x).Dpost0
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as on leaving CityBox but without reformatting, so clearing the postcode and
    ''' tabbing out refills it from the city.
    ''' </summary>
    Private Sub PostBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PostBox.Leave
        Dim x As Integer
        If Trim(PostBox.Text) = "" And Trim(CityBox.Text) <> "" Then
            For x = 1 To custendi
                If UCase(Trim(custaray0(x).city0)) = UCase(Trim(CityBox.Text)) Then
                    PostBox.Text = custaray0(x).post0
                    Exit For
                End If
                If UCase(Trim(custaray0(x).Dcity0)) = UCase(Trim(CityBox.Text)) Then
                    PostBox.Text = custaray0(x).Dpost0
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' With InvMode 0, Row comes from the button's Tag, col is set to 1, and editBut_Click takes
    ''' over. Otherwise the MsgBox result is 6 for Yes, 7 for No and 2 for Cancel.
    ''' </summary>
    Private Sub ALLBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllBut.Click
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 1
            editBut_Click(sender, e)
        Else
            H = MsgBox("Press Yes to fill all empty Received fields with 'ALL' " + vbCr + "Press No to change 'ALL' and 'empty' to '0'.  Note: 'ALL' means all supplied.", vbQuestion + vbYesNoCancel, "Full with 0 ")
            If H = 2 Then
                Exit Sub
            End If
            For I As Integer = 1 To 80
                If H = 7 Then
                    ' A line qualifies when its received quantity evaluates to 0 and its ordered
                    ' Qty does not. Val("ALL") is 0, so "ALL" and blank entries both count. For
                    ' example, Qty "5" with received "" becomes "ALL" on Yes and "0 " on No. Lines
                    ' with Qty 0 are left alone.
                    If Val(ivlist0(I).CurrQtyRecv0) = 0 And Val(ivlist0(I).Qty0) <> 0 Then
                        ivlist0(I).CurrQtyRecv0 = "0 "
                    End If
                End If
                If H = 6 Then
                    If Val(ivlist0(I).CurrQtyRecv0) = 0 And Val(ivlist0(I).Qty0) <> 0 Then
                        ivlist0(I).CurrQtyRecv0 = "ALL"
                    End If
                End If
            Next
            ' The order is saved under Pre and InvNumber before the boxes are redrawn from it.
            saveOrder(Pre, InvNumber)
            fillOrderBoxs()
        End If
    End Sub

    ''' <summary>
    ''' Needs a selected row. A nonzero pinChangeSk0 means PasswordForm is shown with password set
    ''' to 16, and a 0 left in password afterwards aborts the edit.
    ''' </summary>
    Private Sub PEditBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PEditBut.Click
        If PartsList.SelectedIndices.Count > 0 Then
            If Val(Trim(pinSetup0.pinChangeSk0)) <> 0 Then
                PasswordForm.Label2.Text = "Stock Change Pin"
                password = 16
                PasswordForm.ShowDialog()
                Me.Activate()
                Me.BringToFront()
                If password = 0 Then Exit Sub
            End If

            ' The focused row's record is loaded through loadone from FILENAME & ".Pbr". partnew 0
            ' tells partInputForm this is an edit, and loadparts refreshes the list afterwards.
            plistindex = PartsList.FocusedItem.Index
            plistnum = plistindex + 1
            partrecnum = Val(parttemp0(plistnum).recordNum0)
            loadone(FILENAME & ".Pbr", partarayENDI, partrecnum, 1, 448)
            partnew = 0
            setToQut = 0
            partInputForm.ShowDialog()
            loadparts()
            Me.Activate()
        Else
            Beep()

        End If
        PartsList.Select()
    End Sub

    ''' <summary>
    ''' Same PIN gate as editing. partnew 1 marks a new part, and the cleared partrec0 gets SuppAct0
    ''' preset from the current order's Actnum0.
    ''' </summary>
    Private Sub PAddBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAddBut.Click
        If Val(Trim(pinSetup0.pinChangeSk0)) <> 0 Then
            PasswordForm.Label2.Text = "Stock Change Pin"
            password = 16
            PasswordForm.ShowDialog()
            Me.Activate()
            Me.BringToFront()
            If password = 0 Then Exit Sub
        End If
        partnew = 1
        setToQut = 0
        clearpart(partrec0)
        partrec0.SuppAct0 = IvTopRec0.Actnum0
        partInputForm.ShowDialog()
        loadparts()
        PartsList.Select()
        Me.Activate()
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Shows sales for the focused part over three tax years. Empty lists and missing selections
    ''' are rejected with a message first.
    ''' </summary>
    Private Sub salesBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salesBut.Click
        If PartsList.Items.Count = 0 Then
            MsgBox("No Items In List ")
            Exit Sub
        End If
        If PartsList.SelectedIndices.Count = 0 Then
            MsgBox("A Reccord Was Not Selected")
            Exit Sub
        End If
        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1
        partrecnum = Val(parttemp0(plistnum).recordNum0)
        ' ReDim of the outer array gives elements 0..2. Each nested salemonth0 must then be sized
        ' separately (0..12, thirteen slots) before the loops write into it.
        ReDim salearay0(2)
        ReDim salearay0(0).salemonth0(12)
        ReDim salearay0(1).salemonth0(12)
        ReDim salearay0(2).salemonth0(12)
        loadone(FILENAME & ".Pbr", partarayENDI, partrecnum, 1, 448)
        ' Each year's .Pbs file is read into salefileRec0 in turn and copied out before the next
        ' read overwrites it. Index 0 is taxyear, 1 the year before, 2 the one before that.
        Dim FILENAME1 As String = FILENAME + taxyear + ".Pbs"

        loadone(FILENAME1, 0, partrecnum, 24, saleLn)
        Dim I As Integer
        For I = 0 To 12
            salearay0(0).salemonth0(I).cost = Val(salefileRec0.salesmonth0(I).partcost0)
            salearay0(0).salemonth0(I).SoldEx = Val(salefileRec0.salesmonth0(I).partSoldEx0)
            salearay0(0).salemonth0(I).sold = Val(salefileRec0.salesmonth0(I).partsold0)
            salearay0(0).salemonth0(I).soldQut = Val(salefileRec0.salesmonth0(I).partsoldQut0)
        Next
        ' Str pads positive numbers with a leading space, hence Trim. For example, taxyear "10"
        ' gives FILENAME10.Pbs, then FILENAME9.Pbs, then FILENAME8.Pbs.
        Dim FILENAME2 As String = FILENAME + Trim(Str(Val(taxyear) - 1)) + ".Pbs"

        loadone(FILENAME2, 0, partrecnum, 24, saleLn)
        For I = 0 To 12
            salearay0(1).salemonth0(I).cost = Val(salefileRec0.salesmonth0(I).partcost0)
            salearay0(1).salemonth0(I).SoldEx = Val(salefileRec0.salesmonth0(I).partSoldEx0)
            salearay0(1).salemonth0(I).sold = Val(salefileRec0.salesmonth0(I).partsold0)
            salearay0(1).salemonth0(I).soldQut = Val(salefileRec0.salesmonth0(I).partsoldQut0)
        Next

        Dim FILENAME3 As String = FILENAME + Trim(Str(Val(taxyear) - 2)) + ".Pbs"

        loadone(FILENAME3, 0, partrecnum, 24, saleLn)
        For I = 0 To 12
            salearay0(2).salemonth0(I).cost = Val(salefileRec0.salesmonth0(I).partcost0)
            salearay0(2).salemonth0(I).SoldEx = Val(salefileRec0.salesmonth0(I).partSoldEx0)
            salearay0(2).salemonth0(I).sold = Val(salefileRec0.salesmonth0(I).partsold0)
            salearay0(2).salemonth0(I).soldQut = Val(salefileRec0.salesmonth0(I).partsoldQut0)
        Next
        viewtype = 8
        doctype = 8
        Cursor = Cursors.WaitCursor
        viewform.ShowDialog()

        Me.Enabled = True
        Me.Activate()
        Me.BringToFront()
        Cursor = Cursors.Default
        PartsList.Select()
    End Sub
    ''' <summary>
    ''' Hovering over the view, edit or stock buttons raises the button to Top 2 and shows its Tag
    ''' in helpbox. Leaving drops it back to Top 4.
    ''' </summary>
    Private Sub viewBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewBut.MouseEnter, editBut.MouseEnter, StockBut.MouseEnter
        sender.top = 2
        helpbox.Text = sender.tag
    End Sub

    Private Sub viewBut_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewBut.MouseLeave, editBut.MouseLeave, StockBut.MouseLeave
        sender.top = 4
    End Sub

    Private Sub barcodebut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barcodebut.Click
        barListForm.ShowDialog()
        Me.Activate()
        Me.BringToFront()
    End Sub

    Private Sub barcodebut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles barcodebut.MouseEnter
        helpbox.Text = sender.tag
    End Sub


    ''' <summary>
    ''' Only for account 1 is the email typed directly into IvTopRec0; other accounts go through the
    ''' contacts dialog.
    ''' </summary>
    Private Sub emailEditBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailbox.Click
        Dim W As Integer
        If Val(IvTopRec0.Actnum0) = 1 Then

            If InvMode = 0 Then
                editBut_Click(sender, e)
                sender.focus()
            End If
            Rub = InputBox("Add or Edit Email Address.. " & vbCr & "Note to empty address type a space only.", "EMAIL INPUT BOX", Trim(IvTopRec0.emailIv0))
            W = Len(Trim(Rub))
            ' Trim has removed the ends, so this loop only rejects spaces inside the address.
            For I = 1 To W
                If Mid(Trim(Rub), I, 1) = " " Then
                    MsgBox("Email address can not have a Space in it!  Please re-edit")
                    Exit Sub
                End If
            Next
            ' A trimmed empty result, including Cancel, leaves emailIv0 unchanged. Stored values
            ' get one trailing space.
            If Trim(Rub) <> "" Then
                IvTopRec0.emailIv0 = Trim(Rub) + " "
            End If
        Else
            contactsBut_Click(sender, e)

        End If

    End Sub

    Private Sub contactsBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactsBut.Click
        If InvMode = 0 Then
            editBut_Click(sender, e)
            sender.focus()
        End If
        ' Account 1 has no contact list here; it beeps after any editBut_Click call.
        If Val(IvTopRec0.Actnum0) = 1 Then
            Beep()
            Exit Sub
        End If
        contactform.okbut.Visible = False
        contactform.exitbut.Visible = True
        ' contactNumbox is 1-based and cindex is 0-based, so box "3" opens slot 2.
        If Val(contactNumbox.Text) > 0 Then
            contactform.cindex = Val(contactNumbox.Text) - 1
        Else
            contactform.cindex = 0
            ' Slot 0 counts as empty when fax, phone and mobile all evaluate to 0 and the email
            ' has no "@" past its first character (InStr returns 0 or 1). It is then seeded from
            ' the form's boxes.
            If Val(contactaray0.cLine0(0).cfax0) = 0 And Val(contactaray0.cLine0(0).cph0) = 0 And Val(contactaray0.cLine0(0).cMOB0) = 0 And InStr(contactaray0.cLine0(0).cemail0, "@") < 2 Then

                contactaray0.cLine0(0).contactname0 = Trim(contactBox.Text)
                contactaray0.cLine0(0).cph0 = Trim(PhBox.Text)
                contactaray0.cLine0(0).cfax0 = Trim(FaxBox.Text)
                contactaray0.cLine0(0).cMOB0 = Trim(MobBox.Text)
                contactaray0.cLine0(0).cemail0 = Trim(custrec0.email0)


            End If
        End If

        ' conpos records which control opened the dialog: 1 for contact number or label (the
        ' default), 2 name, 3 phone, 4 fax, 5 mobile, 6 email.
        conpos = 1
        If UCase(sender.name.ToString) = "CONTACTNUMBOX" Or UCase(sender.name.ToString) = "CONTACTLABEL" Then conpos = 1
        If UCase(sender.name.ToString) = "CONTACTBOX" Then conpos = 2
        If UCase(sender.name.ToString) = "PHBOX" Then conpos = 3
        If UCase(sender.name.ToString) = "FAXBOX" Then conpos = 4
        If UCase(sender.name.ToString) = "MOBBOX" Then conpos = 5
        If UCase(sender.name.ToString) = "EMAILBOX" Then conpos = 6
        contactform.ShowDialog()
        Dim s As Integer
        ' The slot chosen in the dialog is copied back into the form boxes and into the order's
        ' email.
        s = contactform.cindex
        contactBox.Text = Trim(contactaray0.cLine0(s).contactname0)
        contactNumbox.Text = (s + 1).ToString
        PhBox.Text = Trim(contactaray0.cLine0(s).cph0)
        FaxBox.Text = Trim(contactaray0.cLine0(s).cfax0)
        MobBox.Text = Trim(contactaray0.cLine0(s).cMOB0)

        IvTopRec0.emailIv0 = contactaray0.cLine0(s).cemail0
        ' The customer record for this account is loaded into custrec0. If its stored contact
        ' number matches the one now shown, the edited boxes are written to it. Otherwise it is
        ' refreshed from its own stored slot.
        Dim FILENAME1 As String = "SNamedata.bw3"
        loadone(FILENAME1, 0, Val(IvTopRec0.Actnum0), 10, custln)
        If Val(custrec0.contactNum0) = Val(contactNumbox.Text) Then

            custrec0.contactNum0 = contactNumbox.Text
            custrec0.contact0 = Trim(contactBox.Text) + " "
            custrec0.ph0 = Trim(PhBox.Text) + " "
            custrec0.fax0 = Trim(FaxBox.Text) + " "
            custrec0.MOB0 = Trim(MobBox.Text) + " "
            custrec0.email0 = LCase(Trim(contactaray0.cLine0(s).cemail0)) + " "
        Else
            Dim scont As Integer
            scont = Val(custrec0.contactNum0) - 1
            ' A blank contactNum0 gives -1, which is clamped to slot 0 and stored as "1".
            If scont < 0 Then
                scont = 0
                custrec0.contactNum0 = (scont + 1).ToString
            End If
            custrec0.contact0 = Trim(contactaray0.cLine0(scont).contactname0) + " "
            custrec0.ph0 = Trim(contactaray0.cLine0(scont).cph0) + " "
            custrec0.fax0 = Trim(contactaray0.cLine0(scont).cfax0) + " "
            custrec0.MOB0 = Trim(contactaray0.cLine0(scont).cMOB0) + " "
            custrec0.email0 = LCase(Trim(contactaray0.cLine0(scont).cemail0)) + " "
        End If
        ' The first of slots 0..4 whose ctag0 is "1" overrides both branches above, so a tagged
        ' contact always becomes the customer's main contact.
        Dim I As Integer = 0
        For I = 0 To 4
            If contactaray0.cLine0(I).ctag0 = "1" Then
                custrec0.contactNum0 = (I + 1).ToString
                custrec0.contact0 = Trim(contactaray0.cLine0(I).contactname0) + " "
                custrec0.ph0 = Trim(contactaray0.cLine0(I).cph0) + " "
                custrec0.fax0 = Trim(contactaray0.cLine0(I).cfax0) + " "
                custrec0.MOB0 = Trim(contactaray0.cLine0(I).cMOB0) + " "
                custrec0.email0 = LCase(Trim(contactaray0.cLine0(I).cemail0)) + " "
                Exit For
            End If
        Next
        ' This local FILENAME shadows the form-level FILENAME for the rest of the method. Both
        ' files are written at the same account number.
        Dim FILENAME As String = "SNamedata.bw3"
        saveone(FILENAME, 0, Val(IvTopRec0.Actnum0), 10, custln)

        FILENAME = "SNamecont.bw1" 'saving name file
        saveone(FILENAME, 0, Val(IvTopRec0.Actnum0), 13, 750)

        addBox.Focus()
        addBox.SelectAll()

    End Sub

    ''' <summary>
    ''' The Up and Down buttons pass their key string, PartsList and Timer1 to keyRepeat.
    ''' </summary>
    Private Sub upBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseDown

        Call keyRepeat("{UP}", PartsList, Timer1)


    End Sub

    Private Sub DnBut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DnBut.MouseDown

        Call keyRepeat("{DOWN}", PartsList, Timer1)


    End Sub

    ''' <summary>
    ''' Status "P" blocks colour changes once InvMode is nonzero. Otherwise the panel opens for the
    ''' current Row, previewing its colour. A blank spare0 evaluates to index 0 of colorbut.
    ''' </summary>
    Private Sub colbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colbut.Click
        If InvMode = 0 Then
            editBut_Click(sender, e)
            sender.focus()
        End If
        If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
            Beep()
            Exit Sub
        End If
        colorLable.Text = "Line No. " & Row & " Colour"
        colPanel.Visible = True
        partbox(Row).ForeColor = colorbut(Val(ivlist0(Row).spare0))

    End Sub

    Private Sub colorexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        colPanel.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on uncheck, so only the newly checked box acts. Its Tag becomes
    ''' the line's colour index in spare0 before the panel closes.
    ''' </summary>
    Private Sub blkbut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blkbut.CheckedChanged, c1Ck.CheckedChanged, C0Ck.CheckedChanged, C2Ck.CheckedChanged, C8Ck.CheckedChanged, C7Ck.CheckedChanged, C6Ck.CheckedChanged, C5Ck.CheckedChanged, C4Ck.CheckedChanged, C3Ck.CheckedChanged
        If sender.checked = True Then
            ivlist0(Row).spare0 = sender.tag.ToString
            colPanel.Visible = False
            partbox(Row).ForeColor = colorbut(Val(ivlist0(Row).spare0))
        End If
    End Sub

End Class
