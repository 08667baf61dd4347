' Reads and writes fixed-length records in random-access data files found under NetPath, and fills
' list boxes with file names. saveone writes one module-level record, chosen by typ, into slot
' rcnum. SaveNewRec puts partrec0 into the first blank part slot or appends it. findpartinFile
' scans the part file as raw text to find a part by number or catalogue prefix and unpacks the
' match into CHECKPart0 by column. The file routines share one retry scheme for errors 70 and 75:
' wait, resume, and after six straight failures ask the user.
Imports System.IO

Partial Module rwmod

    ''' <summary>
    ''' typ selects which module-level record or array element is written, rcnum is the 1-based
    ''' slot, and endi returns the record count measured before the write.
    ''' </summary>
    Sub saveone(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)
        ' Counts consecutive lock failures and is reset only when the user agrees to retry.
        Dim num As Integer = 0
        On Error GoTo RETRY

        ' LockReadWrite makes any other open of this file fail with a lock error, which RETRY
        ' handles; ln must be the record's byte length so slot rcnum lands at offset (rcnum-1)*ln.
        FileOpen(1, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, RecordLength:=ln)
        ' The byte length divided by ln is rounded by Format "0" and converted back to Integer,
        ' e.g. 2560 bytes with ln 256 gives 10.
        endi = Format(LOF(1) / ln, "0")
        If typ = 0 Then
            FilePut(1, reci0, rcnum)
        End If
        If typ = 1 Then
            ' Stamps the slot number into the record before writing, without leading zeros, e.g. 7
            ' becomes "7".
            partrec0.recordNum0 = Format(rcnum, "####0")
            FilePut(1, partrec0, rcnum)
        End If
        If typ = 2 Then
            ' For array-backed types the element at index rcnum is written to the slot with the
            ' same number.
            FilePut(1, cat0(rcnum), rcnum)
        End If
        If typ = 3 Then
            FilePut(1, CATREC0, rcnum)
        End If
        If typ = 5 Then
            FilePut(1, head0(rcnum), rcnum)
        End If
        If typ = 6 Then ' all setup sale file 0
            FilePut(1, allsetup0, rcnum)
        End If
        If typ = 7 Then ' compn setup sale file 0
            FilePut(1, compsetup0, rcnum)
        End If
        If typ = 27 Then
            FilePut(1, PriceSetup0, rcnum)
        End If

        If typ = 8 Then ' banks
            FilePut(1, bank0(rcnum), rcnum)
        End If

        If typ = 9 Then ' temp file0
            ' The record carries its own slot number followed by one space.
            temprec0.recnum0 = rcnum.ToString & " "
            FilePut(1, temprec0, rcnum)
        End If
        If typ = 10 Then
            ' Reads the customer currently on disk into CHECKcust0 so it can be compared with the
            ' record about to overwrite it.
            FileGet(1, CHECKcust0, rcnum)
            ' A stored "NEW NAME" placeholder counts as matching, so a freshly created slot saves
            ' without a prompt.
            If Trim(CHECKcust0.name0) = "NEW NAME" Then CHECKcust0.name0 = custrec0.name0
            ' Writes silently only when the customer number field equals the slot and the trimmed
            ' names agree; otherwise the user must confirm, and Cancel leaves the disk record
            ' unchanged.
            If Val(custrec0.custnum0) = rcnum And Trim(custrec0.name0) = Trim(CHECKcust0.name0) Then
                FilePut(1, custrec0, rcnum)
            Else
                If MsgBox(Trim(CHECKcust0.name0) & " will be changed to " & Trim(custrec0.name0), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "DANGER if this is not right please report to Garronex 0400000000 ") = MsgBoxResult.Ok Then
                    FilePut(1, custrec0, rcnum)
                Else
                    MsgBox(Trim(custrec0.name0) & " WAS NOT SAVED", MsgBoxStyle.Information)
                End If

            End If
        End If
        If typ = 11 Then
            FilePut(1, memo0, rcnum)
        End If
        If typ = 12 Then
            FilePut(1, notes0, rcnum)
        End If

        If typ = 13 Then
            FilePut(1, contactaray0.cline0, rcnum)
        End If
        If typ = 14 Then
            FilePut(1, Custbank0, rcnum)
        End If
        If typ = 15 Then ' ledger
            LEDrec0.recnum0 = rcnum.ToString & " "
            FilePut(1, LEDrec0, rcnum)
        End If
        If typ = 16 Then ' Document history
            FilePut(1, docmanform.Docrec0, rcnum)
        End If
        If typ = 17 Then ' part groups
            FilePut(1, PGroup0(rcnum), rcnum)
        End If
        If typ = 20 Then  '  sale invoice file
          ' The invoice number is zero-padded to four digits, e.g. 12 becomes "0012"; larger
          ' numbers keep all their digits.
          IvTopRec0.recordnum0 = Trim(Format(rcnum, "0000"))
            FilePut(1, IvTopRec0, rcnum)
        End If
        If typ = 21 Then ' sale invoice file line ten at time
            FilePut(1, IvBot10.line0, rcnum)
        End If
        If typ = 22 Then '  sale invoice file
            FilePut(1, IvBot20.line0, rcnum)
        End If
        If typ = 23 Then ' sale invoice file
            ' The incoming rcnum is ignored and the line is appended after the count measured at
            ' open; e.g. endi 40 writes slot 41 and returns rcnum 41 while endi stays 40.
            FilePut(1, IvBot20.line0, endi + 1)
            rcnum = endi + 1
        End If
        If typ = 24 Then ' sales history file
            FilePut(1, Salefilerec0.salesmonth0, rcnum)
        End If
        If typ = 25 Then ' assign hotkeys
            FilePut(1, hotkey0(rcnum), rcnum)
        End If
        If typ = 26 Then
            FilePut(1, pinSetup0, rcnum)
        End If
        If typ = 32 Then ' remittance clients
            FilePut(1, rcb0, rcnum)
        End If

        ' Handle 1 is reused by every call, so it has to be closed before leaving.
        FileClose(1)
        Exit Sub
