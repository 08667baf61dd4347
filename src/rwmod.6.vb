' Reads and writes the fixed-length record files that hold orders, invoices, memos and hot keys,
' filling shared arrays and records that the rest of the program uses. LOADinvlines appends
' invoice lines to plist0, and LOADInvDueTotals adds a customer's open balances to Due and
' overDue. FindEmptyMemoRecAndSave and FindEmptyOrder pick a record number and claim it by writing
' to it under a file lock, and Loadhotkeys fills hotkey0. Every routine retries errors 70 and 75
' through timedelay(1), asks the user after the sixth failure, and reports other errors before
' closing its files.
Imports Outlook = Microsoft.Office.Interop.Outlook
Partial Module rwmod

   ''' <summary>
   ''' Appends the used, non-total line slots of invoice record ivrecnum to plist0, then the slots
   ''' of second-page record ivpage2recnum. lineAraycount is ByRef, so repeated calls keep numbering
   ''' after the last entry already filled.
   ''' </summary>
   Public Sub LOADinvlines(ByVal prefix As String, ByRef lineAraycount As Integer, ByVal ivpagelen As Integer, ByVal ivpage2recnum As Integer, ByVal ivrecnum As Integer, ByVal iDate As String)
      '******************make nl rerserve found in this inv start at plist entry 1*************
      Dim counts, recloop As Integer
      On Error GoTo DiskErr
      ' Both files are opened before any reading, so OrdBot2.iv4 must exist even for a one-page
      ' invoice, or the load-failure message is shown.
      Dim fs As New System.IO.FileStream(netPath & prefix & "OrdBot.iv4", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ivbotLn)
      Dim fs1 As New System.IO.FileStream(netPath & prefix & "OrdBot2.iv4", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, Ivbot2Ln)
      Dim Sr As New System.IO.StreamReader(fs, System.Text.Encoding.Default)
      Dim Sr1 As New System.IO.StreamReader(fs1, System.Text.Encoding.Default)
      ' VB arrays hold upper bound plus one, so one extra character stays Nul after ReadBlock; it
      ' lies past every Mid position read.
      Dim texts1(Ivbot2Ln) As Char
      Dim texts(ivbotLn) As Char
      ' Records are fixed length, so record n starts at (n - 1) * ivbotLn; for example, record 3
      ' starts at 2 * ivbotLn.
      fs.Seek(ivbotLn * (ivrecnum - 1), IO.SeekOrigin.Begin)
      Sr.ReadBlock(texts, 0, ivbotLn)
      Dim textstr As String
      Dim textstr1 As String
      textstr = New String(texts)
      For counts = 0 To 19
         ' Each 128-char slot is used when its text at 20 is not blank or the number at 81 is
         ' nonzero. For example, slot index 2 starts at 257 and its part number at 276.
         If Trim(Mid(textstr, (128 * counts) + 20, 60)) <> "" Or Val(Mid(textstr, (128 * counts) + 81, 10)) <> 0 Then
            ' Total and subtotal rows are dropped, so only real lines reach plist0; only their
            ' first 9 or 13 characters are compared.
            If Mid(textstr, (128 * counts) + 20, 9) <> "- TOTAL -" And Mid(textstr, (128 * counts) + 20, 13) <> "- SUB-TOTAL -" Then
               lineAraycount = lineAraycount + 1
               ' Each field is read at a fixed offset inside the slot; for example, the cost of
               ' slot index 1 is read from characters 209 to 218.
               plist0(lineAraycount).recordNum0 = Mid(textstr, (128 * counts) + 1, 5)
               plist0(lineAraycount).FileName0 = Mid(textstr, (128 * counts) + 6, 8)
               plist0(lineAraycount).Qty0 = Mid(textstr, (128 * counts) + 14, 6)
               plist0(lineAraycount).partnum0 = Mid(textstr, (128 * counts) + 20, 15)
               plist0(lineAraycount).partname0 = Mid(textstr, (128 * counts) + 35, 45)
               plist0(lineAraycount).Points0 = Mid(textstr, (128 * counts) + 80, 1)
               plist0(lineAraycount).cost0 = Mid(textstr, (128 * counts) + 81, 10)
               plist0(lineAraycount).tax0 = Mid(textstr, (128 * counts) + 91, 4)
               plist0(lineAraycount).CurrQtyRecv0 = Mid(textstr, (128 * counts) + 95, 10)
               ' TotQtyRecv0 takes the iDate argument, not data from the slot.
               plist0(lineAraycount).TotQtyRecv0 = iDate
               plist0(lineAraycount).TaxBeforMarkup0 = Mid(textstr, (128 * counts) + 115, 1)
               ' bin0 holds the running list index, so entry 7 gets "000007", and linkQty0 records
               ' which invoice record the line came from.
               plist0(lineAraycount).bin0 = Format(lineAraycount, "000000")
               plist0(lineAraycount).linkQty0 = Format(ivrecnum, "00000")
               plist0(lineAraycount).spare0 = prefix
            End If
         End If
      Next counts
      ' The second page is read only when the invoice has more than 20 lines and a second-page
      ' record number was given. Its 60 slots use the same 128-character layout.
      If ivpagelen > 20 And ivpage2recnum > 0 Then
         fs1.Seek(Ivbot2Ln * (ivpage2recnum - 1), IO.SeekOrigin.Begin)
         Sr1.ReadBlock(texts1, 0, Ivbot2Ln)
         textstr1 = New String(texts1)
         For counts = 0 To 59
            If Trim(Mid(textstr1, (128 * counts) + 20, 60)) <> "" Or Val(Mid(textstr1, (128 * counts) + 81, 10)) <> 0 Then
               If Mid(textstr1, (128 * counts) + 20, 9) <> "- TOTAL -" And Mid(textstr1, (128 * counts) + 20, 13) <> "- SUB-TOTAL -" Then
                  lineAraycount = lineAraycount + 1
                  plist0(lineAraycount).recordNum0 = Mid(textstr1, (128 * counts) + 1, 5)
                  plist0(lineAraycount).FileName0 = Mid(textstr1, (128 * counts) + 6, 8)
                  plist0(lineAraycount).Qty0 = Mid(textstr1, (128 * counts) + 14, 6)
                  plist0(lineAraycount).partnum0 = Mid(textstr1, (128 * counts) + 20, 15)
                  plist0(lineAraycount).partname0 = Mid(textstr1, (128 * counts) + 35, 45)
                  plist0(lineAraycount).Points0 = Mid(textstr1, (128 * counts) + 80, 1)
                  plist0(lineAraycount).cost0 = Mid(textstr1, (128 * counts) + 81, 10)
                  plist0(lineAraycount).tax0 = Mid(textstr1, (128 * counts) + 91, 4)
                  plist0(lineAraycount).CurrQtyRecv0 = Mid(textstr1, (128 * counts) + 95, 10)
                  plist0(lineAraycount).TotQtyRecv0 = iDate
                  plist0(lineAraycount).TaxBeforMarkup0 = Mid(textstr1, (128 * counts) + 115, 1)
                  plist0(lineAraycount).bin0 = Format(lineAraycount, "000000")
                  plist0(lineAraycount).linkQty0 = Format(ivrecnum, "00000")
                  plist0(lineAraycount).spare0 = prefix
               End If
            End If
         Next counts
      End If
      Sr = Nothing
      Sr1 = Nothing
      If Not (fs Is Nothing) Then fs.Close()
      If Not (fs1 Is Nothing) Then fs1.Close()
      Exit Sub
DiskErr:
      ' Errors 70 and 75 are VB's permission-denied and path/file access errors. Resume runs the
      ' failing statement again, and the sixth failure in a row asks the user; Retry resets the
      ' count, while Cancel falls through to the failure path.
      If Err.Number = 70 Or Err.Number = 75 Then
         Call timedelay(1)
         recloop = recloop + 1
         If recloop = 6 Then
            If MsgBox("Book " & prefix & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
               recloop = 0
               Resume
            End If
         Else
            Resume
         End If
      End If
      Sr = Nothing
      Sr1 = Nothing
      If Not (fs Is Nothing) Then fs.Close()
      If Not (fs1 Is Nothing) Then fs1.Close()
      ' Cancel stops the program with End. OK returns with any lines already appended still in
      ' plist0 and lineAraycount already advanced.
      If MsgBox("book " & prefix & Str(ivrecnum) & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description & " (load Invoice lines sub)" & Chr(13) & "DANGER If you press OK data may be lost" & Chr(13) & "If you press CANCEL Program will close", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then End
   End Sub
   ''' <summary>
   ''' Scans every record of openname. For records with status N, L or H at position 7 whose
   ''' customer number at 16 or 21 equals custrecnum, it adds the balance (the 11 characters at 449
   ''' minus the 10 at 460) to overDue(0) or Due(0). The sums add to what those arrays already hold.
   ''' </summary>
   Public Sub LOADInvDueTotals(ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer)
      'checks invoice file for open invoice that have balance due and totals past due ones for this cust
      Dim recloop, raccount, Invcust1, invcust2 As Integer
      Dim daycount As Double
      On Error GoTo DiskErr
      ' A missing file is not an error: endi returns 0 and the totals stay untouched.
      If Not System.IO.File.Exists(netPath & openname) Then
         endi = 0
         Exit Sub
      End If
      FileOpen(2, netPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
      ' Format rounds the record count to a whole number before it is stored in the Integer, and a
      ' zero count returns at once.
      endi = Format(LOF(2) / ln, "0")
      If endi = 0 Then
         FileClose(2)
         Exit Sub
      End If
      FileClose(2)
      endi = 1
      Dim fs As New System.IO.FileStream(netPath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
      ' The count is taken again from the stream length. The Integer conversion rounds, so 1000
      ' characters with ln 300 give 3.
      endi = Val(fs.Length) / ln
      Dim Sr As New System.IO.StreamReader(fs, System.Text.Encoding.Default)
      Dim textstr As System.String
      Dim texts(ln) As Char
      For raccount = 1 To endi
         Sr.ReadBlock(texts, 0, ln)
         textstr = Mid$(New String(texts), 7, 1)
         If textstr = "N" Or textstr = "L" Or textstr = "H" Then
            Invcust1 = Val(Mid(New String(texts), 16, 5))
            invcust2 = Val(Mid(New String(texts), 21, 5))
            If (Invcust1 = custrecnum Or invcust2 = custrecnum) Then
               ' Builds a day number on a 360-day year with 30-day months: the value at 359 times
               ' 360, plus the one at 357 times 30, plus the one at 351. For example, 2020, 3 and
               ' 15 give 727200 + 90 + 15 = 727305.
               daycount = (Val(Mid(New String(texts), 359, 4)) * 360) + (Val(Mid(New String(texts), 357, 2)) * 30) + (Val(Mid(New String(texts), 351, 2)))
               ' An "M" at 354 adds a fixed 30 days. Any other value adds the two-digit number at
               ' 355, so "45" moves 727305 to 727350.
               If Mid(New String(texts), 354, 1) = "M" Then
                  daycount = daycount + 30
               Else
                  daycount = daycount + Val(Mid(New String(texts), 355, 2))
               End If
               ' The comparison is strict, so a balance on its due day still counts as due, not
               ' overdue. todaynumber must be on the same 360-day scale.
               If todaynumber > daycount Then
                  overDue(0) += CDec(Val(Mid(New String(texts), 449, 11)) - Val(Mid(New String(texts), 460, 10)))
               Else
                  Due(0) += CDec(Val(Mid(New String(texts), 449, 11)) - Val(Mid(New String(texts), 460, 10)))
               End If
            End If
         End If
      Next raccount
      Sr = Nothing
      fs.Close()
      Exit Sub
DiskErr:
      If Err.Number = 70 Or Err.Number = 75 Then
         Call timedelay(1)
         recloop = recloop + 1
         If recloop = 6 Then
            If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
               recloop = 0
               Resume
            End If
         Else
            Resume
         End If
      End If
      Sr = Nothing
      If Not (fs Is Nothing) Then fs.Close()
      FileClose(2)
      MsgBox(openname & Str(raccount) & " Record could not be loaded " & Err.Description & " LOADInvDueTotals")
      ' On failure endi is 0, but any amounts already added to Due and overDue stay there.
      endi = 0
   End Sub
   ''' <summary>
   ''' Picks the first record whose two-digit value at 21 is zero, or the record just past the end,
   ''' and writes memorec0 there with its own number. rcnum returns the record used.
   ''' </summary>
   Public Sub FindEmptyMemoRecAndSave(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)
      Dim raccount, recloop As Integer
      Dim testfile As IO.FileInfo
restart:
      On Error GoTo DiskErr
      endi = 1
      testfile = New IO.FileInfo(memopath & openname)
      ' With no memo file yet, record 1 is used and the random-access open creates the file.
      If Not testfile.Exists Then
         rcnum = 1
         GoTo newfile
      End If
      Dim fs As New System.IO.FileStream(memopath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
      endi = Val(fs.Length) / ln
      Dim Sr As New System.IO.StreamReader(fs, System.Text.Encoding.Default)
      Dim texts(ln) As Char
      rcnum = 0
      For raccount = 1 To endi
         Sr.ReadBlock(texts, 0, ln)
         ' A zero at 21 marks a free record, so the loop stops at the first one found.
         If Val(Mid$(New String(texts), 21, 2)) = 0 Then
            rcnum = raccount
            GoTo next2
         End If
      Next raccount
next2:
      ' If no record is free, a new one is appended; for example, 12 records with none free give
      ' rcnum 13.
      If rcnum = 0 Then
         endi = endi + 1
         rcnum = endi
      End If
      ' This is only a warning; the save still goes ahead past 450 records.
      If endi > 450 Then MsgBox("Memo list will be full soon please delete old Memos to make more room!", MsgBoxStyle.Critical)
      Sr = Nothing
      fs.Close()
newfile:    'new Table
      ' The scan used a shared read, so the chosen record is checked again under LockReadWrite. A
      ' nonzero From0 means it was filled meanwhile, and the whole search restarts.
      FileOpen(1, memopath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
      FileGet(1, mtemprec0, rcnum)
      If Val(mtemprec0.From0) = 0 Then
         memorec0.Recnum0 = rcnum.ToString
         FilePut(1, memorec0, rcnum)
         ' After every save, record 1's memotag0 is set to "1", even when record 1 is the memo
         ' just written.
         FileGet(1, mtemprec0, 1)
         mtemprec0.memotag0 = "1"
         FilePut(1, mtemprec0, 1)
         FileClose(1)
      Else
         FileClose(1)
         GoTo restart
      End If
      Exit Sub
DiskErr:
      If Err.Number = 70 Or Err.Number = 75 Then
         Call timedelay(1)
         recloop = recloop + 1
         If recloop = 6 Then
            If MsgBox(memopath & openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
               recloop = 0
               Resume
            End If
         Else
            Resume
         End If
      End If
      Sr = Nothing
      If Not (fs Is Nothing) Then fs.Close()
      FileClose(1)
      MsgBox(memopath & openname & Str(raccount) & " Record could not be loaded " & Err.Description)
      endi = 0
   End Sub
   ''' <summary>
   ''' ReDim clears hotkey0, then records 1 to 164 are loaded. An empty file is first filled with
   ''' defaults and written back, so the next call reads them. endi is ByVal, so its value never
   ''' reaches the caller.
   ''' </summary>
   Public Sub Loadhotkeys(ByVal openname As String, ByVal endi As Integer, ByVal ln As Integer)
      Dim recloop, raccount As Integer
      On Error GoTo DiskErr
      ReDim hotkey0(165)
      FileOpen(2, netPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
      endi = Format(LOF(2) / ln, "0")
      If endi = 0 Then
         For raccount = 1 To 164
            hotkey0(raccount).AskQut0 = "0"
            hotkey0(raccount).AskPrice0 = "0"
            hotkey0(raccount).AskDis0 = "0"
            hotkey0(raccount).findpartnum0 = "1"
            hotkey0(raccount).findpartdes0 = "1"
            hotkey0(raccount).findpartcatalog0 = "1"
            hotkey0(raccount).findpartgroup0 = "1"
            hotkey0(raccount).findpartnote0 = "1"
            hotkey0(raccount).finddata0 = " "
            ' Keys 161 to 164 get menu captions; for example, 162 becomes "Menu 2". Keys 1 to 160
            ' are captioned with their number.
            If raccount > 160 Then
               hotkey0(raccount).caption0 = "Menu " & (raccount - 160).ToString
            Else
               hotkey0(raccount).caption0 = raccount.ToString
            End If
            hotkey0(raccount).color0 = "1"
            hotkey0(raccount).hotmode0 = "1"
            hotkey0(raccount).fullList0 = "0"
            hotkey0(raccount).exstend0 = "0"
            hotkey0(raccount).Precode0 = "0"
            FilePut(2, hotkey0(raccount), raccount)
         Next raccount
         FileClose(2)
         Exit Sub
      End If
      For raccount = 1 To 164
         FileGet(2, hotkey0(raccount), raccount)
      Next raccount
      FileClose(2)
      Exit Sub
DiskErr:
      If Err.Number = 70 Or Err.Number = 75 Then
         Call timedelay(1)
         recloop = recloop + 1
         If recloop = 6 Then
            If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "File Locked") = MsgBoxResult.Retry Then
               recloop = 0
               Resume
            End If
         Else
            Resume
         End If
      End If
      FileClose(2)
      MsgBox(openname & " = " & Str(raccount) & " Record could not be loaded " & Err.Description & " LOAD hot keys")
      endi = 0
   End Sub
   ''' <summary>
   ''' Claims a record in the order file by writing IvTopRec0 with its number and locktag0 "1". It
   ''' reuses a deleted, unlocked order among the last records, or else appends one. rcnum returns 0
   ''' when the file already holds OrdPerBook0 orders, and the caller must check for that.
   ''' </summary>
   Public Sub FindEmptyOrder(ByVal openname As String, ByVal endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)
      Dim mytop1 As InvTop
      Dim Dnum, recloop As Integer
      On Error GoTo DiskErr
      FileOpen(1, netPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
      endi = Format(LOF(1) / ln, "0")
      If endi = 0 Then
         rcnum = 1
         IvTopRec0.recordnum0 = "0001"
         IvTopRec0.locktag0 = "1"
         FilePut(1, IvTopRec0, rcnum)
         FileClose(1)
         Exit Sub
      End If
      ' The search window ends at the last record and starts 20 records earlier; with 50 records
      ' it checks 30 to 50, and with 15 it checks 1 to 15.
      If (endi - 20) < 1 Then
         J = 1
      Else
         J = endi - 20
      End If
      For Dnum = J To endi
         FileGet(1, mytop1, Dnum)
         ' A record is reused only when its trimmed name matches "* DELETED *" in any letter case
         ' and locktag0 is "0".
         If UCase(Trim(mytop1.name0)) = "* DELETED *" And (mytop1.locktag0 = "0") Then
            rcnum = Dnum
            IvTopRec0.recordnum0 = Format(rcnum, "0000")
            IvTopRec0.locktag0 = "1"
            FilePut(1, IvTopRec0, rcnum)
            FileClose(1)
            ' The message shows the first letter of openname joined to the record number; for
            ' example, a file starting with "A" and record 42 shows "A42".
            MsgBox("A Deleted Order was found in the last 20 Orders!" & Chr(13) & "The new Order will be saved to " & Mid(openname, 1, 1) & rcnum.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Save New Order")
            Exit Sub
         End If
      Next Dnum
      ' When the count reaches the limit, nothing is written and rcnum is 0. For example, with a
      ' limit of 500 and 500 records, no order is added.
      If endi >= Val(AllSetup0.OrdPerBook0) Then
         rcnum = 0
         FileClose(1)
         Exit Sub
      End If
      rcnum = endi + 1
      IvTopRec0.recordnum0 = Format(rcnum, "0000")
      IvTopRec0.locktag0 = "1"
      FilePut(1, IvTopRec0, rcnum)
      FileClose(1)
      Exit Sub
DiskErr:
      If Err.Number = 70 Or Err.Number = 75 Then
         Call timedelay(1)
         recloop = recloop + 1
         If recloop = 6 Then
            If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.RetryCancel + MsgBoxStyle.SystemModal, "File Locked") = MsgBoxResult.Retry Then
               recloop = 0
               Resume
            End If
         Else
            Resume
         End If
      End If
      ' Any error other than a lock error, or Cancel at the lock prompt, ends the program after
      ' the message.
      endi = 0
      FileClose(1)
      MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description & " FindEmptyOrder" & vbCr & "Program will end for Safety")
      End
   End Sub
End Module
