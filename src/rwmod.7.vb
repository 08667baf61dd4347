' Loads fixed-length record files from the network folder into module-level arrays, and finds and
' fills a free slot in the creditors file. LOADpartFile cuts each stock part record into fields by
' character position, LOADFile reads records with Random-mode FileGet into an array chosen by typ,
' and FindEmptycredRec writes temprec0 into the first free creditor slot. Each routine returns its
' record count through the ByRef endi and sets it to 0 on failure. When the file is locked, the
' handler retries with timedelay(1) up to six times, then asks the user whether to keep trying.
Option Strict Off
Option Explicit On

Partial Module rwmod


    Public Sub LOADpartFile(ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer)
        Dim MyTimer As Integer
        On Error GoTo PROC_ERR


        ' A missing stock book is not an error: endi becomes 0 and both arrays are reset to 501
        ' empty slots.
        If Not IO.File.Exists(NetPath & openname) Then
            endi = 0
            ReDim part0(500)
            ReDim parttemp0(500)
            Exit Sub
        End If
        ' The Random-mode open only measures the file and catches a lock through the handler; the
        ' records are read through a FileStream below.
        FileOpen(2, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        ' The count is rounded, not truncated: a length of 1000 with ln 448 gives 2.23, so "2"; a
        ' file shorter than half a record gives "0" and counts as empty.
        endi = Format((LOF(2) / ln), "0")
        If endi = 0 Then
            FileClose(2)
            ReDim part0(500)
            ReDim parttemp0(500)
            Exit Sub
        End If
        FileClose(2)
        endi = 1
        Dim fsl As New IO.FileStream(NetPath & openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, ln)
        ' The Integer assignment rounds the quotient, so a trailing part-record can still add a
        ' loop pass.
        Dim endi2 As Integer = Val(fsl.Length) / ln
        ' Both arrays get 500 spare slots past the last record.
        ReDim part0(endi2 + 500)
        ReDim parttemp0(endi2 + 500)
        Dim sr1 As New IO.StreamReader(fsl, System.Text.Encoding.Default)
        ' The buffer holds ln+1 characters, but ReadBlock fills only the first ln, so recline
        ' always ends with a Nul character.
        Dim buffer1(ln) As Char
        Dim i As Integer
        Dim recline As String
        Dim endi1 As Integer = endi2
        For i = 1 To endi1
            ' ReadBlock counts decoded characters, not bytes, so the Mid positions below match
            ' byte offsets only when each byte decodes to one character.
            sr1.ReadBlock(buffer1, 0, ln)
            recline = New String(buffer1)


            'EndRecord= padded with space to end
            part0(i).recordNum0 = Trim(Format(i, "####0"))
            part0(i).groupNam0 = Mid(recline, 6, 15)
            part0(i).partnum0 = Mid(recline, 21, 15)
            part0(i).partname0 = Mid(recline, 36, 45)
            part0(i).catalogNum0 = Mid(recline, 81, 20)
            part0(i).LinkPartNum0 = Mid(recline, 101, 15)
            part0(i).LinkPartQut0 = Mid(recline, 116, 6)
            part0(i).LinkPartrecnum0 = Mid(recline, 122, 5)

            part0(i).minstk0 = Mid(recline, 127, 1)
            part0(i).Points0 = Mid(recline, 128, 1)

            part0(i).Musthave0 = Mid(recline, 129, 1)
            part0(i).Build0 = Mid(recline, 130, 1)
            part0(i).AskQut0 = Mid(recline, 131, 1)
            part0(i).AskPrice0 = Mid(recline, 132, 1)
            part0(i).AskDiscount0 = Mid(recline, 133, 1)
            part0(i).AskCostAt0 = Mid(recline, 134, 1)

            part0(i).buy0 = Mid(recline, 135, 10)
            part0(i).cost0 = Mid(recline, 145, 10)
            part0(i).tax0 = Mid(recline, 155, 4)
            part0(i).wholeSale0 = Mid(recline, 159, 10)
            part0(i).Bulk0 = Mid(recline, 169, 10)
            part0(i).Trade0 = Mid(recline, 179, 10)
            ' Retail is normalised through Val, so a stored "12.5" becomes "00012.50" and a blank
            ' field becomes "00000.00".
            part0(i).Retail0 = Format(Val(Mid(recline, 189, 10)), "00000.00##")
            part0(i).RollBackCode0 = Mid(recline, 199, 3)
            part0(i).RBPoints0 = Mid(recline, 202, 1)
            part0(i).buy20 = Mid(recline, 203, 10)
            part0(i).cost20 = Mid(recline, 213, 10)

            part0(i).wholeSale20 = Mid(recline, 223, 10)
            part0(i).bulk20 = Mid(recline, 233, 10)
            part0(i).Trade20 = Mid(recline, 243, 10)
            part0(i).Retail20 = Mid(recline, 253, 10)

            part0(i).PerPack0 = Mid(recline, 263, 6)
            part0(i).NormHeld0 = Mid(recline, 269, 6)
            part0(i).ReOrderAt0 = Mid(recline, 275, 6)
            part0(i).Stock0 = Mid(recline, 281, 8)
            part0(i).OnOrder0 = Mid(recline, 289, 6)
            part0(i).PartDate0 = Mid(recline, 295, 5)
            part0(i).SuppAct0 = Mid(recline, 300, 5)
            part0(i).AddValInStock0 = Mid(recline, 305, 1)
            part0(i).TaxBeforMarkup0 = Mid(recline, 306, 1)
            part0(i).categoryNum0 = Mid(recline, 307, 3)

            part0(i).TempTag0 = Mid(recline, 310, 1)
            part0(i).NoPrint0 = Mid(recline, 311, 1)
            part0(i).Documents0 = Mid(recline, 312, 1)
            part0(i).partpict0 = Mid(recline, 313, 35)
            part0(i).bin0 = Mid(recline, 348, 6)
            part0(i).Hire0 = Mid(recline, 354, 1)
            part0(i).backord0 = Mid(recline, 355, 6)
            part0(i).oldStock0 = Mid(recline, 361, 6)
            part0(i).partnote0 = Mid(recline, 367, 50)


            part0(i).Height0 = Mid(recline, 417, 4)
            part0(i).Width0 = Mid(recline, 421, 4)
            part0(i).Thick0 = Mid(recline, 425, 4)
            part0(i).Weight0 = Mid(recline, 429, 8)
            part0(i).tagopen0 = Mid(recline, 437, 1)

            ' The parsed layout ends at character 448; fields past the end of a shorter record
            ' come back empty or cut short.
            part0(i).Spare0 = Mid(recline, 438, 11)

        Next

        sr1 = Nothing
        fsl.Close()
        ' On success endi is the number of records parsed. It was set to 1 earlier, so an error
        ' before this point still leaves it at 0 through the handler.
        endi = endi1

        Exit Sub

PROC_ERR:
        ' Errors 70 and 75 are retried by Resume, which runs the failing statement again. Any
        ' other error falls through to the cleanup below.
        If Err.Number = 70 Or Err.Number = 75 Then 'Open locked by other user
            timedelay(1)
            MyTimer += 1
            If MyTimer = 6 Then
                ' OkCancel Or YesNo is 1 Or 4 = 5, the Retry/Cancel style, so Retry restarts the
                ' six-try cycle and Cancel gives up.
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    MyTimer = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        sr1 = Nothing
        ' Clean-up covers both ways of opening the file, because the error may come from either.
        If Not fsl Is Nothing Then fsl.Close()

        FileClose(2)
        MsgBox("A Stock book has not been Selected " & openname & Str(i) & "OR a Record could not be loaded " & Err.Description)
        endi = 0
        Exit Sub
    End Sub

    ''' <summary>
    ''' typ picks both the file's record type and the target array: 2 cat0, 4 User0, 5 pgroup0, 7
    ''' deposit0, 8 bank0. Short or empty category, bank, user and group files are padded with
    ''' default records first.
    ''' </summary>
    Public Sub LOADFile(ByVal openname As String, ByRef endi As Integer, ByVal typ As Integer, ByVal ln As Integer)
        Dim MyTimer As Integer
        Dim i As Integer
        On Error GoTo PROC_ERR
        endi = 1
        If typ = 4 Then
            ' The user file is opened at the path given; every other type is opened under NetPath.
            FileOpen(1, openname, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.LockReadWrite, ln)
        Else
            FileOpen(1, NetPath & openname, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.LockReadWrite, ln)
        End If

        endi = Format((LOF(1) / ln), "0")

        ' With fewer than 150 records, the slots after the last record up to 150 are written with
        ' defaults, and the existing records are read into cat0.
        If typ = 2 And endi < 150 Then 'cat file
            For i = endi + 1 To 150
                ' Right keeps three digits, so slot 7 gets "007".
                cat0(i).catrec0 = Right("000" & Trim(Str(i)), 3)
                cat0(i).catnam0 = "XXX" & Space(22)
                cat0(i).catgroup0 = "2"
                cat0(i).catper0 = "  0"
                cat0(i).Field10 = "   "
                cat0(i).Field20 = "   "
                cat0(i).Field30 = "   "
                cat0(i).Field40 = "   "
                cat0(i).tag0 = "0"
                cat0(i).defBank0 = "1"
                cat0(i).asktax0 = "0"
                cat0(i).askPersonal0 = "0"
                cat0(i).sparecat0 = Space(11)
                FilePut(1, cat0(i), i)
            Next i
            ' endi still holds the original count, not 150, although cat0 now holds defaults in
            ' slots endi+1 to 150 as well.
            For i = 1 To endi
                FileGet(1, cat0(i), i)
            Next i
            FileClose(1)
            Exit Sub
        End If

        If typ = 8 And endi < 20 Then
            ' All 40 slots are written with defaults, including any records the file already had,
            ' and nothing is read back before returning.
            For i = 1 To 40
                bank0(i).bankname0 = "Bank"
                bank0(i).banklastchq0 = "0 "
                bank0(i).bankactnum0 = "0"
                bank0(i).reconlock0 = "0"
                bank0(i).bankBSB0 = "       "
                bank0(i).Expiry0 = "     "
                bank0(i).bankcode0 = "   "
                bank0(i).cardname0 = " "
                FilePut(1, bank0(i), i)
            Next i
            FileClose(1)
            Exit Sub
        End If

        ' A file with 20 to 39 records keeps its first 20; only slots 21 to 40 are rewritten, and
        ' the first 20 are read into bank0 before the sub returns.
        If typ = 8 And endi < 40 Then
            For i = 21 To 40
                bank0(i).bankname0 = "Bank"
                bank0(i).banklastchq0 = "0 "
                bank0(i).bankactnum0 = "0"
                bank0(i).reconlock0 = "0"
                bank0(i).bankBSB0 = "       "
                bank0(i).Expiry0 = "     "
                bank0(i).bankcode0 = "   "
                bank0(i).cardname0 = " "
                FilePut(1, bank0(i), i)
            Next i
            For i = 1 To 20
                FileGet(1, bank0(i), i)
            Next i
            FileClose(1)
            Exit Sub
        End If

        If typ = 4 Then
            ' An empty user file gets 50 blank records numbered "01" to "50"; endi stays 0, so the
            ' read loop below is skipped and User0 already holds the defaults.
            If endi = 0 Then
                For i = 1 To 50
                    User0(i).userNum0 = Format(i, "00")
                    User0(i).username0 = Space(14)
                    User0(i).userEmail0 = Space(50)
                    User0(i).userpin0 = Space(4)
                    FilePut(1, User0(i), i)
                Next
            Else
                ' A user file with any records is always read as 50 records, whatever its length.
                ' The group file below is handled the same way with 99.
                endi = 50
            End If
        End If
        If typ = 5 Then
            If endi = 0 Then
                For i = 1 To 99
                    pgroup0(i).groupname0 = "XXX".PadRight(20)
                    FilePut(1, pgroup0(i), i)
                Next
            Else
                endi = 99
            End If
        End If

        ' Reached by typ 7, by typ 8 with at least 40 records, by typ 2 with at least 150, and by
        ' types 4 and 5.
        For i = 1 To endi

            If typ = 2 Then FileGet(1, cat0(i), i)
            If typ = 4 Then FileGet(1, User0(i), i)
            If typ = 5 Then FileGet(1, pgroup0(i), i)
            If typ = 7 Then FileGet(1, deposit0(i), i)
            If typ = 8 Then FileGet(1, bank0(i), i)

        Next

        FileClose(1)
        Exit Sub
' Same lock-retry handler as LOADpartFile, on file number 1.
PROC_ERR:
        If Err.Number = 70 Or Err.Number = 75 Then 'Open locked by other user
            timedelay(1)
            MyTimer += 1
            If MyTimer = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    MyTimer = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If

        FileClose(1)
        MsgBox(openname & Str(i) & " Record could not be loaded " & Str(Err.Number) & Err.Description)
        endi = 0
        Exit Sub

    End Sub

    ''' <summary>
    ''' Returns in rcnum and endi the number of the slot it wrote. It scans for the first record
    ''' whose characters 6 to 8, the category field in the layout written below, give Val 0, and
    ''' appends a new record when none is free.
    ''' </summary>
    Sub FindEmptycredRec(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)
        ' Check for empty Record 
        Dim MyTimer As Integer
        On Error GoTo PROC_ERR
        endi = 1
        Dim fsc As New IO.FileInfo(NetPath & openname)
        If Not fsc.Exists Then
            rcnum = 1
        End If

        ' OpenOrCreate makes an empty file on first use, and FileShare.None keeps other users out
        ' between the scan and the write.
        Dim fss As New IO.FileStream(NetPath & openname, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None, ln)
        endi = Val(fss.Length) / ln

        Dim sr As New IO.StreamReader(fss, System.Text.Encoding.Default)
        Dim buffer1(ln) As Char
        Dim recline As String
        Dim recno As Integer

        For recno = 1 To endi
            sr.ReadBlock(buffer1, 0, ln)
            recline = New String(buffer1)
            ' A blank or zero category counts as free, so a record with category "000" is reused.
            If Val(Mid(recline, 6, 3)) = 0 Then
                Exit For
            End If
        Next
        ' When no free slot is found, the For variable ends one past the last record: a file of 3
        ' full records gives recno 4, which appends. An empty file gives 1.
        rcnum = recno
        endi = rcnum
        ' The limit check comes before any write, so a full file is left unchanged.
        If rcnum > 5000 Then
            sr = Nothing
            fss.Close()
            MsgBox("Creditors Record File is FULL 5000 only! Data NOT SAVED")
            Exit Sub
        End If

        Using sw As New IO.StreamWriter(fss)
            ' The stream is moved to the start of the chosen slot, so slot 4 with ln 256 starts at
            ' offset 768.
            fss.Seek(ln * (rcnum - 1), IO.SeekOrigin.Begin)

            temprec0.recnum0 = Trim(Str(rcnum)) & " "
            temprec0.locktag0 = "0"
            ' Each field is padded with spaces and cut to its width, giving 256 characters in all.
            ' For example, record 12 is stored as "12" plus three spaces. Only recnum0 and
            ' locktag0 are set here; the other fields come from whatever temprec0 holds.
            SAVEcredit0.crec0 = Mid(temprec0.recnum0 & Space(5), 1, 5) & Mid(temprec0.cat0 & Space(3), 1, 3) & Mid(temprec0.mon0 & Space(2), 1, 2) & Mid(temprec0.year0 & Space(4), 1, 4) & Mid(temprec0.day0 & Space(2), 1, 2) & Mid(temprec0.nam0 & Space(30), 1, 30) & Mid(temprec0.dis0 & Space(30), 1, 30) & Mid(temprec0.inv0 & Space(12), 1, 12) & Mid(temprec0.chk0 & Space(10), 1, 10) & Mid(temprec0.BANK0 & Space(2), 1, 2) & Mid(temprec0.SupPay0 & Space(1), 1, 1) & Mid(temprec0.RecTot0 & Space(12), 1, 12) & Mid(temprec0.RecPer0 & Space(12), 1, 12) & Mid(temprec0.order0 & Space(12), 1, 12) & Mid(temprec0.remit0 & Space(8), 1, 8) & Mid(temprec0.deposit0 & Space(8), 1, 8) & Mid(temprec0.tax0 & Space(10), 1, 10) & Mid(temprec0.crdate0 & Space(6), 1, 6) & Mid(temprec0.locktag0 & Space(1), 1, 1) & Mid(temprec0.repeat0 & Space(3), 1, 3) & Mid(temprec0.supplier0 & Space(5), 1, 5) & Mid(temprec0.supplink0 & Space(5), 1, 5) & _
                Mid(temprec0.AutoDDuct0 & Space(1), 1, 1) & Mid(temprec0.Age0 & Space(10), 1, 10) & Mid(temprec0.ArayRecNum0 & Space(6), 1, 6) & Mid(temprec0.PayReferance0 & Space(18), 1, 18) & Mid(temprec0.terms0 & Space(3), 1, 3) & Mid(temprec0.spare0 & Space(35), 1, 35)
            sw.Write(SAVEcredit0.crec0)

            ' Closing the writer flushes the record and also closes fss.
            sw.Close()
        End Using
        sr = Nothing
        fss.Close()
        ' The warning comes after a successful write, for any slot from 4981 to 5000.
        If rcnum > 4980 Then
            MsgBox("Creditors Record File is almost full! Please Pay some Creditors")
        End If
        Exit Sub
PROC_ERR:
        If Err.Number = 70 Or Err.Number = 75 Then 'Open locked by other user
            timedelay(1)
            MyTimer += 1
            If MyTimer = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    MyTimer = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        sr = Nothing
        If Not fss Is Nothing Then fss.Close()

        MsgBox(openname & Str(recno) & " Record could not be loaded " & Err.Description)
        endi = 0
        Exit Sub
    End Sub

End Module
