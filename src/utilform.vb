' Shows a small option dialog whose buttons each record a choice in shared variables (P, K, I,
' Rub, exportboxs) and then hide the form. Four panels (format, print, email, input) are docked to
' fill the form, so whichever panel is visible supplies the buttons on screen. Each time the form
' appears or hides, the two export checkboxes are reloaded from CompSetup0. On showing, a prompt
' sound plays, chosen from the input label's text. Clicking a checkbox writes the new setting back
' to CompSetup0 and saves it to the setup file at once.
Imports System.Media.SoundPlayer
Public Class utilform
    Private Sub utilform_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then
            ' Each button ends the dialog with Hide; a DialogResult as well lets Mono enable the
            ' calling window again.
            If Me.Modal Then Me.DialogResult = DialogResult.OK
            ' Hiding resets these four buttons, so they stay hidden on the next showing unless
            ' they are made visible again before it.
            condPrintbut.Visible = False
            viewbut.Visible = False
            binBut.Visible = False
            binViewBut.Visible = False
        End If
        ' Runs on both show and hide; only the exact string "1" checks the box, and any other
        ' value, including blank, unchecks it.
        If CompSetup0.ExportView0 = "1" Then
            folderCk.Checked = True
        Else
            folderCk.Checked = False
        End If
        If CompSetup0.ExportShow0 = "1" Then
            ShowCk.Checked = True
        Else
            ShowCk.Checked = False
        End If
        If Me.Visible Then Me.SetTopLevel(True)
        ' Selecting the whole entry means the first keystroke replaces the old value instead of
        ' appending to it.
        If inputPanel.Visible = True Then
            TextBox.SelectAll()
            TextBox.Select()
        End If
        If Me.Visible = True Then

            ' When Osoundoff0 is "1", a plain Beep replaces the wave files.
            If CompSetup0.Osoundoff0 <> "1" Then

                ' Any failure while playing, such as a missing wave file, jumps to err1, so the
                ' form still shows, just silently.
                On Error GoTo err1
                ' InStr is 1-based, so "> 1" needs the word after the first character: "Enter
                ' Quantity" gives 7 and plays POSQUT.WAV, but a label that starts with "Quantity"
                ' gives 1 and falls through to the generic sound.
                If InStr(InputLabel.Text, "Quantity") > 1 And inputPanel.Visible = True Then
                    Dim sound1 As New System.Media.SoundPlayer("POSQUT.WAV")
                    sound1.Play()
                    sound1.Dispose()

                Else
                    If InStr(InputLabel.Text, "Price") > 1 And inputPanel.Visible = True Then
                        Dim sound As New System.Media.SoundPlayer("posamt.WAV")
                        sound.Play()
                        sound.Dispose()
                    Else
                        Dim sound As New System.Media.SoundPlayer("posmbox.wav")
                        sound.Play()
                        sound.Dispose()
                    End If
                End If
