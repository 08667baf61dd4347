' Handles the lower part of the order form: inserting a build's component lines into the order
' grid, reacting to clicks in the five line columns, spell checking, the notes panel and the
' contact box. addBuild and the column click handlers share the form-wide Row index, which points
' into the ivlist0 line records and the parallel partbox, costbox, taxbox, Qtybox and recvbox
' control arrays. Line rows run up to 80, and a row counts as occupied when its part number or
' name is non-blank or its cost or current received quantity is non-zero. The click handlers
' record Row and col before calling editBut_Click when InvMode is 0, and otherwise refuse edits on
' orders whose status is P, C or D.
Imports C1.Win.C1Spell

Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column of the last clicked line cell: partCol_MouseClick sets 1, costcol_Mouseclick 2,
    ''' taxCol_MouseClick 3, sellCol_MouseClick 4 and qtyCol_MouseClick 5, always just before
    ''' calling editBut_Click.
    ''' </summary>
    Dim col As Integer

    ''' <summary>
    ''' Writes a build into the order grid from the current Row onward: one header line, one line
    ''' per component that is kept, and an end line. Row is advanced to the next empty row after
    ''' every line written, so existing lines are skipped, never overwritten.
    ''' </summary>
    Private Sub addBuild()
        Dim bldqty As Decimal
        Dim bldnum As Integer
        ' The build file name joins FILENAME, a dash, the trimmed record number and ".Bld", so
        ' FILENAME "INV" with recordNum0 " 42 " gives "INV-42.Bld".
        buildpart = UCase(Trim(partrec0.partnum0))
        bldfile = FILENAME & "-" & Trim(partrec0.recordNum0) & ".Bld"
        Loadbuild(bldfile, buildendi, buildln)
        ' Pass 0 writes only the header line and has no stock check; passes 1 to buildendi each
        ' handle one component entry in PartBuild0.
        For bldnum = 0 To buildendi
            If bldnum > 0 Then
                Dim bankey As Integer
                ' Val on a non-numeric file number gives 0, so such an entry loads record 0.
                bankey = CInt(Val(PartBuild0(bldnum).Partfilenum0))
                ' Fills Buildrec0 with the component's record; every Buildrec0 field read below
                ' depends on this call coming first.
                loadone(FILENAME & ".Pbr", 0, bankey, 25, 448)
                ' A component is added without asking when stock plus on-order, less the amount
                ' needed (per-build quantity times qty), is at or below the reorder level.
                ' Example: stock 10, on order 2, per-build 3, qty 4 gives 12 - 12 = 0, which is at
                ' or below a reorder level of 5, so 12 is ordered. With stock 20 the result is 10,
                ' which is above 5, so the user is asked.
                If Val(Buildrec0.Stock0) + Val(Buildrec0.OnOrder0) - Val(PartBuild0(bldnum).PartQty0) * qty <= Val(Buildrec0.ReOrderAt0) Then
                    bldqty = Val(PartBuild0(bldnum).PartQty0) * qty
                Else
                    Dim bldres As Integer
                    ' The prompt shows available stock (stock plus on order) against the amount
                    ' needed. The style flags combine critical and question icons and force the
                    ' box to the foreground.
                    bldres = MsgBox(Trim(Buildrec0.partnum0) & " " & Trim(Buildrec0.catalogNum0) & " " & Buildrec0.partname0 & Chr(13) & _
                                     "In stock = " & (Val(Buildrec0.Stock0) + Val(Buildrec0.OnOrder0)).ToString & _
                                     "  Needed = " & (Val(PartBuild0(bldnum).PartQty0) * qty).ToString & Chr(13) + Chr(13) _
                                     & "Order more Yes or No? ", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.Question, "Enough Stock Ordering Not Needed!")
                    ' Answering No skips this component entirely: no line is written and Row does
                    ' not move.
                    If bldres = MsgBoxResult.No Then
                        Continue For
                    Else
                        bldqty = Val(PartBuild0(bldnum).PartQty0) * qty
                    End If
                End If
            End If
            ' The row at Row is occupied, so the code advances until it finds an empty row to
            ' write into.
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or _
                Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
