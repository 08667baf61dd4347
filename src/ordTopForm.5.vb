' Adds parts to the lines of an order and searches the part list that feeds it. fileScanSendToOrd
' matches a part number in part0 and reloads that part's record to confirm it is unchanged. It
' then finds the next empty ivlist0 line from Row, fills it, and moves Row on to the next empty
' line. OkScanBut_Click works in one of three ways: it rebuilds parttemp0 from part0 (find),
' narrows the current parttemp0 (refind), or adds the highlighted list item when the scanned text
' matches it. partrecnum, Row, parttemp0/temparayENDI and keysfind/typedIn are shared across these
' handlers.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports EaseWinControl.RareFind
Imports System.Threading
Imports System.Drawing.Printing


Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' doneok is reset to 0 here and is set to 1 only at the end, once the line has been filled and
    ''' Row has reached an empty line.
    ''' </summary>
    Public Sub fileScanSendToOrd(ByVal partnumber As String, ByVal Qty As Decimal, ByRef doneok As Integer)

        doneok = 0
        ' Zero and anything over six digits are refused, since Qty0 is padded to six characters;
        ' for example, 1000000 is rejected. Negative quantities pass this test.
        If Qty > 999999 Or Qty = 0 Then
            MsgBox("Quantity to big! or = 0 " & Qty.ToString & vbCr & partnumber, MsgBoxStyle.Critical, "QUANTITY ERROR")
            Exit Sub
        End If
        partrecnum = 0
        Dim iz As Integer
        For iz = 1 To partarayENDI
            If UCase(Trim(part0(iz).partnum0)) = UCase(Trim(partnumber)) Then
                partrecnum = Val(part0(iz).recordNum0)
                Exit For
            End If
        Next
        If partrecnum = 0 Then Exit Sub

        ' A leading "%" in the part name means reScan looks up the part number that follows it.
        ' reScan overwrites partrecnum, so the rest of this sub works on that part instead of the
        ' one matched above.
        If Mid(part0(iz).partname0, 1, 1) = "%" Then
            ScanBox.Text = UCase(Trim(Mid(part0(iz).partname0, 2, 29)))
            Call reScan()
            ScanBox.Text = ""
        End If

        Dim FILE1 As String
        FILE1 = FILENAME & ".Pbr"
        rwmod.loadone(FILE1, 0, partrecnum, 1, 448)
        ' The record just read is compared with the copy held in part0 at the same index. If
        ' another user has renumbered or replaced that record, the part numbers differ and nothing
        ' is added.
        If UCase(Trim(partrec0.partnum0)) <> UCase(Trim(part0(partrecnum).partnum0)) Then
            MsgBox("This has been move or changed by another user > " & part0(partrecnum).partnum0 & " " & part0(partrecnum).partname0)
            Exit Sub
        End If

