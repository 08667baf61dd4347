' Keyboard handling for the order line grid: each of 80 lines has a part box (partbox), a cost box
' (costbox), a tax box and a sell box (Qtybox), and one handler per column serves all 80 boxes of
' that column. Every handler first stops when InvMode is 0 or the header status IvTopRec0.Stat0 is
' P, D or C, then turns arrow and page keys into focus moves that depend on the shared
' current-line variable Row. The part column also edits whole lines (clear, insert, delete, copy,
' paste with word wrap, wrap while typing), shifting ivlist0 and IvListOrig0 in step and calling
' cleanInvline, InvReTotal and calcBotLine to refresh totals. The cost and sell columns use the C,
' X and D letter keys as calculators on the typed amount.
Imports C1.Win.C1Spell
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports DDC = RareFind.DigitalDocumentCreation

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the MaxLength of the part box being typed in; partCol_Keyup refreshes it on each key
    ''' release before comparing lengths against it.
    ''' </summary>
    Dim lentext As Integer

    ''' <summary>
    ''' Part column keys. Row must already name the line being edited, numbered 1 to 80; the arrow
    ''' and page keys here only move focus and do not set Row, while the Ctrl combinations edit
    ''' ivlist0 and IvListOrig0 at index Row.
    ''' </summary>
    Private Sub partCol_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox7.KeyDown, TextBox8.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, TextBox11.KeyDown, TextBox12.KeyDown, TextBox13.KeyDown, TextBox14.KeyDown, TextBox15.KeyDown, TextBox16.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, TextBox19.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown, TextBox22.KeyDown, TextBox23.KeyDown, TextBox24.KeyDown, TextBox25.KeyDown, TextBox26.KeyDown, TextBox27.KeyDown, TextBox28.KeyDown, TextBox29.KeyDown, TextBox30.KeyDown, TextBox31.KeyDown, TextBox32.KeyDown, TextBox33.KeyDown, TextBox34.KeyDown, TextBox35.KeyDown, TextBox36.KeyDown, TextBox37.KeyDown, TextBox38.KeyDown, TextBox39.KeyDown, TextBox40.KeyDown, TextBox41.KeyDown, TextBox42.KeyDown, TextBox43.KeyDown, TextBox44.KeyDown, TextBox45.KeyDown, TextBox46.KeyDown, TextBox47.KeyDown, TextBox48.KeyDown, TextBox49.KeyDown, TextBox50.KeyDown, TextBox51.KeyDown, TextBox52.KeyDown, TextBox53.KeyDown, TextBox54.KeyDown, TextBox55.KeyDown, TextBox56.KeyDown, TextBox57.KeyDown, TextBox58.KeyDown, TextBox59.KeyDown, TextBox60.KeyDown, TextBox61.KeyDown, TextBox62.KeyDown, TextBox63.KeyDown, TextBox64.KeyDown, TextBox65.KeyDown, TextBox66.KeyDown, TextBox67.KeyDown, TextBox68.KeyDown, TextBox69.KeyDown, TextBox70.KeyDown, TextBox71.KeyDown, TextBox72.KeyDown, TextBox73.KeyDown, TextBox74.KeyDown, TextBox75.KeyDown, TextBox76.KeyDown, TextBox77.KeyDown, TextBox78.KeyDown, TextBox79.KeyDown, TextBox80.KeyDown
        Dim K As Integer
        ' Editing keys are ignored when InvMode is 0 or the order status is P, D or C; the key
        ' then reaches the text box unchanged.
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        ' KeyData equals Keys.Enter only with no modifier held, so Shift+Enter and the like fall
        ' through; Enter moves along the tab order instead of adding text.
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
            Me.SelectNextControl(sender, True, True, True, True)
        End If
        If e.KeyData = Keys.Down Then
            e.SuppressKeyPress = True
            If Row < 80 Then partbox(Row + 1).Focus()
        End If
        If e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If Row > 1 Then partbox(Row - 1).Focus()
        End If
        If e.KeyData = Keys.PageDown Then
            e.SuppressKeyPress = True
            If Row < 20 Then
                partbox(20).Focus() : Exit Sub
            ElseIf Row < 40 Then
                partbox(40).Focus() : Exit Sub
            ElseIf Row < 60 Then
                partbox(60).Focus() : Exit Sub
            ElseIf Row < 80 Then
                partbox(80).Focus() : Exit Sub
            End If
        End If
        ' PageUp goes to the first line of the block, or of the previous block when already there:
        ' Row 45 goes to 41, Row 41 goes to 21, Row 1 stays.
        If e.KeyData = Keys.PageUp Then
            e.SuppressKeyPress = True
            If Row > 61 Then
                partbox(61).Focus() : Exit Sub
            ElseIf Row > 41 Then
                partbox(41).Focus() : Exit Sub
            ElseIf Row > 21 Then
                partbox(21).Focus() : Exit Sub
            ElseIf Row > 1 Then
                partbox(1).Focus() : Exit Sub
            End If
        End If
        ' Ctrl+B blanks the current line: the box is emptied, the stored line cleared, totals
        ' recomputed and the bottom line redrawn for Row; the box is emptied again after the
        ' recalculation calls.
        If e.Control = True And e.KeyCode = Keys.B Then
            e.SuppressKeyPress = True
            partbox(Row).Text = ""
            cleanInvline(ivlist0(Row))
            InvReTotal()
            calcBotLine(Row)
            partbox(Row).Text = ""
        End If
        ' Ctrl+G copies a block of part text to the clipboard, from the current line to the line
        ' number typed in the prompt.
        If e.Control = True And e.KeyCode = Keys.G Then
            K = Row
            If K = 0 Or K > 80 Then Exit Sub
            J = Val(InputBox("GET FROM LINE " + K.ToString + " TO LINE NUMBER ENTERED ", "Get a Block of Text and send to clipboard"))
            ' Cancel or a non-numeric entry gives Val = 0 and ends here. An end line lower than K
            ' is not rejected: the loop does not run and the clipboard receives a single space.
            If J = 0 Or J > 80 Then Exit Sub
            Rub = ""
            H = 0
            For H = K To J
                ' Lines after the first are preceded by CR LF, e.g. K = 3, J = 5 gives text3 CRLF
                ' text4 CRLF text5.
                If K = H Then Rub = Rub + partbox(H).Text Else Rub = Rub + vbCrLf + partbox(H).Text
            Next
            Clipboard.Clear()
            ' Outer spaces are trimmed and one space appended, so SetText is never given an empty
            ' string.
            Clipboard.SetText(Trim(Rub) + " ")
        End If

        ' Ctrl+P pastes clipboard text starting at the current line, which must be empty. Text
        ' fills each box up to its MaxLength, breaking at the last space, and a CR starts a new
        ' line; when the next line already holds data, lines Row+1 to 80 are pushed down one place
        ' first, so the text is inserted rather than overwriting.
        If e.Control = True And e.KeyCode = Keys.P Then
            e.SuppressKeyPress = True
            If Clipboard.ContainsText = True Then Rub = Trim(Clipboard.GetText()) Else Rub = ""
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                MsgBox("Line Must Be Blank To Paste Block Text. ", MsgBoxStyle.Exclamation, "EDIT KEYS") : Exit Sub
            End If
            Dim SpsCnt, rlen, rptr, sppt, Jptr As Integer
            ' The current box's MaxLength is used as the width for every line filled.
            SpsCnt = partbox(Row).MaxLength
            rlen = Len(Rub)
            If rlen = 0 Then Exit Sub
            If Row <= 80 Then
                ' rptr is the scan position in Rub (1-based, as Mid uses), Jptr the position in
                ' Rub where the line being filled starts, sppt the position of the last space
                ' seen.
                rptr = 0 : sppt = 0 : Jptr = 1
                ' rptr is raised at the top of the loop, so the last pass reads position Len+1,
                ' where Mid returns an empty string and nothing is added.
                Do Until rptr > Len(Rub)
                    rptr = rptr + 1
                    If Mid(Rub, rptr, 1) = Chr(13) Then
                        If Row + 1 > 80 Then Beep() : sppt = 0 : MsgBox("All Text may not have been pasted as there were not enough lines left.") : Exit Sub
                        If Trim(ivlist0(Row + 1).partnum0) <> "" Or Val(ivlist0(Row + 1).CurrQtyRecv0) <> 0 Or Val(ivlist0(Row + 1).cost0) <> 0 Then
                            If Trim(ivlist0(80).partnum0) <> "" Or Val(ivlist0(80).CurrQtyRecv0) <> 0 Or Val(ivlist0(80).cost0) <> 0 Then If MsgBox("Data on line 80 will be lost, Continue? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "INSERT LINE") = MsgBoxResult.No Then Exit Sub
                            For K = 1 To 80 - Row
                                ivlist0(80 - K + 1) = ivlist0(80 - K) : IvListOrig0(80 - K + 1) = IvListOrig0(80 - K)
                            Next
                        End If
                        Row = Row + 1
                        partbox(Row).Text = ""
                        ' A line feed after the break is skipped. The space marker moves to the
                        ' line break and Jptr to the start of this new line, so a later cut
                        ' measures from there.
                        If Mid(Rub, rptr + 1, 1) = Chr(10) Then rptr = rptr + 1
                        sppt = rptr : Jptr = rptr + 1
                    Else
                        ' The latest space is remembered as the break point for the next cut.
                        If Mid(Rub, rptr, 1) = " " Then sppt = rptr
                        ' The box is full and the current character does not fit, so the line is
                        ' cut back and the rest restarts on the next line. Example with width 10
                        ' and Rub "ABCD EFGHIJKL": at J (position 11) the box holds "ABCD EFGHI",
                        ' the last space is at 5, so the line becomes "ABCD", rptr goes back to 6
                        ' and the next line is rebuilt from "E".
                        If Len(partbox(Row).Text) >= SpsCnt Then
                            If Row + 1 > 80 Then Beep() : sppt = 0 : MsgBox("All Text may not have been pasted as there were not enough lines left.") : Exit Sub
                            If Trim(ivlist0(Row + 1).partnum0) <> "" Or Val(ivlist0(Row + 1).CurrQtyRecv0) <> 0 Or Val(ivlist0(Row + 1).cost0) <> 0 Then
                                If Trim(ivlist0(80).partnum0) <> "" Or Val(ivlist0(80).CurrQtyRecv0) <> 0 Or Val(ivlist0(80).cost0) <> 0 Then If MsgBox("Data on line 80 will be lost, Continue? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "INSERT LINE") = MsgBoxResult.No Then Exit Sub
                                For K = 1 To 80 - Row
                                    ivlist0(80 - K + 1) = ivlist0(80 - K) : IvListOrig0(80 - K + 1) = IvListOrig0(80 - K)
                                Next K
                            End If
                            If sppt < Jptr Then
                                ' No space since the line start: the full box is kept and
                                ' scanning resumes at the current character.
                                partbox(Row).Text = Mid(Rub, Jptr, rptr - Jptr) : sppt = rptr - 1
                            Else
                                ' Text from the line start up to the space, without it; the space
                                ' itself is not carried to either line.
                                partbox(Row).Text = Mid(Rub, Jptr, sppt - Jptr)
                            End If
                            ivlist0(Row).partnum0 = partbox(Row).Text
                            ' The stored line splits the box text: the first 15 characters go to
                            ' partnum0, the rest from character 16 to partname0, and FileName0 is
                            ' set to 8 spaces.
                            ivlist0(Row).partnum0 = Mid(partbox(Row).Text, 1, 15)
                            ivlist0(Row).partname0 = Mid(partbox(Row).Text, 16)
                            ivlist0(Row).FileName0 = Space(8)
                            Row = Row + 1
                            ' Scanning restarts right after the break point, so characters already
                            ' typed into the full box after the space are read again into the new
                            ' line.
                            partbox(Row).Text = "" : rptr = sppt + 1 : Jptr = rptr
                        End If
                        ' Each character is appended and the stored line re-split at once, so
                        ' ivlist0 matches the box after every step.
                        partbox(Row).Text += Mid(Rub, rptr, 1)
                        ivlist0(Row).partnum0 = Mid(partbox(Row).Text, 1, 15) : ivlist0(Row).partname0 = Mid(partbox(Row).Text, 16) : ivlist0(Row).FileName0 = Space(8)
                    End If
                Loop
                ' Focus goes to the line after the last one filled.
                If Row < 80 Then partbox(Row + 1).Focus()
            End If
        End If
        If e.Control = True And e.KeyCode = Keys.Insert Then
            e.SuppressKeyPress = True
            ' Focus leaves the grid for editBut before the lines are rewritten.
            editBut.Select()
            If Trim(ivlist0(80).partnum0) <> "" Or Val(ivlist0(80).CurrQtyRecv0) <> 0 Then If MsgBox("Data on line 80 will be lost, Continue? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "INSERT LINE") = MsgBoxResult.No Then Exit Sub
            partbox(Row).Text = ""
            For K = 1 To 80 - Row
                ivlist0(80 - K + 1) = ivlist0(80 - K) : IvListOrig0(80 - K + 1) = IvListOrig0(80 - K)
            Next
            cleanInvline(ivlist0(Row)) : cleanInvline(IvListOrig0(Row))
            InvReTotal()
            calcBotLine(Row)
            partbox(Row).Text = ""
            partbox(Row).Select()
        End If
        If e.Control = True And e.KeyCode = Keys.Delete Then
            e.SuppressKeyPress = True
            editBut.Select()
            cleanInvline(ivlist0(Row))
            InvReTotal()
            For K = Row To 79
                ivlist0(K) = ivlist0(K + 1)
                IvListOrig0(K) = IvListOrig0(K + 1)
            Next K
            cleanInvline(ivlist0(80)) : cleanInvline(IvListOrig0(80))
            InvReTotal()
            calcBotLine(Row)
            partbox(Row).Select()
        End If
        ' Ctrl+S runs stockBut_Click with no sender or arguments, only when the line has no part
        ' number, name, cost or received quantity.
        If e.Control = True And e.KeyCode = Keys.S Then
            e.SuppressKeyPress = True
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                MsgBox("Line Must Be Blank To Add Parts. ", MsgBoxStyle.Exclamation, "EDIT KEYS") : Exit Sub
            End If
            stockBut_Click(Nothing, Nothing)
        End If
        ' Ctrl+F puts the fixed text "- Freight -" into an empty line's box; AppendText leaves the
        ' caret after it.
        If e.Control = True And e.KeyCode = Keys.F Then
            e.SuppressKeyPress = True
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                MsgBox("You can not do this control function on a line that is already used. ", MsgBoxStyle.Exclamation, "EDIT KEYS") : Exit Sub
            End If
            partbox(Row).AppendText("- Freight -")
        End If
    End Sub
    ''' <summary>
    ''' Word wrap while typing in the part column, run after each key release: when the box is full
    ''' and the caret at its end, the last word is moved to the next line so typing continues there.
    ''' </summary>
    Private Sub partCol_Keyup(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp, TextBox2.KeyUp, TextBox3.KeyUp, TextBox4.KeyUp, TextBox5.KeyUp, TextBox6.KeyUp, TextBox7.KeyUp, TextBox8.KeyUp, TextBox9.KeyUp, TextBox10.KeyUp, TextBox11.KeyUp, TextBox12.KeyUp, TextBox13.KeyUp, TextBox14.KeyUp, TextBox15.KeyUp, TextBox16.KeyUp, TextBox17.KeyUp, TextBox18.KeyUp, TextBox19.KeyUp, TextBox20.KeyUp, TextBox21.KeyUp, TextBox22.KeyUp, TextBox23.KeyUp, TextBox24.KeyUp, TextBox25.KeyUp, TextBox26.KeyUp, TextBox27.KeyUp, TextBox28.KeyUp, TextBox29.KeyUp, TextBox30.KeyUp, TextBox31.KeyUp, TextBox32.KeyUp, TextBox33.KeyUp, TextBox34.KeyUp, TextBox35.KeyUp, TextBox36.KeyUp, TextBox37.KeyUp, TextBox38.KeyUp, TextBox39.KeyUp, TextBox40.KeyUp, TextBox41.KeyUp, TextBox42.KeyUp, TextBox43.KeyUp, TextBox44.KeyUp, TextBox45.KeyUp, TextBox46.KeyUp, TextBox47.KeyUp, TextBox48.KeyUp, TextBox49.KeyUp, TextBox50.KeyUp, TextBox51.KeyUp, TextBox52.KeyUp, TextBox53.KeyUp, TextBox54.KeyUp, TextBox55.KeyUp, TextBox56.KeyUp, TextBox57.KeyUp, TextBox58.KeyUp, TextBox59.KeyUp, TextBox60.KeyUp, TextBox61.KeyUp, TextBox62.KeyUp, TextBox63.KeyUp, TextBox64.KeyUp, TextBox65.KeyUp, TextBox66.KeyUp, TextBox67.KeyUp, TextBox68.KeyUp, TextBox69.KeyUp, TextBox70.KeyUp, TextBox71.KeyUp, TextBox72.KeyUp, TextBox73.KeyUp, TextBox74.KeyUp, TextBox75.KeyUp, TextBox76.KeyUp, TextBox77.KeyUp, TextBox78.KeyUp, TextBox79.KeyUp, TextBox80.KeyUp
        Dim K As Integer
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        ' J is the caret position and K the text length without trailing spaces.
        J = partbox(Row).SelectionStart
        lentext = partbox(Row).MaxLength
        K = Len(RTrim(partbox(Row).Text))
        ' A full box ending in a space while the caret is inside the text: the trailing space is
        ' dropped to free one place and the caret is put back where it was.
        If partbox(Row).TextLength >= lentext And Strings.Right(partbox(Row).Text, 1) = " " And J < lentext Then
            partbox(Row).Text = Mid(partbox(Row).Text, 1, lentext - 1)
            partbox(Row).SelectionStart = J
        End If
        If K = 0 Then Exit Sub
        ' N is the 0-based index of the last space; no space (-1) or a space only at index 0
        ' leaves nothing to wrap.
        N = partbox(Row).Text.LastIndexOf(" ") : If N < 1 Then Exit Sub
        ' Wrap only when the caret has reached MaxLength, the setup flag wordRAP0 is "1", the
        ' caret is past the last non-space character, and a following line exists.
        If J >= lentext And CompSetup0.wordRAP0 = "1" And J >= K And Row < 80 Then
            ' If the next line is in use, lines from Row+1 move down as with Ctrl+Insert and line
            ' Row+1 is cleared to receive the moved word.
            If Trim(ivlist0(Row + 1).partnum0) <> "" Or Val(ivlist0(Row + 1).CurrQtyRecv0) <> 0 Or Val(ivlist0(Row + 1).cost0) <> 0 Then
                If Trim(ivlist0(80).partnum0) <> "" Or Val(ivlist0(80).CurrQtyRecv0) <> 0 Or Val(ivlist0(80).cost0) <> 0 Then If MsgBox("Data on line 80 will be lost, Continue? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "INSERT LINE") = MsgBoxResult.No Then Exit Sub
                For K = 1 To 80 - Row
                    ivlist0(80 - K + 1) = ivlist0(80 - K) : IvListOrig0(80 - K + 1) = IvListOrig0(80 - K)
                Next K
                cleanInvline(ivlist0(Row + 1)) : cleanInvline(IvListOrig0(Row + 1))
            End If
            ' The word after the last space: Mid is 1-based, so it starts at N+2 and runs
            ' TextLength-N-1 characters. Example: "HELLO WORLD" with N = 5 gives "WORLD" (from 7,
            ' 5 characters) and the box keeps "HELLO".
            Rub = Mid(partbox(Row).Text, N + 2, partbox(Row).TextLength - (N + 1))
            partbox(Row).Text = Mid(partbox(Row).Text, 1, N)
            ' Row is not changed here; the next two lines write into partbox(Row) after this Focus
            ' call, so they reach the next line only when the focus change has moved Row to it.
            If Row < 80 Then partbox(Row + 1).Focus()
            partbox(Row).Text = ""
            partbox(Row).AppendText(Rub)
        End If
    End Sub
    ''' <summary>
    ''' Cost column keys. Navigation matches the part column, except that the page keys set Row
    ''' before focusing, and every move lands on the part box of the target line, not its cost box.
    ''' </summary>
    Private Sub costCol_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox121.KeyDown, TextBox122.KeyDown, TextBox123.KeyDown, TextBox124.KeyDown, TextBox125.KeyDown, TextBox126.KeyDown, TextBox127.KeyDown, TextBox128.KeyDown, TextBox129.KeyDown, TextBox130.KeyDown, TextBox131.KeyDown, TextBox132.KeyDown, TextBox133.KeyDown, TextBox134.KeyDown, TextBox135.KeyDown, TextBox136.KeyDown, TextBox137.KeyDown, TextBox138.KeyDown, TextBox139.KeyDown, TextBox140.KeyDown, TextBox81.KeyDown, TextBox120.KeyDown, TextBox101.KeyDown, TextBox102.KeyDown, TextBox103.KeyDown, TextBox104.KeyDown, TextBox105.KeyDown, TextBox106.KeyDown, TextBox107.KeyDown, TextBox108.KeyDown, TextBox109.KeyDown, TextBox110.KeyDown, TextBox111.KeyDown, TextBox112.KeyDown, TextBox113.KeyDown, TextBox114.KeyDown, TextBox115.KeyDown, TextBox116.KeyDown, TextBox117.KeyDown, TextBox118.KeyDown, TextBox119.KeyDown, TextBox141.KeyDown, TextBox142.KeyDown, TextBox143.KeyDown, TextBox144.KeyDown, TextBox145.KeyDown, TextBox146.KeyDown, TextBox147.KeyDown, TextBox148.KeyDown, TextBox149.KeyDown, TextBox150.KeyDown, TextBox151.KeyDown, TextBox152.KeyDown, TextBox153.KeyDown, TextBox154.KeyDown, TextBox155.KeyDown, TextBox156.KeyDown, TextBox157.KeyDown, TextBox158.KeyDown, TextBox159.KeyDown, TextBox160.KeyDown, TextBox92.KeyDown, TextBox93.KeyDown, TextBox94.KeyDown, TextBox95.KeyDown, TextBox96.KeyDown, TextBox97.KeyDown, TextBox98.KeyDown, TextBox99.KeyDown, TextBox100.KeyDown, TextBox86.KeyDown, TextBox87.KeyDown, TextBox88.KeyDown, TextBox89.KeyDown, TextBox90.KeyDown, TextBox91.KeyDown, TextBox84.KeyDown, TextBox85.KeyDown, TextBox83.KeyDown, TextBox82.KeyDown
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        If e.KeyData = Keys.Enter Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If Row < 80 Then partbox(Row + 1).Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If Row > 1 Then partbox(Row - 1).Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.PageDown Then
            If Row < 20 Then
                Row = 20 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 40 Then
                Row = 40 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 60 Then
                Row = 60 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 80 Then
                Row = 80 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
        If e.KeyData = Keys.PageUp Then
            If Row > 61 Then
                Row = 61 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 41 Then
                Row = 41 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 21 Then
                Row = 21 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 1 Then
                Row = 1 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
        ' C or X with no modifier strips tax out of the typed cost; because KeyData must match
        ' exactly, Ctrl+C and Ctrl+X still copy and cut. A line with zero tax first takes the
        ' default rate from AllSetup0.taxdefault0.
        If e.KeyData = Keys.C Or e.KeyData = Keys.X Then
            If Val(ivlist0(Row).tax0) = 0 Then ivlist0(Row).tax0 = Trim(AllSetup0.taxdefault0)
            cost = Val(costbox(Row).Text)
            TaxPer = Val(ivlist0(Row).tax0)
            nogst = Val(ivlist0(Row).TaxBeforMarkup0)
            ' The amount GetTaxF returns for this cost, rate and nogst flag (from TaxBeforMarkup0)
            ' is subtracted, and the result shown in format CF.
            cost = cost - GetTaxF(cost, cost, TaxPer, nogst)
            costbox(Row).Text = Format(cost, CF)
            Me.SelectNextControl(sender, True, True, True, True)
            ' Suppressing the key keeps the letter itself out of the box.
            e.SuppressKeyPress = True
        Else
        End If
    End Sub
    ''' <summary>
    ''' Tax column keys: navigation only, with the same moves and Row updates as the cost column.
    ''' </summary>
    Private Sub TaxCol_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox161.KeyDown, TextBox181.KeyDown, TextBox182.KeyDown, TextBox183.KeyDown, TextBox184.KeyDown, TextBox185.KeyDown, TextBox186.KeyDown, TextBox187.KeyDown, TextBox188.KeyDown, TextBox189.KeyDown, TextBox190.KeyDown, TextBox191.KeyDown, TextBox192.KeyDown, TextBox193.KeyDown, TextBox194.KeyDown, TextBox195.KeyDown, TextBox196.KeyDown, TextBox197.KeyDown, TextBox198.KeyDown, TextBox199.KeyDown, TextBox200.KeyDown, TextBox201.KeyDown, TextBox202.KeyDown, TextBox203.KeyDown, TextBox204.KeyDown, TextBox205.KeyDown, TextBox206.KeyDown, TextBox207.KeyDown, TextBox208.KeyDown, TextBox209.KeyDown, TextBox210.KeyDown, TextBox211.KeyDown, TextBox212.KeyDown, TextBox213.KeyDown, TextBox214.KeyDown, TextBox215.KeyDown, TextBox216.KeyDown, TextBox217.KeyDown, TextBox218.KeyDown, TextBox219.KeyDown, TextBox220.KeyDown, TextBox224.KeyDown, TextBox225.KeyDown, TextBox226.KeyDown, TextBox227.KeyDown, TextBox228.KeyDown, TextBox229.KeyDown, TextBox230.KeyDown, TextBox231.KeyDown, TextBox232.KeyDown, TextBox233.KeyDown, TextBox234.KeyDown, TextBox235.KeyDown, TextBox236.KeyDown, TextBox237.KeyDown, TextBox238.KeyDown, TextBox239.KeyDown, TextBox240.KeyDown, TextBox221.KeyDown, TextBox222.KeyDown, TextBox223.KeyDown, TextBox162.KeyDown, TextBox163.KeyDown, TextBox164.KeyDown, TextBox165.KeyDown, TextBox166.KeyDown, TextBox167.KeyDown, TextBox168.KeyDown, TextBox169.KeyDown, TextBox170.KeyDown, TextBox171.KeyDown, TextBox172.KeyDown, TextBox173.KeyDown, TextBox174.KeyDown, TextBox175.KeyDown, TextBox176.KeyDown, TextBox177.KeyDown, TextBox178.KeyDown, TextBox179.KeyDown, TextBox180.KeyDown
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        If e.KeyData = Keys.Enter Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If Row < 80 Then partbox(Row + 1).Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If Row > 1 Then partbox(Row - 1).Focus()
            e.SuppressKeyPress = True
        End If

        If e.KeyData = Keys.PageDown Then
            If Row < 20 Then
                Row = 20 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 40 Then
                Row = 40 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 60 Then
                Row = 60 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 80 Then
                Row = 80 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
        If e.KeyData = Keys.PageUp Then
            If Row > 61 Then
                Row = 61 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 41 Then
                Row = 41 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 21 Then
                Row = 21 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 1 Then
                Row = 1 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sell column keys on the Qtybox boxes: a minus key is refused, navigation matches the cost
    ''' column, and C, X and D recalculate the amount.
    ''' </summary>
    Private Sub SellCol_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox241.KeyDown, TextBox242.KeyDown, TextBox243.KeyDown, TextBox244.KeyDown, TextBox245.KeyDown, TextBox246.KeyDown, TextBox247.KeyDown, TextBox248.KeyDown, TextBox249.KeyDown, TextBox250.KeyDown, TextBox251.KeyDown, TextBox252.KeyDown, TextBox253.KeyDown, TextBox254.KeyDown, TextBox255.KeyDown, TextBox256.KeyDown, TextBox257.KeyDown, TextBox258.KeyDown, TextBox259.KeyDown, TextBox260.KeyDown, TextBox261.KeyDown, TextBox262.KeyDown, TextBox263.KeyDown, TextBox264.KeyDown, TextBox265.KeyDown, TextBox266.KeyDown, TextBox267.KeyDown, TextBox268.KeyDown, TextBox269.KeyDown, TextBox270.KeyDown, TextBox271.KeyDown, TextBox272.KeyDown, TextBox273.KeyDown, TextBox274.KeyDown, TextBox275.KeyDown, TextBox276.KeyDown, TextBox277.KeyDown, TextBox278.KeyDown, TextBox279.KeyDown, TextBox280.KeyDown, TextBox281.KeyDown, TextBox282.KeyDown, TextBox283.KeyDown, TextBox284.KeyDown, TextBox285.KeyDown, TextBox286.KeyDown, TextBox287.KeyDown, TextBox288.KeyDown, TextBox289.KeyDown, TextBox290.KeyDown, TextBox291.KeyDown, TextBox292.KeyDown, TextBox293.KeyDown, TextBox294.KeyDown, TextBox295.KeyDown, TextBox296.KeyDown, TextBox297.KeyDown, TextBox298.KeyDown, TextBox299.KeyDown, TextBox300.KeyDown, TextBox301.KeyDown, TextBox302.KeyDown, TextBox303.KeyDown, TextBox304.KeyDown, TextBox305.KeyDown, TextBox306.KeyDown, TextBox307.KeyDown, TextBox308.KeyDown, TextBox309.KeyDown, TextBox310.KeyDown, TextBox311.KeyDown, TextBox312.KeyDown, TextBox313.KeyDown, TextBox314.KeyDown, TextBox315.KeyDown, TextBox316.KeyDown, TextBox317.KeyDown, TextBox318.KeyDown, TextBox319.KeyDown, TextBox320.KeyDown
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        ' Both the main and the keypad minus key are refused with a message and a beep, and the
        ' key is suppressed.
        If e.KeyCode = Keys.OemMinus Or e.KeyCode = Keys.Subtract Then
            MsgBox("Do not use negitive numbers when Ordering." + Chr(13) + "Change the Order stat to a Return Action instead!" + Chr(13) + "For returned goods")
            Beep()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Enter Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If Row < 80 Then partbox(Row + 1).Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If Row > 1 Then partbox(Row - 1).Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.PageDown Then
            If Row < 20 Then
                Row = 20 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 40 Then
                Row = 40 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 60 Then
                Row = 60 : partbox(Row).Focus() : Exit Sub
            ElseIf Row < 80 Then
                Row = 80 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
        If e.KeyData = Keys.PageUp Then
            If Row > 61 Then
                Row = 61 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 41 Then
                Row = 41 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 21 Then
                Row = 21 : partbox(Row).Focus() : Exit Sub
            ElseIf Row > 1 Then
                Row = 1 : partbox(Row).Focus() : Exit Sub
            Else
                e.SuppressKeyPress = True
            End If
        End If
        ' C or X adds the line's tax percentage to the typed amount: 100 with tax0 of 15 becomes
        ' 115.00.
        If e.KeyData = Keys.C Or e.KeyData = Keys.X Then
            e.SuppressKeyPress = True

            sell = Val(Qtybox(Row).Text)
            sell = sell + (sell * CDec(Val(ivlist0(Row).tax0) / 100))
            Qtybox(Row).Text = Format(sell, "0.00")
            Me.SelectNextControl(sender, True, True, True, True)
        Else
            ' D takes CurrQtyRecv0 and reduces it by the percentage typed in the box: CurrQtyRecv0
            ' of 200 with 10 typed gives 200 - 20 = 180.00, which replaces the typed percentage.
            If e.KeyData = Keys.D Then
                e.SuppressKeyPress = True

                sell = Val(ivlist0(Row).CurrQtyRecv0)
                sell = sell - (sell * CDec(Val(Qtybox(Row).Text) / 100))
                Qtybox(Row).Text = Format(sell, "0.00")
                Me.SelectNextControl(sender, True, True, True, True)
            Else
            End If
        End If
    End Sub
End Class
