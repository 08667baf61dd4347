Option Strict Off
Option Explicit On
Partial Module rwmod
    ''' <summary>
    ''' Scans every ln-char record of the file and appends to numAray the trimmed 12-char field at
    ''' column 77 of each record whose number at column 267 equals Val(fname). Blank fields are
    ''' skipped. cntivnum is the running count, so numAray fills from index cntivnum+1 onward.
    ''' </summary>
    Sub FindInvnumLedRec(ByVal openname As String, ByVal endi As Integer, ByRef cntivnum As Integer, ByVal ln As Integer, ByVal fname As String)
        Dim Buffer() As Char
        Dim Length As Double
        Dim errcount As Integer
        On Error GoTo L0
        ' endi is passed by value, so the counts written to it stay inside this sub.
        endi = 1
        errcount = 0
        Dim f As New System.IO.FileInfo(NetPath + openname)
        ' A missing file returns at once with cntivnum unchanged.
        If f.Exists = False Then Exit Sub
        Dim fread As New System.IO.FileStream(NetPath + openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
        Length = Val(CStr(fread.Length))
        ' CInt rounds to the nearest whole record, e.g. 1000 bytes with ln 320 gives 3.125, so 3
        ' records are read.
        endi = CInt(Length / ln)
        Dim reader As New System.IO.StreamReader(fread, System.Text.Encoding.Default)
        ' ReDim Buffer(ln) makes ln+1 chars, and ReadBlock fills the first ln; Mid positions below
        ' are 1-based.
        ReDim Buffer(ln)

        Dim i As Integer
        For i = 1 To endi
            reader.ReadBlock(Buffer, 0, ln)
            ' In the layout FindEmptyLedRec writes, columns 267-271 hold AcctSuppNum0 and columns
            ' 77-88 hold inv0.
            If Val(Mid(Buffer, 267, 5)) = Val(fname) Then
                If Trim(Mid(Buffer, 77, 12)) <> "" Then
                    cntivnum = cntivnum + 1
                    numAray(cntivnum) = Trim(Mid(Buffer, 77, 12))
                End If
            End If
        Next i
        reader = Nothing
        fread.Close()
        Exit Sub

L0:
        ' Resume re-runs the failing statement. After six one-second waits the user is asked, and
        ' only a Retry answer starts another six tries.
        If Err.Number = 70 Or Err.Number = 75 Then   'locked
            System.Threading.Thread.Sleep(1000)
            errcount = errcount + 1
            If errcount = 6 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo Or MsgBoxStyle.OkCancel, "File locked") = MsgBoxResult.Retry Then
                    errcount = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        ' Any other error, or a declined retry, closes the file and reports the record index
        ' reached.
        reader = Nothing
        If Not IsNothing(fread) Then fread.Close()
        MsgBox(openname + Str(i) + " Record could not be loaded " + Err.Description)
        endi = 0
        Exit Sub
    End Sub
    ''' <summary>
    ''' Loads order rcnum of book Prefix into IvTopRec0, ivlist0 and IvListOrig0, then the account's
    ''' customer and contact records.
    ''' </summary>
    Sub loadOrder(ByVal Prefix As String, ByVal rcnum As Integer)
        Dim i As Integer
        ' Both line buffers are blanked first so that lines loadone leaves unfilled are empty
        ' rather than left over from an earlier order.
        For i = 0 To 19
            cleanInvline(IvBot10.line0(i))
        Next
        For i = 0 To 59
            cleanInvline(IvBot20.line0(i))
        Next i
        Dim openName As String = Prefix & "Ordtop.iv3"
        Dim endi As Integer = 0
        loadone(openName, endi, rcnum, 20, IvTopLn) 'Ordtop.iv3 = top of invoice
        openName = Prefix & "OrdBot.iv4"
        endi = 0
        loadone(openName, endi, rcnum, 21, IvbotLn) 'OrdBot.iv4 = first 20 bottom lines
        For i = 0 To 19
            ivlist0(i + 1) = IvBot10.line0(i)  'place first 20 into first 20
        Next i
        If Val(IvTopRec0.PageLen0) > 20 And Val(IvTopRec0.Page2recnum0) > 0 Then
            openName = Prefix & "OrdBot2.iv4"
            endi = 0

            loadone(openName, endi, CInt(Val(IvTopRec0.Page2recnum0)), 22, Ivbot2Ln) 'OrdBot2.iv4 = second bottom lines
            For i = 0 To 59
                ivlist0(i + 21) = IvBot20.line0(i)
            Next i
        Else
            For i = 0 To 59
                cleanInvline(ivlist0(i + 21))
            Next i
        End If
        ' IvListOrig0 keeps the lines as loaded, apart from the later edits made to ivlist0.
        For i = 1 To 80
            IvListOrig0(i) = ivlist0(i)
        Next i
        openName = "SNamedata.bw3"
        endi = 0
        ' Customer and contact records are found by the top's account number, so the top must be
        ' loaded first.
        loadone(openName, endi, CInt(Val(IvTopRec0.Actnum0)), 10, custln)
        ' New contactline(4) {} makes five empty entries, 0 to 4, before the contact record is
        ' read.
        contactaray0.cLine0 = New contactline(4) {}
        openName = "SNamecont.bw1"
        endi = 0
        loadone(openName, endi, CInt(Val(IvTopRec0.Actnum0)), 13, 750)

    End Sub
    ''' <summary>
    ''' Same load as loadOrder without the contact record, but every copied line gets TotQtyRecv0
    ''' set to "0".
    ''' </summary>
    Sub loadOrdertocopy(ByVal Prefix As String, ByVal rcnum As Integer)
        Dim i As Integer
        For i = 0 To 19
            cleanInvline(IvBot10.line0(i))
        Next
        For i = 0 To 59
            cleanInvline(IvBot20.line0(i))
        Next i
        Dim openName As String = Prefix & "Ordtop.iv3"
        Dim endi As Integer = 0
        loadone(openName, endi, rcnum, 20, IvTopLn) 'Ordtop.iv3 = top of invoice
        openName = Prefix & "OrdBot.iv4"
        endi = 0
        loadone(openName, endi, rcnum, 21, IvbotLn) 'OrdBot.iv4 = first 20 bottom lines
        For i = 0 To 19
            ivlist0(i + 1) = IvBot10.line0(i)  'place first 20 into first 20
            ivlist0(i + 1).TotQtyRecv0 = "0"

        Next i
        If Val(IvTopRec0.PageLen0) > 20 And Val(IvTopRec0.Page2recnum0) > 0 Then
            openName = Prefix & "OrdBot2.iv4"
            endi = 0

            loadone(openName, endi, CInt(Val(IvTopRec0.Page2recnum0)), 22, Ivbot2Ln) 'OrdBot2.iv4 = second bottom lines
            For i = 0 To 59
                ivlist0(i + 21) = IvBot20.line0(i)
                ivlist0(i + 21).TotQtyRecv0 = "0"
            Next i
        Else
            For i = 0 To 59
                cleanInvline(ivlist0(i + 21))
            Next i
        End If
        For i = 1 To 80
            IvListOrig0(i) = ivlist0(i)
        Next i
        openName = "SNamedata.bw3"
        endi = 0
        loadone(openName, endi, CInt(Val(IvTopRec0.Actnum0)), 10, custln)

    End Sub
    ''' <summary>
    ''' Writes ivlist0 back as order rcnum. The bottom lines are saved before the top, so a page-2
    ''' record number set here is stored in the top.
    ''' </summary>
    Sub saveOrder(ByVal Prefix As String, ByVal rcnum As Integer)
        Dim i As Integer
        Dim openName As String
        Dim endi As Integer
        For i = 0 To 19
            IvBot10.line0(i) = ivlist0(i + 1)  'place firsT 20 into first 20
        Next i
        openName = Prefix & "OrdBot.iv4"
        endi = 0
        saveone(openName, endi, rcnum, 21, IvbotLn)

        If Val(IvTopRec0.PageLen0) > 20 Then
            For i = 0 To 59
                IvBot20.line0(i) = ivlist0(i + 21)
            Next i
            If Val(IvTopRec0.Page2recnum0) > 0 Then
                openName = Prefix & "OrdBot2.iv4"
                endi = 0
                saveone(openName, endi, CInt(Val(IvTopRec0.Page2recnum0)), 22, Ivbot2Ln) 'save this record in OrdBot2.iv4 = second bottom 60 lines
            Else
                ' With no page-2 record yet, the lines go to record J, and whatever J holds after
                ' saveone returns becomes the top's Page2recnum0.
                openName = Prefix & "OrdBot2.iv4"
                endi = 0
                saveone(openName, endi, J, 23, Ivbot2Ln) 'seecond bottom lines is next record after last top record
                IvTopRec0.Page2recnum0 = J.ToString()
            End If
        End If
        ' Format pads the record number to four digits, e.g. rcnum 7 gives "0007".
        IvTopRec0.recordnum0 = Format(rcnum, "0000")
        IvTopRec0.IPre0 = Prefix
        openName = Prefix & "Ordtop.iv3"
        endi = 0
        saveone(openName, endi, rcnum, 20, IvTopLn) 'save top of invoice into Ordtop.iv3
    End Sub
    ''' <summary>
    ''' Finds the first ledger record whose 3-char field at column 6 is zero and whose 2-char field
    ''' at column 9 equals the first two characters of openname. It then writes LEDrec0 there and
    ''' returns its number in both rcnum and endi. The file is opened or created with no sharing, so
    ''' other users are locked out until it closes.
    ''' </summary>
    Sub FindEmptyLedRec(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)
        Dim Buffer() As Char
        Dim Length As Double
        Dim errcount As Integer
        On Error GoTo L0
        endi = 1
        errcount = 0
        Dim f As New System.IO.FileInfo(NetPath + openname)
        If f.Exists = False Then rcnum = 1
        Dim fread As New System.IO.FileStream(NetPath + openname, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None, ln)
        Length = Val(CStr(fread.Length))
        endi = CInt(Length / ln)
        Dim reader As New System.IO.StreamReader(fread, System.Text.Encoding.Default)
        ReDim Buffer(ln)

        Dim i As Integer
        For i = 1 To endi
            reader.ReadBlock(Buffer, 0, ln)
            ' Exit For leaves i at the matching record. With no match the loop ends with i one
            ' past the last record, so the new record is appended; e.g. 4 records gives rcnum 5,
            ' and an empty file gives 1.
            If Val(Mid(Buffer, 6, 3)) = 0 And Val(Mid(Buffer, 9, 2)) = Val(Left(openname, 2)) Then rcnum = i : Exit For
        Next i
        rcnum = i  'can set to one more onn eof condition
        endi = rcnum

        Using sw As New System.IO.StreamWriter(fread)
            ' The reader has moved the stream, so the write position is set explicitly; e.g. ln
            ' 320 and rcnum 5 write at offset 1280.
            fread.Seek(ln * (rcnum - 1), IO.SeekOrigin.Begin)
            LEDrec0.recnum0 = Trim(Str(rcnum)) + " "
            ' Each field is padded with spaces and then cut to its width, giving a 320-char
            ' record: recnum 1-5, cat 6-8, mon 9-10, inv 77-88, AcctSuppNum 267-271.
            savestruct0.lrec0 = (Mid(LEDrec0.recnum0 & Space(5), 1, 5) & Mid(LEDrec0.cat0 & Space(3), 1, 3) & Mid(LEDrec0.mon0 & Space(2), 1, 2) & Mid(LEDrec0.year0 & Space(4), 1, 4) & Mid(LEDrec0.day0 & Space(2), 1, 2) & Mid(LEDrec0.nam0 & Space(30), 1, 30) & Mid(LEDrec0.dis0 & Space(30), 1, 30) & Mid(LEDrec0.inv0 & Space(12), 1, 12) & Mid(LEDrec0.chk0 & Space(10), 1, 10) & Mid(LEDrec0.BANK0 & Space(2), 1, 2) & Mid(LEDrec0.bkrec0 & Space(1), 1, 1) & Mid(LEDrec0.RecTot0 & Space(12), 1, 12) & Mid(LEDrec0.RecPer0 & Space(12), 1, 12) & Mid(LEDrec0.order0 & Space(12), 1, 12) & Mid(LEDrec0.remit0 & Space(8), 1, 8) & Mid(LEDrec0.deposit0 & Space(8), 1, 8) & Mid(LEDrec0.tax0 & Space(10), 1, 10) & Mid(LEDrec0.crdate0 & Space(6), 1, 6) & Mid(LEDrec0.bankname0 & Space(25), 1, 25) & Mid(LEDrec0.branchdep0 & Space(28), 1, 28) & Mid(LEDrec0.accountdep0 & Space(28), 1, 28) & Mid(LEDrec0.locktag0 & Space(1), 1, 1) & Mid(LEDrec0.araynum0 & Space(5), 1, 5) & Mid(LEDrec0.reconDate0 & Space(10), 1, 10) & Mid(LEDrec0.AcctSuppNum0 & Space(5), 1, 5) & Mid(LEDrec0.ivDaydate0 & Space(2), 1, 2) & Mid(LEDrec0.bulkdep0 & Space(12), 1, 12) & Mid(LEDrec0.pay1tag0 & Space(1), 1, 1) & Mid(LEDrec0.colltotrecnum0 & Space(5), 1, 5) & Mid(LEDrec0.spare10 & Space(29), 1, 29))
            sw.Write(savestruct0.lrec0)

            sw.Close()
        End Using
        reader = Nothing
        fread.Close()
        Exit Sub

L0:
        If Err.Number = 70 Or Err.Number = 75 Then   'locked
            timedelay(1)
            errcount = errcount + 1
            If errcount = 6 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo Or MsgBoxStyle.OkCancel, "File Locked") = MsgBoxResult.Retry Then
                    errcount = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        reader = Nothing
        If Not IsNothing(fread) Then fread.Close()
        MsgBox(openname + Str(i) + " Record could not be loaded " + Err.Description + " FindEmptyLedRec")
        endi = 0
        Exit Sub
    End Sub
    ''' <summary>
    ''' Adds the order tops numbered Start to Topn in prefix's Ordtop.iv3 into module totals, after
    ''' filters. The totals are never zeroed here, so they must be reset by the caller, and
    ''' successive calls add up.
    ''' </summary>
    Sub LOADInvTotals(ByVal prefix As String, ByVal Start As Integer, ByVal Topn As Integer, ByVal findtext As String, ByVal staff As Integer, ByVal RAInc As Integer, ByVal OrdInc As Integer, ByVal typefind As Integer, ByVal monthT As String, ByVal YearT As String)
        Dim Buffer() As Char
        Dim Length As Double
        Dim errcount As Integer
        Dim linedat As String
        Dim linefind As String
        Dim endi As Integer
        Dim i As Integer
        On Error GoTo L0
        errcount = 0
        If Not IO.File.Exists(NetPath & prefix & "Ordtop.iv3") Then 'check file
            endi = 0
            Exit Sub
        End If
        Dim fread As New System.IO.FileStream(NetPath & prefix & "Ordtop.iv3", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, IvTopLn)
        Length = Val(CStr(fread.Length))
        endi = CInt(Length / IvTopLn)
        If endi = 0 Then
            If fread IsNot Nothing Then fread.Close()
            Exit Sub
        End If
        Dim reader As New System.IO.StreamReader(fread, System.Text.Encoding.Default)
        ReDim Buffer(IvTopLn)
        ' CNT counts records that pass the range check, and every 100th one refreshes the loading
        ' label.
        CNT = 0
        For i = 1 To endi
            reader.ReadBlock(Buffer, 0, IvTopLn)
            If i < Start Then Continue For
            ' Setting i to endi makes Continue For end the loop, skipping the rest of the file.
            If i > Topn Then i = endi : Continue For
            linedat = Buffer
            CNT = CNT + 1
            If CNT = 100 Then
                ordform.LoadingLabel.Text = "Searching " & Pre & i
                ordform.LoadingLabel.Update()
                CNT = 0
            End If
            ' A year of 1900 or less turns off the date filter. Month 0 matches by taxYearF of the
            ' record's month and year; otherwise year and month must match the stored 4- and
            ' 2-char text exactly, e.g. "03", not "3".
            If Val(YearT) > 1900 Then
                If Val(monthT) = 0 Then
                    If Val(YearT) <> taxYearF(CInt(Val(Mid(linedat, 445, 2))), CInt(Val(Mid(linedat, 441, 4)))) Then Continue For
                Else
                    If YearT <> Mid(linedat, 441, 4) Then Continue For
                    If monthT <> Mid(linedat, 445, 2) Then Continue For
                End If
            End If
            ' The type letter in column 7 is filtered: C and R need RAInc nonzero, and P and N
            ' need OrdInc nonzero. Other letters such as D always pass.
            If Mid(linedat, 7, 1) = "C" And RAInc = 0 Then Continue For
            If Mid(linedat, 7, 1) = "R" And RAInc = 0 Then Continue For
            If Mid(linedat, 7, 1) = "P" And OrdInc = 0 Then Continue For
            If Mid(linedat, 7, 1) = "N" And OrdInc = 0 Then Continue For
            ' staff 0 includes every staff number in columns 514-515.
            If staff > 0 Then
                If staff <> CInt(Val(Mid(linedat, 514, 2))) Then Continue For
            End If
            linefind = ""
            ' typefind 1, 2 or 3 searches the 16-char field at column 411, 395 or 379,
            ' upper-cased, for findtext.
            If Trim(findtext) <> "" And typefind > 0 Then
                If typefind = 1 Then linefind = UCase(Mid(linedat, 411, 16))
                If typefind = 2 Then linefind = UCase(Mid(linedat, 395, 16))
                If typefind = 3 Then linefind = UCase(Mid(linedat, 379, 16))
                If InStr(linefind, findtext) = 0 Then Continue For
            End If

            B = Mid(linedat, 7, 1)
            ' Returns (R) and credits (C) come off the totals, as the order list counts them.
            Dim sign As Integer = 1
            If B = "R" Or B = "C" Then sign = -1
            ' totsell and PartPaid hold only this record's values, while labour, tax and profit
            ' accumulate.
            totsell = sign * CDec(Val(Mid(linedat, 449, 11)))
            PartPaid = sign * CDec(Val(Mid(linedat, 460, 10)))
            totlabour = totlabour + sign * CDec(Val(Mid(linedat, 470, 10)))
            totTax = totTax + sign * CDec(Val(Mid(linedat, 480, 10)))
            ProfitXTaxTot = ProfitXTaxTot + sign * CDec(Val(Mid(linedat, 490, 10)))
            listtot = listtot + totsell
            ' P and C records count as fully paid. A credit of 50 lowers both listtot and listpaid
            ' by 50.
            If B = "P" Or B = "C" Then listpaid = listpaid + totsell
            ' N, D and R records count only the part paid, and the rest goes to listNPaid. Sale
            ' 100 with 30 paid adds 30 and 70.
            If B = "N" Or B = "D" Or B = "R" Then listpaid = listpaid + PartPaid : listNPaid = (listNPaid + totsell) - PartPaid
        Next i
        reader = Nothing
        If Not IsNothing(fread) Then fread.Close()
        Exit Sub
L0:
        If Err.Number = 70 Or Err.Number = 75 Then   'locked
            timedelay(1)
            errcount = errcount + 1
            If errcount = 6 Then
                If MsgBox("Book " + prefix + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo Or MsgBoxStyle.OkCancel, "File locked") = MsgBoxResult.Retry Then
                    errcount = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        reader = Nothing
        If Not IsNothing(fread) Then fread.Close()
        MsgBox("book " + prefix + Str(i) + " Record could not be loaded " + Err.Description + " LOADInvTotals")
        endi = 0
        Exit Sub
    End Sub
End Module