Shite:
                ' Advancing greys the five cells of the current row, moves Row down one and makes
                ' only the part cell of the new row white. Row is never advanced past 80.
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
                    ' With no empty row before the 80th, the build stops here without writing any
                    ' line for this pass, without an end line and without retotalling.
                    MsgBox("BW did not find a blank line on this Order or Order full")
                    editBut_Click(Nothing, Nothing)
                    Exit Sub
                End If
                ' The loop repeats while each new row is also occupied, so Row ends on the first
                ' empty row found.
                If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or _
                    Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                    GoTo Shite
                End If
            End If
            ' The target row is reset first, so any field not set below keeps its cleared value.
            cleanInvline(ivlist0(Row))
            If bldnum = 0 Then
                ' The header line carries only the part number and a ">BUILD FOR<" name; quantity,
                ' cost, tax and received fields are left blank.
                ivlist0(Row).recordNum0 = Space(5)
                ivlist0(Row).linkQty0 = Space(6)
                ivlist0(Row).bin0 = Trim(Buildrec0.bin0).PadRight(6)
                ivlist0(Row).FileName0 = Space(8)
                ivlist0(Row).Qty0 = Space(6)
                ivlist0(Row).partnum0 = partrec0.partnum0.PadRight(15)
                ivlist0(Row).partname0 = ">BUILD FOR< " & Trim(partrec0.partname0) & "--------------------------"
                ivlist0(Row).Points0 = Space(1)
                ivlist0(Row).cost0 = Space(10)
                ivlist0(Row).tax0 = Space(4)
                ivlist0(Row).CurrQtyRecv0 = Space(10)
                ivlist0(Row).TotQtyRecv0 = Space(10)
                ivlist0(Row).TaxBeforMarkup0 = Trim(Buildrec0.TaxBeforMarkup0)
            Else
                ' Component lines get FILENAME in FileName0. spellBut_Click treats lines with a
                ' non-blank FileName0 differently and checks only their name there.
                ivlist0(Row).recordNum0 = Trim(Buildrec0.recordNum0).PadRight(6)
                ivlist0(Row).linkQty0 = Space(6)
                ivlist0(Row).bin0 = Trim(Buildrec0.bin0).PadRight(6)
                ivlist0(Row).FileName0 = FILENAME.PadRight(8)
                ' The computed quantity is stored as left-aligned text, so 12 becomes "12"
                ' followed by four spaces.
                ivlist0(Row).Qty0 = bldqty.ToString.PadRight(6)
                ' With a catalog number, its first 15 characters become the part number and the
                ' rest, from character 16, goes in front of the part name. For example, catalog
                ' "ABCDEFGHIJKLMNOPQ" gives part number "ABCDEFGHIJKLMNO" and a name starting with
                ' "PQ", two spaces, then the part name.
                If Trim(Buildrec0.catalogNum0) <> "" Then
                    ivlist0(Row).partnum0 = Mid(Buildrec0.catalogNum0.PadRight(20), 1, 15)
                    ivlist0(Row).partname0 = Trim(Trim(Mid(Buildrec0.catalogNum0.PadRight(20), 16, 20) + "  " + Trim(Buildrec0.partname0))).PadRight(45)
                Else
                    ' Without a catalog number, the component's own part number and name are used,
                    ' padded to 15 and 45 characters.
                    ivlist0(Row).partnum0 = Trim(Buildrec0.partnum0).PadRight(15)
                    ivlist0(Row).partname0 = Trim(Buildrec0.partname0).PadRight(45)
                End If
                ivlist0(Row).Points0 = Space(1)
                ' The line cost is the component's buy price, and its tax field is copied as is.
                ivlist0(Row).cost0 = Buildrec0.buy0
                ivlist0(Row).tax0 = Buildrec0.tax0
                ivlist0(Row).CurrQtyRecv0 = Space(10)
                ivlist0(Row).TotQtyRecv0 = Space(10)
                ivlist0(Row).TaxBeforMarkup0 = Trim(Buildrec0.TaxBeforMarkup0)
            End If
