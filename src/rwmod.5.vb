' Scans the fixed-length invoice header file for one book prefix and appends the records that pass
' its filters to the shared IvAray0 list. Filters cover account, payment type, status, staff,
' printed or emailed flags and a text search. When the text is not found in the header, the first
' bottom file's record with the same number is searched, and so is a record of the second bottom
' file whose number the header holds. Each accepted record also updates module-wide totals and an
' overdue mark. Neither ivcount nor the totals are reset here, so calls for several prefixes build
' one list.
Option Strict Off
Option Explicit On
Imports System.IO
Imports EaseWinControl
Imports System.Drawing.Printing
Imports Order.Printing
Imports Order.Printing.printIT
Partial Module rwmod
	
	
	''' <summary>
	''' A zero in actnum, paytype or staff turns that filter off, and so does "0" in invType. Only
	''' printed = 1 filters on the printed flags. findtext is compared with upper-cased record text
	''' but is not upper-cased itself, so the caller must pass it in upper case.
	''' </summary>
	Public Sub LOADInvListFile(ByVal prefix As String, ByRef ivcount As Integer, ByVal findtext As String, ByVal staff As Integer, ByVal paytype As Integer, ByVal invType As String, ByVal actnum As Integer, ByVal bot1 As Integer, ByVal bot2 As Integer, ByVal printed As Integer, ByVal firstlineshow As Integer)
		
		' Counts retries for the whole call and is not reset after a success, so six transient
		' errors anywhere in the scan bring up the prompt.
		Dim errorcount As Integer
		Dim recCount As Integer
		Dim I As Integer
		Dim tempdate As Double
		Dim strFind As String
		Dim testrecnum As Integer
		Dim fs As FileStream
		Dim Bk() As Char
        Dim sr As StreamReader
		Dim dat2 As String
		Dim dat As String
		On Error GoTo errhandle
		
		' A missing header file means this prefix adds nothing, and ivcount and the totals stay as
		' they were.
		If Not File.Exists((NetPath & prefix) & "Ordtop.iv3") Then
			testrecnum = 0
			Exit Sub
		End If
		fs = New FileStream((NetPath & prefix) & "Ordtop.iv3", FileMode.Open, FileAccess.Read, FileShare.ReadWrite,  IvTopLn)
		recCount = Val(fs.Length) / IvTopLn
		If recCount = 0 Then
			If fs IsNot Nothing Then
				fs.Close()
			End If
			Exit Sub
		End If
		
		saveone((prefix & "OrdBot2.iv4"), 0, 0, 100, Ivbot2Ln)
		' Both bottom files are opened locked and as random-access files, so FileGet can fetch a
		' record by number. The error handler retries when a file is busy.
		FileOpen(1, (NetPath & prefix) & "OrdBot.iv4", OpenMode.Random, OpenAccess.Default, OpenShare.LockReadWrite,  IvbotLn)
		FileOpen(2, (NetPath & prefix) & "OrdBot2.iv4", OpenMode.Random, OpenAccess.Default, OpenShare.LockReadWrite,  Ivbot2Ln)
        sr = New StreamReader(fs, System.Text.Encoding.Default)
		' ReDim gives IvTopLn + 1 slots while ReadBlock fills IvTopLn of them. dat is therefore
		' one character longer than a record, and every Mid offset below falls within the first
		' IvTopLn characters.
		ReDim Bk(IvTopLn)
		
		CNT = 0
		For I = 1 To recCount
            dat2 = Space( IvbotLn)
            sr.ReadBlock(Bk, 0,  IvTopLn)
            dat = New String(Bk)
            ' The cap applies to the running ivcount, so it limits the combined list over all
            ' prefixes scanned, not just this file.
            If ivcount > 49999 Then
                Exit For
            End If
CONTIvsearch: 
            CNT = CNT + 1
            ' CNT is module-level, so the label refresh every 1000 records continues its count
            ' from earlier calls.
            If CNT =  1000 Then
                listForm.LoadingLabel.Text = "Searching " & prefix & CStr(I)
                listForm.LoadingLabel.Update()
                CNT = 0
            End If
			' An account matches when it is either the record's own account (columns 16-20) or its
			' linked account (columns 21-25).
			If actnum > 0 Then
				If Not (actnum = CInt(Val(Mid(dat, 16, 5))) Or actnum = CInt(Val(Mid(dat, 21, 5)))) Then GoTo lastonee
			End If
			If paytype > 0 Then
				' Status P or C counts as paid. Type 1 keeps every other status, and type 2 keeps
				' only P and C.
				If paytype = 1 And InStr("PC", Mid(dat, 7, 1)) <> 0 Then GoTo lastonee
				If paytype = 2 And InStr("PC", Mid(dat, 7, 1)) = 0 Then GoTo lastonee
			End If
			
			If staff > 0 Then
				If Not staff = CInt(Val(Mid(dat, 514, 2))) Then
					GoTo lastonee
				End If
			End If
			
			' Type 1 drops C, R and Q. Type 2 drops P, N, D and Q. Type 3 drops everything except
			' Q and statuses not named here.
			If Not Trim(invType) = "0" Then
				If invType = "1" Then
					If Mid(dat, 7, 1) = "C" Then GoTo lastonee
					If Mid(dat, 7, 1) = "R" Then GoTo lastonee
					If Mid(dat, 7, 1) = "Q" Then GoTo lastonee
				End If
				If invType = "2" Then
					If Mid(dat, 7, 1) = "P" Then GoTo lastonee
					If Mid(dat, 7, 1) = "N" Then GoTo lastonee
					If Mid(dat, 7, 1) = "D" Then GoTo lastonee
					If Mid(dat, 7, 1) = "Q" Then GoTo lastonee
				End If
				If invType = "3" Then
					If Mid(dat, 7, 1) = "P" Then GoTo lastonee
					If Mid(dat, 7, 1) = "N" Then GoTo lastonee
					If Mid(dat, 7, 1) = "D" Then GoTo lastonee
					If Mid(dat, 7, 1) = "C" Then GoTo lastonee
					If Mid(dat, 7, 1) = "R" Then GoTo lastonee
				End If
			End If
            ' A record is kept when either its print flag (column 8) or its email flag (column
            ' 308) is non-zero.
            If printed = 1 Then
				If Val(Mid(dat, 8, 1)) = 0 And Val(Mid(dat, 308, 1)) = 0 Then GoTo lastonee
			End If
            
			If Not (Trim(findtext) = "") Then
				' The search covers the name-through-mobile block and the order, spare, code, job
				' and tax fields, with a space between the two ranges.
				strFind = UCase(Mid(dat, 26, 325) & " " & Mid(dat, 363, 78))
                If InStr(strFind, findtext) > 0 Then GoTo prefindok

            Else
				
				GoTo prefindok
			End If
			
			
			' With both bottom-search flags off, a header miss rejects the record.
			If  bot1 = 0 And bot2 = 0 Then
				GoTo lastonee
			End If
			
			' The first bottom file is searched whenever either flag is set. A hit there falls
			' through the empty branch into prefindok.
			FileGet( 1, strivbot10, I)
			dat2 = strivbot10.str0
            If InStr(UCase(dat2), findtext) > 0 Then
                
            Else
                ' Columns 11-15 hold the record number in the second bottom file. Zero means there
                ' is none, and the record is rejected.
                K = Val(Mid(dat, 11, 5))
                If  bot2 = 1 And K > 0 Then
                    FileGet(2, strivbot20, K)
                    dat2 = strivbot20.str20
                    If InStr(UCase(dat2), findtext) > 0 Then
                        GoTo prefindok
                    End If
                Else
                    GoTo lastonee
                End If
                'end by findtext bottom 2 set
                GoTo lastonee
            End If
prefindok: 
            
            ivcount = ivcount + 1
            
			IvAray0(ivcount).recordnum0 = I.ToString()
			IvAray0(ivcount).IPre0 = prefix
			IvAray0(ivcount).Stat0 = Mid(dat, 7, 1)
			IvAray0(ivcount).printStat0 = Mid(dat, 8, 1)
			IvAray0(ivcount).PageLen0 = Mid(dat, 9, 2)
			IvAray0(ivcount).Page2recnum0 = Mid(dat, 11, 5)
			IvAray0(ivcount).Actnum0 = Format(Val(Mid(dat, 16, 5)), "00000")
			IvAray0(ivcount).LinkedActnum0 = Mid(dat, 21, 5)
			' Only for an account above 1 whose stored customer name equals the header name, case
			' and spaces ignored, does the list show the first line's part number and name instead
			' of the customer name.
			If actnum > 1 And UCase(Trim(custaray0(actnum).name0)) = UCase(Trim(Mid(dat, 26, 40))) And firstlineshow = 1 Then
				FileGet( 1, IvBot10.line0, I)
				dat2 = IvBot10.line0(1).partname0

				IvAray0(ivcount).name0 = Trim(IvBot10.line0(0).partnum0) & " " & IvBot10.line0(0).partname0
			Else
				IvAray0(ivcount).name0 = Mid(dat, 26, 40)
			End If
			IvAray0(ivcount).first0 = Mid(dat, 66, 15)
			IvAray0(ivcount).contact0 = Mid(dat, 81, 30)
			IvAray0(ivcount).add0 = Mid(dat, 111, 50)
			IvAray0(ivcount).city0 = Mid(dat, 161, 40)
			IvAray0(ivcount).post0 = Mid(dat, 201, 8)
			IvAray0(ivcount).Dadd0 = Mid(dat, 209, 50)
			IvAray0(ivcount).Dcity0 = Mid(dat, 259, 40)
			IvAray0(ivcount).Dpost0 = Mid(dat, 299, 8)
			IvAray0(ivcount).add2tag0 = Mid(dat, 307, 1)
			IvAray0(ivcount).sentEmail0 = Mid(dat, 308, 1)
			' A stored email flag of 1 is shown as 2 in the list. The printed filter above still
			' reads the raw column.
			If IvAray0(ivcount).sentEmail0 = "1" Then
				IvAray0(ivcount).sentEmail0 = "2"
			End If
			IvAray0(ivcount).ph0 = Mid(dat, 309, 14)
			IvAray0(ivcount).fax0 = Mid(dat, 323, 14)
			IvAray0(ivcount).MOB0 = Mid(dat, 337, 14)
			IvAray0(ivcount).term0 = Format(Val(Mid(dat, 351, 2)), "00")
			IvAray0(ivcount).rate0 = Mid(dat, 353, 1)
			IvAray0(ivcount).md0 = Mid(dat, 354, 1)
			IvAray0(ivcount).IDay0 = Mid(dat, 355, 2)
			IvAray0(ivcount).IMonth0 = Mid(dat, 357, 2)
			IvAray0(ivcount).IYear0 = Mid(dat, 359, 4)
			IvAray0(ivcount).order0 = Mid(dat, 363, 16)
			IvAray0(ivcount).spare10 = Mid(dat, 379, 16)
			IvAray0(ivcount).code0 = Mid(dat, 395, 16)
			IvAray0(ivcount).job0 = Mid(dat, 411, 16)
			IvAray0(ivcount).taxnum0 = Mid(dat, 427, 14)
			IvAray0(ivcount).crdate0 = Mid(dat, 441, 8)
			IvAray0(ivcount).invTotal0 = Mid(dat, 449, 11)
			IvAray0(ivcount).PartPaid0 = Mid(dat, 460, 10)
			IvAray0(ivcount).LabourTot0 = Mid(dat, 470, 10)
			IvAray0(ivcount).invtaxtot0 = Mid(dat, 480, 10)
			IvAray0(ivcount).ProfitXTaxTot0 = Mid(dat, 490, 10)
			IvAray0(ivcount).pointBAL0 = Mid(dat, 500, 14)
			IvAray0(ivcount).Staff0 = Mid(dat, 514, 2)
			IvAray0(ivcount).contactnum0 = Mid(dat, 516, 1)
			IvAray0(ivcount).PaymentType0 = Mid(dat, 517, 10)
			IvAray0(ivcount).locktag0 = Mid(dat, 527, 1)
			IvAray0(ivcount).doctag0 = Mid(dat, 528, 1)
			IvAray0(ivcount).hiretag0 = Mid(dat, 529, 1)
			' ArayRecNum0 holds the list position, while recordnum0 holds the file record number,
			' and the two differ once filters skip records.
			IvAray0(ivcount).ArayRecNum0 = Format(ivcount, "00000")
			IvAray0(ivcount).time0 = Mid(dat, 535, 5)
			IvAray0(ivcount).pda0 = Mid(dat, 540, 5)
			IvAray0(ivcount).ServiceMan0 = Mid(dat, 545, 2)
			IvAray0(ivcount).JobStat0 = Mid(dat, 547, 1)
			IvAray0(ivcount).Jobclass0 = Mid(dat, 548, 1)
			IvAray0(ivcount).JobHours0 = Mid(dat, 549, 4)
			IvAray0(ivcount).emailIv0 = Mid(dat, 553, 48)
			IvAray0(ivcount).spare20 = Mid(dat, 601, 10)
			IvAray0(ivcount).spare0 = Mid(dat, 611, 30)
			
			' R and C reverse the totals. C comes off listpaid, R off the paid and unpaid sums.
			' Q is left out. P counts in full as paid. Other statuses split, e.g. total 100 with
			' 40 part-paid adds 40 paid and 60 unpaid.
			If IvAray0(ivcount).Stat0 = "R" Or IvAray0(ivcount).Stat0 = "C" Then
				' listtot, listTax, listpaid and listNPaid are module-level and are never cleared
				' here, so they sum over every call until the caller resets them.
				listtot = listtot - CDec(Val(IvAray0(ivcount).invTotal0))
				listTax = listTax - CDec(Val(IvAray0(ivcount).invtaxtot0))
				
				
				If IvAray0(ivcount).Stat0 = "C" Then
					listpaid = listpaid - CDec(Val(IvAray0(ivcount).invTotal0))
				Else
					listpaid = listpaid - CDec(Val(IvAray0(ivcount).PartPaid0))
					listNPaid = listNPaid - CDec(Val(IvAray0(ivcount).invTotal0) - Val(IvAray0(ivcount).PartPaid0))
				End If
			ElseIf IvAray0(ivcount).Stat0 = "Q" Then ' nothing
			Else
				listtot = listtot + CDec(Val(IvAray0(ivcount).invTotal0))
				listTax = listTax + CDec(Val(IvAray0(ivcount).invtaxtot0))
				
				
				If IvAray0(ivcount).Stat0 = "P" Then
					listpaid = listpaid + CDec(Val(IvAray0(ivcount).invTotal0))
				Else
					listpaid = listpaid + CDec(Val(IvAray0(ivcount).PartPaid0))
					listNPaid = listNPaid + CDec(Val(IvAray0(ivcount).invTotal0) - Val(IvAray0(ivcount).PartPaid0))
				End If
			End If
			
			If IvAray0(ivcount).Stat0 = "N" Or IvAray0(ivcount).Stat0 = "R" Or IvAray0(ivcount).Stat0 = "D" Or IvAray0(ivcount).Stat0 = "Q" Then
				' Builds a rough day number using 360-day years and 30-day months, with the term
				' added in days. For example, year 2020, month 3, term 14 and day 10 give 727200 +
				' 90 + 14 + 10 = 727314. When md0 is "M", 30 replaces the day, giving 727334.
				tempdate = Val(IvAray0(ivcount).IYear0) * 360 + Val(IvAray0(ivcount).IMonth0) * 30 + Val(IvAray0(ivcount).term0)
				If IvAray0(ivcount).md0 = "M" Then
					tempdate = tempdate + 30
				Else
					tempdate = tempdate + Val(IvAray0(ivcount).IDay0)
				End If
				' For these statuses the stored hire tag is overwritten: "O" marks a due day
				' already passed by todaynumber, and a blank marks anything else.
				If todaynumber > tempdate Then
					IvAray0(ivcount).hiretag0 = "O"
				Else
					IvAray0(ivcount).hiretag0 = " "
				End If
			End If
lastonee: 
		Next I
		
nextpre1: 
		' Normal exit closes the reader and the three files so the bottom files' locks are
		' released for other users.
		sr = Nothing
		FileClose(1)
		FileClose(2)
        If fs IsNot Nothing Then
            fs.Close()
        End If
		testrecnum = ivcount
		Exit Sub
errhandle: 
        ' Errors 70, 75 and 57 are the permission, path or file access and device I/O errors that
        ' a file locked elsewhere can raise. Resume retries the failing statement after a delay.
        If Err.Number = 70 Or Err.Number = 75 Or Err.Number = 57 Then
			Call timedelay(1)
			errorcount = errorcount + 1
			If errorcount = 6 Then
				' OR-ing these two button sets gives the value of the Retry/Cancel set. Choosing
				' Retry starts another round of six attempts, and Cancel falls through to the
				' cleanup below.
				If MsgBox("book " & prefix & Str(I) & " is " & Err.Description & " - " & Str(Err.Number), (vbOKCancel Or vbYesNo Or vbSystemModal), "saveone error") = MsgBoxResult.Retry Then
					errorcount = 0
					Resume 
				End If
			Else
				Resume 
				
			End If
		End If
        ' Any other error, or a cancelled retry, ends the scan, but records already added and
        ' totals already updated stay in place.
        sr = Nothing
        If fs IsNot Nothing Then
            fs.Close()
        End If
		FileClose(1)
		FileClose(2)
		MsgBox("book " & prefix & Str(I) & " Record could not be loaded " & Err.Number & "<" & Err.Description & " LOADInvListFile")
		testrecnum = 0
	End Sub
	
End Module
