' Payment-entry window: on load it sets its title and fills itself with the main panel, and each
' time it becomes visible it resets and prefills every field from shared state set elsewhere. That
' state includes the category array cat0 indexed by catnum, the customer records custrec0 and
' custbank0, the totals tot and taxtot, and the date strings, so all of these must be set before
' the form is shown. On showing, it picks a bank, loads the customer's bank details, chooses the
' direct-deposit layout, works out tax and personal amounts, flags dates that differ from today,
' and scans ledger files for this customer's earlier invoices.
Partial Public Class Payinputform
    Inherits System.Windows.Forms.Form


    Private Sub inputform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title joins the current working directory, a literal label and bizName.
        Me.Text = CurDir() & "\" & " Orders - " & bizName

        mainpanel.Dock = DockStyle.Fill
        mainpanel.Enabled = True

    End Sub


    ''' <summary>
    ''' This fires on hiding as well as showing, and only showing does any work, so every show
    ''' resets oldAmount and rebuilds the fields from the current globals.
    ''' </summary>
    Private Sub inputform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            Exit Sub
        Else
            oldAmount = 0.0

            ' The fixed positions place banklist and chHelpbox at the same spot, one over the
            ' other.
            Me.Width = 670
            Me.Height = 585
            banklist.Left = 229
            banklist.Top = 322
            chHelpbox.Left = 229
            chHelpbox.Top = 322

            loaddate()
            TaxLabel.Text = " G.S.Tax percentage = " & AllSetup0.taxdefault0
            personlabel.Text = " Personal percentage = " & cat0(catnum).catper0
            termsLabel.Text = "Terms in Days to Pay " & "(" & custrec0.md0 & ")"
            okbut.Visible = True
            catbut.Visible = True
            PartPayLabel.Visible = False
            catnamelabel.Text = Trim(cat0(catnum).catnam0) & " / " & _
                                Trim(cat0(catnum).Field10) & " / " & _
                                Trim(cat0(catnum).Field20) & " / " & _
                                Trim(cat0(catnum).Field30) & " / " & _
                                Trim(cat0(catnum).Field40)
            catnumlabel.Text = Str(catnum)
            loadbanklist()


            ' A positive category default overrides banknum, otherwise the earlier banknum is
            ' kept; banks 1 to 40 map to a zero-based list index, so bank 3 gives index 2, and
            ' anything else falls back to bank 1.
            If CInt(Val(cat0(catnum).defBank0)) > 0 Then banknum = Val(cat0(catnum).defBank0)
            If banknum > 0 And banknum < 41 Then
                banklistindex = banknum - 1
                bankbox.Text = Trim(Str(banknum))
            Else
                banknum = 1
                banklistindex = 0
                bankbox.Text = "1"
            End If

            banklist.Items.Item(banklistindex).Focused = True
            banklist.Items.Item(banklistindex).Selected = True



            namebox.Text = Trim(custrec0.name0)
            ' A record number of 1 or less is treated as having no stored customer, so the bank
            ' fields are blanked with spaces and the terms default to 5 days.
            If custrecnum > 1 Then

                loadone("SNamebank.bw1", 0, custrecnum, 14, 128)

                desbox.Text = Trim(custbank0.description0)
                TermsBox.Text = Trim(custrec0.term0)
            Else
                desbox.Text = ""
                custbank0.description0 = " "
                custbank0.BsbAcct0 = " "
                custbank0.CustBankActName0 = " "
                custbank0.CustBankName0 = " "
                custbank0.CustBankBranch0 = " "
                TermsBox.Text = "5"
            End If

            ' BsbAcct0 holds the BSB in characters 1 to 7 and the account in characters 8 to 16;
            ' the deposit panel appears only if the BSB part is non-blank and the payment box is
            ' empty or already DDeposit, compared without regard to case.
            If Trim(Mid(custbank0.BsbAcct0, 1, 7)) <> "" And _
                (UCase(Trim(cqhbox.Text)) = "DDEPOSIT" Or Trim(cqhbox.Text) = "") Then


                abaPanel.Visible = True

                loadone("SNamebank.bw1", 0, custrecnum, 14, 128)

                cqhbox.Text = "DDeposit"
                bsbnameBox.Text = Trim(custbank0.CustBankActName0)
                bsbNoBox.Text = Trim(Mid(custbank0.BsbAcct0, 1, 7))
                acctBox.Text = Trim(Mid(custbank0.BsbAcct0, 8, 9))
                If Val(custbank0.useAba0) = 1 Then
                    ABAck.Checked = True
                Else
                    ABAck.Checked = False
                End If

            Else
                abaPanel.Visible = False
                cqhbox.Text = ""
                ABAck.Checked = False
                bsbnameBox.Text = Trim(custrec0.name0)
                bsbNoBox.Text = ""
                acctBox.Text = ""
            End If


            invbox.Text = ""
            invdaybox.Text = Format(Microsoft.VisualBasic.DateAndTime.Day(Now), "#00")
            invmonthbox.Text = datemonth0
            invyearbox.Text = dateyear0

            ' When asktax0 is 2 the tax is forced to 0, and when it is 1 with a non-zero amount
            ' taxtot is restored.
            amtbox.Text = Format(tot, "0.00")
            taxbox.Text = Format(taxtot, "0.00")
            If Val(cat0(catnum).asktax0) = 2 Then
                taxbox.Text = "0"
            End If
            If Not Val(amtbox.Text) = 0 Then
                If Val(cat0(catnum).asktax0) = 1 Then
                    taxbox.Text = Format(taxtot, "0.00")

                End If
            End If

            ' The personal box shows "c" when the category has a percentage and "0" otherwise or
            ' when askPersonal0 is 2; with askPersonal0 at 1 and a non-zero amount it becomes
            ' amount × catper0 / 100, so 200.00 at 15 gives 30.00.
            If Not Val(cat0(catnum).catper0) = 0 Then
                personbox.Text = "c"
            Else
                personbox.Text = "0"
            End If
            If Val(cat0(catnum).askPersonal0) = 2 Then
                personbox.Text = "0"
            End If


            If Not Val(amtbox.Text) = 0 And Not Val(cat0(catnum).catper0) = 0 Then

                If Val(cat0(catnum).askPersonal0) = 1 Then
                    I = Val(cat0(catnum).catper0)
                    personbox.Text = Format(Val(amtbox.Text) * (I / 100), "0.00")
                End If
            End If

            ' A day, month or year that is empty or zero takes the global date value, and any part
            ' that differs from today is shown in yellow.
            If Val(daybox.Text) = 0 Then
                daybox.Text = dateday0
            End If
            If Not Val(daybox.Text) = DateAndTime.Day(Now) Then
                daybox.BackColor = System.Drawing.Color.Yellow
            Else : daybox.BackColor = System.Drawing.Color.White
            End If


            If Val(MonthBox.Text) = 0 Then
                MonthBox.Text = datemonth0
            End If
            If Not Val(MonthBox.Text) = Month(Now) Then
                MonthBox.BackColor = System.Drawing.Color.Yellow
            Else : MonthBox.BackColor = System.Drawing.Color.White
            End If

            If Val(YearBox.Text) = 0 Then
                YearBox.Text = dateyear0
            End If
            If Not Val(YearBox.Text) = Year(Now) Then
                YearBox.BackColor = System.Drawing.Color.Yellow
            Else
                YearBox.BackColor = System.Drawing.Color.White
            End If


            ' Both ledger scans run only for a stored customer: first the previous month's .LG3
            ' file, then the current month's; January wraps back to December of the prior year, so
            ' month 1 of 2024 gives "12", datedash0 and then "2023".
            ReDim numAray(3000)
            invioceOldTop = 0
            If custrecnum > 1 Then
                If Val(datemonth0) = 1 Then
                    filedate0 = "12" & datedash0 & Trim(Format(Val(dateyear0) - 1, "0000"))
                Else
                    filedate0 = Trim(Format(Val(datemonth0) - 1, "00")) & _
                                datedash0 & _
                                Trim(Format(Val(dateyear0), "0000"))
                End If

                FindInvnumLedRec(filedate0 & ".LG3", 0, _
                invioceOldTop, 320, custrec0.custnum0)


                filedate0 = Trim(Format(Val(datemonth0), "00")) & _
                                                datedash0 & _
                                                Trim(Format(Val(dateyear0), "0000"))
                FindInvnumLedRec(filedate0 & ".LG3", 0, _
            invioceOldTop, 320, custrec0.custnum0)
            End If
            ' Focus ends on the description box.
            desbox.Focus()
        End If
    End Sub

End Class