shite1:
            ' After writing a line, Row moves to the next empty row so the next pass writes below
            ' it. Reaching row 80 ends the build through editBut_Click, with no end line and no
            ' retotal.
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
            If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or _
                Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
                GoTo shite1
            End If
        Next
        ' When the loop finishes, Row is on an empty row, and that row receives the ">BUILD END<"
        ' line with the build's part number and blank amounts.
        ivlist0(Row).recordNum0 = Space(5)
        ivlist0(Row).linkQty0 = Space(6)
        ivlist0(Row).bin0 = Space(6)
        ivlist0(Row).FileName0 = Space(8)
        ivlist0(Row).Qty0 = Space(6)
        ivlist0(Row).partnum0 = partrec0.partnum0.PadRight(15)
        ivlist0(Row).partname0 = ">BUILD END<----------------------------------"
        ivlist0(Row).Points0 = Space(1)
        ivlist0(Row).cost0 = Space(10)
        ivlist0(Row).tax0 = Space(4)
        ivlist0(Row).CurrQtyRecv0 = Space(10)
        ivlist0(Row).TotQtyRecv0 = Space(10)
        ivlist0(Row).TaxBeforMarkup0 = Trim(Buildrec0.TaxBeforMarkup0)
        ' The order is retotalled only after every line has been written.
        InvReTotal()
        ' The sound plays unless Osoundoff0 is "1". Because On Error Resume Next is in force, a
        ' missing or unplayable wav file does not raise an error.
        If CompSetup0.Osoundoff0 <> "1" Then
            On Error Resume Next
            Dim sound As New System.Media.SoundPlayer("posdone.wav")
            sound.Play()
        End If
    End Sub

    ''' <summary>
    ''' Enlarges the edit button panel to 75 pixels and shows the return button with its green
    ''' border and pressed colours.
    ''' </summary>
    Private Sub VTotBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VTotBut.Click
        EditButPanel.Height = 75
        ReturnBut.Visible = True
        ReturnBut.FlatAppearance.BorderColor = Color.DarkSeaGreen
        ReturnBut.FlatAppearance.MouseDownBackColor = Color.LimeGreen
    End Sub
    Private Sub partCol_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick, TextBox40.MouseClick, _
        TextBox21.MouseClick, TextBox22.MouseClick, TextBox23.MouseClick, TextBox24.MouseClick, TextBox25.MouseClick, TextBox26.MouseClick, _
        TextBox27.MouseClick, TextBox28.MouseClick, TextBox29.MouseClick, TextBox30.MouseClick, TextBox31.MouseClick, TextBox32.MouseClick, _
        TextBox33.MouseClick, TextBox34.MouseClick, TextBox35.MouseClick, TextBox36.MouseClick, TextBox37.MouseClick, TextBox38.MouseClick, _
        TextBox39.MouseClick, TextBox41.MouseClick, TextBox42.MouseClick, TextBox43.MouseClick, TextBox44.MouseClick, TextBox45.MouseClick, _
        TextBox46.MouseClick, TextBox47.MouseClick, TextBox48.MouseClick, TextBox49.MouseClick, TextBox50.MouseClick, TextBox51.MouseClick, _
        TextBox52.MouseClick, TextBox53.MouseClick, TextBox54.MouseClick, TextBox55.MouseClick, TextBox56.MouseClick, TextBox57.MouseClick, _
        TextBox58.MouseClick, TextBox59.MouseClick, TextBox60.MouseClick, TextBox61.MouseClick, TextBox62.MouseClick, TextBox63.MouseClick, _
        TextBox64.MouseClick, TextBox65.MouseClick, TextBox66.MouseClick, TextBox67.MouseClick, TextBox68.MouseClick, TextBox69.MouseClick, _
        TextBox70.MouseClick, TextBox71.MouseClick, TextBox72.MouseClick, TextBox73.MouseClick, TextBox74.MouseClick, TextBox75.MouseClick, _
        TextBox76.MouseClick, TextBox77.MouseClick, TextBox78.MouseClick, TextBox79.MouseClick, TextBox80.MouseClick, TextBox20.MouseClick, _
        TextBox19.MouseClick, TextBox18.MouseClick, TextBox17.MouseClick, TextBox16.MouseClick, TextBox15.MouseClick, TextBox14.MouseClick, _
        TextBox13.MouseClick, TextBox12.MouseClick, TextBox11.MouseClick, TextBox10.MouseClick, TextBox9.MouseClick, TextBox8.MouseClick, _
        TextBox7.MouseClick, TextBox6.MouseClick, TextBox5.MouseClick, TextBox4.MouseClick, TextBox3.MouseClick, TextBox2.MouseClick
        ' With InvMode 0, a click on any part cell records its row from the box's Tag (Val of an
        ' empty Tag is 0) and column 1, then enters editing through editBut_Click.
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 1
            editBut_Click(sender, e)
        Else
            ' In this branch InvMode is non-zero. Each status test also requires it to be
            ' positive, so with a negative InvMode none of the messages appear.
            If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Filled Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "C" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Credited Returns can not be changed." & Chr(13) & _
                       "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "D" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Supplied Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to [Ordered Parts]'", MsgBoxStyle.Critical, "Edit Order Bottom")
            Else
                ' For any other status, the clicked part box is given the focus through a
                ' late-bound Select call.
                sender.select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same handling as the part column, with column 2. Here a status other than P, C or D leads to
    ''' no action at all, so the click is left to the text box itself.
    ''' </summary>
    Private Sub costcol_Mouseclick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        TextBox121.MouseClick, TextBox122.MouseClick, TextBox123.MouseClick, TextBox124.MouseClick, TextBox125.MouseClick, TextBox126.MouseClick, TextBox127.MouseClick, TextBox128.MouseClick, TextBox129.MouseClick, TextBox130.MouseClick, TextBox131.MouseClick, TextBox132.MouseClick, TextBox133.MouseClick, TextBox134.MouseClick, TextBox135.MouseClick, TextBox136.MouseClick, TextBox137.MouseClick, TextBox138.MouseClick, TextBox139.MouseClick, TextBox140.MouseClick, TextBox81.MouseClick, TextBox120.MouseClick, TextBox101.MouseClick, TextBox102.MouseClick, TextBox103.MouseClick, TextBox104.MouseClick, _
        TextBox105.MouseClick, TextBox106.MouseClick, TextBox107.MouseClick, TextBox108.MouseClick, TextBox109.MouseClick, TextBox110.MouseClick, _
        TextBox111.MouseClick, TextBox112.MouseClick, TextBox113.MouseClick, TextBox114.MouseClick, TextBox115.MouseClick, TextBox116.MouseClick, _
        TextBox117.MouseClick, TextBox118.MouseClick, TextBox119.MouseClick, TextBox141.MouseClick, TextBox142.MouseClick, TextBox143.MouseClick, _
        TextBox144.MouseClick, TextBox145.MouseClick, TextBox146.MouseClick, TextBox147.MouseClick, TextBox148.MouseClick, TextBox149.MouseClick, _
        TextBox150.MouseClick, TextBox151.MouseClick, TextBox152.MouseClick, TextBox153.MouseClick, TextBox154.MouseClick, TextBox155.MouseClick, _
        TextBox156.MouseClick, TextBox157.MouseClick, TextBox158.MouseClick, TextBox159.MouseClick, TextBox160.MouseClick, TextBox92.MouseClick, _
        TextBox93.MouseClick, TextBox94.MouseClick, TextBox95.MouseClick, TextBox96.MouseClick, TextBox97.MouseClick, TextBox98.MouseClick, _
        TextBox99.MouseClick, TextBox100.MouseClick, TextBox86.MouseClick, TextBox87.MouseClick, TextBox88.MouseClick, TextBox89.MouseClick, _
        TextBox90.MouseClick, TextBox91.MouseClick, TextBox84.MouseClick, TextBox85.MouseClick, TextBox83.MouseClick, TextBox82.MouseClick
        ' The row comes from the clicked box's Tag, which is why every cost box must carry its row
        ' number there.
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 2
            editBut_Click(sender, e)
        Else
            If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Paid Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "C" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Credited Returns can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "D" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Supplied Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to [Ordered Parts]'", MsgBoxStyle.Critical, "Edit Order Bottom")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same handling as the cost column, with column 3; statuses P, C and D are refused with a
    ''' message.
    ''' </summary>
    Private Sub taxCol_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        TextBox161.MouseClick, TextBox181.MouseClick, TextBox182.MouseClick, TextBox183.MouseClick, TextBox184.MouseClick, TextBox185.MouseClick, TextBox186.MouseClick, _
        TextBox187.MouseClick, TextBox188.MouseClick, TextBox189.MouseClick, TextBox190.MouseClick, TextBox191.MouseClick, TextBox192.MouseClick, _
        TextBox193.MouseClick, TextBox194.MouseClick, TextBox195.MouseClick, TextBox196.MouseClick, TextBox197.MouseClick, TextBox198.MouseClick, _
        TextBox199.MouseClick, TextBox200.MouseClick, TextBox201.MouseClick, TextBox202.MouseClick, TextBox203.MouseClick, TextBox204.MouseClick, _
        TextBox205.MouseClick, TextBox206.MouseClick, TextBox207.MouseClick, TextBox208.MouseClick, TextBox209.MouseClick, TextBox210.MouseClick, _
        TextBox211.MouseClick, TextBox212.MouseClick, TextBox213.MouseClick, TextBox214.MouseClick, TextBox215.MouseClick, TextBox216.MouseClick, _
        TextBox217.MouseClick, TextBox218.MouseClick, TextBox219.MouseClick, TextBox220.MouseClick, TextBox224.MouseClick, TextBox225.MouseClick, _
        TextBox226.MouseClick, TextBox227.MouseClick, TextBox228.MouseClick, TextBox229.MouseClick, TextBox230.MouseClick, TextBox231.MouseClick, _
        TextBox232.MouseClick, TextBox233.MouseClick, TextBox234.MouseClick, TextBox235.MouseClick, TextBox236.MouseClick, TextBox237.MouseClick, _
        TextBox238.MouseClick, TextBox239.MouseClick, TextBox240.MouseClick, TextBox221.MouseClick, TextBox222.MouseClick, TextBox223.MouseClick, _
        TextBox162.MouseClick, TextBox163.MouseClick, TextBox164.MouseClick, TextBox165.MouseClick, TextBox166.MouseClick, TextBox167.MouseClick, _
        TextBox168.MouseClick, TextBox169.MouseClick, TextBox170.MouseClick, TextBox171.MouseClick, TextBox172.MouseClick, TextBox173.MouseClick, _
        TextBox174.MouseClick, TextBox175.MouseClick, TextBox176.MouseClick, TextBox177.MouseClick, TextBox178.MouseClick, TextBox179.MouseClick, _
        TextBox180.MouseClick
        ' The row comes from the Tag and the column is 3, both set before editBut_Click runs.
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 3
            editBut_Click(sender, e)
        Else
            If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Paid Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "C" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Credited Returns can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "D" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Supplied Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to [Ordered Parts]'", MsgBoxStyle.Critical, "Edit Order Bottom")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same handling as the cost column, with column 4; statuses P, C and D are refused with a
    ''' message.
    ''' </summary>
    Private Sub sellCol_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles TextBox241.MouseClick, TextBox261.MouseClick, TextBox262.MouseClick, TextBox263.MouseClick, TextBox264.MouseClick, _
                TextBox265.MouseClick, TextBox266.MouseClick, TextBox267.MouseClick, TextBox268.MouseClick, TextBox269.MouseClick, _
                TextBox270.MouseClick, TextBox271.MouseClick, TextBox272.MouseClick, TextBox273.MouseClick, TextBox274.MouseClick, _
                TextBox275.MouseClick, TextBox276.MouseClick, TextBox277.MouseClick, TextBox278.MouseClick, TextBox279.MouseClick, _
                TextBox280.MouseClick, TextBox281.MouseClick, TextBox282.MouseClick, TextBox283.MouseClick, TextBox284.MouseClick, _
                TextBox285.MouseClick, TextBox286.MouseClick, TextBox287.MouseClick, TextBox288.MouseClick, TextBox289.MouseClick, _
                TextBox290.MouseClick, TextBox291.MouseClick, TextBox292.MouseClick, TextBox293.MouseClick, TextBox294.MouseClick, _
                TextBox295.MouseClick, TextBox296.MouseClick, TextBox297.MouseClick, TextBox298.MouseClick, TextBox299.MouseClick, _
                TextBox300.MouseClick, TextBox301.MouseClick, TextBox302.MouseClick, TextBox303.MouseClick, TextBox304.MouseClick, _
                TextBox305.MouseClick, TextBox306.MouseClick, TextBox307.MouseClick, TextBox308.MouseClick, TextBox309.MouseClick, _
                TextBox310.MouseClick, TextBox311.MouseClick, TextBox312.MouseClick, TextBox313.MouseClick, TextBox314.MouseClick, _
                TextBox315.MouseClick, TextBox316.MouseClick, TextBox317.MouseClick, TextBox318.MouseClick, TextBox319.MouseClick, _
                TextBox320.MouseClick, TextBox242.MouseClick, TextBox243.MouseClick, TextBox244.MouseClick, TextBox245.MouseClick, _
                TextBox246.MouseClick, TextBox247.MouseClick, TextBox248.MouseClick, TextBox249.MouseClick, TextBox250.MouseClick, _
                TextBox251.MouseClick, TextBox252.MouseClick, TextBox253.MouseClick, TextBox254.MouseClick, TextBox255.MouseClick, _
                TextBox256.MouseClick, TextBox257.MouseClick, TextBox258.MouseClick, TextBox259.MouseClick, TextBox260.MouseClick
        ' The row comes from the Tag and the column is 4, both set before editBut_Click runs.
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 4
            editBut_Click(sender, e)
        Else
            If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Paid Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "C" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Credited Returns can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "D" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Supplied Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to [Ordered Parts]'", MsgBoxStyle.Critical, "Edit Order Bottom")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same handling as the cost column, with column 5; statuses P, C and D are refused with a
    ''' message.
    ''' </summary>
    Private Sub qtyCol_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles TextBox321.MouseClick, TextBox361.MouseClick, TextBox362.MouseClick, TextBox363.MouseClick, TextBox364.MouseClick, _
            TextBox365.MouseClick, TextBox366.MouseClick, TextBox367.MouseClick, TextBox368.MouseClick, TextBox369.MouseClick, _
            TextBox370.MouseClick, TextBox371.MouseClick, TextBox372.MouseClick, TextBox373.MouseClick, TextBox374.MouseClick, _
            TextBox375.MouseClick, TextBox376.MouseClick, TextBox377.MouseClick, TextBox378.MouseClick, TextBox379.MouseClick, _
            TextBox380.MouseClick, TextBox341.MouseClick, TextBox342.MouseClick, TextBox343.MouseClick, TextBox344.MouseClick, _
            TextBox345.MouseClick, TextBox346.MouseClick, TextBox347.MouseClick, TextBox348.MouseClick, TextBox349.MouseClick, _
            TextBox350.MouseClick, TextBox351.MouseClick, TextBox352.MouseClick, TextBox353.MouseClick, TextBox354.MouseClick, _
            TextBox355.MouseClick, TextBox356.MouseClick, TextBox357.MouseClick, TextBox358.MouseClick, TextBox359.MouseClick, _
            TextBox360.MouseClick, TextBox381.MouseClick, TextBox382.MouseClick, TextBox383.MouseClick, TextBox384.MouseClick, _
            TextBox385.MouseClick, TextBox386.MouseClick, TextBox387.MouseClick, TextBox388.MouseClick, TextBox389.MouseClick, _
            TextBox390.MouseClick, TextBox391.MouseClick, TextBox392.MouseClick, TextBox393.MouseClick, TextBox394.MouseClick, _
            TextBox395.MouseClick, TextBox396.MouseClick, TextBox397.MouseClick, TextBox398.MouseClick, TextBox399.MouseClick, _
            TextBox400.MouseClick, TextBox322.MouseClick, TextBox323.MouseClick, TextBox324.MouseClick, TextBox325.MouseClick, _
            TextBox326.MouseClick, TextBox327.MouseClick, TextBox328.MouseClick, TextBox329.MouseClick, TextBox330.MouseClick, _
            TextBox331.MouseClick, TextBox332.MouseClick, TextBox333.MouseClick, TextBox334.MouseClick, TextBox335.MouseClick, _
            TextBox336.MouseClick, TextBox337.MouseClick, TextBox338.MouseClick, TextBox339.MouseClick, TextBox340.MouseClick
        ' The row comes from the Tag and the column is 5, both set before editBut_Click runs.
        If InvMode = 0 Then
            Beep()
            Row = Val(sender.tag)
            col = 5
            editBut_Click(sender, e)
        Else
            If IvTopRec0.Stat0 = "P" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Paid Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Paid", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "C" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Credited Returns can not be changed." & Chr(13) & _
                "To Edit, change Order Status to Not Filled", MsgBoxStyle.Critical, "Edit Order Bottom")
            ElseIf IvTopRec0.Stat0 = "D" And InvMode > 0 Then
                Beep()
                MsgBox("Parts on Supplied Orders can not be changed." & Chr(13) & _
                "To Edit, change Order Status to [Ordered Parts]'", MsgBoxStyle.Critical, "Edit Order Bottom")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs the save handler and then the email handler, in that order, with the same sender and
    ''' arguments.
    ''' </summary>
    Private Sub emailsaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailsaveBut.Click
        SaveBut_Click(sender, e)
        EmailBut_Click(sender, e)
    End Sub
    Private Sub spellBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spellBut.Click
        ' The five header boxes are checked one after another. Cancelling in any dialog stops the
        ' whole run, including the line checks.
        namebox.Text = C1Spell1.CheckString(namebox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        firstBox.Text = C1Spell1.CheckString(firstBox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        contactBox.Text = C1Spell1.CheckString(contactBox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        addBox.Text = C1Spell1.CheckString(addBox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        CityBox.Text = C1Spell1.CheckString(CityBox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        H = 1
' A line whose part number and name are both blank is skipped.
Done:   If Trim(ivlist0(H).partnum0.PadRight(15) + ivlist0(H).partname0.PadRight(45)) <> "" Then
            ' Lines linked to a file (FileName0 set, as addBuild does for components) have only
            ' their 45-character name checked, so the part number stays unchanged.
            If Trim(ivlist0(H).FileName0) <> "" Then
                A = ivlist0(H).partname0.PadRight(45)
            Else
                A = ivlist0(H).partnum0.PadRight(15) & ivlist0(H).partname0.PadRight(45)
            End If
            ' Other lines are checked as one 60-character string: 15 characters of part number
            ' followed by 45 of name.
            A = C1Spell1.CheckString(A, BadWordDialogEnum.Normal)
            If Trim(ivlist0(H).FileName0) <> "" Then
                ivlist0(H).partname0 = A.PadRight(45)
                partbox(H).Text = RTrim(ivlist0(H).partnum0 & " " & ivlist0(H).partname0)
            Else
                ' The corrected text is cut back at character 15. A correction that changes length
                ' within the first 15 characters therefore moves characters across the part
                ' number/name boundary.
                ivlist0(H).partnum0 = A.PadRight(60).Substring(0, 15)
                ivlist0(H).partname0 = A.PadRight(60).Substring(15, 45)
                partbox(H).Text = RTrim(ivlist0(H).partnum0 & ivlist0(H).partname0)
            End If
            ' The corrected text is written back before the cancel test, so the line being checked
            ' when the user cancels keeps its corrections.
            If C1Spell1.CancelSpelling = True Then Exit Sub
        End If
        H = H + 1
        If H <= 80 Then GoTo Done
        MessageBox.Show("**** SPELL CHECKING FINISHED. ****", "Spelling", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
    ''' <summary>
    ''' The notes panel shows the order's supplier's notes record (notes0 in SNameNote.bw1), the one
    ''' the supplier card loads and saves.
    ''' </summary>
    Private Sub noteBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noteBut.Click
        ' The notes record is keyed by the numeric value of the order's Actnum0, the same key and
        ' sizes that noteexitBut_Click saves with, so the two calls must stay in step.
        loadone("SNameNote.bw1", 0, Val(IvTopRec0.Actnum0), 12, 2000)
        NotesBox.Text = Trim(notes0.TextNotes0)
        Notepanel.Visible = True
        Notepanel.BringToFront()
        NotesBox.Focus()
    End Sub
    Private Sub noteexitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noteexitBut.Click
        ' Closing keeps the notes in the supplier's record, as the supplier card's save does.
        notes0.TextNotes0 = Trim(NotesBox.Text) + " "
        ' Writes back the same record that noteBut_Click loaded, then hides the panel. Because the
        ' trimmed text is followed by one space, an emptied box is stored as a single space.
        saveone("SNameNote.bw1", 0, Val(IvTopRec0.Actnum0), 12, 2000)
        Notepanel.Visible = False
    End Sub
    Private Sub NotesBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesBox.Enter
        ' Attaches spell checking as you type to the notes box each time it gains focus.
        Me.C1Spell1.CheckTyping(Me.NotesBox)
    End Sub
    Private Sub spellnoteBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spellnoteBut.Click
        NotesBox.Text = C1Spell1.CheckString(NotesBox.Text, BadWordDialogEnum.Normal)
        If C1Spell1.CancelSpelling = True Then Exit Sub
        MessageBox.Show("**** SPELL CHECKING FINISHED. ****", "Spelling", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub
    Private Sub namebox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles namebox.Enter
        ' Attaches spell checking as you type to the name box when it gains focus.
        Me.C1Spell1.CheckTyping(Me.namebox)
    End Sub

    Private Sub firstBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstBox.Enter
        ' Attaches spell checking as you type to the first name box when it gains focus.
        Me.C1Spell1.CheckTyping(Me.firstBox)
    End Sub

    Private Sub contactBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contactBox.Enter
        ' Attaches spell checking as you type to the contact box when it gains focus.
        Me.C1Spell1.CheckTyping(Me.contactBox)
        ' The contact box can be typed in only when the order's account number is 1. For any other
        ' account it becomes read-only and the contacts handler is opened instead.
        If Val(IvTopRec0.Actnum0) = 1 Then
            contactBox.ReadOnly = False
        Else
            contactBox.ReadOnly = True
            contactsBut_Click(sender, e)
        End If
    End Sub
End Class