RETRY:
        ' Errors 70 (permission denied) and 75 (path/file access) are handled as the file being
        ' locked elsewhere, and the failing statement is retried.
        If Err.Number = 70 Or Err.Number = 75 Then
            Call timedelay(1)
            num = num + 1
            ' On the sixth consecutive failure the user is asked; any answer other than Retry
            ' falls through to the general error path.
            If num = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    num = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        ' For other errors endi is reset to 0 and the record is not written; OK continues, and
        ' Cancel stops the program with End.
        endi = 0
        FileClose(1)
        If MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description & " (save one sub)" & vbCr & _
                  "DANGER If you press OK data may be lost" & vbCr & _
                  "If you press CANCEL Program will close", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then End
    End Sub
    ''' <summary>
    ''' Lists the files in the top level of frompath1 that match patern, as bare names;
    ''' dontclearlist = 1 appends to the existing items instead of clearing them.
    ''' </summary>
    Public Sub fileFillList(ByVal listtofill As ListBox, ByVal frompath1 As String, ByVal patern As String, Optional ByVal dontclearlist As Integer = 0)
        On Error GoTo lerror
        Dim strpath As String
        Dim rrr As Integer
        Dim filename As String
        If dontclearlist = 1 Then GoTo NEXT1
        listtofill.Items.Clear()
