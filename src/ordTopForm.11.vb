' Handles keyboard, mouse and focus events for an order form's 80-line item grid and its header
' fields. Each line has a part, cost, tax, ordered-quantity and received text box, and each box's
' Tag holds its line number. Enter handlers grey the previous line, make Row the new line, run
' InvReTotal when the line changes and, except for the tax box, load the box from the ivlist0
' record. Leave handlers re-read Row from Tag, write the text back into fixed-width ivlist0 fields
' and run calcBotLine for that line. No grid editing happens while InvMode is 0 or the header
' status Stat0 is P, D or C; the header handlers clamp typed values, save the word-wrap option,
' fill the address boxes and warn before a date change.
Imports System.Threading.Thread
Imports RareFind.DigitalDocumentCreation
Imports System.Math
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row of the cost box last hovered on a P, D or C order. It is written by costcol_MouseEnter
    ''' and CostCol_MouseLeave and kept apart from Row, so hovering never moves the editing line.
    ''' </summary>
    Dim temprow As Integer

    ''' <summary>
    ''' Handles keys in the received column, the last box of each line. Arrow and page keys send
    ''' focus to the part box of the target line, not to another received box, so these moves always
    ''' land at the start of a line.
    ''' </summary>
    Private Sub QutCol_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox321.KeyDown, TextBox361.KeyDown, TextBox362.KeyDown, TextBox363.KeyDown, TextBox364.KeyDown, TextBox365.KeyDown, TextBox366.KeyDown, TextBox367.KeyDown, TextBox368.KeyDown, TextBox369.KeyDown, TextBox370.KeyDown, TextBox371.KeyDown, TextBox372.KeyDown, TextBox373.KeyDown, TextBox374.KeyDown, TextBox375.KeyDown, TextBox376.KeyDown, TextBox377.KeyDown, TextBox378.KeyDown, TextBox379.KeyDown, TextBox380.KeyDown, TextBox341.KeyDown, TextBox342.KeyDown, TextBox343.KeyDown, TextBox344.KeyDown, TextBox345.KeyDown, TextBox346.KeyDown, TextBox347.KeyDown, TextBox348.KeyDown, TextBox349.KeyDown, TextBox350.KeyDown, TextBox351.KeyDown, TextBox352.KeyDown, TextBox353.KeyDown, TextBox354.KeyDown, TextBox355.KeyDown, TextBox356.KeyDown, TextBox357.KeyDown, TextBox358.KeyDown, TextBox359.KeyDown, TextBox360.KeyDown, TextBox381.KeyDown, TextBox382.KeyDown, TextBox383.KeyDown, TextBox384.KeyDown, TextBox385.KeyDown, TextBox386.KeyDown, TextBox387.KeyDown, TextBox388.KeyDown, TextBox389.KeyDown, TextBox390.KeyDown, TextBox391.KeyDown, TextBox392.KeyDown, TextBox393.KeyDown, TextBox394.KeyDown, TextBox395.KeyDown, TextBox396.KeyDown, TextBox397.KeyDown, TextBox398.KeyDown, TextBox399.KeyDown, TextBox400.KeyDown, TextBox322.KeyDown, TextBox323.KeyDown, TextBox324.KeyDown, TextBox325.KeyDown, TextBox326.KeyDown, TextBox327.KeyDown, TextBox328.KeyDown, TextBox329.KeyDown, TextBox330.KeyDown, TextBox331.KeyDown, TextBox332.KeyDown, TextBox333.KeyDown, TextBox334.KeyDown, TextBox335.KeyDown, TextBox336.KeyDown, TextBox337.KeyDown, TextBox338.KeyDown, TextBox339.KeyDown, TextBox340.KeyDown
        ' On a locked order the handler returns at once, so the keys keep their default behaviour.
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        If e.KeyData = Keys.Enter Then
            If Row < 80 Then
                SelectNextControl(sender, True, True, True, True)
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            If Row < 80 Then
                partbox(Row + 1).Focus()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            If Row > 1 Then
                partbox(Row - 1).Focus()
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.PageDown Then
            If Row < 20 Then
                Row = 20
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row < 40 Then
                Row = 40
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row < 60 Then
                Row = 60
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row < 80 Then
                Row = 80
                partbox(Row).Focus()
                Exit Sub
            End If
            ' Reached only when no jump happened, that is Row is 80 or above. The jumping branches
            ' exit earlier and leave the key unsuppressed.
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.PageUp Then
            If Row > 61 Then
                Row = 61
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row > 41 Then
                Row = 41
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row > 21 Then
                Row = 21
                partbox(Row).Focus()
                Exit Sub
            End If
            If Row > 1 Then
                Row = 1
                partbox(Row).Focus()
                Exit Sub
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Hovering any part box shows the line-editing shortcuts in helpbox, whether or not the order
    ''' is locked.
    ''' </summary>
    Private Sub partcol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseEnter, TextBox40.MouseEnter, TextBox21.MouseEnter, TextBox22.MouseEnter, TextBox23.MouseEnter, TextBox24.MouseEnter, TextBox25.MouseEnter, TextBox26.MouseEnter, TextBox27.MouseEnter, TextBox28.MouseEnter, TextBox29.MouseEnter, TextBox30.MouseEnter, TextBox31.MouseEnter, TextBox32.MouseEnter, TextBox33.MouseEnter, TextBox34.MouseEnter, TextBox35.MouseEnter, TextBox36.MouseEnter, TextBox37.MouseEnter, TextBox38.MouseEnter, TextBox39.MouseEnter, TextBox41.MouseEnter, TextBox42.MouseEnter, TextBox43.MouseEnter, TextBox44.MouseEnter, TextBox45.MouseEnter, TextBox46.MouseEnter, TextBox47.MouseEnter, TextBox48.MouseEnter, TextBox49.MouseEnter, TextBox50.MouseEnter, TextBox51.MouseEnter, TextBox52.MouseEnter, TextBox53.MouseEnter, TextBox54.MouseEnter, TextBox55.MouseEnter, TextBox56.MouseEnter, TextBox57.MouseEnter, TextBox58.MouseEnter, TextBox59.MouseEnter, TextBox60.MouseEnter, TextBox61.MouseEnter, TextBox62.MouseEnter, TextBox63.MouseEnter, TextBox64.MouseEnter, TextBox65.MouseEnter, TextBox66.MouseEnter, TextBox67.MouseEnter, TextBox68.MouseEnter, TextBox69.MouseEnter, TextBox70.MouseEnter, TextBox71.MouseEnter, TextBox72.MouseEnter, TextBox73.MouseEnter, TextBox74.MouseEnter, TextBox75.MouseEnter, TextBox76.MouseEnter, TextBox77.MouseEnter, TextBox78.MouseEnter, TextBox79.MouseEnter, TextBox80.MouseEnter, TextBox20.MouseEnter, TextBox19.MouseEnter, TextBox18.MouseEnter, TextBox17.MouseEnter, TextBox16.MouseEnter, TextBox15.MouseEnter, TextBox14.MouseEnter, TextBox13.MouseEnter, TextBox12.MouseEnter, TextBox11.MouseEnter, TextBox10.MouseEnter, TextBox9.MouseEnter, TextBox8.MouseEnter, TextBox7.MouseEnter, TextBox6.MouseEnter, TextBox5.MouseEnter, TextBox4.MouseEnter, TextBox3.MouseEnter, TextBox2.MouseEnter
        helpbox.Text = "[Ctrl P]=PasteBlockText   [Ctrl G]=GetBlockText   [Ctrl][S] = Find Stock    [Ctrl][B] = Blank out line    [Ctrl][Del] = Del line    [Ctrl][Ins] = Insert line    [Ctrl][F] = Freight "
    End Sub
    ''' <summary>
    ''' On entry the line's part number and name are shown as one editable string, and PartCol_Leave
    ''' splits it back into the record.
    ''' </summary>
    Private Sub PartCol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter, TextBox40.Enter, TextBox21.Enter, TextBox22.Enter, TextBox23.Enter, TextBox24.Enter, TextBox25.Enter, TextBox26.Enter, TextBox27.Enter, TextBox28.Enter, TextBox29.Enter, TextBox30.Enter, TextBox31.Enter, TextBox32.Enter, TextBox33.Enter, TextBox34.Enter, TextBox35.Enter, TextBox36.Enter, TextBox37.Enter, TextBox38.Enter, TextBox39.Enter, TextBox41.Enter, TextBox42.Enter, TextBox43.Enter, TextBox44.Enter, TextBox45.Enter, TextBox46.Enter, TextBox47.Enter, TextBox48.Enter, TextBox49.Enter, TextBox50.Enter, TextBox51.Enter, TextBox52.Enter, TextBox53.Enter, TextBox54.Enter, TextBox55.Enter, TextBox56.Enter, TextBox57.Enter, TextBox58.Enter, TextBox59.Enter, TextBox60.Enter, TextBox61.Enter, TextBox62.Enter, TextBox63.Enter, TextBox64.Enter, TextBox65.Enter, TextBox66.Enter, TextBox67.Enter, TextBox68.Enter, TextBox69.Enter, TextBox70.Enter, TextBox71.Enter, TextBox72.Enter, TextBox73.Enter, TextBox74.Enter, TextBox75.Enter, TextBox76.Enter, TextBox77.Enter, TextBox78.Enter, TextBox79.Enter, TextBox80.Enter, TextBox20.Enter, TextBox19.Enter, TextBox18.Enter, TextBox17.Enter, TextBox16.Enter, TextBox15.Enter, TextBox14.Enter, TextBox13.Enter, TextBox12.Enter, TextBox11.Enter, TextBox10.Enter, TextBox9.Enter, TextBox8.Enter, TextBox7.Enter, TextBox6.Enter, TextBox5.Enter, TextBox4.Enter, TextBox3.Enter, TextBox2.Enter
        ' A locked order (InvMode 0 or status P, D or C) is not editable. The box is made
        ' read-only and focus is pushed to namebox, so it does not stay in the grid.
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
        Else
            sender.ReadOnly = False
            ' Of the grid columns, only the part box is passed to C1Spell1.CheckTyping here.
            C1Spell1.CheckTyping(sender)
            ' These five lines still index with the old Row, so they reset the colour of the line
            ' being left; the new line is taken from Tag just after.
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            ' Tag holds the line number, which indexes partbox, costbox, taxbox, Qtybox, recvbox
            ' and ivlist0 alike.
            Row = sender.tag
            sender.backcolor = Color.White

            helpbox.Text = "[Ctrl P]=PasteBlockText   [Ctrl G]=GetBlockText   [Ctrl][S] = Find Stock    [Ctrl][B] = Blank out line    [Ctrl][Del] = Del line    [Ctrl][Ins] = Insert line    [Ctrl][F] = Freight "
            ' Totals are rerun only when focus reaches a different line, not when moving between
            ' columns of one line. lastrow records the line last totalled.
            If Row <> lastrow Then
                InvReTotal()
                lastrow = Row
            End If
            ' Lines with a FileName0 edit only the 45-character name, so their part number cannot
            ' be changed from the grid.
            If Trim(ivlist0(Row).FileName0) <> "" Then
                partbox(Row).Text = RTrim(ivlist0(Row).partname0)
                partbox(Row).MaxLength = 45
            Else
                ' Otherwise the part number and the 45-character name are joined, and MaxLength 60
                ' matches their combined width. The number stays in positions 1–15 as long as
                ' partnum0 is stored 15 wide, which is how PartCol_Leave writes it.
                partbox(Row).Text = RTrim(ivlist0(Row).partnum0 & ivlist0(Row).partname0)
                partbox(Row).MaxLength = 60
            End If
            ' Selecting all lets typing replace the whole entry.
            partbox(Row).SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Writes the part box text back into the line record and recalculates that line.
    ''' </summary>
    Private Sub PartCol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave, TextBox40.Leave, TextBox21.Leave, TextBox22.Leave, TextBox23.Leave, TextBox24.Leave, TextBox25.Leave, TextBox26.Leave, TextBox27.Leave, TextBox28.Leave, TextBox29.Leave, TextBox30.Leave, TextBox31.Leave, TextBox32.Leave, TextBox33.Leave, TextBox34.Leave, TextBox35.Leave, TextBox36.Leave, TextBox37.Leave, TextBox38.Leave, TextBox39.Leave, TextBox41.Leave, TextBox42.Leave, TextBox43.Leave, TextBox44.Leave, TextBox45.Leave, TextBox46.Leave, TextBox47.Leave, TextBox48.Leave, TextBox49.Leave, TextBox50.Leave, TextBox51.Leave, TextBox52.Leave, TextBox53.Leave, TextBox54.Leave, TextBox55.Leave, TextBox56.Leave, TextBox57.Leave, TextBox58.Leave, TextBox59.Leave, TextBox60.Leave, TextBox61.Leave, TextBox62.Leave, TextBox63.Leave, TextBox64.Leave, TextBox65.Leave, TextBox66.Leave, TextBox67.Leave, TextBox68.Leave, TextBox69.Leave, TextBox70.Leave, TextBox71.Leave, TextBox72.Leave, TextBox73.Leave, TextBox74.Leave, TextBox75.Leave, TextBox76.Leave, TextBox77.Leave, TextBox78.Leave, TextBox79.Leave, TextBox80.Leave, TextBox20.Leave, TextBox19.Leave, TextBox18.Leave, TextBox17.Leave, TextBox16.Leave, TextBox15.Leave, TextBox14.Leave, TextBox13.Leave, TextBox12.Leave, TextBox11.Leave, TextBox10.Leave, TextBox9.Leave, TextBox8.Leave, TextBox7.Leave, TextBox6.Leave, TextBox5.Leave, TextBox4.Leave, TextBox3.Leave, TextBox2.Leave
        ' Nothing is stored on a locked order, matching PartCol_Enter, which made the box
        ' read-only.
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        ' save old row
        Row = sender.tag
        ' Mirrors the branch in PartCol_Enter: with FileName0 set the box holds only the name,
        ' otherwise the number and name together.
        If Trim(ivlist0(Row).FileName0) <> "" Then
            ivlist0(Row).partname0 = partbox(Row).Text.PadRight(45)
        Else
            ' Padding to 60 first lets Mid cut fixed slices even from short text. For example,
            ' "AB123 Filter" becomes a partnum0 of "AB123 Filter" plus 3 spaces and a partname0 of
            ' 45 spaces. A name reaches partname0 only if it starts at position 16.
            ivlist0(Row).partnum0 = Mid(partbox(Row).Text.PadRight(60), 1, 15)
            ivlist0(Row).partname0 = Mid(partbox(Row).Text.PadRight(60), 16, 45)
        End If

        ' calcBotLine runs after both fields are written, so it works from the edited record.
        calcBotLine(Row)
    End Sub
    ''' <summary>
    ''' Hover over a cost box. On a P, D or C order it also shows the stored ex-tax cost, makes the
    ''' box read-only and keeps temprow for CostCol_MouseLeave. InvMode is not checked here, unlike
    ''' in CostCol_Enter.
    ''' </summary>
    Private Sub costcol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.MouseEnter, TextBox122.MouseEnter, TextBox123.MouseEnter, TextBox124.MouseEnter, TextBox125.MouseEnter, TextBox126.MouseEnter, TextBox127.MouseEnter, TextBox128.MouseEnter, TextBox129.MouseEnter, TextBox130.MouseEnter, TextBox131.MouseEnter, TextBox132.MouseEnter, TextBox133.MouseEnter, TextBox134.MouseEnter, TextBox135.MouseEnter, TextBox136.MouseEnter, TextBox137.MouseEnter, TextBox138.MouseEnter, TextBox139.MouseEnter, TextBox140.MouseEnter, TextBox81.MouseEnter, TextBox120.MouseEnter, TextBox101.MouseEnter, TextBox102.MouseEnter, TextBox103.MouseEnter, TextBox104.MouseEnter, TextBox105.MouseEnter, TextBox106.MouseEnter, TextBox107.MouseEnter, TextBox108.MouseEnter, TextBox109.MouseEnter, TextBox110.MouseEnter, TextBox111.MouseEnter, TextBox112.MouseEnter, TextBox113.MouseEnter, TextBox114.MouseEnter, TextBox115.MouseEnter, TextBox116.MouseEnter, TextBox117.MouseEnter, TextBox118.MouseEnter, TextBox119.MouseEnter, TextBox141.MouseEnter, TextBox142.MouseEnter, TextBox143.MouseEnter, TextBox144.MouseEnter, TextBox145.MouseEnter, TextBox146.MouseEnter, TextBox147.MouseEnter, TextBox148.MouseEnter, TextBox149.MouseEnter, TextBox150.MouseEnter, TextBox151.MouseEnter, TextBox152.MouseEnter, TextBox153.MouseEnter, TextBox154.MouseEnter, TextBox155.MouseEnter, TextBox156.MouseEnter, TextBox157.MouseEnter, TextBox158.MouseEnter, TextBox159.MouseEnter, TextBox160.MouseEnter, TextBox92.MouseEnter, TextBox93.MouseEnter, TextBox94.MouseEnter, TextBox95.MouseEnter, TextBox96.MouseEnter, TextBox97.MouseEnter, TextBox98.MouseEnter, TextBox99.MouseEnter, TextBox100.MouseEnter, TextBox86.MouseEnter, TextBox87.MouseEnter, TextBox88.MouseEnter, TextBox89.MouseEnter, TextBox90.MouseEnter, TextBox91.MouseEnter, TextBox84.MouseEnter, TextBox85.MouseEnter, TextBox83.MouseEnter, TextBox82.MouseEnter
        helpbox.Text = "When highlighted this input box shows or edits the ex-tax Buy price.  When not highlighted the Total price Shows.  To Remove Tax off the Buy price, type 'X' after amount."
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
            temprow = sender.Tag
            ' The raw cost0 replaces whatever the box was showing for the length of the hover.
            sender.text = Trim(ivlist0(temprow).cost0)
        End If
    End Sub

    ''' <summary>
    ''' Only for P, D or C orders. It takes the line from the box's Tag and reruns calcBotLine for
    ''' it after the hover replaced the box text with the raw cost.
    ''' </summary>
    Private Sub CostCol_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.MouseLeave, TextBox122.MouseLeave, TextBox123.MouseLeave, TextBox124.MouseLeave, TextBox125.MouseLeave, TextBox126.MouseLeave, TextBox127.MouseLeave, TextBox128.MouseLeave, TextBox129.MouseLeave, TextBox130.MouseLeave, TextBox131.MouseLeave, TextBox132.MouseLeave, TextBox133.MouseLeave, TextBox134.MouseLeave, TextBox135.MouseLeave, TextBox136.MouseLeave, TextBox137.MouseLeave, TextBox138.MouseLeave, TextBox139.MouseLeave, TextBox140.MouseLeave, TextBox81.MouseLeave, TextBox120.MouseLeave, TextBox101.MouseLeave, TextBox102.MouseLeave, TextBox103.MouseLeave, TextBox104.MouseLeave, TextBox105.MouseLeave, TextBox106.MouseLeave, TextBox107.MouseLeave, TextBox108.MouseLeave, TextBox109.MouseLeave, TextBox110.MouseLeave, TextBox111.MouseLeave, TextBox112.MouseLeave, TextBox113.MouseLeave, TextBox114.MouseLeave, TextBox115.MouseLeave, TextBox116.MouseLeave, TextBox117.MouseLeave, TextBox118.MouseLeave, TextBox119.MouseLeave, TextBox141.MouseLeave, TextBox142.MouseLeave, TextBox143.MouseLeave, TextBox144.MouseLeave, TextBox145.MouseLeave, TextBox146.MouseLeave, TextBox147.MouseLeave, TextBox148.MouseLeave, TextBox149.MouseLeave, TextBox150.MouseLeave, TextBox151.MouseLeave, TextBox152.MouseLeave, TextBox153.MouseLeave, TextBox154.MouseLeave, TextBox155.MouseLeave, TextBox156.MouseLeave, TextBox157.MouseLeave, TextBox158.MouseLeave, TextBox159.MouseLeave, TextBox160.MouseLeave, TextBox92.MouseLeave, TextBox93.MouseLeave, TextBox94.MouseLeave, TextBox95.MouseLeave, TextBox96.MouseLeave, TextBox97.MouseLeave, TextBox98.MouseLeave, TextBox99.MouseLeave, TextBox100.MouseLeave, TextBox86.MouseLeave, TextBox87.MouseLeave, TextBox88.MouseLeave, TextBox89.MouseLeave, TextBox90.MouseLeave, TextBox91.MouseLeave, TextBox84.MouseLeave, TextBox85.MouseLeave, TextBox83.MouseLeave, TextBox82.MouseLeave
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            temprow = sender.tag
            calcBotLine(temprow)
        End If
    End Sub
    ''' <summary>
    ''' Entering a cost box replaces the displayed figure with the stored ex-tax cost so it can be
    ''' edited.
    ''' </summary>
    Private Sub CostCol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.Enter, TextBox122.Enter, TextBox123.Enter, TextBox124.Enter, TextBox125.Enter, TextBox126.Enter, TextBox127.Enter, TextBox128.Enter, TextBox129.Enter, TextBox130.Enter, TextBox131.Enter, TextBox132.Enter, TextBox133.Enter, TextBox134.Enter, TextBox135.Enter, TextBox136.Enter, TextBox137.Enter, TextBox138.Enter, TextBox139.Enter, TextBox140.Enter, TextBox81.Enter, TextBox120.Enter, TextBox101.Enter, TextBox102.Enter, TextBox103.Enter, TextBox104.Enter, TextBox105.Enter, TextBox106.Enter, TextBox107.Enter, TextBox108.Enter, TextBox109.Enter, TextBox110.Enter, TextBox111.Enter, TextBox112.Enter, TextBox113.Enter, TextBox114.Enter, TextBox115.Enter, TextBox116.Enter, TextBox117.Enter, TextBox118.Enter, TextBox119.Enter, TextBox141.Enter, TextBox142.Enter, TextBox143.Enter, TextBox144.Enter, TextBox145.Enter, TextBox146.Enter, TextBox147.Enter, TextBox148.Enter, TextBox149.Enter, TextBox150.Enter, TextBox151.Enter, TextBox152.Enter, TextBox153.Enter, TextBox154.Enter, TextBox155.Enter, TextBox156.Enter, TextBox157.Enter, TextBox158.Enter, TextBox159.Enter, TextBox160.Enter, TextBox92.Enter, TextBox93.Enter, TextBox94.Enter, TextBox95.Enter, TextBox96.Enter, TextBox97.Enter, TextBox98.Enter, TextBox99.Enter, TextBox100.Enter, TextBox86.Enter, TextBox87.Enter, TextBox88.Enter, TextBox89.Enter, TextBox90.Enter, TextBox91.Enter, TextBox84.Enter, TextBox85.Enter, TextBox83.Enter, TextBox82.Enter
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
        Else
            sender.ReadOnly = False
            ' As in PartCol_Enter, the old line's boxes are greyed before Row changes.
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            Row = sender.tag
            sender.backcolor = Color.White
            helpbox.Text = "When highlighted this input box shows or edits the ex-tax Buy price.  When not highlighted the Total price Shows.  To Remove Tax off the Buy price, type 'X' after amount."
            ' Leaving one line for another reruns InvReTotal once, before the new line's cost is
            ' shown.
            If Row <> lastrow Then
                InvReTotal()
                lastrow = Row
            End If
            ' Val parses the padded field, and "#.####" shows up to four decimals with no trailing
            ' zeros. A cost0 of "12.5000   " displays as "12.5", and a zero cost shows as an empty
            ' box.
            costbox(Row).Text = Format(Val(ivlist0(Row).cost0), "#.####")
            costbox(Row).SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Stores the typed cost in the line record as a plain number padded to 10 characters, then
    ''' recalculates the line.
    ''' </summary>
    Private Sub CostCol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.Leave, TextBox122.Leave, TextBox123.Leave, TextBox124.Leave, TextBox125.Leave, TextBox126.Leave, TextBox127.Leave, TextBox128.Leave, TextBox129.Leave, TextBox130.Leave, TextBox131.Leave, TextBox132.Leave, TextBox133.Leave, TextBox134.Leave, TextBox135.Leave, TextBox136.Leave, TextBox137.Leave, TextBox138.Leave, TextBox139.Leave, TextBox140.Leave, TextBox81.Leave, TextBox120.Leave, TextBox101.Leave, TextBox102.Leave, TextBox103.Leave, TextBox104.Leave, TextBox105.Leave, TextBox106.Leave, TextBox107.Leave, TextBox108.Leave, TextBox109.Leave, TextBox110.Leave, TextBox111.Leave, TextBox112.Leave, TextBox113.Leave, TextBox114.Leave, TextBox115.Leave, TextBox116.Leave, TextBox117.Leave, TextBox118.Leave, TextBox119.Leave, TextBox141.Leave, TextBox142.Leave, TextBox143.Leave, TextBox144.Leave, TextBox145.Leave, TextBox146.Leave, TextBox147.Leave, TextBox148.Leave, TextBox149.Leave, TextBox150.Leave, TextBox151.Leave, TextBox152.Leave, TextBox153.Leave, TextBox154.Leave, TextBox155.Leave, TextBox156.Leave, TextBox157.Leave, TextBox158.Leave, TextBox159.Leave, TextBox160.Leave, TextBox92.Leave, TextBox93.Leave, TextBox94.Leave, TextBox95.Leave, TextBox96.Leave, TextBox97.Leave, TextBox98.Leave, TextBox99.Leave, TextBox100.Leave, TextBox86.Leave, TextBox87.Leave, TextBox88.Leave, TextBox89.Leave, TextBox90.Leave, TextBox91.Leave, TextBox84.Leave, TextBox85.Leave, TextBox83.Leave, TextBox82.Leave
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        Row = sender.tag
        With ivlist0(Row)
            ' Val reads only the leading number, so "12.50X" is stored as "12.5" and text with no
            ' leading number as "0". The box text itself stays as typed until after calcBotLine.
            .cost0 = Val(costbox(Row).Text).ToString.PadRight(10)
        End With
        calcBotLine(Row)
        ' cost is read after calcBotLine has run. When it is zero the box is left as it is;
        ' otherwise the box is set to the stored padded cost0 text.
        If cost = 0 Then Exit Sub
        costbox(Row).Text = ivlist0(Row).cost0
    End Sub
    ''' <summary>
    ''' Hover help for the tax column. Unlike the cost column it does not depend on the order's
    ''' status.
    ''' </summary>
    Private Sub taxcol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox161.MouseEnter, TextBox181.MouseEnter, TextBox182.MouseEnter, TextBox183.MouseEnter, TextBox184.MouseEnter, TextBox185.MouseEnter, TextBox186.MouseEnter, TextBox187.MouseEnter, TextBox188.MouseEnter, TextBox189.MouseEnter, TextBox190.MouseEnter, TextBox191.MouseEnter, TextBox192.MouseEnter, TextBox193.MouseEnter, TextBox194.MouseEnter, TextBox195.MouseEnter, TextBox196.MouseEnter, TextBox197.MouseEnter, TextBox198.MouseEnter, TextBox199.MouseEnter, TextBox200.MouseEnter, TextBox201.MouseEnter, TextBox202.MouseEnter, TextBox203.MouseEnter, TextBox204.MouseEnter, TextBox205.MouseEnter, TextBox206.MouseEnter, TextBox207.MouseEnter, TextBox208.MouseEnter, TextBox209.MouseEnter, TextBox210.MouseEnter, TextBox211.MouseEnter, TextBox212.MouseEnter, TextBox213.MouseEnter, TextBox214.MouseEnter, TextBox215.MouseEnter, TextBox216.MouseEnter, TextBox217.MouseEnter, TextBox218.MouseEnter, TextBox219.MouseEnter, TextBox220.MouseEnter, TextBox224.MouseEnter, TextBox225.MouseEnter, TextBox226.MouseEnter, TextBox227.MouseEnter, TextBox228.MouseEnter, TextBox229.MouseEnter, TextBox230.MouseEnter, TextBox231.MouseEnter, TextBox232.MouseEnter, TextBox233.MouseEnter, TextBox234.MouseEnter, TextBox235.MouseEnter, TextBox236.MouseEnter, TextBox237.MouseEnter, TextBox238.MouseEnter, TextBox239.MouseEnter, TextBox240.MouseEnter, TextBox221.MouseEnter, TextBox222.MouseEnter, TextBox223.MouseEnter, TextBox162.MouseEnter, TextBox163.MouseEnter, TextBox164.MouseEnter, TextBox165.MouseEnter, TextBox166.MouseEnter, TextBox167.MouseEnter, TextBox168.MouseEnter, TextBox169.MouseEnter, TextBox170.MouseEnter, TextBox171.MouseEnter, TextBox172.MouseEnter, TextBox173.MouseEnter, TextBox174.MouseEnter, TextBox175.MouseEnter, TextBox176.MouseEnter, TextBox177.MouseEnter, TextBox178.MouseEnter, TextBox179.MouseEnter, TextBox180.MouseEnter

        helpbox.Text = "Type in the tax percentage for this item eg. 10 = 10 percent"
    End Sub
    ''' <summary>
    ''' Entering a tax box only highlights the line and reruns totals on a line change. The text is
    ''' not reloaded from tax0, so it shows whatever the box already held.
    ''' </summary>
    Private Sub TaxCol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox161.Enter, TextBox181.Enter, TextBox182.Enter, TextBox183.Enter, TextBox184.Enter, TextBox185.Enter, TextBox186.Enter, TextBox187.Enter, TextBox188.Enter, TextBox189.Enter, TextBox190.Enter, TextBox191.Enter, TextBox192.Enter, TextBox193.Enter, TextBox194.Enter, TextBox195.Enter, TextBox196.Enter, TextBox197.Enter, TextBox198.Enter, TextBox199.Enter, TextBox200.Enter, TextBox201.Enter, TextBox202.Enter, TextBox203.Enter, TextBox204.Enter, TextBox205.Enter, TextBox206.Enter, TextBox207.Enter, TextBox208.Enter, TextBox209.Enter, TextBox210.Enter, TextBox211.Enter, TextBox212.Enter, TextBox213.Enter, TextBox214.Enter, TextBox215.Enter, TextBox216.Enter, TextBox217.Enter, TextBox218.Enter, TextBox219.Enter, TextBox220.Enter, TextBox224.Enter, TextBox225.Enter, TextBox226.Enter, TextBox227.Enter, TextBox228.Enter, TextBox229.Enter, TextBox230.Enter, TextBox231.Enter, TextBox232.Enter, TextBox233.Enter, TextBox234.Enter, TextBox235.Enter, TextBox236.Enter, TextBox237.Enter, TextBox238.Enter, TextBox239.Enter, TextBox240.Enter, TextBox221.Enter, TextBox222.Enter, TextBox223.Enter, TextBox162.Enter, TextBox163.Enter, TextBox164.Enter, TextBox165.Enter, TextBox166.Enter, TextBox167.Enter, TextBox168.Enter, TextBox169.Enter, TextBox170.Enter, TextBox171.Enter, TextBox172.Enter, TextBox173.Enter, TextBox174.Enter, TextBox175.Enter, TextBox176.Enter, TextBox177.Enter, TextBox178.Enter, TextBox179.Enter, TextBox180.Enter
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
        Else
            sender.ReadOnly = False
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            Row = sender.tag
            sender.backcolor = Color.White
            ' Selecting all before the help text changes lets a typed rate replace the old one.
            taxbox(Row).SelectAll()
            helpbox.Text = "Type in the tax percentage for this item eg. 10 = 10 percent"
            If Row <> lastrow Then
                InvReTotal()
                lastrow = Row
            End If
        End If

    End Sub
    ''' <summary>
    ''' Stores the tax rate for the line, first filling in a default when automatic tax applies.
    ''' </summary>
    Private Sub TaxCol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox161.Leave, TextBox181.Leave, TextBox182.Leave, TextBox183.Leave, TextBox184.Leave, TextBox185.Leave, TextBox186.Leave, TextBox187.Leave, TextBox188.Leave, TextBox189.Leave, TextBox190.Leave, TextBox191.Leave, TextBox192.Leave, TextBox193.Leave, TextBox194.Leave, TextBox195.Leave, TextBox196.Leave, TextBox197.Leave, TextBox198.Leave, TextBox199.Leave, TextBox200.Leave, TextBox201.Leave, TextBox202.Leave, TextBox203.Leave, TextBox204.Leave, TextBox205.Leave, TextBox206.Leave, TextBox207.Leave, TextBox208.Leave, TextBox209.Leave, TextBox210.Leave, TextBox211.Leave, TextBox212.Leave, TextBox213.Leave, TextBox214.Leave, TextBox215.Leave, TextBox216.Leave, TextBox217.Leave, TextBox218.Leave, TextBox219.Leave, TextBox220.Leave, TextBox224.Leave, TextBox225.Leave, TextBox226.Leave, TextBox227.Leave, TextBox228.Leave, TextBox229.Leave, TextBox230.Leave, TextBox231.Leave, TextBox232.Leave, TextBox233.Leave, TextBox234.Leave, TextBox235.Leave, TextBox236.Leave, TextBox237.Leave, TextBox238.Leave, TextBox239.Leave, TextBox240.Leave, TextBox221.Leave, TextBox222.Leave, TextBox223.Leave, TextBox162.Leave, TextBox163.Leave, TextBox164.Leave, TextBox165.Leave, TextBox166.Leave, TextBox167.Leave, TextBox168.Leave, TextBox169.Leave, TextBox170.Leave, TextBox171.Leave, TextBox172.Leave, TextBox173.Leave, TextBox174.Leave, TextBox175.Leave, TextBox176.Leave, TextBox177.Leave, TextBox178.Leave, TextBox179.Leave, TextBox180.Leave
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        Row = sender.tag
        ' The default is considered only when all four hold: CompSetup0.Oautotax0 is 1, the box is
        ' blank, the line has a non-zero cost and custrec0.nogstTag0 is 0. For example, cost 20, a
        ' blank box and taxdefault0 "10" leave the box reading "10".
        If Val(CompSetup0.Oautotax0) = 1 And Trim(taxbox(Row).Text) = "" And Val(ivlist0(Row).cost0) <> 0 And Val(custrec0.nogstTag0) = 0 Then
            ' Any text in STaxBox blocks the default, and the blank box is then stored as "0   "
            ' below.
            If Trim(STaxBox.Text) = "" Then
                taxbox(Row).Text = Trim(AllSetup0.taxdefault0)
            End If
        End If
        ' A non-zero rate is stored as Val text padded to 4, so "10" becomes "10  ". PadRight does
        ' not cut, so a value such as "12.75" stays 5 characters wide.
        If Val(taxbox(Row).Text) <> 0 Then
            With ivlist0(Row)
                .tax0 = Val(taxbox(Row).Text).ToString.PadRight(4)
            End With
        Else
            ' A zero or blank rate is stored as an explicit "0" on a costed line and as four
            ' spaces on a line with no cost, so empty lines stay blank in the record.
            If Val(ivlist0(Row).cost0) <> 0 Then
                ivlist0(Row).tax0 = "0   "
            Else
                ivlist0(Row).tax0 = "    "
            End If
        End If
        ' As in the other Leave handlers, calcBotLine runs only after the record field is written.
        calcBotLine(Row)
    End Sub
    ''' <summary>
    ''' Hover help for the ordered-quantity column, shown whatever the order's status.
    ''' </summary>
    Private Sub qtyCol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox241.MouseEnter, TextBox261.MouseEnter, TextBox262.MouseEnter, TextBox263.MouseEnter, TextBox264.MouseEnter, TextBox265.MouseEnter, TextBox266.MouseEnter, TextBox267.MouseEnter, TextBox268.MouseEnter, TextBox269.MouseEnter, TextBox270.MouseEnter, TextBox271.MouseEnter, TextBox272.MouseEnter, TextBox273.MouseEnter, TextBox274.MouseEnter, TextBox275.MouseEnter, TextBox276.MouseEnter, TextBox277.MouseEnter, TextBox278.MouseEnter, TextBox279.MouseEnter, TextBox280.MouseEnter, TextBox281.MouseEnter, TextBox282.MouseEnter, TextBox283.MouseEnter, TextBox284.MouseEnter, TextBox285.MouseEnter, TextBox286.MouseEnter, TextBox287.MouseEnter, TextBox288.MouseEnter, TextBox289.MouseEnter, TextBox290.MouseEnter, TextBox291.MouseEnter, TextBox292.MouseEnter, TextBox293.MouseEnter, TextBox294.MouseEnter, TextBox295.MouseEnter, TextBox296.MouseEnter, TextBox297.MouseEnter, TextBox298.MouseEnter, TextBox299.MouseEnter, TextBox300.MouseEnter, TextBox301.MouseEnter, TextBox302.MouseEnter, TextBox303.MouseEnter, TextBox304.MouseEnter, TextBox305.MouseEnter, TextBox306.MouseEnter, TextBox307.MouseEnter, TextBox308.MouseEnter, TextBox309.MouseEnter, TextBox310.MouseEnter, TextBox311.MouseEnter, TextBox312.MouseEnter, TextBox313.MouseEnter, TextBox314.MouseEnter, TextBox315.MouseEnter, TextBox316.MouseEnter, TextBox317.MouseEnter, TextBox318.MouseEnter, TextBox319.MouseEnter, TextBox320.MouseEnter, TextBox242.MouseEnter, TextBox243.MouseEnter, TextBox244.MouseEnter, TextBox245.MouseEnter, TextBox246.MouseEnter, TextBox247.MouseEnter, TextBox248.MouseEnter, TextBox249.MouseEnter, TextBox250.MouseEnter, TextBox251.MouseEnter, TextBox252.MouseEnter, TextBox253.MouseEnter, TextBox254.MouseEnter, TextBox255.MouseEnter, TextBox256.MouseEnter, TextBox257.MouseEnter, TextBox258.MouseEnter, TextBox259.MouseEnter, TextBox260.MouseEnter

        helpbox.Text = "Enter the Ordered Quantity"
    End Sub
    ''' <summary>
    ''' Entering a quantity box loads the trimmed Qty0 for editing.
    ''' </summary>
    Private Sub qtyCol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox241.Enter, TextBox261.Enter, TextBox262.Enter, TextBox263.Enter, TextBox264.Enter, TextBox265.Enter, TextBox266.Enter, TextBox267.Enter, TextBox268.Enter, TextBox269.Enter, TextBox270.Enter, TextBox271.Enter, TextBox272.Enter, TextBox273.Enter, TextBox274.Enter, TextBox275.Enter, TextBox276.Enter, TextBox277.Enter, TextBox278.Enter, TextBox279.Enter, TextBox280.Enter, TextBox281.Enter, TextBox282.Enter, TextBox283.Enter, TextBox284.Enter, TextBox285.Enter, TextBox286.Enter, TextBox287.Enter, TextBox288.Enter, TextBox289.Enter, TextBox290.Enter, TextBox291.Enter, TextBox292.Enter, TextBox293.Enter, TextBox294.Enter, TextBox295.Enter, TextBox296.Enter, TextBox297.Enter, TextBox298.Enter, TextBox299.Enter, TextBox300.Enter, TextBox301.Enter, TextBox302.Enter, TextBox303.Enter, TextBox304.Enter, TextBox305.Enter, TextBox306.Enter, TextBox307.Enter, TextBox308.Enter, TextBox309.Enter, TextBox310.Enter, TextBox311.Enter, TextBox312.Enter, TextBox313.Enter, TextBox314.Enter, TextBox315.Enter, TextBox316.Enter, TextBox317.Enter, TextBox318.Enter, TextBox319.Enter, TextBox320.Enter, TextBox242.Enter, TextBox243.Enter, TextBox244.Enter, TextBox245.Enter, TextBox246.Enter, TextBox247.Enter, TextBox248.Enter, TextBox249.Enter, TextBox250.Enter, TextBox251.Enter, TextBox252.Enter, TextBox253.Enter, TextBox254.Enter, TextBox255.Enter, TextBox256.Enter, TextBox257.Enter, TextBox258.Enter, TextBox259.Enter, TextBox260.Enter
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
        Else
            sender.ReadOnly = False
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            Row = sender.tag
            sender.backcolor = Color.White

            helpbox.Text = "Enter the Ordered Quantity"
            If Row <> lastrow Then
                InvReTotal()
                lastrow = Row
            End If
            Qtybox(Row).Text = Trim(ivlist0(Row).Qty0)
            Qtybox(Row).SelectAll()
        End If
    End Sub
    Private Sub qtyCol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox241.Leave, TextBox261.Leave, TextBox262.Leave, TextBox263.Leave, TextBox264.Leave, TextBox265.Leave, TextBox266.Leave, TextBox267.Leave, TextBox268.Leave, TextBox269.Leave, TextBox270.Leave, TextBox271.Leave, TextBox272.Leave, TextBox273.Leave, TextBox274.Leave, TextBox275.Leave, TextBox276.Leave, TextBox277.Leave, TextBox278.Leave, TextBox279.Leave, TextBox280.Leave, TextBox281.Leave, TextBox282.Leave, TextBox283.Leave, TextBox284.Leave, TextBox285.Leave, TextBox286.Leave, TextBox287.Leave, TextBox288.Leave, TextBox289.Leave, TextBox290.Leave, TextBox291.Leave, TextBox292.Leave, TextBox293.Leave, TextBox294.Leave, TextBox295.Leave, TextBox296.Leave, TextBox297.Leave, TextBox298.Leave, TextBox299.Leave, TextBox300.Leave, TextBox301.Leave, TextBox302.Leave, TextBox303.Leave, TextBox304.Leave, TextBox305.Leave, TextBox306.Leave, TextBox307.Leave, TextBox308.Leave, TextBox309.Leave, TextBox310.Leave, TextBox311.Leave, TextBox312.Leave, TextBox313.Leave, TextBox314.Leave, TextBox315.Leave, TextBox316.Leave, TextBox317.Leave, TextBox318.Leave, TextBox319.Leave, TextBox320.Leave, TextBox242.Leave, TextBox243.Leave, TextBox244.Leave, TextBox245.Leave, TextBox246.Leave, TextBox247.Leave, TextBox248.Leave, TextBox249.Leave, TextBox250.Leave, TextBox251.Leave, TextBox252.Leave, TextBox253.Leave, TextBox254.Leave, TextBox255.Leave, TextBox256.Leave, TextBox257.Leave, TextBox258.Leave, TextBox259.Leave, TextBox260.Leave
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then Exit Sub
        Row = sender.tag
        ' The ordered quantity is stored as trimmed text padded to 6, with no numeric check.
        ' recevedCol_Leave reads it through Val, so text like "5 pcs" counts as 5 there.
        ivlist0(Row).Qty0 = Trim(Qtybox(Row).Text).PadRight(6)
        calcBotLine(Row)
    End Sub
    ''' <summary>
    ''' The hover help mentions the ALL button, while recevedCol_Enter replaces it with wording
    ''' about leaving the box blank.
    ''' </summary>
    Private Sub recevedcol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.MouseEnter, TextBox361.MouseEnter, TextBox362.MouseEnter, TextBox363.MouseEnter, TextBox364.MouseEnter, TextBox365.MouseEnter, TextBox366.MouseEnter, TextBox367.MouseEnter, TextBox368.MouseEnter, TextBox369.MouseEnter, TextBox370.MouseEnter, TextBox371.MouseEnter, TextBox372.MouseEnter, TextBox373.MouseEnter, TextBox374.MouseEnter, TextBox375.MouseEnter, TextBox376.MouseEnter, TextBox377.MouseEnter, TextBox378.MouseEnter, TextBox379.MouseEnter, TextBox380.MouseEnter, TextBox341.MouseEnter, TextBox342.MouseEnter, TextBox343.MouseEnter, TextBox344.MouseEnter, TextBox345.MouseEnter, TextBox346.MouseEnter, TextBox347.MouseEnter, TextBox348.MouseEnter, TextBox349.MouseEnter, TextBox350.MouseEnter, TextBox351.MouseEnter, TextBox352.MouseEnter, TextBox353.MouseEnter, TextBox354.MouseEnter, TextBox355.MouseEnter, TextBox356.MouseEnter, TextBox357.MouseEnter, TextBox358.MouseEnter, TextBox359.MouseEnter, TextBox360.MouseEnter, TextBox381.MouseEnter, TextBox382.MouseEnter, TextBox383.MouseEnter, TextBox384.MouseEnter, TextBox385.MouseEnter, TextBox386.MouseEnter, TextBox387.MouseEnter, TextBox388.MouseEnter, TextBox389.MouseEnter, TextBox390.MouseEnter, TextBox391.MouseEnter, TextBox392.MouseEnter, TextBox393.MouseEnter, TextBox394.MouseEnter, TextBox395.MouseEnter, TextBox396.MouseEnter, TextBox397.MouseEnter, TextBox398.MouseEnter, TextBox399.MouseEnter, TextBox400.MouseEnter, TextBox322.MouseEnter, TextBox323.MouseEnter, TextBox324.MouseEnter, TextBox325.MouseEnter, TextBox326.MouseEnter, TextBox327.MouseEnter, TextBox328.MouseEnter, TextBox329.MouseEnter, TextBox330.MouseEnter, TextBox331.MouseEnter, TextBox332.MouseEnter, TextBox333.MouseEnter, TextBox334.MouseEnter, TextBox335.MouseEnter, TextBox336.MouseEnter, TextBox337.MouseEnter, TextBox338.MouseEnter, TextBox339.MouseEnter, TextBox340.MouseEnter
        helpbox.Text = "Type in the quantity of items received  OR  use the ALL button to set received.   Note: Any number typed, will be added to the current number automatically"
    End Sub

    ''' <summary>
    ''' Entering a received box loads only CurrQtyRecv0, the amount for this receipt, not the
    ''' running total that recevedCol_Leave puts in the box.
    ''' </summary>
    Private Sub recevedCol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.Enter, TextBox361.Enter, TextBox362.Enter, TextBox363.Enter, TextBox364.Enter, TextBox365.Enter, TextBox366.Enter, TextBox367.Enter, TextBox368.Enter, TextBox369.Enter, TextBox370.Enter, TextBox371.Enter, TextBox372.Enter, TextBox373.Enter, TextBox374.Enter, TextBox375.Enter, TextBox376.Enter, TextBox377.Enter, TextBox378.Enter, TextBox379.Enter, TextBox380.Enter, TextBox341.Enter, TextBox342.Enter, TextBox343.Enter, TextBox344.Enter, TextBox345.Enter, TextBox346.Enter, TextBox347.Enter, TextBox348.Enter, TextBox349.Enter, TextBox350.Enter, TextBox351.Enter, TextBox352.Enter, TextBox353.Enter, TextBox354.Enter, TextBox355.Enter, TextBox356.Enter, TextBox357.Enter, TextBox358.Enter, TextBox359.Enter, TextBox360.Enter, TextBox381.Enter, TextBox382.Enter, TextBox383.Enter, TextBox384.Enter, TextBox385.Enter, TextBox386.Enter, TextBox387.Enter, TextBox388.Enter, TextBox389.Enter, TextBox390.Enter, TextBox391.Enter, TextBox392.Enter, TextBox393.Enter, TextBox394.Enter, TextBox395.Enter, TextBox396.Enter, TextBox397.Enter, TextBox398.Enter, TextBox399.Enter, TextBox400.Enter, TextBox322.Enter, TextBox323.Enter, TextBox324.Enter, TextBox325.Enter, TextBox326.Enter, TextBox327.Enter, TextBox328.Enter, TextBox329.Enter, TextBox330.Enter, TextBox331.Enter, TextBox332.Enter, TextBox333.Enter, TextBox334.Enter, TextBox335.Enter, TextBox336.Enter, TextBox337.Enter, TextBox338.Enter, TextBox339.Enter, TextBox340.Enter
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            sender.ReadOnly = True
            namebox.Focus()
        Else
            sender.ReadOnly = False
            partbox(Row).BackColor = RGB(240, 240, 240)
            costbox(Row).BackColor = RGB(240, 240, 240)
            taxbox(Row).BackColor = RGB(240, 240, 240)
            Qtybox(Row).BackColor = RGB(240, 240, 240)
            recvbox(Row).BackColor = RGB(240, 240, 240)
            Row = sender.tag
            sender.backcolor = Color.White

            If Row <> lastrow Then
                InvReTotal()
                lastrow = Row
            End If
            ' The box starts from the trimmed CurrQtyRecv0, so an untouched line shows the field's
            ' trimmed text.
            recvbox(Row).Text = Trim(ivlist0(Row).CurrQtyRecv0)
            If Val(recvbox(Row).Text) = 0 Then recvbox(Row).Text = Trim(ivlist0(Row).CurrQtyRecv0)
            helpbox.Text = "Type in the quantity of items received  OR  leave Blank if all parts were received.   Note: Any number typed, will be added to the current number automatically"
            recvbox(Row).SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Checks and stores the amount received now, then shows the line's running received total in
    ''' the box.
    ''' </summary>
    Private Sub recevedCol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.Leave, TextBox361.Leave, TextBox362.Leave, TextBox363.Leave, TextBox364.Leave, TextBox365.Leave, TextBox366.Leave, TextBox367.Leave, TextBox368.Leave, TextBox369.Leave, TextBox370.Leave, TextBox371.Leave, TextBox372.Leave, TextBox373.Leave, TextBox374.Leave, TextBox375.Leave, TextBox376.Leave, TextBox377.Leave, TextBox378.Leave, TextBox379.Leave, TextBox380.Leave, TextBox341.Leave, TextBox342.Leave, TextBox343.Leave, TextBox344.Leave, TextBox345.Leave, TextBox346.Leave, TextBox347.Leave, TextBox348.Leave, TextBox349.Leave, TextBox350.Leave, TextBox351.Leave, TextBox352.Leave, TextBox353.Leave, TextBox354.Leave, TextBox355.Leave, TextBox356.Leave, TextBox357.Leave, TextBox358.Leave, TextBox359.Leave, TextBox360.Leave, TextBox381.Leave, TextBox382.Leave, TextBox383.Leave, TextBox384.Leave, TextBox385.Leave, TextBox386.Leave, TextBox387.Leave, TextBox388.Leave, TextBox389.Leave, TextBox390.Leave, TextBox391.Leave, TextBox392.Leave, TextBox393.Leave, TextBox394.Leave, TextBox395.Leave, TextBox396.Leave, TextBox397.Leave, TextBox398.Leave, TextBox399.Leave, TextBox400.Leave, TextBox322.Leave, TextBox323.Leave, TextBox324.Leave, TextBox325.Leave, TextBox326.Leave, TextBox327.Leave, TextBox328.Leave, TextBox329.Leave, TextBox330.Leave, TextBox331.Leave, TextBox332.Leave, TextBox333.Leave, TextBox334.Leave, TextBox335.Leave, TextBox336.Leave, TextBox337.Leave, TextBox338.Leave, TextBox339.Leave, TextBox340.Leave
        If InvMode = 0 Or IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "C" Or IvTopRec0.Stat0 = "D" Then Exit Sub
        Row = sender.tag
        ' The typed value is written to CurrQtyRecv0 only after the checks below pass, so a
        ' rejected entry is not held in the line record when the message box appears.
        ' Only the part still outstanding can be received. With Qty0 = 10 and TotQtyRecv0 = 6,
        ' typing 5 is rejected because 5 > 10 - 6 = 4, while typing 4 is accepted.
        If Val(recvbox(Row).Text) > Val(ivlist0(Row).Qty0) - Val(ivlist0(Row).TotQtyRecv0) Then
            MsgBox("You have more Items than Ordered" & vbCr & "To except you must increase the quantity!", MsgBoxStyle.Critical, "To Many Supplied")
            ' Focus returns to the rejected box and nothing is written to the record, so the
            ' previous CurrQtyRecv0 stays.
            recvbox(Row).Select()
            Exit Sub
        End If
        ' Negative entries are rejected only when the ordered quantity is positive. With Qty0 = -3
        ' and nothing yet received, typing -3 passes both checks.
        If Val(recvbox(Row).Text) < 0 And Val(ivlist0(Row).Qty0) > 0 Then
            MsgBox("You can not have less than 0", MsgBoxStyle.Critical, "Less Than Zero")
            recvbox(Row).Select()
            Exit Sub
        End If
        ' Only this receipt's amount goes into CurrQtyRecv0; TotQtyRecv0 is read but never changed
        ' here.
        ivlist0(Row).CurrQtyRecv0 = Trim(recvbox(Row).Text).PadRight(6)
        ' The box then shows received-so-far plus this receipt. TotQtyRecv0 6 and a typed 4
        ' display as 10, while CurrQtyRecv0 holds "4     ".
        If Val(ivlist0(Row).CurrQtyRecv0) + Val(ivlist0(Row).TotQtyRecv0) <> 0 Then
            recvbox(Row).Text = (Val(ivlist0(Row).CurrQtyRecv0) + Val(ivlist0(Row).TotQtyRecv0)).ToString
        Else
            ' When the sum is zero the trimmed typed text is shown, so a blank entry stays blank
            ' instead of becoming "0".
            recvbox(Row).Text = Trim(ivlist0(Row).CurrQtyRecv0)
        End If
        ' calcBotLine sees the stored CurrQtyRecv0 together with the box now showing the running
        ' total.
        calcBotLine(Row)
    End Sub

    ''' <summary>
    ''' Copies the check box into CompSetup0.wordRAP0 as "1" or "0" and saves the setup record
    ''' straight away through saveone, to a file whose name includes computer.
    ''' </summary>
    Private Sub WordRapCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordRapCk.CheckedChanged
        If WordRapCk.Checked Then
            CompSetup0.wordRAP0 = "1"
        Else
            CompSetup0.wordRAP0 = "0"
        End If
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
    End Sub
    ''' <summary>
    ''' The check box's help text comes from its own Tag, and the handler runs both on hover and on
    ''' keyboard focus.
    ''' </summary>
    Private Sub WordRapCk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles WordRapCk.MouseEnter, WordRapCk.Enter
        helpbox.Text = sender.tag
    End Sub
    Private Sub StaffBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StaffBox.Leave
        ' Staff numbers outside 1 to 50, including blank or non-numeric text that Val reads as 0,
        ' are reset to "01". This keeps User0 indexed within 1–50 on the next line.
        If Val(StaffBox.Text) > 50 Or Val(StaffBox.Text) < 1 Then StaffBox.Text = "01"
        ' The label takes the user name for the staff number now in the box, so a rejected entry
        ' shows user 1.
        salespL.Text = "Staff = " & Trim(User0(Val(StaffBox.Text)).username0)
    End Sub

    ''' <summary>
    ''' Fills the address boxes from the header record: index 0 uses add0, city0 and post0, and any
    ''' other index uses the D-prefixed fields.
    ''' </summary>
    Private Sub AddressCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressCombo.SelectedIndexChanged
        ' checkstop = 1 skips exactly one change event and clears itself. Code that sets it before
        ' changing the index keeps the address boxes from being overwritten.
        If checkstop = 1 Then
            checkstop = 0
            Exit Sub
        End If
        ' The boxes are loaded trimmed, so the record's fixed-width padding is not shown.
        If AddressCombo.SelectedIndex = 0 Then
            addBox.Text = Trim(IvTopRec0.add0)
            CityBox.Text = Trim(IvTopRec0.city0)
            PostBox.Text = Trim(IvTopRec0.post0)
        Else
            addBox.Text = Trim(IvTopRec0.Dadd0)
            CityBox.Text = Trim(IvTopRec0.Dcity0)
            PostBox.Text = Trim(IvTopRec0.Dpost0)
        End If
    End Sub

    ''' <summary>
    ''' Keyboard movement for the header fields. Enter or Down goes to the next control in tab order
    ''' and Up to the previous one, both wrapping at the ends.
    ''' </summary>
    Private Sub namebox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles namebox.KeyDown, firstBox.KeyDown, contactBox.KeyDown, PhBox.KeyDown, CityBox.KeyDown, addBox.KeyDown, PostBox.KeyDown, MobBox.KeyDown, FaxBox.KeyDown, OrdBox.KeyDown, CodeBox.KeyDown, SpareBox.KeyDown, CrDateBox.KeyDown, STaxBox.KeyDown, jobBox.KeyDown, TermBox.KeyDown, AgeBox.KeyDown, YearBox.KeyDown, MonBox.KeyDown, DayBox.KeyDown, StaffBox.KeyDown
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Then
            SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        ' Keys.Next is PageDown. It jumps into the grid by calling partCol_MouseClick with
        ' TextBox1 and Nothing as the event arguments.
        If e.KeyData = Keys.Next Then
            e.SuppressKeyPress = True
            partCol_MouseClick(TextBox1, Nothing)
        End If

        ' Up is suppressed after moving, so the box does not also treat it as a cursor key.
        If e.KeyData = Keys.Up Then
            SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub AgeBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AgeBox.Leave
        ' Anything but "M" in either case becomes "D", so after leaving the field holds M, m or D.
        If UCase(AgeBox.Text) <> "M" Then AgeBox.Text = "D"
    End Sub

    Private Sub TermBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermBox.Leave
        ' Terms below 5, including blank text, become 5.
        If Val(TermBox.Text) < 5 Then TermBox.Text = "5"
        ' The term is then shown with at least two digits: "5" gives "05", "30" stays "30" and
        ' "7.6" rounds to "08".
        TermBox.Text = Format(Val(TermBox.Text), "00")
    End Sub

    ''' <summary>
    ''' Warns before the order date is edited on an accrual-GST setup. Answering No moves focus on,
    ''' so the date box is skipped.
    ''' </summary>
    Private Sub CrDateBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrDateBox.Enter
        ' A read-only namebox marks the form as not editable, and then no warning is given.
        If namebox.ReadOnly Then Exit Sub
        ' The warning applies to statuses P, N, H and L, and only when AllSetup0.gstaccrual0 is 1.
        If InStr("PNHL", IvTopRec0.Stat0) > 0 And Val(AllSetup0.gstaccrual0) = 1 Then
            ' DefaultButton2 makes No the default, so pressing Enter leaves the date box without
            ' editing it.
            If MsgBox("The Order date Should not be changed If using Accrual GST! " & vbCr & " This may change your GST Tax Form amounts!" & vbCr & "If need be it can only be changed to the Order date" & vbCr & "Press Yes To change", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "DANGER DATE CHANGE") = MsgBoxResult.No Then
                SelectNextControl(CrDateBox, True, True, True, True)
                Exit Sub
            End If
        End If
    End Sub


End Class
