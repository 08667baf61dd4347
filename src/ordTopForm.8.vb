' Moves one order header between the shared record IvTopRec0 and the form's controls, and fills
' the on-screen columns for a single order line from ivlist0. fillOrderBoxs copies the record into
' the boxes and fillOrderRecToSave copies the boxes back, and both call InvReTotal first so the
' totals they use are current. The flag checkstop is set to 1 while the address combo and status
' checkboxes are changed from code, and set back to 0 afterwards, which marks those changes as
' coming from loading rather than from the user. TopPanelEnabled switches the same header controls
' between editable and locked. calcBotLine works out one line's displayed cost and retotals only
' when a different row is handled.
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A tf of True makes the header editable. Text boxes turn read-only rather than disabled, so
    ''' they stay readable, while the combo, status panel and checkboxes are disabled outright.
    ''' </summary>
    Public Sub TopPanelEnabled(ByVal tf As Boolean)
        namebox.ReadOnly = Not (tf)
        firstBox.ReadOnly = Not (tf)
        contactBox.ReadOnly = Not (tf)
        addBox.ReadOnly = Not (tf)
        CityBox.ReadOnly = Not (tf)
        PostBox.ReadOnly = Not (tf)
        PhBox.ReadOnly = Not (tf)
        FaxBox.ReadOnly = Not (tf)
        MobBox.ReadOnly = Not (tf)
        STaxBox.ReadOnly = Not (tf)
        OrdBox.ReadOnly = Not (tf)
        jobBox.ReadOnly = Not (tf)
        SpareBox.ReadOnly = Not (tf)
        CodeBox.ReadOnly = Not (tf)
        DayBox.ReadOnly = Not (tf)
        MonBox.ReadOnly = Not (tf)
        YearBox.ReadOnly = Not (tf)
        CrDateBox.ReadOnly = Not (tf)
        AgeBox.ReadOnly = Not (tf)
        TermBox.ReadOnly = Not (tf)
        AddressCombo.Enabled = tf
        StaffBox.ReadOnly = Not (tf)
        StatPanel.Enabled = tf
        YesEmailedCk.Enabled = tf
        YesPrintedCk.Enabled = tf
    End Sub
    Private Sub fillOrderBoxs()
        'get total done in calc same as print stuff
        InvReTotal()

        Try
            ' A positive linked account number is shown in brackets before the account number. If
            ' the name lookup in custaray0 throws, a message appears and the label falls back to
            ' the bare account number.
            If Val(IvTopRec0.LinkedActnum0) > 0 Then
                toplabel.Text = "(" & Trim(IvTopRec0.LinkedActnum0) & ") " & Trim(IvTopRec0.Actnum0) & " " & Trim(custaray0(Val(IvTopRec0.Actnum0)).name0)
            Else
                toplabel.Text = Trim(IvTopRec0.Actnum0) & " " & Trim(custaray0(Val(IvTopRec0.Actnum0)).name0)

            End If
        Catch ex As Exception
            MsgBox("No Supplier was found for this Supplier Number", MsgBoxStyle.Exclamation)
            toplabel.Text = Trim(IvTopRec0.Actnum0)
        End Try
        invnumLabel.Text = IvTopRec0.IPre0 & Val(IvTopRec0.recordnum0).ToString
        namebox.Text = Trim(IvTopRec0.name0)
        firstBox.Text = Trim(IvTopRec0.first0)
        ' An add2tag0 of 0 selects the main address fields, and any other value selects the D
        ' (second) set. The same tag is written back by fillOrderRecToSave from the combo index.
        If Val(IvTopRec0.add2tag0) = 0 Then
            checkstop = 1
            AddressCombo.SelectedIndex = 0
            checkstop = 0
            addBox.Text = Trim(IvTopRec0.add0)
            CityBox.Text = Trim(IvTopRec0.city0)
            PostBox.Text = Trim(IvTopRec0.post0) 'so tot line will follow
        Else
            checkstop = 1
            AddressCombo.SelectedIndex = 1
            checkstop = 0
            addBox.Text = Trim(IvTopRec0.Dadd0)
            CityBox.Text = Trim(IvTopRec0.Dcity0)
            PostBox.Text = Trim(IvTopRec0.Dpost0) 'so tot line will follow
        End If
        contactNumbox.Text = IvTopRec0.contactnum0
        contactBox.Text = Trim(IvTopRec0.contact0)
        PhBox.Text = Trim(IvTopRec0.ph0)
        FaxBox.Text = Trim(IvTopRec0.fax0)
        MobBox.Text = Trim(IvTopRec0.MOB0)
        ' The tax number is shown only when TaxBeforMarkup0 is 1. Otherwise the box is disabled
        ' and holds a single space, and that space is saved back as the tax number.
        If Val(AllSetup0.TaxBeforMarkup0) = 1 Then
            STaxBox.Enabled = True
            STaxBox.Text = Trim(IvTopRec0.taxnum0)
        Else
            STaxBox.Enabled = False
            STaxBox.Text = " "
        End If
        OrdBox.Text = Trim(IvTopRec0.order0)
        jobBox.Text = Trim(IvTopRec0.job0)
        SpareBox.Text = Trim(IvTopRec0.spare10)
        CodeBox.Text = Trim(IvTopRec0.code0)
        DayBox.Text = Trim(IvTopRec0.IDay0)
        MonBox.Text = Trim(IvTopRec0.IMonth0)
        YearBox.Text = Trim(IvTopRec0.IYear0)
        ' crdate0 is stored as yyyymmdd and displayed as dd-mm-yyyy. The save routine reverses
        ' this by taking characters 7-10, 4-5 and 1-2.
        CrDateBox.Text = Mid(Trim(IvTopRec0.crdate0), 7, 2) & "-" & Mid(Trim(IvTopRec0.crdate0), 5, 2) & "-" & Mid(Trim(IvTopRec0.crdate0), 1, 4)
        AgeBox.Text = Trim(IvTopRec0.md0)
        TermBox.Text = Trim(IvTopRec0.term0)
        StaffBox.Text = Trim(IvTopRec0.Staff0)
        ' The staff number indexes User0. A blank box gives Val of 0 and so reads entry 0.
        salespL.Text = "Staff = " & Trim(User0(Val(StaffBox.Text)).username0)
        ' A printStat0 of "1" means printed and a sentEmail0 of "2" means emailed, which are the
        ' same codes fillOrderRecToSave writes.
        If Val(IvTopRec0.printStat0) = 1 Then YesPrintedCk.Checked = True Else YesPrintedCk.Checked = False
        If Val(IvTopRec0.sentEmail0) = 2 Then YesEmailedCk.Checked = True Else YesEmailedCk.Checked = False
        ' Each status letter ticks its checkbox and sets the label text. checkstop stays at 1
        ' across all six tests and is cleared only after the label is set. A letter outside these
        ' six leaves statName at whatever it held before.
        If IvTopRec0.Stat0 = "P" Then checkstop = 1 : FilledCk.Checked = True : statName = "Finalised Order"
        If IvTopRec0.Stat0 = "D" Then checkstop = 1 : SuppCk.Checked = True : statName = "Supplied Order"
        If IvTopRec0.Stat0 = "N" Then checkstop = 1 : OrdCk.Checked = True : statName = "ORDER"
        If IvTopRec0.Stat0 = "R" Then checkstop = 1 : ReturnCk.Checked = True : statName = "Returned Goods"
        If IvTopRec0.Stat0 = "C" Then checkstop = 1 : RetDoneCk.Checked = True : statName = "Credit Received"
        If IvTopRec0.Stat0 = "Q" Then checkstop = 1 : PAck.Checked = True : statName = "Price & Availability"
        TypeLabel.Text = statName
        checkstop = 0
        'highlight docyment button
        invBotPanel.AutoScrollPosition = New Drawing.Point(0, 0)

        If IvTopRec0.doctag0 = "1" Then invDocVBut.BackColor = Drawing.Color.DeepSkyBlue Else invDocVBut.BackColor = Drawing.Color.Transparent
        If IvTopRec0.doctag0 = "1" Then InvDocBut.BackColor = Drawing.Color.DeepSkyBlue Else InvDocBut.BackColor = Drawing.Color.Transparent
        custrecnum = Val(IvTopRec0.Actnum0)
        ' custrec0, which the following lines test, is read right after this load for account
        ' custrecnum.
        rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        If custrec0.doc0 = "1" Then AccDocBut.BackColor = Drawing.Color.DeepSkyBlue Else AccDocBut.BackColor = Drawing.Color.Transparent
        ' The email buttons turn green only if the customer email or the order email holds an '@'
        ' after its first character.
        If InStr(custrec0.email0, "@") > 1 Or InStr(IvTopRec0.emailIv0, "@") > 1 Then
            emailsaveBut.BackColor = Drawing.Color.LawnGreen
            EmailBut.BackColor = Drawing.Color.LawnGreen
            CEmailBut.BackColor = Drawing.Color.LawnGreen
        Else
            emailsaveBut.BackColor = Drawing.Color.Transparent
            EmailBut.BackColor = Drawing.Color.Transparent
            CEmailBut.BackColor = Drawing.Color.Transparent
        End If
        ' Account numbers 0 and 1 never show an account label.
        If custrecnum > 1 And Trim(custrec0.credact0) <> "" Then ActLable.Text = "Account = " & custrec0.credact0 Else ActLable.Text = ""

    End Sub
    ''' <summary>
    ''' Builds the record to save from the boxes. Most text fields get one trailing space appended,
    ''' but the day, month, year and md0 fields do not.
    ''' </summary>
    Private Sub fillOrderRecToSave()
        InvReTotal()
        IvTopRec0.name0 = BCaseF(Trim(namebox.Text), 0, 0) & " "
        ' A blank name falls back to the supplier name from custaray0, and the box is updated to
        ' match.
        If Trim(IvTopRec0.name0) = "" Then IvTopRec0.name0 = custaray0(Val(IvTopRec0.Actnum0)).name0 : namebox.Text = Trim(IvTopRec0.name0)
        IvTopRec0.first0 = BCaseF(Trim(firstBox.Text), 0, 0) & " "
        IvTopRec0.contact0 = BCaseF(Trim(contactBox.Text), 0, 0) & " "
        If AddressCombo.SelectedIndex = 0 Then
            IvTopRec0.add2tag0 = "0"
            IvTopRec0.add0 = BCaseF(Trim(addBox.Text), 0, 0) & " "
            IvTopRec0.city0 = BCaseF(Trim(CityBox.Text), 0, 0) & " "
            IvTopRec0.post0 = Trim(PostBox.Text) & " " 'so tot line will follow
        Else
            IvTopRec0.add2tag0 = "1"
            IvTopRec0.Dadd0 = BCaseF(Trim(addBox.Text), 0, 0) & " "
            IvTopRec0.Dcity0 = BCaseF(Trim(CityBox.Text), 0, 0) & " "
            IvTopRec0.Dpost0 = Trim(PostBox.Text) & " " 'so tot line will follow
        End If
        IvTopRec0.ph0 = Trim(PhBox.Text) & " "
        IvTopRec0.fax0 = Trim(FaxBox.Text) & " "
        IvTopRec0.MOB0 = Trim(MobBox.Text) & " "
        IvTopRec0.taxnum0 = Trim(STaxBox.Text) & " "
        IvTopRec0.order0 = Trim(OrdBox.Text) & " "
        IvTopRec0.job0 = Trim(jobBox.Text) & " "
        IvTopRec0.spare10 = Trim(SpareBox.Text) & " "
        IvTopRec0.code0 = Trim(CodeBox.Text) & " "
        IvTopRec0.IDay0 = Trim(DayBox.Text)
        IvTopRec0.IMonth0 = Trim(MonBox.Text)
        IvTopRec0.IYear0 = Trim(YearBox.Text)
        IvTopRec0.crdate0 = Mid(Trim(CrDateBox.Text), 7, 4) & Mid(Trim(CrDateBox.Text), 4, 2) & Mid(Trim(CrDateBox.Text), 1, 2)
        IvTopRec0.md0 = Trim(AgeBox.Text)
        ' The term is saved as two digits, so "7" becomes "07" and non-numeric text becomes "00".
        IvTopRec0.term0 = Format(Val(TermBox.Text), "00")
        IvTopRec0.Staff0 = Trim(StaffBox.Text) & " "
        IvTopRec0.contactnum0 = contactNumbox.Text
        ' When Oround0 is 1, the total is rounded to the nearest 0.05 using its last cent digit.
        ' For example, 12.32 gives 0.02 and becomes 12.30, 12.37 gives 0.07 and becomes 12.35, and
        ' 12.38 gives 0.08 and becomes 12.40.
        If Val(CompSetup0.Oround0) = 1 Then
            IvTopRec0.invTotal0 = Format(totsell, "0.00")

            tot = CDec(Val(IvTopRec0.invTotal0))
            Dim rou As Decimal = CDec(Val(Microsoft.VisualBasic.Right(IvTopRec0.invTotal0, 1)) / 100)
            If CDbl(rou) < 0.03 Then tot = tot - rou
            If CDbl(rou) > 0.02 And CDbl(rou) < 0.08 Then tot = CDbl(tot - rou) + 0.05
            If CDbl(rou) > 0.07 Then tot = CDbl(tot - rou) + 0.1
            IvTopRec0.invTotal0 = Format(tot, "0.00")
        Else
            IvTopRec0.invTotal0 = Format(totsell, "0.00")
        End If

        IvTopRec0.PartPaid0 = Format(Val(IvTopRec0.PartPaid0), "0.00")


        IvTopRec0.LabourTot0 = Format(labourcost, "0.00")
        IvTopRec0.invtaxtot0 = Format(totTax, CF)

        IvTopRec0.ProfitXTaxTot0 = Format(totlabour, "0.00")
        ' Every save clears the lock tag.
        IvTopRec0.locktag0 = "0"

        If YesPrintedCk.Checked Then IvTopRec0.printStat0 = "1" Else IvTopRec0.printStat0 = "0"
        If YesEmailedCk.Checked Then IvTopRec0.sentEmail0 = "2" Else IvTopRec0.sentEmail0 = "0"
        ' The status checks run in this order, so if more than one box is ticked the later one
        ' wins. If none is ticked, Stat0 keeps its loaded value.
        If FilledCk.Checked Then IvTopRec0.Stat0 = "P"
        If SuppCk.Checked Then IvTopRec0.Stat0 = "D"
        If OrdCk.Checked Then IvTopRec0.Stat0 = "N"
        If ReturnCk.Checked Then IvTopRec0.Stat0 = "R"
        If RetDoneCk.Checked Then IvTopRec0.Stat0 = "C"
        If PAck.Checked Then IvTopRec0.Stat0 = "Q"
        custForm.RecentListAadd()
    End Sub
    Private Sub calcBotLine(ByRef ivline As Integer)

        If ivline = 0 Then MsgBox(ivline)
        ' When the line has a file name, a space separates part number and part name. Otherwise
        ' the two are joined directly.
        If Trim(ivlist0(ivline).FileName0) <> "" Then partbox(ivline).Text = RTrim(ivlist0(ivline).partnum0 & " " & ivlist0(ivline).partname0) Else partbox(ivline).Text = RTrim(ivlist0(ivline).partnum0 & ivlist0(ivline).partname0)
        CurrQtyRec = Val(ivlist0(ivline).CurrQtyRecv0)
        TaxPer = Val(ivlist0(ivline).tax0)
        cost = Val(ivlist0(ivline).cost0)
        tax = cost * (TaxPer / 100)
        nogst = Val(ivlist0(ivline).TaxBeforMarkup0)
        qty = Val(ivlist0(ivline).Qty0)
        ' A quantity that is blank or non-numeric counts as 1, while a literal "0" stays 0.
        If qty = 0 And Trim(ivlist0(ivline).Qty0) <> "0" Then qty = 1
        ' The shown cost is cost plus tax, per unit, times qty. For example, cost 10 at 15% tax
        ' with qty 2 gives 11.5 × 2 = 23.
        costbox(ivline).Text = CY & Format((cost + tax) * qty, CF)
        taxbox(ivline).Text = Trim(ivlist0(ivline).tax0)
        Qtybox(ivline).Text = Trim(ivlist0(ivline).Qty0)

        ' Retotalling happens only when the row differs from the last one handled, so repeated
        ' calls for the same row skip InvReTotal.
        If ivline <> lastrow Then InvReTotal() : lastrow = ivline
    End Sub

End Class
