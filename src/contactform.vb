Partial Public Class contactform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In: the slot (0 to 4) of contactaray0.cLine0 to show first. Out: the slot chosen when the
    ''' form is left.
    ''' </summary>
    Public cindex As Integer
    ''' <summary>
    ''' The slot whose data the boxes now hold. -1 means none yet, and storeline then writes
    ''' nothing.
    ''' </summary>
    Private showing As Integer = -1
    ''' <summary>
    ''' Set while storeline replaces a list item, because that replacement can raise
    ''' SelectedIndexChanged, which would otherwise reload the boxes in the middle of a save.
    ''' </summary>
    Private busy As Boolean

    Private Sub contactform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Makes sure slots 0 to 4 exist, so listline and the boxes can index all five.
        If contactaray0.cLine0 Is Nothing Then ReDim contactaray0.cLine0(4)
        If cindex < 0 Or cindex > 4 Then cindex = 0
        ' Resetting showing makes the SelectedIndex set below load slot cindex into the boxes,
        ' instead of first saving the last visit's boxes over a slot.
        showing = -1
        contactList.Items.Clear()
        For I = 0 To 4
            contactList.Items.Add(listline(I))
        Next
        ' This raises SelectedIndexChanged, which loads slot cindex into the boxes.
        contactList.SelectedIndex = cindex
        ' conpos names the field the caller was in: 1 the list, 2 name, 3 phone, 4 fax, 5 mobile,
        ' 6 email.
        Select Case conpos
            Case 2 : nameBox.Focus()
            Case 3 : phBox.Focus()
            Case 4 : faxBox.Focus()
            Case 5 : mobBox.Focus()
            Case 6 : emailBox.Focus()
            Case Else : contactList.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Builds a list line, for example "3 - name  (Buyer)  Ph 555  *" for a main contact in slot 2
    ''' with a position and a phone. Each blank part is left out.
    ''' </summary>
    Private Function listline(ByVal X As Integer) As String
        Dim s As String = (X + 1).ToString & " - " & Trim(contactaray0.cLine0(X).contactname0)
        If Trim(contactaray0.cLine0(X).cposition0) <> "" Then s = s & "  (" & Trim(contactaray0.cLine0(X).cposition0) & ")"
        If Trim(contactaray0.cLine0(X).cph0) <> "" Then s = s & "  Ph " & Trim(contactaray0.cLine0(X).cph0)
        If contactaray0.cLine0(X).ctag0 = "1" Then s = s & "  *"
        Return s
    End Function

    ''' <summary>
    ''' Order matters here: storeline saves the boxes into the old slot before showing moves. If
    ''' showing moved first, the edits would land in the newly chosen slot.
    ''' </summary>
    Private Sub contactList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles contactList.SelectedIndexChanged
        Dim nw As Integer = contactList.SelectedIndex
        If busy Or nw = -1 Or nw = showing Then Exit Sub
        storeline()
        showing = nw
        ' storeline's item replacement can shift the selection, so nw is selected again.
        If contactList.SelectedIndex <> nw Then contactList.SelectedIndex = nw
        With contactaray0.cLine0(showing)
            nameBox.Text = Trim(.contactname0)
            positionBox.Text = Trim(.cposition0)
            phBox.Text = Trim(.cph0)
            faxBox.Text = Trim(.cfax0)
            mobBox.Text = Trim(.cMOB0)
            emailBox.Text = Trim(.cemail0)
            mainCk.Checked = (.ctag0 = "1")
        End With
    End Sub

    ''' <summary>
    ''' Puts the boxes back into the slot on show. Only one slot is the main contact.
    ''' </summary>
    Private Sub storeline()
        If showing < 0 Then Exit Sub
        With contactaray0.cLine0(showing)
            .contactname0 = Trim(nameBox.Text)
            .cposition0 = Trim(positionBox.Text)
            .cph0 = Trim(phBox.Text)
            .cfax0 = Trim(faxBox.Text)
            .cMOB0 = Trim(mobBox.Text)
            ' Emails are stored in lower case.
            .cemail0 = LCase(Trim(emailBox.Text))
            If mainCk.Checked Then .ctag0 = "1" Else .ctag0 = "0"
        End With
        ' Ticking main here clears the tag in the other four slots.
        If mainCk.Checked Then
            For I = 0 To 4
                If I <> showing Then contactaray0.cLine0(I).ctag0 = "0"
            Next
        End If
        busy = True
        contactList.Items(showing) = listline(showing)
        busy = False
    End Sub

    ''' <summary>
    ''' Exit and OK both save, so there is no path that drops edits. The shown slot is stored,
    ''' cindex returns the selection, and the contacts are written to record custrecnum only when it
    ''' is above 0.
    ''' </summary>
    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click, okbut.Click
        storeline()
        If contactList.SelectedIndex > -1 Then cindex = contactList.SelectedIndex
        If custrecnum > 0 Then rwmod.saveone("SNamecont.bw1", 0, custrecnum, 13, 750)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub contactform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape and F10 also save, through the same handler.
        If e.KeyData = Keys.Escape Or e.KeyData = Keys.F10 Then
            exitbut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub
End Class
