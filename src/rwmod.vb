' Reads and writes the program's data files: whole files of text through the My.Computer file
' system, and fixed-length records through random-access file number 1. A helper also sorts an
' array by the string form of its elements. Every file routine recovers the same way: errors 70
' and 75 wait one second and Resume re-runs the failed statement, and the sixth such error brings
' up a file-locked prompt. The record routines set endi to the file's record count, then load or
' store the one record at position rcnum, with typ choosing which module-level record variable is
' used.
Option Explicit On
Imports EaseWinControl
Partial Module rwmod
    ''' <summary>
    ''' Set by ArraySort from its insortindex argument.
    ''' </summary>
    Public SortIndex As Integer
    ''' <summary>
    ''' When written or read as part of a record, this field is padded or cut to exactly five
    ''' characters.
    ''' </summary>
    <VBFixedString(5)> Public reci0 As String
    Private TNetPath As String
    Public Sub ArraySort(ByRef arr As Array, ByVal insortindex As Integer, ByVal start As Integer, ByVal last As Integer)
        SortIndex = insortindex
        Dim x, uu As Integer : uu = UBound(arr, 1)
        Dim y(uu) As String
        ' The keys are built from every element, so arr must be one-dimensional, and a Nothing
        ' element makes ToString fail.
        For x = 0 To uu : y(x) = arr.GetValue(x).ToString() : Next
        ' Sorts arr in step with its keys over elements start through last inclusive, so start=2
        ' and last=5 gives a length of 4. Keys compare as strings, so "10" sorts before "9".
        Array.Sort(y, arr, start, last - start + 1)
    End Sub
    Public Sub loadfiletext(ByVal openname As String, ByRef textstr As String, ByVal append As Boolean, ByVal rw As Integer)
        Dim Counter As Integer = 0
On Error GoTo there
        ' rw=0 reads the whole file into textstr. Any other value writes textstr, appending when
        ' append is True.
        If rw = 0 Then
            textstr = My.Computer.FileSystem.ReadAllText(openname)
        Else
            My.Computer.FileSystem.WriteAllText(openname, textstr, append)
        End If
        Exit Sub
there:

        ' Error 70 (permission denied) and error 75 (path/file access error) are taken to mean the
        ' file is busy. Each one waits a second and retries. On the sixth, the user is asked, and
        ' Counter restarts only if the answer is Retry.
        If Err.Number = 70 Or Err.Number = 75 Then
            Call rwmod.timedelay(1) ' sleep 1000 milli seconds
            Counter = Counter + 1
            If Counter = 6 Then
                If MsgBox(ordModule.NetPath & openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or _
                          MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    Counter = 0 : Resume ' retry
                End If
            Else : Resume
            End If
        End If

        ' Reached for any other error, or when the locked prompt is not answered with Retry.
        ' textstr is left as it was.
        MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description)

    End Sub
    Public Sub loadfileaba(ByVal openname As String, ByRef textstr As String, ByVal rw As Integer)

        Dim Counter As Integer = 0
On Error GoTo there
        ' Writes always replace the whole file in code page 1252. Reads use the same code page.
        Dim Enc As System.Text.Encoding = System.Text.ASCIIEncoding.GetEncoding(1252)
        If rw = 0 Then
            textstr = My.Computer.FileSystem.ReadAllText(openname, Enc)
        Else
            My.Computer.FileSystem.WriteAllText(openname, textstr, False, Enc)
        End If
        Exit Sub
there:
        If Err.Number = 70 Or Err.Number = 75 Then
            Call rwmod.timedelay(1) ' sleep 1000 milli seconds
            Counter = Counter + 1
            If Counter = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or _
                          MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    Counter = 0 : Resume ' retry
                End If
            Else : Resume
            End If
        End If
        MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description)

    End Sub
    Public Sub saveNoPath(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        Dim Counter As Integer = 0
On Error GoTo there
        ' The file number is fixed at 1, so no other file may hold number 1 during the call. The
        ' lock keeps other opens out until FileClose.
        FileOpen(1, openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        ' The record count comes from the file length. For example, 1100 bytes with ln=300 gives
        ' 3.67, which formats to "4", so a partial last record counts once it passes half a
        ' record.
        endi = CInt(Val(Format(LOF(1) / ln, "0")))
        ' typ 4 writes the User0 entry whose index equals the record number. Any typ other than 4
        ' or 30 writes nothing and only returns the count.
        If typ = 4 Then FilePut(1, User0(rcnum), rcnum)
        If typ = 30 Then FilePut(1, pupfile0, rcnum)
        FileClose(1)
        Exit Sub
there:
        If Err.Number = 70 Or Err.Number = 75 Then
            Call rwmod.timedelay(1) ' sleep 1000 milli seconds
            Counter = Counter + 1
            If Counter = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or _
                          MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    Counter = 0 : Resume ' retry
                End If
            Else : Resume
            End If
        End If

        ' On failure, endi is set to 0 and number 1 is closed so later calls can open it again.
        endi = 0
        FileClose(1)
        MsgBox(" Record could not be saved " & openname & " " & Str(Err.Number) & " - " & Err.Description, MsgBoxStyle.SystemModal Or vbCritical Or vbQuestion)

    End Sub
    Public Sub loadNoPath(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        Dim Counter As Integer = 0
On Error GoTo there
        ' A missing file is not an error here. endi becomes 0 and no record variable changes.
        If System.IO.File.Exists(openname) = False Then endi = 0 : Exit Sub

        FileOpen(1, openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        endi = CInt(Val(Format(LOF(1) / ln, "0")))
        If typ = 2 Then FileGet(1, Utilfile0, rcnum)
        If typ = 4 Then FileGet(1, User0(rcnum), rcnum)
        If typ = 30 Then FileGet(1, pupfile0, rcnum)
        FileClose(1)
        Exit Sub
there:

        If Err.Number = 70 Or Err.Number = 75 Then
            Call rwmod.timedelay(1) ' sleep 1000 milli seconds
            Counter = Counter + 1
            If Counter = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or _
                          MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    Counter = 0 : Resume ' retry
                End If
            Else : Resume
            End If
        End If

        endi = 0
        FileClose(1)
        MsgBox(openname & " Record could not be saved " & Str(Err.Number) & " - " & Err.Description & " (save no path sub)", MsgBoxStyle.SystemModal Or vbCritical Or vbQuestion)

    End Sub
    Public Sub loadone(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        Dim Counter As Integer = 0
On Error GoTo there
        ' The path is NetPath followed by openname, whereas loadNoPath and saveNoPath use openname
        ' as given.
        If System.IO.File.Exists(NetPath & openname) = False Then endi = 0 : Exit Sub

        FileOpen(1, NetPath & openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)

        endi = Format(LOF(1) / ln, "0")
        ' typ 0 matches none of the reads below, so it only returns the count, closing early when
        ' the file is empty.
        If endi = 0 And typ = 0 Then FileClose(1) : Exit Sub
        If typ = 1 Then FileGet(1, partrec0, rcnum)
        If typ = 2 Then FileGet(1, cat0(rcnum), rcnum)
        If typ = 3 Then FileGet(1, CATREC0, rcnum)
        If typ = 5 Then FileGet(1, HEAD0(rcnum), rcnum)
        If typ = 6 Then FileGet(1, AllSetup0, rcnum)
        If typ = 7 Then FileGet(1, CompSetup0, rcnum)
        If typ = 8 Then FileGet(1, CHECKPart0, rcnum)
        If typ = 27 Then FileGet(1, priceSetup0, rcnum)
        If typ = 9 Then FileGet(1, CHECKcust0, rcnum)
        ' custnum0 is overwritten with the record number, whatever was stored in the file.
        If typ = 10 Then FileGet(1, custrec0, rcnum) : custrec0.custnum0 = rcnum.ToString
        ' A contactNum0 of "E" marks an employee. The mark moves to employTag0 and contactNum0
        ' becomes "1".
        If typ = 10 Then If custrec0.contactNum0 = "E" Then custrec0.employTag0 = "E" : custrec0.contactNum0 = CStr(1)

        ' Record 1 of the memo file is never read. Its text is set to two spaces instead, and
        ' notes are handled the same way below.
        If typ = 11 Then If rcnum = 1 Then memo0.TextMemo0 = "  " Else FileGet(1, memo0, rcnum)

        If typ = 12 Then If rcnum = 1 Then notes0.TextNotes0 = "  " Else FileGet(1, notes0, rcnum)

        If typ = 13 Then FileGet(1, contactaray0.cLine0, rcnum)
        If typ = 14 Then FileGet(1, custbank0, rcnum)
        If typ = 16 Then FileGet(1, docmanform.Docrec0, rcnum)
        If typ = 20 Then FileGet(1, IvTopRec0, rcnum)

        If typ = 21 Then FileGet(1, IvBot10.line0, rcnum)
        If typ = 22 Then FileGet(1, IvBot20.line0, rcnum)
        If typ = 23 Then FileGet(1, linkpartrec0, rcnum)
        If typ = 24 Then FileGet(1, salefileRec0.salesmonth0, rcnum)
        If typ = 25 Then FileGet(1, Buildrec0, rcnum)
        If typ = 26 Then FileGet(1, pinSetup0, rcnum)
        If typ = 32 Then FileGet(1, rcb0, rcnum)

        FileClose(1)
        Exit Sub
there:

        If Err.Number = 70 Or Err.Number = 75 Then
            Call rwmod.timedelay(1) ' sleep 1000 milli seconds
            Counter = Counter + 1
            If Counter = 6 Then
                If MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel Or _
                          MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "File locked") = MsgBoxResult.Retry Then
                    Counter = 0 : Resume ' retry
                End If
            Else : Resume
            End If
        End If

        endi = 0
        FileClose(1)
        ' Cancel ends the whole program at once through End. OK returns to the caller with endi
        ' set to 0.
        If MsgBox(openname & " Record could not be loaded " & Str(Err.Number) & " - " & Err.Description & " (load one sub)" & vbCr &
                  "DANGER If you press OK data may be lost" & vbCr &
                  "If you press CANCEL Program will close", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then End

    End Sub
End Module
