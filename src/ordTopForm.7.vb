' Adds stock parts to an order's line list and switches the order form between view and edit
' modes. The lines live in ivlist0 (rows 1 to 80), and Row is the line whose part box is
' highlighted white. AddPartToInv reads the part record and finds a blank line. It asks for
' quantity and cost through utilform, which leaves each typed entry in Rub. It then either tops up
' a matching line or fills the blank one, retotals, and moves the highlight on. editBut_Click sets
' InvMode to 1 and writes a lock tag into the order's top record, and viewBut_Click sets InvMode
' back to 0 and saves the order.
Imports RareFind.DigitalDocumentCreation
Imports EaseWinControl

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds the part at record partrecnum of FILENAME.Pbr to the order. The fields shared with the
    ''' rest of the form are Row, ivlist0, partrec0, qty, cost, J and Rub. Each finished add leaves
    ''' the highlight on the next empty line.
    ''' </summary>
    Private Sub AddPartToInv()

' The code jumps back here after switching to a linked part, so the status check and the record
' load run again for the new record number.
NextLinkedPart:
        ' Orders with status P, D or C take no new parts, and the message tells the user to set
        ' the status to Not Paid first.
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            MsgBox("Parts on Filled Orders or Credited Returns  can not be Added." & _
                   Chr(13) & "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, _
                  "Edit Order Bottom")
            Exit Sub
        End If

        Dim digit As String = ""
        ' Reads the current stored record into partrec0 so that it can be compared below with the
        ' copy held in part0.
        loadone(FILENAME & ".Pbr", 0, partrecnum, 1, Len(partrec0))
        ' A nonzero link number lets the user order the linked part instead. Choosing No replaces
        ' partrecnum and restarts from the label.
        If Val(partrec0.LinkPartrecnum0) > 0 Then
            If MsgBox("This Part is linked to another Part , Think about which part to Order" & _
                   Chr(13) & "Press YES to keep the selected the Part." & _
                   Chr(13) & "Press NO to select the Linked to Part." + Chr(13) + _
                   "NOTE: [Yes] is default!.  If [No] check quantity is put in right!", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                   "Linked Part") = MsgBoxResult.No Then
                partrecnum = Val(partrec0.LinkPartrecnum0)
                GoTo NextLinkedPart
            End If
        End If

        ' If the stored part number no longer matches the cached list entry, the record has
        ' changed on disk since the list was loaded, and nothing is added.
        If UCase(Trim(partrec0.partnum0)) <> UCase(Trim(part0(partrecnum).partnum0)) Then
            MsgBox("This part has been move or changed by another user", _
            MsgBoxStyle.OkOnly)
        Else
            ' A row counts as used if it has a part number, a name, a nonzero cost or a nonzero
            ' received quantity. From a used row the highlight walks down until it reaches an
            ' empty row.
            If Trim(ivlist0(Row).partnum0) <> "" Or _
               Trim(ivlist0(Row).partname0) <> "" Or _
               Val(ivlist0(Row).cost0) <> 0 Or _
                Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then

NextBlankLine:
                ' Row 80 is the last line. Reaching it without finding an empty row abandons the
                ' add and calls editBut_Click.
                If Row < 80 Then
                    ' To move the highlight, every box of the old row goes grey and only the part
                    ' box of the new row turns white.
                    partbox(Row).BackColor = RGB(240, 240, 240)
                    costbox(Row).BackColor = RGB(240, 240, 240)
                    taxbox(Row).BackColor = RGB(240, 240, 240)
                    Qtybox(Row).BackColor = RGB(240, 240, 240)
                    recvbox(Row).BackColor = RGB(240, 240, 240)
                    Row = Row + 1
                    partbox(Row).BackColor = Color.White
                    costbox(Row).BackColor = RGB(240, 240, 240)
                    taxbox(Row).BackColor = RGB(240, 240, 240)
                    Qtybox(Row).BackColor = RGB(240, 240, 240)
                    recvbox(Row).BackColor = RGB(240, 240, 240)
                Else
                    MsgBox("BW did not find a blank line on this Order or Order full", _
                    MsgBoxStyle.OkOnly)
                    editBut_Click(Nothing, Nothing)
                    Exit Sub

                End If


                If Trim(ivlist0(Row).partnum0) <> "" Or _
                  Trim(ivlist0(Row).partname0) <> "" Or _
                  Val(ivlist0(Row).cost0) <> 0 Or _
                   Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                    GoTo NextBlankLine
                End If

            End If
            J = 0
            Do
                ' Parts priced by amount (AskCostAt0 = 1) skip the quantity prompt, because their
                ' quantity is worked out from the entered amount further down.
                If Val(partrec0.AskCostAt0) = 0 Then
                    ' The quantity is asked for when the part requires it or the ask-quantity box
                    ' is ticked. Otherwise it is 1.
                    If Val(partrec0.AskQut0) = 1 Or askQutCk.Checked = True Or J = 1 Then

                        utilform.inputPanel.Visible = True
                        utilform.InputLabel.Text = "Input Quantity"
                        utilform.InputLabel.BackColor = Color.LightGray
                        utilform.TextBox.Text = "1"
                        utilform.Width = 239
                        utilform.ShowDialog()
                        Activate()
                        BringToFront()
                        ' Val reads only the leading number, while getstring keeps the non-numeric
                        ' characters in digit, which is later appended to the line quantity. For
                        ' example, an entry of "5x" gives qty 5 and digit "X".
                        qty = Val(Rub)
                        digit = UCase(Trim(Rub))
                        getstring(digit)
                        ' Quantities above 999999 are refused with a sound or beep, and the dialog
                        ' is shown again.
                        If qty > 999999 Then
                            ' The wave file plays unless sounds are switched off with "1", in
                            ' which case a plain beep is used. Once On Error Resume Next runs, it
                            ' covers the rest of this procedure.
                            If CompSetup0.Osoundoff0 <> "1" Then
                                On Error Resume Next
                                Dim Player As New System.Media.SoundPlayer("error.wav")
                                Player.Play()
                            Else
                                Beep()
                            End If
                            MsgBox("Quantity to big! " + qty.ToString, MsgBoxStyle.Critical, "QUANTITY ERROR")
                            qty = 0
                        Else
                            Exit Do
                        End If
                    Else
                        qty = 1
                        GoTo SkipCostQty
                    End If
                Else
                    GoTo SkipCostQty

                End If
            Loop

            ' An empty entry ends the add without touching any line.
            If Rub = "" Then
                If CompSetup0.Osoundoff0 <> "1" Then
                    On Error Resume Next
                    Dim Player As New System.Media.SoundPlayer("poscans.wav")
                    Player.Play()
                Else
                    Beep()
                End If
                Exit Sub
            End If


SkipCostQty:

            ' tot1 keeps the part's stored buy price, while cost may be replaced by what the user
            ' types.
            cost = Val(partrec0.buy0)
            tot1 = cost
            ' The cost prompt appears for by-amount parts, for parts that ask for a price, when
            ' the ask-price box is ticked, or when the stored buy price is zero.
            If Val(partrec0.AskCostAt0) = 1 Or Val(partrec0.AskPrice0) = 1 _
                    Or AskPriceCk.Checked = True Or cost = 0 Then
                Do
                    utilform.inputPanel.Visible = True
                    utilform.InputLabel.Text = "Input Cost Price" + Chr(13) + "without tax"
                    utilform.InputLabel.BackColor = Color.PaleGreen
                    utilform.NoteLabel.Visible = True
                    ' dialogkeytag is 1 only while the cost dialog is open and is reset as soon as
                    ' it closes.
                    dialogkeytag = 1
                    utilform.NoteLabel.Text = "Type [ X ] after amount removes tax"
                    utilform.TextBox.Text = cost.ToString
                    utilform.Width = 239


                    utilform.ShowDialog()
                    utilform.NoteLabel.Visible = False
                    utilform.NoteLabel.Text = ""
                    dialogkeytag = 0
                    Activate()
                    BringToFront()
                    cost = Val(Rub)
                    ' Costs over 9999999 are refused and the prompt repeats.
                    If cost > 9999999 Then
                        If CompSetup0.Osoundoff0 <> "1" Then
                            On Error Resume Next
                            Dim Player As New System.Media.SoundPlayer("error.wav")
                            Player.Play()
                        Else
                            Beep()
                        End If
                        MsgBox("Price to big! " + cost.ToString, MsgBoxStyle.Critical, "PRICE ERROR")
                    Else
                        Exit Do
                    End If
                Loop
                ' An empty cost entry cancels the add.
                If Trim(Rub) = "" Then
                    If CompSetup0.Osoundoff0 <> "1" Then
                        On Error Resume Next
                        Dim Player As New System.Media.SoundPlayer("poscans.wav")
                        Player.Play()
                    Else
                        Beep()
                    End If
                    Exit Sub
                End If
            End If
            ' For by-amount parts the entered figure is a total. qty becomes that total divided by
            ' the stored buy price, and cost goes back to the buy price. For example, a buy price
            ' of 2.5 and an entry of 10 give qty 4 at cost 2.5, and a zero buy price gives qty 1
            ' at cost 0.
            If Val(partrec0.AskCostAt0) = 1 Then
                If tot1 <> 0 Then
                    qty = cost / tot1
                Else
                    qty = 1
                End If
                cost = tot1
            End If

            ' For a linked part the line's bin is taken from linkpartrec0 when the line is filled
            ' below.
            If Val(partrec0.LinkPartrecnum0) > 0 Then
                loadone(FILENAME & ".Pbr", 0, Val(partrec0.LinkPartrecnum0), 23, Len(part0(1)))
            End If
            ' Refreshes the cached list entry with the record just read.
            part0(partrecnum) = partrec0
            Rub = ""
            J = 1
            Do
                ' Rub, which held the dialog entry until now, is reused to hold the record number
                ' being matched.
                If Trim(partrec0.LinkPartrecnum0) <> "" Then
                    Rub = Trim(partrec0.LinkPartrecnum0)
                Else
                    Rub = Trim(partrec0.recordNum0)
                End If
                ' A repeat line must have the same record number (the link target if the part is
                ' linked), the same file and a cost equal to the cost being added. A different
                ' cost goes on its own line.
                If Trim(ivlist0(J).recordNum0) = Rub And _
                    Trim(UCase(ivlist0(J).FileName0)) = UCase(FILENAME) And _
                    Val(ivlist0(J).cost0) = cost Then
                    ' The posrep sound marks a repeat. Unlike the other sounds, it has no beep
                    ' fallback.
                    If CompSetup0.Osoundoff0 <> "1" Then
                        On Error Resume Next
                        Dim Player As New System.Media.SoundPlayer("posrep.wav")
                        Player.Play()

                    End If


                    ' With collate ticked, a repeat still goes onto the empty row found earlier as
                    ' a separate, freshly cleared line.
                    If collateCk.Checked = True Then
                        GoTo SkipRepCusPart
                    End If


                    partbox(Row).BackColor = RGB(240, 240, 240)
                    costbox(Row).BackColor = RGB(240, 240, 240)
                    taxbox(Row).BackColor = RGB(240, 240, 240)
                    Qtybox(Row).BackColor = RGB(240, 240, 240)
                    recvbox(Row).BackColor = RGB(240, 240, 240)
                    ' Without collate, the repeat line becomes Row and is filled without being
                    ' cleared, so its existing quantity is added to below.
                    Row = J
                    partbox(Row).BackColor = Color.White
                    costbox(Row).BackColor = RGB(240, 240, 240)
                    taxbox(Row).BackColor = RGB(240, 240, 240)
                    Qtybox(Row).BackColor = RGB(240, 240, 240)
                    recvbox(Row).BackColor = RGB(240, 240, 240)

                    GoTo SkipblankLine
                End If

                J = J + 1
            Loop While J <= 80
            ' When no repeat is found, the posdone sound plays, and the empty row is cleared and
            ' filled.
            If CompSetup0.Osoundoff0 <> "1" Then
                On Error Resume Next
                Dim Player As New System.Media.SoundPlayer("posdone.wav")
                Player.Play()
            End If
SkipRepCusPart:
            cleanInvline(ivlist0(Row))


SkipblankLine:

            ' A linked line stores the link target's record number, the link quantity and the
            ' linked record's bin. An unlinked line stores its own record number and bin with a
            ' blank link quantity.
            If Trim(partrec0.LinkPartrecnum0) <> "" Then
                ivlist0(Row).recordNum0 = Trim(partrec0.LinkPartrecnum0).PadRight(5)
                ivlist0(Row).linkQty0 = Val(partrec0.LinkPartQut0).ToString.PadRight(6)
                ivlist0(Row).bin0 = Trim(linkpartrec0.bin0).PadRight(6)
            Else
                ivlist0(Row).recordNum0 = Trim(partrec0.recordNum0).PadRight(5)
                ivlist0(Row).linkQty0 = Space(6)
                ivlist0(Row).bin0 = Trim(partrec0.bin0).PadRight(6)
            End If

            ivlist0(Row).FileName0 = FILENAME.PadRight(8)
            ' The line quantity is the old numeric quantity plus qty, followed by any suffix in
            ' digit. For example, a line holding "2" plus qty 3 becomes "5", padded to six
            ' characters.
            ivlist0(Row).Qty0 = ((Val(ivlist0(Row).Qty0) + qty).ToString & digit).PadRight(6)
            ' A catalog number longer than two characters replaces the part number. Its first 15
            ' characters become the part number. Characters 16 to 35, two spaces and the part name
            ' become the name.
            If Trim(partrec0.catalogNum0) <> "" And Len(Trim(partrec0.catalogNum0)) > 2 Then
                ivlist0(Row).partnum0 = Mid(partrec0.catalogNum0.PadRight(20), 1, 15)
                ivlist0(Row).partname0 = Trim(Trim(Mid(partrec0.catalogNum0.PadRight(20), 16, 20) & "  " & Trim(partrec0.partname0))).PadRight(45)
            Else
                ivlist0(Row).partnum0 = Trim(partrec0.partnum0).PadRight(15)
                ivlist0(Row).partname0 = Trim(partrec0.partname0).PadRight(45)

            End If

            ivlist0(Row).Points0 = " "

            ivlist0(Row).cost0 = cost.ToString.PadRight(10)

            ' The part's tax code is copied only when the special tax box is empty and the
            ' customer's nogstTag0 is zero. Otherwise the line's tax is blank.
            If Trim(STaxBox.Text) = "" And Val(custrec0.nogstTag0) = 0 Then
                ivlist0(Row).tax0 = Trim(partrec0.tax0).PadRight(4)
            Else
                ivlist0(Row).tax0 = " ".PadRight(4)
            End If
            ivlist0(Row).TaxBeforMarkup0 = Trim(partrec0.TaxBeforMarkup0)

            ' For a build part the user can replace the line with its item list, and No is the
            ' default. On Yes, qty takes the line's total quantity before the line is cleared and
            ' addBuild is called.
            If partrec0.Build0 = "1" Then
                If MsgBox("This part has a Build List do you wish to list Items instead of the Main Build Item.", _
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                        "Build List") = MsgBoxResult.Yes Then
                    qty = Val(ivlist0(Row).Qty0)
                    cleanInvline(ivlist0(Row))
                    addBuild()
                End If
            End If


            ' Recomputes the order totals after the line change.
            InvReTotal()

' This loop moves the highlight down until it reaches an empty row. At row 80 it calls
' editBut_Click and stops.
SkipDadBuildList:

            If Row < 80 Then
                partbox(Row).BackColor = RGB(240, 240, 240)
                costbox(Row).BackColor = RGB(240, 240, 240)
                taxbox(Row).BackColor = RGB(240, 240, 240)
                Qtybox(Row).BackColor = RGB(240, 240, 240)
                recvbox(Row).BackColor = RGB(240, 240, 240)
                Row = Row + 1
                partbox(Row).BackColor = Color.White
                costbox(Row).BackColor = RGB(240, 240, 240)
                taxbox(Row).BackColor = RGB(240, 240, 240)
                Qtybox(Row).BackColor = RGB(240, 240, 240)
                recvbox(Row).BackColor = RGB(240, 240, 240)
            Else
                editBut_Click(Nothing, Nothing)

                Exit Sub

            End If

            If Trim(ivlist0(Row).partnum0) <> "" Or _
           Trim(ivlist0(Row).partname0) <> "" Or _
            Val(ivlist0(Row).cost0) <> 0 Or _
             Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                GoTo SkipDadBuildList
            End If
            If scanbackCk.Checked = True Then
                ScanCk.Checked = True
            End If

            ' The parts list is shrunk unless it currently has the focus.
            If PartsList.ContainsFocus = False Then
                ListSizeSmBut_Click(Nothing, Nothing)
            End If

            ' Focus goes to the new row's part box, pending messages are processed, and then the
            ' scan box takes the focus for the next entry.
            partbox(Row).Select()
            Application.DoEvents()
            ScanBox.Select()
            ' Switching the timer off and on again restarts its 300 ms count while the stock panel
            ' is shown.
            If StockPanel.Visible = True Then
                Timer1.Enabled = False
                Timer1.Interval = 300
                Timer1.Enabled = True
            End If

        End If

    End Sub
    ''' <summary>
    ''' Removes every digit, comma, period and minus sign from qutext in place and keeps the other
    ''' characters in order. For example, "12.5BX" becomes "BX", and an all-numeric entry becomes
    ''' empty.
    ''' </summary>
    Public Sub getstring(ByRef qutext As String)
        Dim NewPart As String = ""
        Dim J As Integer
        For J = 1 To Len(qutext)
            If InStr(",0123456789.-", Mid(qutext, J, 1)) = 0 Then
                NewPart = NewPart + Mid(qutext, J, 1)
            End If
        Next
        qutext = NewPart
    End Sub

    ''' <summary>
    ''' Switches the form to view mode. If an order is being edited (InvMode not 0), the order
    ''' record is rebuilt and saved first, and then the view colours and panels are applied.
    ''' </summary>
    Private Sub viewBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viewBut.Click
        If Notepanel.Visible = True Then
            noteexitBut_Click(Nothing, Nothing)
        End If

        ReturnBut_Click(sender, e)

        custlisttype = 1  'set types to view

        If InvMode <> 0 Then
            HotkeyExit_Click(sender, e)

            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            Row = 1
            ' Row 1 stays grey as well, so no line looks active in view mode.
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)

            InvMode = 0

            partbox(1).Select()
            namebox.Select()

            ' The order record is rebuilt from the form before it is saved under prefix Pre and
            ' number InvNumber.
            fillOrderRecToSave()
            saveOrder(Pre, InvNumber)
        End If

        ' The brown button theme marks view mode, and editBut_Click switches it to green.
        PDABut.FlatAppearance.BorderColor = RGB(193, 153, 98)
        barcodebut.FlatAppearance.BorderColor = RGB(193, 153, 98)

        PDABut.FlatAppearance.MouseOverBackColor = RGB(255, 245, 190)
        barcodebut.FlatAppearance.MouseOverBackColor = RGB(255, 245, 190)

        PDABut.FlatAppearance.MouseDownBackColor = RGB(193, 153, 98)
        barcodebut.FlatAppearance.MouseDownBackColor = RGB(193, 153, 98)

        InvMode = 0
        StockPanel.Visible = False
        BackColor = RGB(230, 209, 173)
        BackgroundImage = BrPan.BackgroundImage
        Panel1.BackgroundImage = barBr.BackgroundImage

        TopPanelEnabled(False)
        Label87.Left = 134
        Label88.Width = 12


        EditButPanel.Visible = False
        AllBut.Enabled = True
        EditTopPanel.Visible = True
        ViewButPanel.Visible = True
        FindOPTPanel.Visible = False
        picturePanel.Visible = False
        ' Clearing newinvtag means the next editBut_Click runs the lock-tag and PIN checks.
        newinvtag = 0

    End Sub

    ''' <summary>
    ''' Enters edit mode (InvMode 1) and does nothing if edit mode is already on. For an existing
    ''' order it rereads the top record, respects another session's lock tag and asks for the
    ''' order-change PIN when one is set. It then sets its own lock tag and saves the record.
    ''' </summary>
    Private Sub editBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editBut.Click

        If InvMode = 1 Then
            Exit Sub
        End If
        If Notepanel.Visible = True Then
            noteexitBut_Click(Nothing, Nothing)
        End If

        ReturnBut_Click(sender, e)

        HotkeyExit_Click(sender, e)

        ' New orders (newinvtag above 0) and InvMode 2 skip the lock and PIN checks.
        If newinvtag > 0 Or InvMode = 2 Then
        Else

            ' Rereads this order's top record so that the lock tag reflects saves made by other
            ' sessions.
            loadone(Pre & "Ordtop.iv3", 0, InvNumber, 20, IvTopLn)

            ' A lock tag of "1" marks the order as being edited elsewhere. No is the default and
            ' aborts. Yes reloads the order and its boxes, then continues.
            If IvTopRec0.locktag0 = "1" Then
                If MsgBox("This Order is tagged as being edited by another user." + Chr(13) + _
                            "Please check, if not press Yes to override tag.", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                          "Networking Warning") = MsgBoxResult.No Then
                    Exit Sub
                End If
                rwmod.loadOrder(Pre, InvNumber)
                fillOrderBoxs()
            End If


            ' When an order-change PIN is set, the password form is shown with password set to 15.
            ' If password is 0 afterwards, edit mode is not entered.
            If Val(Trim(pinSetup0.pinChangeOrd0)) <> 0 Then
                PasswordForm.Label2.Text = "Order Change Pin"
                password = 15
                PasswordForm.ShowDialog()
                Activate()
                BringToFront()
                If password = 0 Then
                    Exit Sub
                End If
            End If

        End If
        ' When coming from view mode, the order is loaded from disk and its boxes are refilled.
        If InvMode = 0 Then

            rwmod.loadOrder(Pre, InvNumber)
            fillOrderBoxs()

        End If

        ' Records the prefix plus order number as the last edited order in this computer's setup
        ' file.
        CompSetup0.LastEditOrdNum0 = Pre + InvNumber.ToString
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)

        PDABut.FlatAppearance.BorderColor = Color.DarkSeaGreen
        barcodebut.FlatAppearance.BorderColor = Color.DarkSeaGreen

        PDABut.FlatAppearance.MouseOverBackColor = RGB(245, 255, 217)
        barcodebut.FlatAppearance.MouseOverBackColor = RGB(245, 255, 217)

        PDABut.FlatAppearance.MouseDownBackColor = Color.LimeGreen
        barcodebut.FlatAppearance.MouseDownBackColor = Color.LimeGreen

        InvMode = 1
        picturePanel.Visible = False
        StockPanel.Visible = False
        TopPanelEnabled(True)

        BackColor = RGB(215, 238, 187)
        BackgroundImage = GrPan.BackgroundImage
        Panel1.BackgroundImage = barGr.BackgroundImage

        If CompSetup0.wordRAP0 = "1" Then
            WordRapCk.Checked = True
        Else
            WordRapCk.Checked = False
        End If

        Label87.Left = 258
        Label88.Width = 138

        EditTopPanel.Visible = True
        ViewButPanel.Visible = False
        EditButPanel.Visible = True
        AllBut.Enabled = True

        FindOPTPanel.Visible = False
        ' Setting and saving the lock tag is what triggers the warning above when another session
        ' opens this order.
        IvTopRec0.locktag0 = "1"
        saveone(Pre & "Ordtop.iv3", 0, InvNumber, 20, IvTopLn)

        ' Focus goes to the name box for a new order whose Actnum0 is 1, or for status P or C.
        ' Otherwise it goes to the box for column col on Row (1 part, 2 cost, 3 tax, 4 quantity, 5
        ' received), and col is then reset to 0.
        If newinvtag = 1 And Val(IvTopRec0.Actnum0) = 1 Then
            namebox.Select()
        Else
            If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Then
                namebox.Select()
            Else
                If col = 1 Then
                    partbox(Row).Select()
                End If
                If col = 2 Then
                    costbox(Row).Select()
                End If
                If col = 3 Then
                    taxbox(Row).Select()
                End If
                If col = 4 Then
                    Qtybox(Row).Select()
                End If
                If col = 5 Then
                    recvbox(Row).Select()
                End If

                col = 0
            End If
        End If


    End Sub


End Class
