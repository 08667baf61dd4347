' Reads and writes the fixed-length supplier and part-build files and a per-computer letterhead,
' plus two text filters. Loadcust fills custaray0 by record number, with slot 1 always holding the
' cash supplier and 500 spare slots after the last record. Savenewcust relies on that array: it
' reuses a slot from 2 up that is blank both in memory and on disk, or appends one, and writes the
' placeholder to both. Loadbuild packs non-blank build lines into PartBuild0 and reconciles them
' with part0. The three file routines share one error scheme: errors 70 and 75 are retried, and
' any other failure clears endi to 0 with a message.
Partial Module rwmod


    ''' <summary>
    ''' Finds a slot for a new supplier and writes a "NEW NAME" placeholder there. endi returns the
    ''' record count after the save, or 0 on failure, and rcnum returns the slot used. Slot 1 is
    ''' never chosen, which matches Loadcust always reserving it for the cash supplier.
    ''' </summary>
    Sub Savenewcust(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal ln As Integer)
        Dim C As Int32 = 0
        Dim I As Integer
        On Error GoTo reOpen
        ' The file stays locked for reading and writing from the scan through the FilePut, so no
        ' other open can claim the same slot in between.
        FileOpen(1, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        ' The record count is file length over record length, rounded by Format; a file holding 10
        ' records of ln bytes gives endi = 10.
        endi = (Format(LOF(1) / ln, "0"))
        rcnum = 0
        For I = 2 To endi
            ' A slot counts as free only if it is blank in memory and also on disk, so a record
            ' filled on disk since custaray0 was loaded is not overwritten.
            If Trim(custaray0(I).name0) = "" Then
                FileGet(1, CHECKcust0, I)
                If Trim(CHECKcust0.name0) = "" Then
                    rcnum = I
                    Exit For
                End If
            End If
        Next I
        If rcnum = 0 Then
            ' For an empty file endi first becomes 1, so the first appended slot is 2 (endi 0 → 1
            ' → rcnum 2, endi 2) and slot 1 stays reserved.
            If endi = 0 Then endi = 1
            rcnum = endi + 1
            endi = endi + 1
            ' At the cap the channel is closed and endi is set to 0, which is how the caller
            ' learns nothing was saved.
            If endi > 20000 Then
                MsgBox("Suppliers File is FULL 20000 only")
                FileClose(1)
                endi = 0
                Exit Sub
            End If
        End If
        ClearcustRecord()
        ' The number is the slot padded to five digits, so slot 7 becomes "00007".
        custrec0.custnum0 = Trim(Format(rcnum, "00000"))
        custrec0.name0 = "NEW NAME"
        ' Array and file are updated together, so the in-memory list matches the disk without a
        ' reload.
        custaray0(rcnum) = custrec0
        FilePut(1, custrec0, rcnum)
        FileClose(1)
        Exit Sub
reOpen:
        ' Each retry waits through timedelay(1), then Resume reruns the failing statement. The
        ' first five retries are silent and the sixth asks the user.
        If Err.Number = 70 Or Err.Number = 75 Then
            ' ***************************permission denied = 70 ************************ file being used = 75
            timedelay(1)
            C = C + 1
            If C = 6 Then
                ' OkCancel (1) Or YesNo (4) gives 5, the RetryCancel button set, which is why the
                ' answer is compared with Retry. Retry resets the counter, and Cancel falls
                ' through to the failure path.
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    C = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        ' Any other error, or Cancel, ends here with endi = 0.
        endi = 0
        FileClose(1)
        MsgBox(openname & " Save New supplier Record could not be saved " & Str(Err.Number) & " - " & Err.Description)
        endi = 0
    End Sub

    ''' <summary>
    ''' Loads every supplier record into custaray0 by its 1-based record number. Both custaray0 and
    ''' custtemparay0 get 500 spare slots for records Savenewcust adds later. endi returns the
    ''' record count, or 0 on failure.
    ''' </summary>
    Sub Loadcust(ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer)
        Dim C As Int32 = 0
        Dim I As Integer
        On Error GoTo reOpen
        ' The Random-mode open only measures the file; the records are read below through a
        ' FileStream opened with shared access.
        FileOpen(2, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        endi = (Format(LOF(2) / ln, "0"))
        ' With 0 or 1 records nothing is read: the arrays are sized, slot 1 gets a default cash
        ' supplier in memory only, and endi becomes 1.
        If endi < 2 Then
            FileClose(2)
            ReDim custaray0(endi + 500)
            ReDim custtemparay0(endi + 500)
            ClearcustRecord()
            custrec0.custnum0 = "1"
            custrec0.name0 = "Cash Supplier"
            custrec0.rate0 = "R"
            custaray0(1) = custrec0
            MsgBox("Starting a new Supplier file", MsgBoxStyle.Information Or MsgBoxStyle.SystemModal)
            endi = 1
            Exit Sub
        End If
        FileClose(2)

        endi = 1
        Dim fsread1 As New System.IO.FileStream(NetPath & openname, IO.FileMode.Open, System.IO.FileAccess.Read, IO.FileShare.ReadWrite Or IO.FileShare.Read, ln)
        endi = Val((fsread1.Length)) / ln
        ' ReadBlock takes ln characters per record, so the Mid offsets below are 1-based columns
        ' within one record.
        Dim strread1 As New IO.StreamReader(fsread1, System.Text.Encoding.Default)
        ReDim custaray0(endi + 500)
        ReDim custtemparay0(endi + 500)
        ' charbuffer(ln) holds ln+1 characters, and each ReadBlock fills only the first ln, so the
        ' last element is never written.
        Dim charbuffer(ln) As Char
        Dim buffer As String
        For I = 1 To endi
            strread1.ReadBlock(charbuffer, 0, ln)
            buffer = New String(charbuffer)
            ' Columns 1-5 are ignored and the number is rebuilt from the record position, so
            ' record 42 becomes "00042".
            custaray0(I).custnum0 = Trim(Format(I, "00000"))
            custaray0(I).name0 = Mid(buffer, 6, 40)
            custaray0(I).first0 = Mid(buffer, 46, 15)
            custaray0(I).contact0 = Mid(buffer, 61, 30)
            custaray0(I).add0 = Mid(buffer, 91, 50)
            custaray0(I).city0 = Mid(buffer, 141, 40)
            custaray0(I).post0 = Mid(buffer, 181, 8)
            custaray0(I).ph0 = Mid(buffer, 189, 14)
            custaray0(I).fax0 = Mid(buffer, 203, 14)
            custaray0(I).MOB0 = Mid(buffer, 217, 14)
            custaray0(I).term0 = Mid(buffer, 231, 2)
            custaray0(I).spare10 = Mid(buffer, 233, 16)
            custaray0(I).code0 = Mid(buffer, 249, 16)
            custaray0(I).pointYN0 = Mid(buffer, 265, 1)
            custaray0(I).pointBAL0 = Mid(buffer, 266, 14)
            custaray0(I).lastinv0 = Mid(buffer, 280, 6)
            custaray0(I).lastdate0 = Mid(buffer, 286, 10)
            custaray0(I).rate0 = Mid(buffer, 296, 1)
            custaray0(I).md0 = Mid(buffer, 297, 1)
            custaray0(I).credact0 = Mid(buffer, 298, 15)
            custaray0(I).taxnum0 = Mid(buffer, 313, 14)
            custaray0(I).serday0 = Mid(buffer, 327, 3)
            custaray0(I).email0 = Mid(buffer, 330, 48)
            custaray0(I).LINK0 = Mid(buffer, 378, 5)
            custaray0(I).add2Tag0 = Mid(buffer, 383, 1)
            custaray0(I).Dadd0 = Mid(buffer, 384, 50)
            custaray0(I).Dcity0 = Mid(buffer, 434, 40)
            custaray0(I).Dpost0 = Mid(buffer, 474, 8)
            custaray0(I).locktag0 = Mid(buffer, 482, 1)
            custaray0(I).doc0 = Mid(buffer, 483, 1)
            custaray0(I).ccat0 = Mid(buffer, 484, 3)
            custaray0(I).ActToPay0 = Mid(buffer, 487, 1)
            custaray0(I).ActType0 = Mid(buffer, 488, 1)
            custaray0(I).spare0 = Mid(buffer, 489, 13)
            custaray0(I).employTag0 = Mid(buffer, 502, 1)
            custaray0(I).contactNum0 = Mid(buffer, 503, 1)
            ' A contactNum0 of "E" is turned into employTag0 = "E" with contact number 1.
            If custaray0(I).contactNum0 = "E" Then
                custaray0(I).employTag0 = "E"
                custaray0(I).contactNum0 = "1"
            End If
            ' Any value Val reads as 0, including a blank or a non-digit, defaults to contact 1.
            If Val(custaray0(I).contactNum0) = 0 Then
                custaray0(I).contactNum0 = "1"
            End If
            ' Column 504 is never read, so chTag0 always starts as a space after loading.
            custaray0(I).chTag0 = " "
            custaray0(I).nogstTag0 = Mid(buffer, 505, 1)
            custaray0(I).deActive0 = Mid(buffer, 506, 1)
            custaray0(I).CredLimit0 = Mid(buffer, 507, 6)
            custaray0(I).spare20 = Mid(buffer, 513, 10)
            custaray0(I).free0 = Mid(buffer, 523, 54)

        Next
        ' Whatever record 1 holds on disk is replaced in memory by the cash supplier entry.
        ClearcustRecord()
        custrec0.name0 = "*** Cash Supplier ***"
        custrec0.rate0 = "R"
        custrec0.custnum0 = Trim(Format(1, "00000"))
        custaray0(1) = custrec0
        strread1 = Nothing
        fsread1.Close()
        Exit Sub
reOpen:
        If Err.Number = 70 Or Err.Number = 75 Then
            ' ***************************permission denied = 70 ************************ file being used = 75
            timedelay(1)
            C = C + 1
            If C = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    C = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        ' fsread1 is Nothing if the failure came before the stream was created, so it is closed
        ' only when present. FileClose(2) covers a failure while the Random channel was open.
        strread1 = Nothing
        If Not fsread1 Is Nothing Then
            fsread1.Close()
        End If

        FileClose(2)
        MsgBox(openname & Str(I) & " Record could not be loaded " & Err.Description)
        endi = 0
    End Sub

    ''' <summary>
    ''' Loads build lines into PartBuild0, packed from 1 without gaps, and skips records whose part
    ''' number (columns 6-20) is blank. endi returns the number of kept lines, not the file's record
    ''' count: five records with 2 and 4 blank give endi = 3.
    ''' </summary>
    Sub Loadbuild(ByVal openname As String, ByRef endi As Integer, ByVal ln As Integer)
        Dim C As Int32 = 0
        Dim recordnum As Integer
        Dim I As Integer

        On Error GoTo reOpen
        ' A missing or empty file yields endi = 0 with 100 empty slots in PartBuild0.
        If Not System.IO.File.Exists(NetPath & openname) Then
            endi = 0
            ReDim PartBuild0(endi + 100)
            Exit Sub
        End If

        FileOpen(2, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        endi = (Format(LOF(2) / ln, "0"))
        If endi = 0 Then
            FileClose(2)
            ReDim PartBuild0(endi + 100)
            Exit Sub
        End If
        FileClose(2)
        endi = 1
        Dim fsread1 As New System.IO.FileStream(NetPath & openname, IO.FileMode.Open, System.IO.FileAccess.Read, IO.FileShare.ReadWrite Or IO.FileShare.Read, ln)
        endi = Val((fsread1.Length)) / ln
        Dim strread1 As New IO.StreamReader(fsread1, System.Text.Encoding.Default)
        ReDim PartBuild0(endi + 100)
        recordnum = 0
        Dim charbuffer(ln) As Char
        For I = 1 To endi
            strread1.ReadBlock(charbuffer, 0, ln)
            If Trim(Mid(New String(charbuffer), 6, 15)) <> "" Then
                recordnum = recordnum + 1
                ' Columns 92-96 give the index into part0 that is used for the cross-check below.
                PartBuild0(recordnum).Partfilenum0 = Mid(New String(charbuffer), 92, 5)
                J = Val(PartBuild0(recordnum).Partfilenum0)
                ' recBnum0 keeps the record's position in the build file, so in the example above
                ' the third kept line gets "00005".
                PartBuild0(recordnum).recBnum0 = Trim(Format(I, "00000"))
                PartBuild0(recordnum).partnum0 = Mid(New String(charbuffer), 6, 15)
                PartBuild0(recordnum).catalogNum0 = Mid(New String(charbuffer), 21, 20)
                PartBuild0(recordnum).partname0 = Mid(New String(charbuffer), 41, 45)
                PartBuild0(recordnum).PartQty0 = Mid(New String(charbuffer), 86, 6)
                ' The comparison is trimmed and case-insensitive. A mismatch means the part at
                ' that index was changed or removed, so the line gets a leading "*" and a message
                ' is shown for each such line.
                If UCase(Trim(PartBuild0(recordnum).partnum0)) <> UCase(Trim(part0(J).partnum0)) Then
                    MsgBox(Trim(PartBuild0(recordnum).partnum0) & " has been changed or deleled in the main file" & vbCr & "See Build items shown in red.", MsgBoxStyle.Exclamation, " BUILD ITEM MISSING ")
                    PartBuild0(recordnum).partname0 = "*" & PartBuild0(recordnum).partname0
                Else
                    ' On a match, number, catalog number and name are refreshed from part0, so
                    ' edits in the main part file show up here.
                    PartBuild0(recordnum).partnum0 = part0(J).partnum0
                    PartBuild0(recordnum).catalogNum0 = part0(J).catalogNum0
                    PartBuild0(recordnum).partname0 = part0(J).partname0
                End If
            End If
        Next
        strread1 = Nothing
        endi = recordnum
        fsread1.Close()
        Exit Sub
reOpen:
        If Err.Number = 70 Or Err.Number = 75 Then
            ' ***************************permission denied = 70 ************************ file being used = 75
            timedelay(1)
            C = C + 1
            If C = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.SystemModal Or MsgBoxStyle.OkCancel Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    C = 0
                    Resume
                End If
            Else
                Resume
            End If
        End If
        strread1 = Nothing
        If Not fsread1 Is Nothing Then
            fsread1.Close()
        End If

        FileClose(2)
        MsgBox(openname & Str(I) & " Record could not be loaded " & Err.Description)
        endi = 0
    End Sub


    ''' <summary>
    ''' Keeps letters, digits and spaces, removes periods outright and turns every other character
    ''' into a space. Letters keep their case because UCase is used only for the test, so "A.B-c"
    ''' becomes "AB c".
    ''' </summary>
    Function dotclean(ByVal rubtext As String) As String
        Dim str As String, maxi As Integer
        str = ""
        maxi = Len(rubtext)
        For I = 1 To maxi
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ 0123456789", UCase(Mid(rubtext, I, 1)), CompareMethod.Binary) > 0 Then
                str = str & Mid(rubtext, I, 1)
            Else
                If Mid(rubtext, I, 1) = "." Then
                Else
                    str = str & " "
                End If
            End If
        Next
        Return str
    End Function

    ''' <summary>
    ''' Returns only the digits, in their original order, so "12-3a4" gives "1234" and text with no
    ''' digits gives an empty string.
    ''' </summary>
    Function cleannumber(ByVal rubtext As String) As String
        Dim str As String, maxi As Integer
        str = ""
        maxi = Len(rubtext)
        For I = 1 To maxi
            If InStr("0123456789", UCase(Mid(rubtext, I, 1)), CompareMethod.Binary) > 0 Then
                str = str & Mid(rubtext, I, 1)
            Else
            End If
        Next
        Return str
    End Function

    ''' <summary>
    ''' Builds an 18-point font from letterhead record rcnum and adds bold, italic and underline for
    ''' each flag equal to "1". A blank font name is replaced by Times New Roman and written back
    ''' into HEAD0.
    ''' </summary>
    Private Function GetFontFromRecordf(ByVal rcnum As Integer) As Font
        If Trim(HEAD0(rcnum).fontname0).Equals("") Then
            HEAD0(rcnum).fontname0 = Trim("Times New Roman")
        End If
        Dim fixedfont As New Font(Trim(HEAD0(rcnum).fontname0), 18, FontStyle.Regular)
        If HEAD0(rcnum).boldtype0.Equals("1") Then
            ' Each RestyleFont call disposes the font passed in, so fixedfont must be reassigned
            ' every time and the earlier object never used again.
            fixedfont = RestyleFont(fixedfont, FontStyle.Bold)
        End If
        If HEAD0(rcnum).ittype0.Equals("1") Then
            fixedfont = RestyleFont(fixedfont, FontStyle.Italic)
        End If
        If HEAD0(rcnum).underline0.Equals("1") Then
            fixedfont = RestyleFont(fixedfont, FontStyle.Underline)
        End If
        Return fixedfont
    End Function

    ''' <summary>
    ''' Returns a copy of oldfont with addstyle added to its existing style, then disposes oldfont;
    ''' the caller owns the returned font.
    ''' </summary>
    Private Function RestyleFont(ByVal oldfont As Font, ByVal addstyle As FontStyle) As Font
        Dim newfont As New Font(oldfont, oldfont.Style Or addstyle)
        oldfont.Dispose()
        Return newfont
    End Function

    ''' <summary>
    ''' Loads the 18 letterhead records for this computer into HEAD0 and applies them. Record 1
    ''' gives the business name label's text and font, records 13-16 the four payment images, and
    ''' record 17 the logo.
    ''' </summary>
    Sub LOADHEAD()
        ' Under Resume Next any failure, such as a missing file to copy, is skipped silently and
        ' the next statement runs.
        On Error Resume Next
        Dim Fi1 As New System.IO.FileInfo(NetPath & "lhead-" & computer & ".fil")
        ' When this computer has no letterhead file yet, one is copied from lhead1.fil along with
        ' its pictures. Its pinSetup record is then set to letterhead 1 and saved.
        If (Not Fi1.Exists) Then
            ' for using various computer with the same database we start purely with lhead1 then update each computer
            loadone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
            pinSetup0.letterheadnum0 = "1"
            FileCopy(NetPath & "lhead1.fil", NetPath & "lhead-" & computer & ".fil")
            FileCopy(NetPath & "lheadpic.bmp", NetPath & "lheadpic-" & computer & ".bmp")
            FileCopy(NetPath & "lheadpic.jpg", NetPath & "lheadpic-" & computer & ".jpg")
            Fi1 = Nothing
            saveone("pinSetup" & computer & ".fil", 0, 1, 26, pinsetupln)
        End If
        For I = 1 To 18
            loadone("lhead-" & computer & ".fil", 18, I, 5, 192)
        Next
        On Error Resume Next
        ordform.biznamelabel.Font = GetFontFromRecordf(1)
        ordform.biznamelabel.Text = Trim(HEAD0(1).textdata0)
        ' If an image's file does not exist, its path is cleared in HEAD0 and a white bitmap from
        ' resources is used instead.
        If System.IO.File.Exists(NetPath & Trim(HEAD0(17).textdata0)) Then
            LogoImage = New Bitmap(NetPath & Trim(HEAD0(17).textdata0))
        Else
            HEAD0(17).textdata0 = ""
            LogoImage = New Bitmap(My.Resources.white)
        End If
        If System.IO.File.Exists(NetPath & Trim(HEAD0(13).textdata0)) Then
            payImage1 = New Bitmap(NetPath & Trim(HEAD0(13).textdata0))
        Else
            HEAD0(13).textdata0 = ""
            payImage1 = New Bitmap(My.Resources.white)
        End If
        If System.IO.File.Exists(NetPath & Trim(HEAD0(14).textdata0)) Then
            payImage2 = New Bitmap(NetPath & Trim(HEAD0(14).textdata0))
        Else
            HEAD0(14).textdata0 = ""
            payImage2 = New Bitmap(My.Resources.white)
        End If
        If System.IO.File.Exists(NetPath & Trim(HEAD0(15).textdata0)) Then
            payImage3 = New Bitmap(NetPath & Trim(HEAD0(15).textdata0))
        Else
            HEAD0(15).textdata0 = ""
            payImage3 = New Bitmap(My.Resources.white)
        End If
        If System.IO.File.Exists(NetPath & Trim(HEAD0(16).textdata0)) Then
            payImage4 = New Bitmap(NetPath & Trim(HEAD0(16).textdata0))
        Else
            HEAD0(16).textdata0 = ""
            payImage4 = New Bitmap(My.Resources.white)
        End If
    End Sub

End Module
