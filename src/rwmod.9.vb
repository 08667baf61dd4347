' Reads a delimited text file character by character into the shared two-dimensional data array,
' counting records in dataendi, and checks whether a folder holds catnames.fil before setting
' NetPath. LoadPDAdata handles errors 70 and 75 by pausing with timedelay and resuming the
' statement that failed, then asks the user after six tries. LoadNetPath falls back to the current
' directory when the file is missing or its check errors.
Partial Module rwmod

    Sub LoadPDAdata(ByVal openname As String, ByRef dataendi As Integer, ByVal fields As Integer, ByVal DL As Integer)
        'this routine is highly unreliable for loading pda records and extremely slow; use the other 
        ' only if saving if replaced with sqllite

        On Error GoTo errorp 'prevents program from aborting with IO save error 

        ' Records start at row 1 and row 0 is not filled; the array starts with 5000 rows and
        ' grows when the count reaches its upper bound.
        ReDim data(5000, fields)
        dataendi = 0

        Dim retrys As Integer = 0
        Dim finfo As New System.IO.FileInfo(openname)

        If finfo.Exists = False Then
            MsgBox("No file was found at " & openname, MsgBoxStyle.Critical)
            Return
        End If
        Dim filelen As Integer = 1
        ' Shared read-write access lets another process keep the file open while it is read.
        Dim fs As New IO.FileStream(openname, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        If fs.Length < 15 Then
            MsgBox("File to small to do import", MsgBoxStyle.Critical)
            fs.Close()
            filelen = 0
            Return
        End If


        filelen = CInt(fs.Length)


        Dim ts As IO.StreamReader
        ts = New IO.StreamReader(fs)


        Dim ch() As Char = New Char(0) {}
        dataendi = 1
        Dim datac As Integer = 0
        Dim itemn As Integer = 1
        Dim spcnt As Integer = 0 'space count when seprator terminated

        ' A separator or line break sets spcnt, so the next ordinary character starts a new field
        ' stored at column itemn-1; with DL=44, "a,b" puts a in column 0 and b in column 1.
        For datac = 1 To filelen
            If ts.Read(ch, 0, 1) = 0 Then
                Exit For
            End If
            If New String(ch) = Nothing Then
                Continue For
            End If
            If New String(ch) = vbCr Or New String(ch) = vbLf Or New String(ch) = Chr(DL) Then
                ' Two separators in a row give the empty field a single space and advance itemn,
                ' so later fields keep their columns.
                If spcnt = 1 And New String(ch) = Chr(DL) Then
                    data(dataendi, itemn) = data(dataendi, itemn) & " "
                    itemn = itemn + 1
                End If
                ' And binds tighter than Or here; a CR LF pair ends only one record because itemn
                ' is already 0 after the CR.
                If itemn = fields Or New String(ch) = vbCr And itemn > 0 Or New String(ch) = vbLf And itemn > 0 Then
                    dataendi = dataendi + 1
                    If dataendi >= UBound(data, 1) Then
                        ' Rows stay aligned after the copy because the column count is unchanged
                        ' and the flat element order runs row by row.
                        Dim olddata As Array = data
                        ReDim data(UBound(data, 1) * 2, fields)
                        Array.Copy(olddata, data, olddata.Length)
                    End If
                    itemn = 0

                End If
                spcnt = 1
            Else
                If spcnt = 1 Then
                    spcnt = 0
                    itemn = itemn + 1
                End If
                data(dataendi, itemn - 1) = data(dataendi, itemn - 1) & New String(ch)

            End If
        Next
        ' A trailing line break leaves an empty last row, which is not counted.
        If data(dataendi, 0) = Nothing Then
            dataendi = dataendi - 1
        End If
        ts = Nothing
        fs.Close()
        Return
errorp:
        If Err.Number = 70 Or Err.Number = 75 Then

            timedelay(1)
            retrys = retrys + 1
            If retrys = 6 Then

                If (MsgBox(openname & " is " & Err.Description & " - " & Str(Err.Number), MsgBoxStyle.OkCancel + MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal, "File locked")) = MsgBoxResult.Retry Then
                    retrys = 0
                    Resume
                End If
            Else
                Resume

            End If
        End If
        ts = Nothing
        If Not (fs Is Nothing) Then fs.Close()
        MsgBox(openname & Str(I) & " Record could not be loaded " & Err.Description)
        filelen = 0
    End Sub

    ''' <summary>
    ''' Busy-waits until the stopwatch's seconds component reaches sec1.
    ''' </summary>
    Sub timedelay(ByVal sec1 As Integer)

        Dim start = New Stopwatch
        start.Start()
        Do While start.Elapsed.Seconds < sec1
        Loop
    End Sub

    Public Sub LoadNetPath(ByVal pathnew As String)
        On Error GoTo errorpath
        pathnew = Trim(pathnew)
        ' Ensures a trailing backslash so the file name can be appended.
        If Right(pathnew, 1) <> "\" Then
            pathnew = pathnew & "\"
        End If
        Dim fi As New System.IO.FileInfo(pathnew & "catnames.fil")
        ' Without the file, NetPath is cleared and execution falls through into the errorpath
        ' block, so a missing file is handled like an error.
        If fi.Exists = False Then
            NetPath = ""
        Else
            NetPath = pathnew
            If Trim(NetPath) = "" Then 'if network path not filled in then use garronex dir
                NetPath = CurDir() & "\"
            End If
            Return
        End If

errorpath:

        Reset()
        ' Answering No ends the whole program.
        If MsgBox(NetPath & vbCr & "Files were not found or Network not found. " & vbCr & "Press YES to fix or change" & vbCr & "Press NO to exit", MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal + MsgBoxStyle.Critical, "Invalid Path or Network Path") <> MsgBoxResult.Yes Then
            End
        End If
        MsgBox("Network path has been set but not saved to the GarroNex Folder " & vbCr & CurDir() & vbCr & "PLEASE Check Company Setups.", MsgBoxStyle.SystemModal + MsgBoxStyle.Question + MsgBoxStyle.Critical)
        ' Any other answer uses the current directory as the path.
        NetPath = CurDir() & "\"
        Return

    End Sub

End Module
