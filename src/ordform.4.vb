' Handles the order form's small control events. It checks a book prefix and keeps the from/to
' number range within the count read for that book, clamps a few entry boxes, and shows each
' control's Tag text in the help box as the mouse enters. Toolbar buttons start other programs,
' and the two list buttons set shared list state, hide this form and call listForm's own handlers.
' Choosing a print font stores it in CompSetup0 and saves the setup file. Escape and F1 are routed
' to the main and help button handlers.
Partial Public Class ordform
    Inherits System.Windows.Forms.Form

    Private Sub PreToTotBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles PreToTotBox.TextChanged
        ' A blank prefix is ignored. Otherwise the file name is the prefix plus "Ordtop.iv3", so
        ' prefix "B" gives "BOrdtop.iv3", and h is read after the call as the book's record count.
        If Trim(PreToTotBox.Text) <> "" Then
            loadone(PreToTotBox.Text & "Ordtop.iv3", h, 1, 0, IvTopLn)
            ' An h of 0 is taken as no such book. Resetting the text to the stored default prefix
            ' fires this handler again with that prefix.
            If h = 0 Then
                Beep()
                MsgBox("Book not found please reselect Book Prefix", MsgBoxStyle.Critical, "Error")
                PreToTotBox.Text = CompSetup0.ordprefix0
                Exit Sub
            End If
            ' A found book resets the range to its whole span, 1 to h.
            FromNumBox.Text = "1"
            toNumBox.Text = h.ToString
        End If
    End Sub

    Private Sub toNumBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles toNumBox.Leave
        ' h is read again because the prefix may have changed. A to-number past the end, such as
        ' 50 when h is 40, is cut back to 40.
        loadone(PreToTotBox.Text & "Ordtop.iv3", h, 1, 0, IvTopLn)
        If Val(toNumBox.Text) > h Then toNumBox.Text = h.ToString
    End Sub

    Private Sub FromNumBox_Leave(sender As Object, e As System.EventArgs) Handles FromNumBox.Leave
        ' Val gives 0 for non-numeric text, so a blank or lettered entry falls back to 1, as does
        ' a start above the end.
        If Val(FromNumBox.Text) < 1 Or Val(FromNumBox.Text) > Val(toNumBox.Text) Then FromNumBox.Text = "1"
    End Sub

    Private Sub PreToTotBox_MouseEnter(sender As Object, e As EventArgs) Handles toNumBox.MouseEnter, _
        FromNumBox.MouseEnter, PreToTotBox.MouseEnter, salesCombo.MouseEnter, bOrdCk.MouseEnter, FindBox.MouseEnter, monBox.MouseEnter, YearBox.MouseEnter, MYOpt.MouseEnter, YOpt.MouseEnter, noDateOpt.MouseEnter, noFindOpt.MouseEnter, JobOpt.MouseEnter, CodeOpt.MouseEnter, SpareOpt.MouseEnter, salesCk.MouseEnter, jobCk.MouseEnter

        ' Each listed control carries its help text in its Tag. Because sender is late bound, this
        ' needs Option Strict off.
        helpbox.Text = sender.tag
    End Sub

    Private Sub calcubut_Click(sender As Object, e As EventArgs) Handles calcubut.Click

        Rub = "calc.exe"
        ' Any error while starting the calculator jumps to Loadit, which reports the file name.
        On Error GoTo Loadit
        Dim Proc As New Process
        With Proc
            .StartInfo.FileName = Rub
            .StartInfo.WindowStyle = ProcessWindowStyle.Normal
        End With
        Proc.Start()

        ' Dispose releases only this Process object; the started calculator keeps running.
        Proc.Dispose()
        Exit Sub
