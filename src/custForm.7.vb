' Filters the supplier records into a working list, custtemparay0, which the form's buttons read
' by ListView position, and then acts on the picked record: managing its documents, starting or
' filling an order, listing its orders or emailing it. finddatasub copies either the full array or
' the previous result into findaray0 and refills custtemparay0 and custtempendi according to
' CUSTfindList. GetDataStringf supplies the text that the search modes match against, built from
' the ticked field boxes. Each button handler maps the focused ListView item to
' custtemparay0(index + 1), reads custnum0 as the record number and loads that record before
' acting. The key handlers send Enter, the arrow keys, Escape and F1 to the same click handlers.
Partial Public Class custForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills custtemparay0 from index 1 and leaves custtempendi as the count kept. Every mode
    ''' drops records whose employTag0 is "E", and drops records with a nonzero deActive0 only while
    ''' DeactivateCK is ticked. A CUSTfindList value with no block here, such as 4, leaves the list
    ''' and custtempendi unchanged.
    ''' </summary>
    Public Sub finddatasub()
        Dim m, st As Integer
        ' With subfind 0 the find scans the whole supplier list from record 2 (record 1 is not a
        ' supplier); otherwise it narrows the list left by the previous find, which starts at 1.
        ' m is the last index scanned in either case.
        If subfind = 0 Then
            m = custendi
            st = 2
            ReDim findaray0(m)
            findaray0 = custaray0
        Else
            m = custtempendi
            st = 1
            ReDim findaray0(m)
            ' findaray0 now names the custtemparay0 array itself, and the loops below write into
            ' it while reading it. With st = 1 and custtempendi starting at 0, each write goes to
            ' an index no higher than I, so every entry is read before any write can reach it.
            findaray0 = custtemparay0
        End If

        If CUSTfindList = 0 Then
            custtempendi = 0 'first
            toplabel.Text = "SELECT SUPPLIER "
            exitbut.Text = "E&xit"
            exitbut.BackColor = Color.Transparent
            ' The filtered list is filled from index 1 up to custtempendi, which the buttons read
            ' as ListView index + 1.
            For I = st To m
                ' Val treats a blank or non-numeric deActive0 as 0, so such records count as
                ' active.
                If Val(findaray0(I).deActive0) = 0 Or DeactivateCK.Checked = False Then
                    If Trim(findaray0(I).name0) <> "" And findaray0(I).employTag0 <> "E" Then
                        custtempendi = custtempendi + 1
                        custtemparay0(custtempendi) = findaray0(I)
                    End If
                End If
            Next
        End If
        If CUSTfindList = 1 Then  'this checks letter and text
            custtempendi = 0
            toplabel.Text = "FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.Coral
            For I = st To m
                If Val(findaray0(I).deActive0) = 0 Or DeactivateCK.Checked = False Then
                    ' The record is kept when the upper-cased first letter of its name appears
                    ' anywhere in FindLett. For example, FindLett "ABC" keeps names starting with
                    ' a, b or c in either case.
                    If InStr(FindLett, UCase(Mid(findaray0(I).name0, 1, 1))) > 0 And findaray0(I).employTag0 <> "E" Then
                        ' The checked fields are joined into one string, so a match can span the
                        ' end of one field and the start of the next. FindText is compared as it
                        ' stands against the upper-cased text.
                        If InStr(UCase(GetDataStringf(I)), FindText) > 0 Then  'runs a function to check what to compare
                            custtempendi = custtempendi + 1
                            custtemparay0(custtempendi) = findaray0(I)
                        End If
                    End If
                End If
            Next
        End If

        If CUSTfindList = 2 Then   ' this checks text and not letter
            custtempendi = 0
            toplabel.Text = "FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.OrangeRed
            For I = st To m
                If Val(findaray0(I).deActive0) = 0 Or DeactivateCK.Checked = False Then
                    If Trim(findaray0(I).name0) <> "" And findaray0(I).employTag0 <> "E" Then
                        If InStr(UCase(GetDataStringf(I)), FindText) > 0 Then    'runs a function to check what to compare
                            custtempendi = custtempendi + 1
                            custtemparay0(custtempendi) = findaray0(I)
                        End If
                    End If
                End If
            Next
        End If

        If CUSTfindList = 3 Then 'letter not text
            custtempendi = 0
            toplabel.Text = "FIND MODE"
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.OrangeRed
            For I = st To m
                If Val(findaray0(I).deActive0) = 0 Or DeactivateCK.Checked = False Then
                    If InStr(FindLett, UCase(Mid(findaray0(I).name0, 1, 1))) > 0 And findaray0(I).employTag0 <> "E" Then
                        custtempendi = custtempendi + 1
                        custtemparay0(custtempendi) = findaray0(I)
                    End If
                End If
            Next
        End If


        ' Unlike the other find modes, this one leaves toplabel as it was last set.
        If CUSTfindList = 5 Then   ' this checks reward superstore
            custtempendi = 0
            exitbut.Text = "E&xit Find"
            exitbut.BackColor = Color.OrangeRed
            For I = st To m
                If Val(findaray0(I).deActive0) = 0 Or DeactivateCK.Checked = False Then
                    ' Keeps only records whose pointYN0 is "1" after trimming.
                    If Trim(findaray0(I).name0) <> "" And findaray0(I).employTag0 <> "E" And Trim(findaray0(I).pointYN0) = "1" Then
                        custtempendi = custtempendi + 1
                        custtemparay0(custtempendi) = findaray0(I)
                    End If
                End If
            Next
        End If


    End Sub
    Function GetDataStringf(ByVal I As Integer) As String
        '----------gets the data fields that are checked--------
        GetDataStringf = "" '-------------for find-----------
        If FirstCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).first0
        End If
        If NameCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).name0
        End If
        If AddCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).add0
        End If
        If AddCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).Dadd0
        End If
        If cityCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).city0
        End If
        If cityCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).Dcity0
        End If
        If PostCk.Checked = True Then
            ' The postcode is padded with spaces and then cut to the length of FindText, so only
            ' its start can match. For example, with FindText "AB1", post0 "AB12 3CD" adds "AB1",
            ' which matches as a prefix.
            GetDataStringf = GetDataStringf & Mid(findaray0(I).post0 & Space(50), 1, Len(FindText))
        End If
        If PostCk.Checked = True Then
            GetDataStringf = GetDataStringf & Mid(findaray0(I).Dpost0 & Space(50), 1, Len(FindText))
        End If
        If PhCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).ph0
        End If
        If ContactCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).contact0
        End If
        If SpareCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).spare10
        End If
        If CodeCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).code0
        End If
        If MobCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).MOB0
        End If
        If EmailCk.Checked = True Then
            GetDataStringf = GetDataStringf & findaray0(I).email0
        End If
    End Function
    ''' <summary>
    ''' Enter runs the find, Down moves to the letter box and Up moves to the previous control in
    ''' tab order. SuppressKeyPress stops each of these keys from also reaching the text box.
    ''' </summary>
    Private Sub findTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles findTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            findOkBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            findLetBox.Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(DirectCast(sender, Control), False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub findLetBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles findLetBox.KeyDown
        If e.KeyData = Keys.Enter Then
            findOkBut_Click(Nothing, Nothing)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            ' Moves forward through tab-stop controls, including nested ones, and wraps from the
            ' last control back to the first.
            Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(DirectCast(sender, Control), False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub


    ''' <summary>
    ''' Escape first closes the new-order panel, then the find panel, and otherwise exits the form.
    ''' The Exit Sub after the first case keeps the second Escape block from also firing on the same
    ''' key press.
    ''' </summary>
    Private Sub custForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape And newIvPanel.Visible = True Then
            ExitNewBut_Click(0, e)
            e.SuppressKeyPress = True
            Exit Sub
        End If

        If e.KeyData = Keys.Escape Then
            If findPanel.Visible = True Then
                FindExitBut_Click(0, e)
                e.SuppressKeyPress = True
            Else
                texitbut_Click(0, e)
                e.SuppressKeyPress = True
            End If
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub DocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocBut.Click
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        Else
            ' Timer1 is re-enabled only at the end of this handler, so the early exits for a bad
            ' selection or a zero record number return with it still off.
            Timer1.Enabled = False
        End If
        custlist.Select()
        ' custlist.Select gives the list focus before FocusedItem is read. The check below rejects
        ' a focused item that is not selected, and also rejects multiple selections.
        custlistindex = custlist.FocusedItem.Index
        If custlist.Items(custlistindex).Selected = False Or custlist.SelectedIndices.Count > 1 Then
            MsgBox("Record is not selected or More than one was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' ListView index 0 corresponds to custtemparay0(1), because finddatasub fills the list
        ' from 1.
        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' Val returns 0 for a blank or non-numeric custnum0, and such an entry is refused.
        If custrecnum = 0 Then Beep() : Exit Sub

        RecentListAadd() 'load recent list
        docmanform.listNameLabel.Text = "For " & custtemparay0(custlistnum).name0
        custlist.Focus()
        Me.Visible = False
        DocManType = 0 'customer file type
        docmanform.returnform = 0 'lets me know where to come back to if used with openorderform
        ' ShowDialog blocks until the document form closes, which is why this form is hidden
        ' before the call and shown again after it.
        docmanform.ShowDialog()
        Me.Visible = True 'back from form
        Me.Activate()
        Me.BringToFront()

        ' The list entry takes custrec0's doc0 after the dialog closes, so the list shows whatever
        ' the document form left in custrec0.
        custtemparay0(custlistnum).doc0 = custrec0.doc0 'set colour back after form

        Timer1.Enabled = True 'do not use until resetting custform
    End Sub

    Private Sub Selectbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectbut.Click
        custlist.Select()
        Dim s As Integer
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        Else
            Timer1.Enabled = False
        End If
        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus." & vbCr & _
                   "Please Click and Highlight the Last Supplier Even if it looks ok.", MsgBoxStyle.Critical, "Order list ")
            Exit Sub
        End If
        If custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        custlistnum = custlistindex + 1
        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' A zero record number resets custrecnum to 1 before leaving.
        If custrecnum = 0 Then custrecnum = 1 : Beep() : Exit Sub
        loaddate()
        ' Record 1 is taken from custaray0 in memory rather than read from the data file. Both
        ' branches start with an empty contact array of five lines, indices 0 to 4.
        If custrecnum = 1 Then
            custrec0 = custaray0(1)
            contactaray0.cLine0 = New contactline(4) {}
        Else

            loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
            contactaray0.cLine0 = New contactline(4) {}
            loadone("SNamecont.bw1", 0, custrecnum, 13, 750)

        End If
        RecentListAadd() 'load recent list

        ' List types 1 and 4 start a new order by opening newIvPanel and locking the list. Type 2
        ' copies the supplier into the current order header IvTopRec0. Type 3 only closes the
        ' form.
        If custlisttype = 1 Or custlisttype = 4 Then
            jobbox.Select()
            ' A LINK0 above 1 names a linked account, whose record is read and then checked
            ' through CHECKcust0. If the link is not a valid supplier, the handler leaves before
            ' the new-order panel opens.
            If Val(custrec0.LINK0) > 1 Then
                loadone("SNamedata.bw3", 0, Val(custrec0.LINK0), 9, custln)

                If UCase(Trim(CHECKcust0.name0)) = "* DELETED *" Or UCase(Trim(CHECKcust0.name0)) = "* NO NAME *" Or Trim(CHECKcust0.name0) = "" Then
                    MsgBox("The Supplier you have linked to is not a valid Supplier", MsgBoxStyle.Critical, "SUPPLIER LINK")
                    Exit Sub
                End If
                MsgBox("THIS ACCOUNT IS LINKED TO : " & Trim(custrec0.LINK0) & vbCr _
            & Trim(CHECKcust0.name0) & " " & Trim(CHECKcust0.first0) & vbCr _
             & Trim(CHECKcust0.contact0) & vbCr _
            & Trim(CHECKcust0.add0) & vbCr & Trim(CHECKcust0.city0) & " " & Trim(CHECKcust0.post0), MsgBoxStyle.Information, "NOW LINKED")
            End If

            loadone("SNameMemo.bw1", 0, custrecnum, 11, 256)
            ' The memo pops up only when its text starts with "*".
            If Mid(memo0.TextMemo0, 1, 1) = "*" Then
                MsgBox(memo0.TextMemo0, , "Suppliers Memo")
            End If

            DatePicker.Value = Now
            newIvPanel.Visible = True
            listPanel.Enabled = False
            toppanel.Enabled = False
            custlist.Enabled = False
            jobLabel.Text = "Job Number"
            ' When TaxBeforMarkup0 is 1, the tax box is enabled and prefilled with the firm's own
            ' tax number. Otherwise it is disabled and set to a single space.
            If Val(AllSetup0.TaxBeforMarkup0) = 1 Then
                STaxBox.Enabled = True
                STaxBox.Text = Trim(AllSetup0.MySTaxNum0)
            Else
                STaxBox.Enabled = False
                STaxBox.Text = " "
            End If

            Code1Label.Text = Trim(AllSetup0.OrdCodeName0)
            Spare1Label.Text = Trim(AllSetup0.OrdSpareName0)
            Spare1Box.Text = Trim(custrec0.spare10)
            code1Box.Text = Trim(custrec0.code0)
            ' A user number below 1 is forced to "01", so the combo index, which is the user
            ' number minus 1, is never negative. For example, "03" selects the third entry.
            If Val(pinSetup0.user0) < 1 Then pinSetup0.user0 = "01"
            salesCombo.SelectedIndex = Val(pinSetup0.user0) - 1
            jobbox.Select()
            Exit Sub
        End If
        If custlisttype = 2 Then
            IvTopRec0.printStat0 = "0"
            ' The prompt appears only when the order's account changes. No is the default button,
            ' and a Yes stores the creation date as year, month and day joined together.
            If Val(IvTopRec0.Actnum0) <> custrecnum Then
                If MsgBox(" Do You wish to set the Creation Date to todays date?" & vbCr, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Change Creation Date") = MsgBoxResult.Yes Then IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0
            End If

            IvTopRec0.Actnum0 = custrecnum.ToString
            IvTopRec0.LinkedActnum0 = custrec0.LINK0
            IvTopRec0.name0 = custrec0.name0
            IvTopRec0.first0 = custrec0.first0
            IvTopRec0.add0 = custrec0.add0
            IvTopRec0.city0 = custrec0.city0
            IvTopRec0.post0 = custrec0.post0
            IvTopRec0.Dadd0 = custrec0.Dadd0
            IvTopRec0.Dcity0 = custrec0.Dcity0
            IvTopRec0.Dpost0 = custrec0.Dpost0
            IvTopRec0.add2tag0 = custrec0.add2Tag0 'email
            IvTopRec0.spare10 = custrec0.spare10
            IvTopRec0.code0 = custrec0.code0
            IvTopRec0.sentEmail0 = "0"

            getInvoiceContactF(0) 'gets contact details for invoice

            ' The terms are stored as two digits, so "7" becomes "07".
            IvTopRec0.term0 = Format(Val(custrec0.term0), "00")
            IvTopRec0.rate0 = custrec0.rate0
            IvTopRec0.md0 = custrec0.md0
            IvTopRec0.taxnum0 = custrec0.taxnum0

            ' The record is read again from the file before the last-order fields are set and
            ' saved. Only lastinv0 and lastdate0 are changed on disk, with the date written as
            ' day-month-year.
            loadone("SNamedata.bw3", 0, custrecnum, 10, custln) 'resets last invoice and date

            custrec0.lastinv0 = Pre & InvNumber.ToString
            custrec0.lastdate0 = dateday0 & "-" & datemonth0 & "-" & dateyear0


            saveone("SNamedata.bw3", 0, custrecnum, 10, custln)

            ' The order form is shown without blocking and this form is hidden. Because type 2 has
            ' no Exit Sub, the check for type 3 below still runs and is false.
            ordTopForm.Show()
            Me.Hide()
        End If

        If custlisttype = 3 Then ' account file
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub listbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listbut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        custlistindex = custlist.FocusedItem.Index
        If custlist.Items(custlistindex).Selected = False Or custlist.SelectedIndices.Count > 1 Then
            MsgBox("Record is not selected or More than one was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        custlistnum = custlistindex + 1

        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' A zero record number resets custrecnum to 1 before leaving.
        If custrecnum = 0 Then custrecnum = 1 : Beep() : Exit Sub

        loadone("SNamedata.bw3", 0, custrecnum, 10, custln)

        RecentListAadd() 'load recent list

        ' The record number is placed into listForm's title, and its filters are preset to list
        ' this account's orders from the entered book.
        listreturn = 2
        listForm.Show()

        listForm.FindTopLabel.Text = "List Orders For Account " & custrecnum.ToString
        toptext = "Found Orders For Account " & custrecnum.ToString
        listForm.newIvListPanel.Visible = True
        listForm.PayAllCk.Checked = True
        listForm.FormAllCk.Checked = True
        listForm.SalesCk.Checked = True
        listForm.findBox.Text = ""
        listForm.listPanel.Enabled = False
        listForm.totalPanel.Enabled = False
        listForm.toppanel.Enabled = False
        listForm.Listall.Enabled = False
        listForm.LoadingLabel.Visible = False
        ' A blank book prefix, or one starting with character code 0, falls back to ordprefix0,
        ' and if that is also blank, both become "A". OrElse makes sure Asc, which raises an error
        ' on an empty string, is only reached for non-blank text.
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then CompSetup0.ordprelist0 = CompSetup0.ordprefix0
        If Trim(CompSetup0.ordprelist0) = "" OrElse Asc(CompSetup0.ordprelist0) = 0 Then CompSetup0.ordprelist0 = "A" : CompSetup0.ordprefix0 = "A"
        listForm.bookBox.Text = CompSetup0.ordprelist0

        listForm.BookAllCk.Checked = False
        listForm.CurrentBkCk.Checked = False
        listForm.EnteredBkCk.Checked = True
        listForm.bookBox.Enabled = True
        Me.Hide()
    End Sub

    Private Sub Emailbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Emailbut.Click
        custlist.Select()
        If custlist.Items.Count < 1 Then
            Beep()
            Exit Sub
        End If
        custlistindex = custlist.FocusedItem.Index
        If custlist.FocusedItem.Selected = False Then
            MsgBox("The Last Supplier Clicked was not Highlighted with Focus." & vbCr & _
                   "Please Click and Highlight the Last Supplier Even if it looks ok.", MsgBoxStyle.Critical, "Order list ")
            Exit Sub
        End If
        If custlist.SelectedIndices.Count > 1 Then
            MsgBox("More than one Supplier was selected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        custlistnum = custlistindex + 1

        custrecnum = Val(custtemparay0(custlistnum).custnum0)
        ' Unlike the other buttons, a zero record number here falls back to record 1 and the
        ' handler carries on to load and email it.
        If custrecnum = 0 Then custrecnum = 1
        loadone("SNamedata.bw3", 0, custrecnum, 10, custln)

        RecentListAadd() 'load recent list

        EmailCust() 'send email
        custlist.Focus()
    End Sub

End Class