NEXT1:

        For Each filename In My.Computer.FileSystem.GetFiles( _
            frompath1, FileIO.SearchOption.SearchTopLevelOnly, patern)
            ' Turns the 0-based index of the last backslash into a 1-based Mid start, e.g.
            ' "C:\data\a.dat" gives 7+2 = 9, so "a.dat"; forward slashes are converted first.
            rrr = filename.ToString.Replace("/", "\").LastIndexOf("\") + 2
            listtofill.Items.Add(Mid(filename, rrr))
        Next

        listtofill.Refresh()
        ' Lets the list repaint before control returns to the caller.
        Application.DoEvents()
        Exit Sub
lerror:
        If MsgBox(" Error in file list load " & vbCr & Trim(strpath) & vbCr & Err.Description & vbCr & "Cancel will end program !", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
            Application.Exit()
        End If
        ' After OK, execution continues at the statement after the one that failed.
        Resume Next
    End Sub

    ''' <summary>
    ''' Stores partrec0 in the first free part slot, both on disk and in the part0 cache, and
    ''' returns the slot in rcnum and the updated count in endi.
    ''' </summary>
    Sub SaveNewRec(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)

        Dim i As Integer
        Dim num As Integer = 0

        On Error GoTo RETRY
        Dim tempPart As Partrec
        FileOpen(1, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, RecordLength:=ln)
        endi = Format(LOF(1) / ln, "0")
        rcnum = 0
        ' A slot counts as free only when the cached part0 entry and the record on disk both have
        ' a blank part number; the disk read is done only for slots the cache shows as blank.
        For i = 1 To endi
            If Trim(part0(i).partnum0) = "" Then
                FileGet(1, tempPart, i)
                If Trim(tempPart.partnum0) = "" Then
                    rcnum = i
                    Exit For
                End If
            End If
        Next i
        ' With no free slot the record is appended, e.g. 120 records gives slot 121 and endi 121;
        ' past 50000 it refuses, writes nothing and returns endi 0 with rcnum still 50001.
        If rcnum = 0 Then
            rcnum = endi + 1
            endi = endi + 1
            If endi > 50000 Then
                MsgBox(" Record File is FULL 50000 only")
                FileClose(1)
                endi = 0
                Exit Sub
            End If
        End If

        ' Str adds a leading space for positive numbers, which Trim removes, e.g. 121 becomes
        ' "121".
        partrec0.recordNum0 = Trim(Str(rcnum))
        ' The cache is updated before FilePut, so part0 already holds the new record if the write
        ' fails.
        part0(rcnum) = partrec0
        Rub = " "
        FilePut(1, partrec0, rcnum)
        FileClose(1)
        Exit Sub
RETRY:
        If Err.Number = 70 Or Err.Number = 75 Then
            Call timedelay(1)
            num = num + 1
            If num = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    num = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        endi = 0
        FileClose(1)
        If MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description & " (save new rec sub)" & vbCr & _
                  "DANGER If you press OK data may be lost" & vbCr & _
                  "If you press CANCEL Program will close", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then End
    End Sub

    ''' <summary>
    ''' Finds the part named by invLinedata0.partnum0, sets its record number there and in endi, and
    ''' copies the record into CHECKPart0; endi stays 0 when the file is missing, empty or has no
    ''' match.
    ''' </summary>
    Sub findpartinFile(ByRef invLinedata0 As InvLine, ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer)

        Dim Q As Integer
        Dim ZLINE As String
        Dim filehandle As System.IO.FileStream
        Dim ss3 As StreamReader
        Dim num As Integer = 0
        Dim i As Integer
        On Error GoTo RETRY

        If File.Exists(NetPath & openname) = False Then
            endi = 0
            Exit Sub
        End If

        ' Handle 2 is used only to measure the file, so it does not clash with handle 1 in the
        ' save routines; an empty file exits with endi 0.
        FileOpen(2, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, RecordLength:=ln)
        endi = Format(LOF(2) / ln, "0")
        If endi = 0 Then
            FileClose(2)
            Exit Sub
        End If
        FileClose(2)
        endi = 0

        ' Reopens as a read-only stream that shares read and write access, so other users can keep
        ' the file open during the scan.
        filehandle = New System.IO.FileStream(NetPath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, BufferSize:=ln)
        ' The number of whole records; the Integer assignment rounds the quotient.
        Q = Val(filehandle.Length) / ln
        ' With a single-byte system code page, each block of ln characters read is one record.
        ss3 = New StreamReader(filehandle, System.Text.Encoding.Default)
        Dim buffer0(ln) As Char
        For i = 1 To Q
            ' ReadBlock fills the first ln characters of the buffer, and the field offsets below
            ' are 1-based Mid positions within that block.
            ss3.ReadBlock(buffer0, 0, ln)
            ZLINE = New String(buffer0)
            ' Matches when columns 21-35 equal the part number, ignoring case and padding, or when
            ' the catalogue number in columns 81-100 starts with it; e.g. "AB1" matches catalogue
            ' "AB1234"; an empty part number matches the first record.
            If UCase(Trim(Mid(ZLINE, 21, 15))) = UCase(Trim(invLinedata0.partnum0)) Or Mid(UCase(Mid(ZLINE, 81, 20)), 1, Len(Trim(invLinedata0.partnum0))) = UCase(Trim(invLinedata0.partnum0)) Then
                invLinedata0.recordNum0 = Trim(Format(i, "####0"))
                endi = i
                CHECKPart0.recordNum0 = Trim(Format(i, "####0"))
                ' Fields sit back to back from column 6 to column 448, each copied with its fixed
                ' width; columns 1-5 are not copied.
                CHECKPart0.groupNam0 = Mid(ZLINE, 6, 15)
                CHECKPart0.partnum0 = Mid(ZLINE, 21, 15)
                CHECKPart0.partname0 = Mid(ZLINE, 36, 45)
                CHECKPart0.catalogNum0 = Mid(ZLINE, 81, 20)
                CHECKPart0.LinkPartNum0 = Mid(ZLINE, 101, 15)
                CHECKPart0.LinkPartQut0 = Mid(ZLINE, 116, 6)
                CHECKPart0.LinkPartrecnum0 = Mid(ZLINE, 122, 5)
                CHECKPart0.minstk0 = Mid(ZLINE, 127, 1)
                CHECKPart0.Points0 = Mid(ZLINE, 128, 1)
                CHECKPart0.Musthave0 = Mid(ZLINE, 129, 1)
                CHECKPart0.Build0 = Mid(ZLINE, 130, 1)
                CHECKPart0.AskQut0 = Mid(ZLINE, 131, 1)
                CHECKPart0.AskPrice0 = Mid(ZLINE, 132, 1)
                CHECKPart0.AskDiscount0 = Mid(ZLINE, 133, 1)
                CHECKPart0.AskCostAt0 = Mid(ZLINE, 134, 1)
                CHECKPart0.buy0 = Mid(ZLINE, 135, 10)
                CHECKPart0.cost0 = Mid(ZLINE, 145, 10)
                CHECKPart0.tax0 = Mid(ZLINE, 155, 4)
                CHECKPart0.wholeSale0 = Mid(ZLINE, 159, 10)
                CHECKPart0.Bulk0 = Mid(ZLINE, 169, 10)
                CHECKPart0.Trade0 = Mid(ZLINE, 179, 10)
                ' Retail is normalised through Val, e.g. "12.5" becomes "00012.50".
                CHECKPart0.Retail0 = Format(Val(Mid(ZLINE, 189, 10)), "00000.00##")
                CHECKPart0.RollBackCode0 = Mid(ZLINE, 199, 3)
                CHECKPart0.RBPoints0 = Mid(ZLINE, 202, 1)
                CHECKPart0.buy20 = Mid(ZLINE, 203, 10)
                CHECKPart0.cost20 = Mid(ZLINE, 213, 10)
                CHECKPart0.wholeSale20 = Mid(ZLINE, 223, 10)
                CHECKPart0.bulk20 = Mid(ZLINE, 233, 10)
                CHECKPart0.Trade20 = Mid(ZLINE, 243, 10)
                CHECKPart0.Retail20 = Mid(ZLINE, 253, 10)
                CHECKPart0.PerPack0 = Mid(ZLINE, 263, 6)
                CHECKPart0.NormHeld0 = Mid(ZLINE, 269, 6)
                CHECKPart0.ReOrderAt0 = Mid(ZLINE, 275, 6)
                CHECKPart0.Stock0 = Mid(ZLINE, 281, 8)
                CHECKPart0.OnOrder0 = Mid(ZLINE, 289, 6)
                CHECKPart0.PartDate0 = Mid(ZLINE, 295, 5)
                CHECKPart0.SuppAct0 = Mid(ZLINE, 300, 5)
                CHECKPart0.AddValInStock0 = Mid(ZLINE, 305, 1)
                CHECKPart0.TaxBeforMarkup0 = Mid(ZLINE, 306, 1)
                CHECKPart0.categoryNum0 = Mid(ZLINE, 307, 3)
                CHECKPart0.TempTag0 = Mid(ZLINE, 310, 1)
                CHECKPart0.NoPrint0 = Mid(ZLINE, 311, 1)
                CHECKPart0.Documents0 = Mid(ZLINE, 312, 1)
                CHECKPart0.partpict0 = Mid(ZLINE, 313, 35)
                CHECKPart0.bin0 = Mid(ZLINE, 348, 6)
                CHECKPart0.Hire0 = Mid(ZLINE, 354, 1)
                CHECKPart0.backord0 = Mid(ZLINE, 355, 6)
                CHECKPart0.oldStock0 = Mid(ZLINE, 361, 6)
                CHECKPart0.partnote0 = Mid(ZLINE, 367, 50)
                CHECKPart0.Height0 = Mid(ZLINE, 417, 4)
                CHECKPart0.Width0 = Mid(ZLINE, 421, 4)
                CHECKPart0.Thick0 = Mid(ZLINE, 425, 4)
                CHECKPart0.Weight0 = Mid(ZLINE, 429, 8)
                CHECKPart0.tagopen0 = Mid(ZLINE, 437, 1)
                CHECKPart0.Spare0 = Mid(ZLINE, 438, 11)
                ' Stops at the first match, so later records with the same number are never
                ' returned.
                Exit For
            End If
        Next i
        ss3 = Nothing

        ' Closing the stream releases the file; clearing ss3 alone does not.
        filehandle.Close()
        Exit Sub
RETRY:
        ' Same lock retry as in saveone, with a one-unit wait between attempts.
        If Err.Number = 70 Or Err.Number = 75 Then
            Call timedelay(1)
            num = num + 1
            If num = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel + MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    num = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If

        ' Other errors return quietly without a prompt: both the stream and handle 2 are closed,
        ' and endi 0 reads as not found.
        ss3 = Nothing
        If Not filehandle Is Nothing Then
            filehandle.Close()
        End If
        FileClose(2)
        endi = 0
    End Sub
End Module