Loadit:
        On Error Resume Next
        MsgBox("PROGRAM FILE COULD NOT LOAD " & Rub)
    End Sub


    Private Sub creditorsbut_Click(sender As Object, e As EventArgs) Handles creditorsbut.Click
        ' Each toolbar program button passes only its program file name to loadprogram, with the
        ' same 0 and single-space arguments.
        loadprogram("Creditors.exe", 0, " ")
    End Sub

    Private Sub lettbut_Click(sender As Object, e As EventArgs) Handles lettbut.Click
        loadprogram("Designer.exe", 0, " ")
    End Sub

    Private Sub noteBox1_Enter(sender As Object, e As EventArgs) Handles noteBox1.Enter
        ' On entry, each note box is handed to the C1Spell1 component on ordTopForm for checking
        ' as the user types.
        ordTopForm.C1Spell1.CheckTyping(noteBox1)
    End Sub

    Private Sub noteBox2_Enter(sender As Object, e As EventArgs) Handles noteBox2.Enter
        ordTopForm.C1Spell1.CheckTyping(noteBox2)
    End Sub

    Private Sub notpaidBox_Enter(sender As Object, e As EventArgs) Handles notpaidBox.Enter
        ordTopForm.C1Spell1.CheckTyping(notpaidBox)
    End Sub

    Private Sub PaidBox_Enter(sender As Object, e As EventArgs) Handles PaidBox.Enter
        ordTopForm.C1Spell1.CheckTyping(PaidBox)
    End Sub

    Private Sub OverdueBox_Enter(sender As Object, e As EventArgs) Handles OverdueBox.Enter
        ordTopForm.C1Spell1.CheckTyping(OverdueBox)
    End Sub

    Private Sub InvFormBox_Leave(sender As Object, _
    e As EventArgs) Handles InvFormBox.Leave

        ' Only values from 0 to 3 are kept, so 4 or -1 becomes 0, while a decimal such as 2.5
        ' passes.
        If Val(sender.text) > 3 Or Val(sender.text) < 0 Then sender.text = "0"
    End Sub

    Private Sub printBut_Click(sender As Object, e As EventArgs) Handles printBut.Click
        ' The document type and copy count are set before printtype is called, so they are in
        ' place when it runs.
        doctype = 7
        copys = 1
        listForm.printtype()

    End Sub

    Private Sub pricebut_Click(sender As Object, e As EventArgs) Handles pricebut.Click
        loadprogram("Stock.exe", 0, " ")
    End Sub

    Private Sub invbut_Click(sender As Object, e As EventArgs) Handles invbut.Click
        loadprogram("Invoice.exe", 0, " ")
    End Sub

    Private Sub phonebut_Click(sender As Object, e As EventArgs) Handles phonebut.Click
        loadprogram("Phone.exe", 0, " ")
    End Sub


    Private Sub diraybut_Click(sender As Object, e As EventArgs) Handles diraybut.Click
        loadprogram("Diary.exe", 0, " ")
    End Sub

    Private Sub GstCk_Click(sender As Object, e As EventArgs) Handles GstCk.Click
        ' Checking disables the sales tax box and blanks it to a single space. Unchecking
        ' re-enables it but leaves its text as it is.
        If GstCk.Checked Then
            STaxBox.Enabled = False
            STaxBox.Text = " "
        Else
            STaxBox.Enabled = True
        End If
    End Sub

    Private Sub ordform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' SuppressKeyPress stops the key from also reaching the focused control. Escape does not
        ' exit early, so the F1 test still runs, though it cannot match.
        If e.KeyData = Keys.Escape Then
            mainbut_Click(0, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
            Exit Sub
        End If
    End Sub

    Private Sub pointbut_Click(sender As Object, e As EventArgs) Handles pointbut.Click
        loadprogram("point.exe", 0, " ")
    End Sub


    Private Sub PreBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreBox.TextChanged
        ' InStr looks for the whole text inside the allowed string, so "7" and "AB" pass while "a"
        ' or "%" becomes "A". Setting "A" fires this handler again, and that value passes.
        If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789", PreBox.Text) = 0 Then PreBox.Text = "A"
    End Sub


    Private Sub wagesBut_Click(sender As Object, e As EventArgs) Handles wagesBut.Click
        loadprogram("Wages.exe", 0, " ")
    End Sub

    Private Sub mainbut_MouseEnter(sender As Object, e As EventArgs) Handles setupBut.MouseEnter, totalBut.MouseEnter, mainbut.MouseEnter, invSetupBut.MouseEnter
        ' The hovered button is raised from top 3 to 1, and MouseLeave puts it back to 3.
        sender.top = 1
        helpbox.Text = sender.tag
    End Sub

    Private Sub mainbut_MouseLeave(sender As Object, ByVal e As System.EventArgs) Handles setupBut.MouseLeave, totalBut.MouseLeave, mainbut.MouseLeave, invSetupBut.MouseLeave
        sender.top = 3
    End Sub

    Private Sub memoBut_Click(sender As Object, ByVal e As System.EventArgs) Handles memoBut.Click
        loadprogram("MemoMail.exe", 0, " ")
    End Sub


    Private Sub menuBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuBut.Click
        loadprogram("Menu.exe", 0, " ")
    End Sub


    Private Sub menuBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuBut.MouseEnter, _
    memoBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub fontLabel_Click(sender As Object, e As EventArgs) Handles fontLabel.Click

    End Sub

    Private Sub listAllInvBut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles listAllInvBut.Click
        ' Shared list state is reset first: no invoice, no customer, list type 2, with returns set
        ' to 0.
        InvNumber = 0
        listreturn = 0
        listtype = 2
        custrecnum = 0
        ' listForm is shown and this form hidden before its labels are set and AllBut_Click is
        ' called directly with no sender or event args.
        listForm.Show()
        Me.Hide()
        custrecnum = 0
        listForm.FindTopLabel.Text = "List All Orders"
        toptext = "List All Orders"
        listForm.howToLabel.Visible = False
        listForm.toppanel.Enabled = False
        listForm.LoadingLabel.Visible = True

        FindBox.Text = ""

        listForm.AllBut_Click(Nothing, Nothing)
    End Sub


    Private Sub notpaidlistBut_Click(sender As Object, e As EventArgs) Handles notpaidlistBut.Click
        ' Uses the same setup and heading as the list-all button, but ends by calling listForm's
        ' npaidBut_Click.
        InvNumber = 0
        listreturn = 0
        listtype = 2
        custrecnum = 0
        listForm.Show()
        Me.Hide()
        custrecnum = 0
        listForm.FindTopLabel.Text = "List All Orders"
        toptext = "List All Orders"
        listForm.howToLabel.Visible = False
        listForm.toppanel.Enabled = False
        listForm.LoadingLabel.Visible = True
        listForm.npaidBut_Click(Nothing, Nothing)
        Exit Sub
    End Sub


    Private Sub FontCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontCombo.SelectedIndexChanged
        Dim d As String
        ' The name is stored before the font is built. If New Font throws, the catch shows the
        ' message and skips the save, although PrintFont0 already holds the new name.
        CompSetup0.PrintFont0 = Trim(FontCombo.Text)
        Try
            FontCombo.Font = New Font( _
           Trim(CompSetup0.PrintFont0), 11, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The setup file is named per computer, so computer "2" saves to "OrdSetup2.fil".
            d = "OrdSetup" & computer & ".fil"
            saveone(d, 0, 1, 7, compsetupln)
        Catch ex As Exception
            MsgBox("Can't load Font Select Another" & vbCrLf & ex.Message)
            Exit Sub
        End Try
    End Sub
End Class
