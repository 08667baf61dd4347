' Handles contact entry, customer validation and web address lookups for the customer input form.
' Clicking or entering any contact field defers to contactsub, which may seed the shared contact
' array, records which field was used in conpos, shows the contact picker modally and copies the
' chosen contact back into the fields. Checking the contractor option runs checkcust, which
' reports the first problem it finds and falls back to the standard option on failure. The map and
' find buttons join address fields into the shared Rub string and open a search page for it.
Partial Public Class custInputForm
    Inherits System.Windows.Forms.Form

    Private Sub Contactlabel_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Contactlabel.Click, Contactbox.Enter, contactNumbox.Enter, mobBox.Enter, EmailBox.Enter, Faxbox.Enter, phbox.Enter, contactsBut.Click
        ' The picker opens once the click or focus change that raised this has finished, so the
        ' focus is not put back on the contact box after it (which would open it again).
        BeginInvoke(New MethodInvoker(Sub() contactsub(Sender)))
    End Sub

    ''' <summary>
    ''' Runs after the raising event has finished, so Sender is the control that was clicked or
    ''' entered.
    ''' </summary>
    Private Sub contactsub(ByVal Sender As Object)

        contactform.okbut.Visible = False
        contactform.exitbut.Visible = True
        ' The box holds a one-based number: "3" gives cindex 2, while an empty or non-numeric
        ' value gives 0, the first slot.
        If Val(contactNumbox.Text) > 0 Then
            contactform.cindex = Val(contactNumbox.Text) - 1
        Else
            contactform.cindex = 0
            ' Typed fields are copied into slot 0 only when it looks empty: no numeric fax, phone
            ' or mobile, and no "@" at position 2 or later (InStr returns 0 when "@" is missing),
            ' so a stored contact is not overwritten.
            If Val(contactaray0.cLine0(0).cfax0) = 0 And Val(contactaray0.cLine0(0).cph0) = 0 And Val(contactaray0.cLine0(0).cMOB0) = 0 And InStr(contactaray0.cLine0(0).cemail0, "@") < 2 Then
                contactaray0.cLine0(0).contactname0 = Contactbox.Text
                contactaray0.cLine0(0).cph0 = phbox.Text
                contactaray0.cLine0(0).cfax0 = Faxbox.Text
                contactaray0.cLine0(0).cMOB0 = mobBox.Text
                contactaray0.cLine0(0).cemail0 = EmailBox.Text
            End If
        End If

        ' Senders not matched below, such as contactsBut, keep position 1. Names are compared
        ' upper-cased, so case does not matter.
        conpos = 1
        If UCase(Sender.name.ToString) = "CONTACTNUMBOX" Or UCase(Sender.name.ToString) = "CONTACTLABEL" Then conpos = 1
        If UCase(Sender.name.ToString) = "CONTACTBOX" Then conpos = 2
        If UCase(Sender.name.ToString) = "PHBOX" Then conpos = 3
        If UCase(Sender.name.ToString) = "FAXBOX" Then conpos = 4
        If UCase(Sender.name.ToString) = "MOBBOX" Then conpos = 5
        If UCase(Sender.name.ToString) = "EMAILBOX" Then conpos = 6

        contactform.ShowDialog()

        ' The first of slots 0 to 4 tagged "1" wins. If slots 1 and 3 are tagged, X is 1 and the
        ' number box shows 2. With no tag, the cindex left by the picker is used.
        Dim X As Integer = contactform.cindex
        For I = 0 To 4
            If contactaray0.cLine0(I).ctag0 = "1" Then
                X = I
                Exit For
            End If
        Next I

        Contactbox.Text = Trim(contactaray0.cLine0(X).contactname0)

        ' Converts back to the one-based number that the code above reads.
        contactNumbox.Text = (X + 1).ToString
        phbox.Text = Trim(contactaray0.cLine0(X).cph0)
        Faxbox.Text = Trim(contactaray0.cLine0(X).cfax0)
        mobBox.Text = Trim(contactaray0.cLine0(X).cMOB0)
        EmailBox.Text = Trim(contactaray0.cLine0(X).cemail0)
        ' Moves focus out of the contact fields, so none of their Enter events is left pending.
        taxbox.Focus()
        taxbox.SelectAll()

    End Sub


    Private Sub optContr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optContr.CheckedChanged
        Dim tempStat As Integer
        tempStat = 0
        ' Validation runs only when the option becomes checked and chtag is 0. Unchecking fires
        ' this handler too but does nothing.
        If optContr.Checked = True And chtag = 0 Then
            checkcust(tempStat)
            If tempStat = 0 Then
                MsgBox("Reportable Contractor Option has been Disabled!", MsgBoxStyle.Critical)
                optStd.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ok is set to 1 when every check passes, otherwise to 0 after one message box.
    ''' </summary>
    Public Sub checkcust(ByRef Ok As Integer)
        ' The state is taken from the end of the cleaned city text, so "Perth WA" passes on its
        ' last two letters. Any text ending in one of these codes passes.
        Rub = Trim(dotclean(citybox1.Text))
        If UCase(Strings.Right(Rub, 2)) <> "WA" Then
            If UCase(Strings.Right(Rub, 2)) <> "SA" Then
                If UCase(Strings.Right(Rub, 2)) <> "NT" Then
                    If UCase(Strings.Right(Rub, 3)) <> "ACT" Then
                        If UCase(Strings.Right(Rub, 3)) <> "QLD" Then
                            If UCase(Strings.Right(Rub, 3)) <> "NSW" Then
                                If UCase(Strings.Right(Rub, 3)) <> "TAS" Then
                                    If UCase(Strings.Right(Rub, 3)) <> "VIC" Then
                                        MsgBox("No State was entered at the end of the City Text box" & vbCr & "enter [NSW VIC QLD NT WA SA ACT TAS]", vbCritical)
                                        Ok = 0
                                        Return
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If Trim(namebox.Text) = "" Then
            MsgBox("Company Name not entered")
            Ok = 0
        ElseIf Trim(Firstbox.Text) = "" And Trim(Contactbox.Text) = "" Then
            MsgBox("Contact Name or First name was not entered")
            Ok = 0
        ElseIf Trim(taxbox.Text) = "" Or Len(Trim(cleannumber(taxbox.Text))) <> 11 Then
            MsgBox("Your 11 number ABN is not entered")
            Ok = 0
        ElseIf Trim(Addressbox1.Text) = "" Then
            MsgBox("Address not entered")
            Ok = 0
        ElseIf Len(Trim(citybox1.Text)) < 4 Then
            MsgBox("City Name not entered")
            Ok = 0
        ElseIf Trim(Pcodebox1.Text) = "" Then
            MsgBox("Post code not entered")
            Ok = 0
        Else
            Ok = 1
        End If

    End Sub


    Private Sub DeactivateCK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeactivateCK.CheckedChanged
        If DeactivateCK.Checked = True Then
            DeactivateCK.BackColor = Color.Magenta
        Else
            DeactivateCK.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub MapBut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapBut2.Click
        ' Uses the second address set. For example, "1 Main St", "Perth WA" and "6000" become "1
        ' Main St+Perth WA+6000", placed after "#q=".
        Rub = Trim(AddressBox2.Text) & "+" & Trim(cityBox2.Text) & "+" & Trim(PcodeBox2.Text)
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)
    End Sub

    Private Sub MapBut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapBut1.Click
        Rub = Trim(Addressbox1.Text) & "+" & Trim(citybox1.Text) & "+" & Trim(Pcodebox1.Text)
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)
    End Sub

    Private Sub findBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findBut.Click
        ' Same query as MapBut1, with the company name put in front.
        Rub = Trim(namebox.Text) & "+" & Trim(Addressbox1.Text) & "+" & Trim(citybox1.Text) & "+" & Trim(Pcodebox1.Text)
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)
    End Sub

End Class