err1:
            Else
                Beep()
            End If
        End If

    End Sub
    Private Sub utilform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption is the current working directory followed by " Creditors".
        Me.Text = CurDir$ & "\" & " Creditors"
        Me.Height = 223
        ' viewbut is placed exactly over condPrintbut, so whichever of the two is made visible
        ' appears in the same spot.
        viewbut.Top = condPrintbut.Top
        viewbut.Left = condPrintbut.Left
        formatPanel.Top = 0
        formatPanel.Left = 0
        PrintPanel.Top = 0
        PrintPanel.Left = 0
        emailPanel.Top = 0
        emailPanel.Left = 0
        ' All four panels fill the form and overlap, so only their Visible flags decide which one
        ' is seen.
        formatPanel.Dock = System.Windows.Forms.DockStyle.Fill
        PrintPanel.Dock = System.Windows.Forms.DockStyle.Fill
        inputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        EmailPanel.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
    Private Sub Printbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printbut.Click
        ' Print-panel buttons set P and K, then hide both panels, so the next showing starts with
        ' neither panel visible.
        P = 0
        K = 1
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub

    Private Sub Printtobut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printtobut.Click
        P = 0
        K = 2
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub

    Private Sub Exportbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exportbut.Click
        P = 0
        K = 3
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub PExitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PExitbut.Click
        K = 0
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub fExitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fExitbut.Click
        I = 0
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub

    Private Sub pdfbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pdfbut.Click
        I = 1
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub

    Private Sub Htmlbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Htmlbut.Click
        I = 2
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub DocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocBut.Click
        I = 3
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub Jpegbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jpegbut.Click
        I = 4
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub EXCELbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXCELbut.Click
        I = 5
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub PExitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PExitbut.MouseEnter, PrintPanel.MouseEnter, Htmlbut.MouseEnter, Jpegbut.MouseEnter, EXCELbut.MouseEnter, pdfbut.MouseEnter, fExitbut.MouseEnter, DocBut.MouseEnter, Printtobut.MouseEnter, Exportbut.MouseEnter, Printbut.MouseEnter, formatPanel.MouseEnter, condPrintbut.MouseEnter, viewbut.MouseEnter, binBut.MouseEnter, binViewBut.MouseEnter
        ' The hovered control's Tag text goes to the help box on all three forms at once.
        listForm.helpbox.Text = sender.tag
        ordTopForm.helpbox.Text = sender.tag
        custForm.helpbox.Text = sender.tag

    End Sub

    Private Sub condPrintbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles condPrintbut.Click
        ' Same K as Printbut; only P = 1 tells the two buttons apart.
        P = 1
        K = 1
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub utilform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape calls the exit handler of each visible panel in turn, so if several panels are
        ' visible, several handlers run.
        If e.KeyData = Keys.Escape Then
            If formatPanel.Visible = True Then fExitbut_Click(Nothing, Nothing)
            If PrintPanel.Visible = True Then PExitbut_Click(Nothing, Nothing)

            If inputPanel.Visible = True Then canBut_Click(Nothing, Nothing)

            ' Suppressing the key stops Escape from reaching any other handler.
            e.SuppressKeyPress = True

        End If
        If e.KeyData = Keys.F1 Then
            e.SuppressKeyPress = True
            ' F1 opens the form's help page and also suppresses the key.
            loadhelp("CredPrint.HTM")
        End If
    End Sub

    Private Sub viewbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewbut.Click

        P = 0
        K = 4
        Me.Hide()
        ' Only this button and binViewBut set exportboxs to 1.
        exportboxs = 1
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub canBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canBut.Click
        ' Cancel empties Rub, while OK stores the trimmed text.
        Rub = ""
        inputPanel.Visible = False
        Me.Hide()

    End Sub
    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Enter works the same as clicking OK.
            okBut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
        If dialogkeytag = 1 Then
            ' KeyData includes modifier keys, so only a bare C or X matches; Ctrl+C does not.
            If e.KeyData = Keys.C Or e.KeyData = Keys.X Then
                ' Val reads only the leading number, so "12.5abc" gives 12.5 and text with no
                ' number gives 0.
                cost = Val(TextBox.Text)
                TaxPer = Val(Trim$(AllSetup0.taxdefault0))
                nogst = Val(ivlist0(Row).TaxBeforMarkup0)
                ' The entered amount is replaced by itself minus GetTaxF's result, using the
                ' default tax rate and the current row's TaxBeforMarkup0.
                cost = cost - GetTaxF(cost, cost, TaxPer, nogst)
                TextBox.Text = Format$(cost, CF)
                ' Suppressing the key keeps the letter itself out of the box.
                e.SuppressKeyPress = True
            End If
        End If
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click
        Rub = Trim$(TextBox.Text)
        inputPanel.Visible = False
        Me.Hide()
    End Sub

    Private Sub allBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles allBut.Click
        ' "All" fills Rub with every letter A to Z.
        Rub = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        inputPanel.Visible = False
        Me.Hide()
    End Sub

    Private Sub condBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        P = 0
        K = 5
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Handles binBut and gives it the same values as condPrintbut: P = 1, K = 1.
    ''' </summary>
    Private Sub delivBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles binBut.Click
        P = 1
        K = 1
        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False
    End Sub

    Private Sub BackexportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        K = 6
        P = 0

        Me.Hide()
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
    Private Sub EmExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmExit.Click
        ' Email exit also hides the email panel on ordTopForm, besides this form's own panels.
        Me.Hide()
        P = 0
        K = 0

        formatPanel.Visible = False
        PrintPanel.Visible = False
        EmailPanel.Visible = False
        ordTopForm.emailPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Email buttons hide only EmailPanel: HTML gives K = 1, PDF 2, and defBut 8.
    ''' </summary>
    Private Sub EmHtmlBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmHtmlBut.Click
        Me.Hide()
        P = 0
        K = 1
        EmailPanel.Visible = False
    End Sub

    Private Sub EmPdfBut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EmPdfBut.Click
        Me.Hide()
        P = 0
        K = 2
        EmailPanel.Visible = False
    End Sub

    Private Sub EmHtmlConBut_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Hide()
        P = 0
        K = 3
        EmailPanel.Visible = False
    End Sub

    Private Sub EmPdfConBut_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Hide()
        P = 0
        K = 4
        EmailPanel.Visible = False
    End Sub

    Private Sub defBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles defBut.Click
        Me.Hide()
        P = 0
        K = 8
        EmailPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Email-panel controls update only ordTopForm's help box.
    ''' </summary>
    Private Sub EmExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmExit.MouseEnter, EmPdfBut.MouseEnter, EmHtmlBut.MouseEnter, _
                        Button3.MouseEnter, folderCk.MouseEnter, ShowCk.MouseEnter
        ordTopForm.helpbox.Text = sender.tag

    End Sub

    Private Sub folderCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles folderCk.Click
        ' The checkbox state becomes "1" or "0" and is saved right away to an OrdSetup file whose
        ' name includes computer.
        If folderCk.Checked = True Then
            CompSetup0.ExportView0 = "1"
        Else
            CompSetup0.ExportView0 = "0"
        End If

        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)


    End Sub

    Private Sub ShowCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCk.Click
        ' Same pattern as folderCk, for ExportShow0.
        If ShowCk.Checked = True Then
            CompSetup0.ExportShow0 = "1"
        Else
            CompSetup0.ExportShow0 = "0"
        End If

        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)

    End Sub

    Private Sub binViewBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles binViewBut.Click

        ' The P = 1 counterpart of viewbut: K = 4, and it also sets exportboxs.
        P = 1
        K = 4
        Me.Hide()
        exportboxs = 1
        formatPanel.Visible = False
        PrintPanel.Visible = False

    End Sub
End Class
