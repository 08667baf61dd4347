' Moves order settings between saved setup records and the setup panels' controls, switches
' between the main, totals, setup and invoice-setup panels, and handles exit, navigation and
' help-hover text. loadsetups reads the per-computer order setup file (seeding it from the shared
' OrdSetup.fil when absent), the per-computer pin setup file and the shared AllSetup.fil into the
' CompSetup0, pinSetup0 and AllSetup0 records. It repairs missing defaults, sets the controls and
' writes the repaired records back. savesetups goes the other way, turning check boxes into
' "1"/"0" flags and boxes into text, then saving. The panel buttons call savesetups whenever a
' setup panel is visible before they leave it. Both routines also set the shared CF number format
' and the taxL label.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports RareFind.DigitalDocumentCreation
Partial Public Class ordform
    Inherits System.Windows.Forms.Form
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

    Public Sub loadsetups()
        ' Errors are passed over and execution carries on with the next statement, so a missing
        ' file or malformed field does not stop the remaining controls from being filled.
        On Error Resume Next

        Dim fso7 As System.IO.FileInfo
        ' The existence test builds the full path from NetPath and the computer name, and only the
        ' per-computer copy is tested.
        fso7 = New System.IO.FileInfo(NetPath & "OrdSetup" & computer & ".fil")
        If fso7.Exists = False Then
            MsgBox("Starting new settings file please check Setups", MsgBoxStyle.SystemModal)
            ' With no per-computer file, the shared OrdSetup.fil is loaded as a template and
            ' written out under this computer's name, so a new machine starts from the shared
            ' settings.
            loadone("OrdSetup.fil", 0, 1, 7, compsetupln)
            saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
            fso7 = Nothing
        End If
        ' Runs in both cases, so the record always comes from the per-computer file after any
        ' seeding.
        loadone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        ' Asc gives the first character's code; a code of 0 means the field holds only null
        ' padding. An empty or null list falls back to the prefix, and if that is empty too both
        ' become "A".
        If Trim(CompSetup0.ordprelist0) = "" Or Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = CompSetup0.ordprefix0
        End If
        If Trim(CompSetup0.ordprelist0) = "" Or Asc(CompSetup0.ordprelist0) = 0 Then
            CompSetup0.ordprelist0 = "A"
            CompSetup0.ordprefix0 = "A"
        End If
        ' Codes 48 to 90 cover "0"-"9", a few punctuation marks and "A"-"Z" after upper-casing.
        ' For example "a" becomes 65 and passes, while "#" gives 35 and the message shows 35. The
        ' prefix is not changed here.
        If Asc(UCase(CompSetup0.ordprefix0)) < 48 Or Asc(UCase(CompSetup0.ordprefix0)) > 90 Then
            MsgBox("Setup Data Not found Please Check Setups " & Asc(UCase(CompSetup0.ordprefix0)), MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.SystemModal)
        End If
        ' Val turns the stored text into a number, so only a value of 1 ticks the box; blank or
        ' any other value unticks it. The same rule holds for every flag below.
        If Val(CompSetup0.Oautotax0) = 1 Then
            AutoTaxRateCk.Checked = True
        Else
            AutoTaxRateCk.Checked = False
        End If
        If Val(CompSetup0.Oround0) = 1 Then
            FiveCentCk.Checked = True
        Else
            FiveCentCk.Checked = False
        End If
        If Val(CompSetup0.OCalc4Dec0) = 1 Then
            FourDecCk.Checked = True
            ' The format "0.00##" shows two to four decimals, so 1.5 prints as "1.50" and 1.23456
            ' as "1.2346"; "0.00" would give "1.23".
            CF = "0.00##"
        Else
            FourDecCk.Checked = False
            CF = "0.00"
        End If
        If Val(CompSetup0.OPrintSpare0) = 1 Then
            SpareOnInvCk.Checked = True
        Else
            SpareOnInvCk.Checked = False
        End If
        If Val(CompSetup0.OPrintCode0) = 1 Then
            CodeOnInvCk.Checked = True
        Else
            CodeOnInvCk.Checked = False
        End If
        noteBox1.Text = Trim(CompSetup0.ordnote10)
        noteBox2.Text = Trim(CompSetup0.ordnote20)
        notpaidBox.Text = Trim(CompSetup0.notfillNote0)
        PaidBox.Text = Trim(CompSetup0.FilledNote0)
        OverdueBox.Text = Trim(CompSetup0.OrdOverDueNote0)
        ' A blank font name is replaced before it reaches the combo box, and the replacement is
        ' written back by the save below.
        If Trim(CompSetup0.PrintFont0) = "" Then CompSetup0.PrintFont0 = "Times New Roman"
        FontCombo.Text = Trim(CompSetup0.PrintFont0)
        If Val(CompSetup0.OprintLhead0) = 1 Then
            LHeadChk.Checked = True
        Else
            LHeadChk.Checked = False
        End If
        If Val(CompSetup0.OprintBox0) = 1 Then
            boxsChk.Checked = True
        Else
            boxsChk.Checked = False
        End If
        If Val(CompSetup0.OblueBox0) = 1 Then
            BlueChk.Checked = True
        Else
            BlueChk.Checked = False
        End If
        If Val(CompSetup0.OPrintTaxPrice0) = 1 Then
            taxpriceCk.Checked = True
        Else
            taxpriceCk.Checked = False
        End If
        If Val(CompSetup0.OprintExTax0) = 1 Then
            ExtaxTotCk.Checked = True
        Else
            ExtaxTotCk.Checked = False
        End If
        If Val(CompSetup0.OprintNoPart0) = 1 Then
            NoPartCk.Checked = True
        Else
            NoPartCk.Checked = False
        End If
        If Val(CompSetup0.OColumnPart0) = 1 Then
            IndentCk.Checked = True
        Else
            IndentCk.Checked = False
        End If
        ' Matches NoPartCk_CheckedChanged: whenever no-part printing is on, the indent option is
        ' forced off and locked.
        If NoPartCk.Checked = True Then
            IndentCk.Checked = False
            IndentCk.Enabled = False
        Else
            IndentCk.Enabled = True
        End If
        If Val(CompSetup0.OAskAmounts0) = 1 Then
            LineAmtCk.Checked = True
        Else
            LineAmtCk.Checked = False
        End If
        alinetopbox.Text = Trim(CompSetup0.TOPaline0)
        alineleftbox.Text = Trim(CompSetup0.LEFTaline0)
        InvFormBox.Text = Trim(CompSetup0.ordLayout0)
        If Val(CompSetup0.OxTwo0) = 1 Then
            I2xCk.Checked = True
        Else
            I2xCk.Checked = False
        End If
        If Val(CompSetup0.Osoundoff0) = 1 Then
            SoundCk.Checked = True
        Else
            SoundCk.Checked = False
        End If
        ' Writes back the repaired prefix, prefix list and font so that later loads find them
        ' filled in.
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)

        loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        If Val(pinSetup0.useOutlook0) = 1 Then
            emailCk.Checked = True
        Else
            emailCk.Checked = False
        End If


        loadone("AllSetup.fil", 0, 1, 6, allSUln)
        ' A TaxBeforMarkup0 of 0 means GST mode: GstCk is ticked and the separate tax number box
        ' is disabled. Any other value means the opposite, and savesetups writes the inverse
        ' mapping.
        If Val(AllSetup0.TaxBeforMarkup0) = 0 Then
            GstCk.Checked = True
            STaxBox.Enabled = False
        Else
            GstCk.Checked = False
            STaxBox.Enabled = True
        End If
        defaultTaxBox.Text = (Val(AllSetup0.taxdefault0)).ToString
        ' A book size under 100, including a blank value (Val gives 0), becomes 1000. For example
        ' "50" is replaced and "250" is kept.
        If Val(AllSetup0.OrdPerBook0) < 100 Then AllSetup0.OrdPerBook0 = "1000"
        TotInvBox.Text = Trim(AllSetup0.OrdPerBook0)
        ' The code and spare column captions get defaults when blank or null, and these captions
        ' also label the search options on the totals panel.
        If Trim(AllSetup0.OrdCodeName0) = "" Or Asc(AllSetup0.OrdCodeName0) = 0 Then AllSetup0.OrdCodeName0 = "Code No."
        CodeBox.Text = Trim(AllSetup0.OrdCodeName0)
        If Trim(AllSetup0.OrdSpareName0) = "" Or Asc(AllSetup0.OrdSpareName0) = 0 Then AllSetup0.OrdSpareName0 = "Spare Field"
        SpareBox.Text = Trim(AllSetup0.OrdSpareName0)
        STaxBox.Text = Trim(AllSetup0.MySTaxNum0)
        If Val(AllSetup0.TaxBeforMarkup0) = 0 Then
            taxL = "GST"
        Else
            taxL = "Tax"
        End If
        ' Persists the defaults filled in above to the shared AllSetup.fil.
        saveone("AllSetup.fil", 0, 1, 6, allSUln)

    End Sub

    Public Sub savesetups()
        ' The pin record is reloaded from disk before useOutlook0 is changed, so its other fields
        ' are written back as they are on disk rather than as held in memory.
        loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        If emailCk.Checked Then
            pinSetup0.useOutlook0 = "1"
        Else
            pinSetup0.useOutlook0 = "0"
        End If
        saveone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)

        If AutoTaxRateCk.Checked Then CompSetup0.Oautotax0 = "1" Else CompSetup0.Oautotax0 = "0"
        If FiveCentCk.Checked Then CompSetup0.Oround0 = "1" Else CompSetup0.Oround0 = "0"
        If FourDecCk.Checked Then
            CompSetup0.OCalc4Dec0 = "1"
            CF = "0.00##"
        Else
            CompSetup0.OCalc4Dec0 = "0"
            CF = "0.00"
        End If
        If SpareOnInvCk.Checked Then CompSetup0.OPrintSpare0 = "1" Else CompSetup0.OPrintSpare0 = "0"
        If CodeOnInvCk.Checked Then CompSetup0.OPrintCode0 = "1" Else CompSetup0.OPrintCode0 = "0"
        ' A single space is appended to each note; loadsetups trims it off again when filling the
        ' boxes.
        CompSetup0.ordnote10 = Trim(noteBox1.Text) & " "
        CompSetup0.ordnote20 = Trim(noteBox2.Text) & " "
        CompSetup0.notfillNote0 = Trim(notpaidBox.Text) & " "
        CompSetup0.FilledNote0 = Trim(PaidBox.Text) & " "
        CompSetup0.OrdOverDueNote0 = Trim(OverdueBox.Text) & " "

        CompSetup0.TOPaline0 = Trim(alinetopbox.Text) & " "
        CompSetup0.LEFTaline0 = Trim(alineleftbox.Text) & " "
        If LHeadChk.Checked Then CompSetup0.OprintLhead0 = "1" Else CompSetup0.OprintLhead0 = "0"
        If boxsChk.Checked Then CompSetup0.OprintBox0 = "1" Else CompSetup0.OprintBox0 = "0"
        If BlueChk.Checked Then CompSetup0.OblueBox0 = "1" Else CompSetup0.OblueBox0 = "0"
        If taxpriceCk.Checked Then CompSetup0.OPrintTaxPrice0 = "1" Else CompSetup0.OPrintTaxPrice0 = "0"
        If ExtaxTotCk.Checked Then CompSetup0.OprintExTax0 = "1" Else CompSetup0.OprintExTax0 = "0"
        If NoPartCk.Checked Then CompSetup0.OprintNoPart0 = "1" Else CompSetup0.OprintNoPart0 = "0"
        If IndentCk.Checked Then CompSetup0.OColumnPart0 = "1" Else CompSetup0.OColumnPart0 = "0"
        If LineAmtCk.Checked Then CompSetup0.OAskAmounts0 = "1" Else CompSetup0.OAskAmounts0 = "0"
        ' Text whose Val is under 4 is stored as typed, while 4 or more becomes "0". For example
        ' "2" stays "2" and "5" becomes "0".
        If Val(InvFormBox.Text) < 4 Then
            CompSetup0.ordLayout0 = Trim(InvFormBox.Text)
        Else
            CompSetup0.ordLayout0 = "0"
        End If
        If I2xCk.Checked Then CompSetup0.OxTwo0 = "1" Else CompSetup0.OxTwo0 = "0"
        If SoundCk.Checked Then CompSetup0.Osoundoff0 = "1" Else CompSetup0.Osoundoff0 = "0"

        ' Saves to both the per-computer file and the shared OrdSetup.fil, so the shared copy
        ' becomes the template for new computers and for loadLastBut.
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        saveone("OrdSetup.fil", 0, 1, 7, compsetupln)

        ' AllSetup0 is reloaded from disk first, so only the fields set below change and the rest
        ' keep their saved values.
        loadone("AllSetup.fil", 0, 1, 6, allSUln)
        ' The box itself is corrected as well as the record, so the screen shows the 1000 that is
        ' stored.
        If Val(TotInvBox.Text) < 100 Then TotInvBox.Text = "1000"
        AllSetup0.OrdPerBook0 = Trim(TotInvBox.Text) & " "
        AllSetup0.taxdefault0 = (Val(defaultTaxBox.Text)).ToString
        If GstCk.Checked Then
            AllSetup0.TaxBeforMarkup0 = "0"
        Else
            AllSetup0.TaxBeforMarkup0 = "1"
        End If

        AllSetup0.OrdCodeName0 = BCaseF(Trim(CodeBox.Text), 0, 0)
        AllSetup0.OrdSpareName0 = BCaseF(Trim(SpareBox.Text), 0, 0)

        ' In GST mode the separate tax number is cleared to a single space whatever the box holds.
        If GstCk.Checked Then
            AllSetup0.MySTaxNum0 = " "
        Else
            AllSetup0.MySTaxNum0 = Trim(STaxBox.Text) & " "
        End If

        If Val(AllSetup0.TaxBeforMarkup0) = 0 Then
            taxL = "GST"
        Else
            taxL = "Tax"
        End If
        saveone("AllSetup.fil", 0, 1, 6, allSUln)
    End Sub


    Private Sub mainbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mainbut.Click
        ' Settings are saved only when leaving a visible setup panel, and okBut, okBut1 and
        ' ExittotBut also route through here.
        If setupPanel.Visible Or invsetupPanel.Visible Then savesetups()
        mainpanel.Visible = True
        TotalPanel.Visible = False
        setupPanel.Visible = False
        invsetupPanel.Visible = False

    End Sub

    Private Sub totalsBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles totalBut.Click

        If setupPanel.Visible Or invsetupPanel.Visible Then savesetups()
        TotalPanel.Visible = True
        mainpanel.Visible = False
        setupPanel.Visible = False
        invsetupPanel.Visible = False
        JobOpt.Text = "&1 Find in Job No."
        ' Uses the captions loaded from AllSetup0, so renamed code and spare fields show up in the
        ' search options.
        SpareOpt.Text = "&2 Find in " & AllSetup0.OrdSpareName0
        CodeOpt.Text = "&3 Find in " & AllSetup0.OrdCodeName0

        salesCombo.Items.Clear()
        ' Adds entries 1 to 50 of User0 even when they are blank, so the list always has 50 items.
        For I = 1 To 50
            salesCombo.Items.Add(User0(I).userNum0 & " - " & User0(I).username0)
        Next
        ' Defaults the totals prefix to the current order prefix only when the box is empty.
        If Trim(PreToTotBox.Text) = "" Then PreToTotBox.Text = CompSetup0.ordprefix0
    End Sub

    Private Sub setupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setupBut.Click
        ' A nonzero change pin sends the user through PasswordForm first. password is preset to
        ' 15, and a value of 0 after the dialog cancels the switch.
        If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
            PasswordForm.Label2.Text = "Order Change Pin"
            password = 15
            PasswordForm.ShowDialog()
            Activate()
            BringToFront()
            If password = 0 Then Exit Sub
        End If
        ' Any invoice-setup edits are saved before loadsetups reloads every control from disk;
        ' without this save they would be overwritten.
        If invsetupPanel.Visible Then savesetups()
        loadsetups()
        setupPanel.Visible = True
        mainpanel.Visible = False
        TotalPanel.Visible = False
        invsetupPanel.Visible = False
    End Sub

    Private Sub invSetupBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invSetupBut.Click
        If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
            PasswordForm.Label2.Text = "Order Change Pin"
            password = 15
            PasswordForm.ShowDialog()
            Activate()
            BringToFront()
            If password = 0 Then Exit Sub
        End If

        ' Mirrors setupBut_Click, saving the other setup panel before the reload.
        If setupPanel.Visible Then savesetups()
        loadsetups()
        invsetupPanel.Visible = True
        mainpanel.Visible = False
        TotalPanel.Visible = False
        setupPanel.Visible = False
    End Sub


    Private Sub mainExitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mainExitbut.Click
        If setupPanel.Visible Or invsetupPanel.Visible Then savesetups()
        ' The shared OrdSetup.fil is written from memory on every exit, so a prefix changed with
        ' BookUpbut also reaches the shared copy.
        saveone("OrdSetup.fil", 0, 1, 7, compsetupln)
        ' From here on errors are ignored, so a failed delete does not block the exit.
        On Error Resume Next
        If emailCleantag = 1 Then
            If MsgBox("It is Recommended to clear all old export and Email files before Ending Ordering" & Chr(13) & Chr(13) & "Press Yes to Clear Files", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Remove Old Files") = MsgBoxResult.Yes Then

                ' Deletes every file in this computer's documents folder under NetPath, but only
                ' when emailCleantag is 1 and the user answers Yes.
                Kill(NetPath & "documents\computer" & computer & "\*.*")
                Application.DoEvents()
            End If
        End If
        Cursor = Cursors.AppStarting
        ' Application.Exit closes the forms and the End after it ends the process.
        Application.Exit()
        End
    End Sub

    Private Sub texitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' The sender is passed as 0; mainExitbut_Click does not read it.
        mainExitbut_Click(0, e)
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' Restores a fixed window size rather than setting the maximized window state.
        Height = 724
        Width = 942
    End Sub

    Public Sub addbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbut.Click
        ' Sets the shared values custForm reads (search mode, current prefix and list type) before
        ' showing it and hiding this form.
        subfind = 0
        Pre = CompSetup0.ordprefix0
        custlisttype = 1
        custForm.Show()
        Me.Hide()
    End Sub

    Private Sub listallbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listallbut.Click
        ' Sets the shared values listForm reads before showing it and hiding this form.
        listreturn = 0
        listtype = 2
        listForm.Show()
        Me.Hide()
    End Sub

    Private Sub ExittotBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExittotBut.Click
        mainbut_Click(sender, e)
    End Sub


    Private Sub noteBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Return or Down moves focus to the next control in tab order and Up moves it back.
        ' SuppressKeyPress stops the key from also acting on the text box.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Then
            SelectNextControl(sender, True, True, True, True) : e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            SelectNextControl(sender, False, True, True, True) : e.SuppressKeyPress = True
        End If
    End Sub


    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("ormain.htm")
    End Sub

    Private Sub abkbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles abkbut.Click
        loadprogram("Ledger.exe", 0, " ")
    End Sub

    Private Sub addbut_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listallbut.MouseEnter, addbut.MouseEnter, helpBut.MouseEnter, tmaxbut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, abkbut.MouseEnter, calcubut.MouseEnter, lettbut.MouseEnter, pointbut.MouseEnter, invbut.MouseEnter, pricebut.MouseEnter, phonebut.MouseEnter, diraybut.MouseEnter, mainExitbut.MouseEnter, setupBut.Enter, totalBut.Enter, mainbut.Enter, invSetupBut.Enter, loadoldBut.MouseEnter, bookDnBut.MouseEnter, BookUpbut.MouseEnter, loadedLabel.MouseEnter, copyBut.MouseEnter, PreBox.MouseEnter, lastinvbut.MouseEnter, creditorsbut.MouseEnter, wagesBut.MouseEnter, notpaidlistBut.MouseEnter, listAllInvBut.MouseEnter, NameFontBut.MouseEnter, PictureBox1.MouseEnter, Button1.MouseEnter
        ' Shows the hovered or focused control's Tag in helpbox; Option Strict Off allows Tag to
        ' be read late-bound from the Object sender. The handlers below do the same for other
        ' groups of controls.
        helpbox.Text = sender.Tag
    End Sub
    Private Sub LheadBut_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        helpbox.Text = sender.Tag
    End Sub
    Private Sub ExitAgeBut_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExittotBut.Enter, ExittotBut.MouseEnter, printBut.MouseEnter, printBut.Enter, listBut.MouseEnter, listBut.Enter
        helpbox.Text = sender.Tag
    End Sub

    Private Sub TotInvBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles emailCk.MouseEnter, GstCk.MouseEnter, FourDecCk.MouseEnter, TotInvBox.MouseEnter, TotInvBox.Enter, AutoTaxRateCk.MouseEnter, CodeBox.MouseEnter, CodeBox.Enter, SpareBox.MouseEnter, SpareBox.Enter, CodeOnInvCk.MouseEnter, SpareOnInvCk.MouseEnter, SoundCk.MouseEnter, FiveCentCk.MouseEnter
        helpbox.Text = sender.Tag
    End Sub
    Private Sub noteBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OverdueBox.MouseEnter, PaidBox.MouseEnter, notpaidBox.MouseEnter, noteBox2.MouseEnter, noteBox1.MouseEnter, FontCombo.MouseEnter
        helpbox.Text = sender.Tag
    End Sub
    Private Sub okBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpbox.MouseEnter, mainpanel.MouseEnter, setupPanel.MouseEnter, TotalPanel.MouseEnter, invsetupPanel.MouseEnter, lettHeadBut.MouseEnter, lettHeadBut.Enter, okBut.MouseEnter, okBut.Enter, PrintSetBut.MouseEnter, PrintSetBut.Enter, loadLastBut.MouseEnter, loadLastBut.Enter, DelLastInvbut.MouseEnter, DelLastInvbut.Enter
        helpbox.Text = sender.Tag
    End Sub
    Private Sub okBut1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LheadBut.MouseEnter, LheadBut.Enter, PictureBox5.MouseEnter, PictureBox4.MouseEnter, PictureBox3.MouseEnter, PictureBox2.MouseEnter, loadLastBut1.MouseEnter, loadLastBut1.Enter, PrintSetBut1.MouseEnter, PrintSetBut1.Enter, okBut1.MouseEnter, okBut1.Enter
        helpbox.Text = sender.Tag
    End Sub
    Private Sub alinetopbox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles alineleftbox.MouseEnter, alineleftbox.Enter, alinetopbox.MouseEnter, alinetopbox.Enter, InvFormBox.MouseEnter, InvFormBox.Enter, I2xCk.MouseEnter
        helpbox.Text = sender.Tag
    End Sub
    Private Sub LHeadChk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlueChk.MouseEnter, boxsChk.MouseEnter, LHeadChk.MouseEnter, IndentCk.MouseEnter, LineAmtCk.MouseEnter, NoPartCk.MouseEnter, ExtaxTotCk.MouseEnter, taxpriceCk.MouseEnter
        helpbox.Text = sender.Tag
    End Sub

    Private Sub NoPartCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoPartCk.CheckedChanged
        ' Runs whenever NoPartCk changes, including when loadsetups sets it in code, which keeps
        ' the two options from both being on.
        If NoPartCk.Checked = True Then
            IndentCk.Checked = False
            IndentCk.Enabled = False
        Else
            IndentCk.Enabled = True
        End If
    End Sub

    Private Sub okBut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click, okBut1.Click
        mainbut_Click(sender, e)
    End Sub

    Private Sub PrintSetBut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetBut.Click, PrintSetBut1.Click
        PrintDialog1.ShowDialog()
        Activate()
        BringToFront()
    End Sub

    Private Sub lettHeadBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LheadBut.Click, lettHeadBut.Click
        loadprogram("Designer.exe", 0, " ")
    End Sub

    Private Sub loadLastBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadLastBut.Click, loadLastBut1.Click
        ' Cancel is the default button, so pressing Enter leaves the current settings alone.
        If MsgBox("You are about to load the last saved setups ", MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then Exit Sub
        ' The shared copy is written over this computer's file, and loadsetups then refreshes
        ' every control, discarding any unsaved edits on screen.
        loadone("OrdSetup.fil", 0, 1, 7, compsetupln)
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        loadsetups()
    End Sub

    Private Sub BookUpbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BookUpbut.Click
        ' Steps the prefix backwards through the cycle Z, Y ... B, A, 9 ... 1, 0 and back to Z.
        ' For example "C" becomes "B", "A" becomes "9" and "0" becomes "Z". A lower-case letter is
        ' upper-cased before stepping, so "c" also becomes "B", and any character outside this set
        ' resets to "A".
        If Asc(UCase(CompSetup0.ordprefix0)) > 48 And Asc(UCase(CompSetup0.ordprefix0)) < 58 Then
            CompSetup0.ordprefix0 = Chr(Asc(UCase(CompSetup0.ordprefix0)) - 1)
        Else
            If Asc(UCase(CompSetup0.ordprefix0)) = 48 Then
                CompSetup0.ordprefix0 = "Z"
            Else
                If Asc(UCase(CompSetup0.ordprefix0)) > 65 And Asc(UCase(CompSetup0.ordprefix0)) < 91 Then
                    CompSetup0.ordprefix0 = Chr(Asc(UCase(CompSetup0.ordprefix0)) - 1)
                Else
                    If Asc(UCase(CompSetup0.ordprefix0)) = 65 Then
                        CompSetup0.ordprefix0 = "9"
                    Else
                        CompSetup0.ordprefix0 = "A"
                    End If
                End If
            End If
        End If
        PreBox.Text = Trim(CompSetup0.ordprefix0)

        Pre = Trim(CompSetup0.ordprefix0)
        ' The order top file is named by the new prefix, and the label then shows that prefix with
        ' InvEndi as the last order.
        loadone(Pre & "Ordtop.iv3", InvEndi, 1, 0, IvTopLn)
        loadedLabel.Text = "Last Order  " & Pre & InvEndi.ToString & "  "
        ' Only the per-computer file is saved here; the shared copy picks up the new prefix when
        ' mainExitbut_Click runs.
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
End Class