checkline:
        If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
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
                MsgBox("BW did not find a blank line on this Order or Order full")
                Exit Sub
            End If
            GoTo checkline
        End If

        ' The cost placed on the order line is the part's buy price, not its sell price.
        cost = Val(partrec0.buy0)
        cleanInvline(ivlist0(Row))
        ivlist0(Row).recordNum0 = Trim(partrec0.recordNum0).PadRight(5)
        ivlist0(Row).linkQty0 = Space(6)

        ivlist0(Row).bin0 = Trim(partrec0.bin0).PadRight(6)
        ivlist0(Row).FileName0 = FILENAME.PadRight(8)
        ivlist0(Row).Qty0 = Qty.ToString.PadRight(6)
        ' A catalog number longer than two characters replaces the part number on the line. Its
        ' first 15 characters become the part number, and characters 16 to 35 go in front of the
        ' part name, separated by two spaces. PadRight only pads, so longer values keep their full
        ' length.
        If Trim(partrec0.catalogNum0) <> "" And Len(Trim(partrec0.catalogNum0)) > 2 Then
            ivlist0(Row).partnum0 = Mid(partrec0.catalogNum0.PadRight(20), 1, 15)
            ivlist0(Row).partname0 = Trim(Trim(Mid(partrec0.catalogNum0.PadRight(20), 16, 20) & "  " & Trim(partrec0.partname0))).PadRight(45)
        Else
            ivlist0(Row).partnum0 = Trim(partrec0.partnum0).PadRight(15)
            ivlist0(Row).partname0 = Trim(partrec0.partname0).PadRight(45)
        End If
        ivlist0(Row).Points0 = " "
        ivlist0(Row).cost0 = cost.ToString.PadRight(10)
        '10/29/07 added if to test for Hold tax option
        If Trim(STaxBox.Text) = "" And Val(custrec0.nogstTag0) = 0 Then   '8/11/16 added And Val(custrec0.nogstTag0) = 0
            ' Tax is copied from the part only when the order's tax box is empty and the
            ' customer's nogstTag0 is 0. Otherwise the field is set to four blanks.
            ivlist0(Row).tax0 = Trim(partrec0.tax0).PadRight(4)
        Else
            ivlist0(Row).tax0 = " ".PadRight(4)
        End If
        ivlist0(Row).TaxBeforMarkup0 = Trim(partrec0.TaxBeforMarkup0)

        ' When the user chooses to list the build items, the main item's line is cleared before
        ' addBuild runs. The module's qty, which addBuild reads, is taken from the line first (the
        ' parameter Qty hides it here).
        If partrec0.Build0 = "1" Then
            ' DefaultButton2 makes No the default, so pressing Enter keeps the main build item on
            ' the line.
            If MsgBox("This part has a Build List do you wish to list Items instead of the Main Build Item.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Build List") = vbYes Then
                ordModule.qty = Val(ivlist0(Row).Qty0)
                cleanInvline(ivlist0(Row))
                addBuild()
            End If
        End If
        ' Totals are recalculated after the line is filled or cleared, so they include the change.
        InvReTotal()

new2:
        ' Row is moved past the line just filled and past any used lines after it, so the next
        ' scan lands on an empty line. If Row reaches 80, editBut_Click runs and the sub returns
        ' with doneok still 0, even though the line has been filled.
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
            Call editBut_Click(Nothing, Nothing)
            Exit Sub
        End If
        If Trim(ivlist0(Row).partnum0) <> "" Or Trim(ivlist0(Row).partname0) <> "" Or Val(ivlist0(Row).cost0) <> 0 Or Val(ivlist0(Row).CurrQtyRecv0) <> 0 Then
            GoTo new2
        End If

        doneok = 1

    End Sub

    ''' <summary>
    ''' parttemp0 is 1-based, so the focused list index plus one gives the entry.
    ''' </summary>
    Private Sub PartsList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartsList.DoubleClick
        Timer1.Enabled = False

        plistindex = PartsList.FocusedItem.Index
        plistnum = plistindex + 1

        partrecnum = Val(parttemp0(plistnum).recordNum0)

        ' Same "%" redirect as in fileScanSendToOrd: reScan replaces partrecnum with the record of
        ' the part number named after the "%".
        If Mid(parttemp0(plistnum).partname0, 1, 1) = "%" Then
            ScanBox.Text = UCase(Trim(Mid(parttemp0(plistnum).partname0, 2, 29)))
            Call reScan()
            ScanBox.Text = ""
        End If

        ' A zero record number means no part was found. The sound file is played unless the
        ' sound-off setting is "1", and On Error Resume Next lets a failed playback fall through
        ' to Beep.
        If partrecnum = 0 Then
            On Error Resume Next
            If CompSetup0.Osoundoff0 <> "1" Then
                Dim player As New System.Media.SoundPlayer
                player.SoundLocation = "POSnot.WAV"
                player.Play()
            End If
            Beep()
            Exit Sub
        End If
        Timer1.Enabled = False
        ' AddPartToInv is called only once partrecnum is non-zero.
        Call AddPartToInv()
        ScanBox.SelectAll()

    End Sub
    Private Sub OkScanBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkScanBut.Click
        Timer1.Enabled = False

        ' Find mode scans every part in part0 and fills parttemp0 with the matches. With no search
        ' fields ticked, the warning appears but the search still runs.
        If FindCk.Checked = True Then
            If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
                MsgBox("No find option have been setup.", MsgBoxStyle.Question, "Check Setups")
            End If
            ' The array gets 500 spare slots beyond the part count. A find fills at most
            ' partarayENDI of them.
            ReDim parttemp0(0 To partarayENDI + 500)
            temparayENDI = 0
            Dim tempdat As String
            Dim stk As Decimal
            Dim zi As Integer
            finddata = UCase(Trim(ScanBox.Text))
            ' An empty search becomes "-". Each candidate's search text also starts with "-", so
            ' an empty box matches every part that has a part number.
            If finddata = "" Then finddata = "-"
            For zi = 1 To partarayENDI
                ' With the back-order option, parts with no back order are skipped. The rest are
                ' kept when stock minus back order plus on order is at or below the reorder point;
                ' negative stock counts as 0 when minstk0 is "1". Example: stock 5, back order 3,
                ' on order 0, reorder point 2 gives 2, which is at most 2, so the part is kept.
                If BkOrderOpt.Checked = True And Val(part0(zi).backord0) = 0 Then
                    GoTo NEXTpart
                Else
                    If BkOrderOpt.Checked = True Then
                        If Val(part0(zi).Stock0) < 0 And part0(zi).minstk0 = "1" Then
                            stk = 0
                        Else
                            stk = Val(part0(zi).Stock0)
                        End If
                        If stk - Val(part0(zi).backord0) + Val(part0(zi).OnOrder0) <= Val(part0(zi).ReOrderAt0) Then
                            'Just give it an OK and do nothing.
                        Else
                            GoTo nextpart
                        End If
                    End If
                End If

                ' Limits the list to parts whose supplier account equals the order's account.
                If TSuppCk.Checked = True Then
                    If Val(part0(zi).SuppAct0) = Val(IvTopRec0.Actnum0) Then
                    Else
                        GoTo NEXTpart
                    End If
                End If
                ' The reorder option needs an in-stock part unless nonStockList0 is "1". Parts
                ' with no normal-held quantity and no back order are dropped unless notheldList0
                ' is "1". The test here is strictly below the reorder point: stock 2, on order 0,
                ' back order 0 and reorder point 2 gives 2 < 2, so the part is skipped.
                If ReOderOpt.Checked = True Then
                    If part0(zi).AddValInStock0 <> "Y" And AllSetup0.nonStockList0 <> "1" Then
                        GoTo nextpart
                    Else
                        If Val(part0(zi).Stock0) < 0 And part0(zi).minstk0 = "1" Then
                            stk = 0
                        Else
                            stk = Val(part0(zi).Stock0)
                        End If
                        If Val(part0(zi).NormHeld0) = 0 And AllSetup0.notheldList0 <> "1" And Val(part0(zi).backord0) = 0 Then       '3/3/14 added od the set up
                            GoTo NEXTpart
                        End If
                        If stk - Val(part0(zi).backord0) + Val(part0(zi).OnOrder0) < Val(part0(zi).ReOrderAt0) Then
                        Else
                            GoTo nextpart
                        End If
                    End If
                End If
                ' The ticked fields are joined with no separator before the substring test, so a
                ' match can span two fields. For example, part number "AB" followed by name "CD"
                ' matches a search for "BC".
                If Trim(part0(zi).partnum0) <> "" Then
                    tempdat = "-"
                    If partnumCk.Checked = True Then
                        tempdat = tempdat & Trim(part0(zi).partnum0)
                    End If
                    If descripCk.Checked = True Then
                        tempdat = tempdat & Trim(part0(zi).partname0)
                    End If
                    If catalogCk.Checked = True Then
                        tempdat = tempdat & Trim(part0(zi).catalogNum0)
                    End If
                    If groupCk.Checked = True Then
                        tempdat = tempdat & Trim(part0(zi).groupNam0)
                    End If
                    If noteCk.Checked = True Then
                        tempdat = tempdat & Trim(part0(zi).partnote0)
                    End If
                    If InStr(UCase(tempdat), finddata) > 0 Then
                        temparayENDI = temparayENDI + 1
                        parttemp0(temparayENDI) = part0(zi)
                    End If
                End If
NEXTpart:
            Next

            ' More than six results with the full-list option ticked enlarges the list before it
            ' is redrawn.
            If listfullCk.Checked = True And temparayENDI > 6 Then
                Call ListSizeLgBut_Click(Nothing, Nothing)
            End If

            Call resetStocklist()

        Else
            ' Refind applies the same filters to the current parttemp0 rather than to part0. The
            ' old count is saved first because temparayENDI is reset and reused as the write
            ' index.
            If RefindCK.Checked = True Then
                If partnumCk.Checked = False And descripCk.Checked = False And catalogCk.Checked = False And groupCk.Checked = False And noteCk.Checked = False Then
                    MsgBox("No find option have been setup.", MsgBoxStyle.Question, "Check Setups")
                End If
                Dim parttempArayENDItemp As Integer
                parttempArayENDItemp = temparayENDI
                temparayENDI = 0
                Dim tempdat As String
                Dim stk As Decimal
                Dim zi As Integer
                finddata = UCase(Trim(ScanBox.Text))
                If finddata = "" Then finddata = "-"
                ' Survivors are packed to the front in place. The write index never passes the
                ' read index zi, so no entry is overwritten before it is read.
                For zi = 1 To parttempArayENDItemp
                    If BkOrderOpt.Checked = True And Val(parttemp0(zi).backord0) = 0 Then
                        GoTo NEXTpart2
                    Else
                        If BkOrderOpt.Checked = True Then
                            If Val(parttemp0(zi).Stock0) < 0 And parttemp0(zi).minstk0 = "1" Then
                                stk = 0
                            Else
                                stk = Val(parttemp0(zi).Stock0)
                            End If
                            If stk - Val(parttemp0(zi).backord0) + Val(parttemp0(zi).OnOrder0) <= Val(parttemp0(zi).ReOrderAt0) Then
                                'Just give it an OK and do nothing.
                            Else
                                GoTo nextpart2
                            End If
                        End If
                    End If

                    If TSuppCk.Checked = True Then
                        If Val(parttemp0(zi).SuppAct0) = Val(IvTopRec0.Actnum0) Then
                        Else
                            GoTo NEXTpart2
                        End If
                    End If
                    If ReOderOpt.Checked = True Then
                        If parttemp0(zi).AddValInStock0 <> "Y" And AllSetup0.nonStockList0 <> "1" Then
                            GoTo nextpart2
                        Else
                            If Val(parttemp0(zi).Stock0) < 0 And parttemp0(zi).minstk0 = "1" Then
                                stk = 0
                            Else
                                stk = Val(parttemp0(zi).Stock0)
                            End If
                            If Val(parttemp0(zi).NormHeld0) = 0 And AllSetup0.notheldList0 <> "1" And Val(parttemp0(zi).backord0) = 0 Then       '3/3/14 added od the set up
                                GoTo NEXTpart2
                            End If
                            If stk - Val(parttemp0(zi).backord0) + Val(parttemp0(zi).OnOrder0) < Val(parttemp0(zi).ReOrderAt0) Then
                            Else
                                GoTo nextpart2
                            End If
                        End If
                    End If
                    If Trim(parttemp0(zi).partnum0) <> "" Then
                        tempdat = "-"
                        If partnumCk.Checked = True Then
                            tempdat = tempdat & Trim(parttemp0(zi).partnum0)
                        End If
                        If descripCk.Checked = True Then
                            tempdat = tempdat & Trim(parttemp0(zi).partname0)
                        End If
                        If catalogCk.Checked = True Then
                            tempdat = tempdat & Trim(parttemp0(zi).catalogNum0)
                        End If
                        If groupCk.Checked = True Then
                            tempdat = tempdat & Trim(parttemp0(zi).groupNam0)
                        End If
                        If noteCk.Checked = True Then
                            tempdat = tempdat & Trim(parttemp0(zi).partnote0)
                        End If
                        If InStr(UCase(tempdat), finddata) > 0 Then
                            temparayENDI = temparayENDI + 1
                            parttemp0(temparayENDI) = parttemp0(zi)
                        End If
                    End If
NEXTpart2:
                Next
                If listfullCk.Checked = True And temparayENDI > 6 Then
                    Call ListSizeLgBut_Click(Nothing, Nothing)
                End If
                Call resetStocklist()
            Else
                ' Scan mode: the scanned text must equal the part number of the highlighted list
                ' item before that item is added. On Error Resume Next covers the lookup and the
                ' sound playback below.
                On Error Resume Next
                If ScanCk.Checked = True Then
                    If PartsList.FocusedItem Is Nothing Then Exit Sub
                    'check if Item is in list
                    plistindex = PartsList.FocusedItem.Index
                    plistnum = plistindex + 1

                    partrecnum = Val(parttemp0(plistnum).recordNum0)
                    ' On a match, the scan state is cleared and focus returns to the list, ready
                    ' for the next item to be highlighted and scanned.
                    If UCase(Trim(ScanBox.Text)) = UCase(Trim(parttemp0(plistnum).partnum0)) Then
                        If Mid(parttemp0(plistnum).partname0, 1, 1) = "%" Then
                            ScanBox.Text = UCase(Trim(Mid(parttemp0(plistnum).partname0, 2, 29)))
                            Call reScan()
                            ScanBox.Text = ""
                        End If
                        If partrecnum = 0 Then
                            If CompSetup0.Osoundoff0 <> "1" Then
                                Dim player As New System.Media.SoundPlayer
                                player.SoundLocation = "POSnot.WAV"
                                player.Play()
                            End If
                            Beep()
                        Else
                            Timer1.Enabled = False
                            Call AddPartToInv()
                            ScanBox.SelectAll()
                            keysfind = ""
                            typedIn = ""
                            PartsList.Focus()
                            PartsList.Select()
                            ScanFindLabel.Text = ""
                            ScanBox.Text = ""
                        End If
                    Else
                        'regular Part number
                        If CompSetup0.Osoundoff0 <> "1" Then
                            Dim player As New System.Media.SoundPlayer
                            player.SoundLocation = "POSnot.WAV"
                            player.Play()
                        End If
                        keysfind = ""
                        typedIn = ""
                        PartsList.Focus()
                        PartsList.Select()
                        ScanFindLabel.Text = "Scanned- " & Trim(ScanBox.Text)
                        ScanBox.Text = UCase(Trim(parttemp0(plistnum).partnum0))

                    End If

                End If

            End If
        End If



    End Sub

    ''' <summary>
    ''' keysfind is compared without trimming against upper-cased, trimmed part numbers, so callers
    ''' must put upper-cased, trimmed text in ScanBox first, as each caller here does. partrecnum
    ''' stays 0 when no part matches.
    ''' </summary>
    Private Sub reScan()
        keysfind = ScanBox.Text
        partrecnum = 0

        Dim iz As Integer
        For iz = 1 To partarayENDI
            If UCase(Trim(part0(iz).partnum0)) = UCase(keysfind) Then
                partrecnum = Val(part0(iz).recordNum0)
                Exit For
            End If
        Next

    End Sub

    Private Sub ScanBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanBox.Click
        keysfind = ""
        typedIn = ""
        ScanFindLabel.Text = "Type number to find"
        ' In scan mode, clicking the box clears it and sends focus to the list, because a scan is
        ' checked against the highlighted item.
        If ScanCk.Checked = True Then
            ScanFindLabel.Text = "Hi-light list to Barcode"
            ScanBox.Text = ""
            PartsList.Focus()
        End If
    End Sub

    Private Sub ScanCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanCk.Click
        PartsList.Focus()
        ScanBox.SelectAll()
        keysfind = ""
        typedIn = ""
        ScanFindLabel.Text = "Hi-light list to Barcode"
        ScanBox.Text = ""
    End Sub

    ''' <summary>
    ''' Handles both the Find and Refind check boxes, returning focus to the search box and clearing
    ''' the typed-key state.
    ''' </summary>
    Private Sub FINDCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindCk.Click, RefindCK.Click
        ScanBox.Focus()
        ScanBox.SelectAll()
        keysfind = ""
        typedIn = ""
        ScanFindLabel.Text = "Type number to find"
    End Sub

End Class
