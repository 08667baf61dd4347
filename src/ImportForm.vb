''' <summary>
''' Imports a delimited part list into the order form. The import button stores the typed path in
''' the setup record, checks that it names an existing file, and loads its rows as part number and
''' quantity pairs. Each pair is sent to ordTopForm.fileScanSendToOrd, and rows that return code 0
''' are written to unfound.txt in the same folder, which then replaces the import file. The tab
''' option picks tab (9) or comma (44) as the separator for loading and for writing unfound rows,
''' and it also sets the order of the browse dialog's filters.
''' </summary>
Public Class ImportForm

    Private Sub ImportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fileTextBox.Text = Trim$(CompSetup0.PDAdataPath0)
    End Sub

    Private Sub importExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles importExitBut.Click
        Close()
    End Sub

    Private Sub doimportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles doimportBut.Click
        Dim i, seindex, dretcode As Integer
        Dim partnum As String
        Dim holdresults, unfoundfile As String

        ' The path is saved before any checks, so an empty or wrong path is still stored in the
        ' setup.
        CompSetup0.PDAdataPath0 = fileTextBox.Text
        saveone("OrdSetup" & computer & ".fil", 0, 1, 7, compsetupln)
        Cursor = Cursors.WaitCursor

        fileTextBox.Text = Trim$(fileTextBox.Text)
        If fileTextBox.Text Like Trim$("") Then
            Beep()
            Cursor = Cursors.Default
            MsgBox("A file to Export to has not been entered or Selected", MsgBoxStyle.Critical)
            Exit Sub

        End If

        Dim iofile As System.IO.FileInfo
        iofile = New System.IO.FileInfo(fileTextBox.Text)


        If Not iofile.Exists Then
            Cursor = Cursors.Default
            MsgBox("No Import File found!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        fileTextBox.Text = Trim$(fileTextBox.Text)
        If fileTextBox.Text Like Trim$("") Then
            Beep()
            Cursor = Cursors.Default
            MsgBox("A file to Import to has not been entered or Selected", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' A path ending in a backslash names a folder, so the text after the last backslash is
        ' empty and the path is rejected.
        If Trim$(fileTextBox.Text.Substring(fileTextBox.Text.LastIndexOf("\") + 1)) Like Trim$("") Then
            Cursor = Cursors.Default
            MsgBox("A file to Import to has not been entered or path is not right. ", MsgBoxStyle.Critical)
            Exit Sub
        End If


        'loadPDAdata() loads a file as data(i,0) and (i,1).
        Me.Enabled = False
        If TabOpt.Checked Then
            seindex = 9
        Else : seindex = 44
        End If
        LoadPDAdata(fileTextBox.Text, dataendi, 2, seindex)
        holdresults = ""
        ' Replace is used only to find the last separator, and the substring comes from the
        ' unchanged text. For example, "C:/in/x.csv" gives index 5 and the path
        ' "C:/in/unfound.txt". With no separator, the index is -1 + 1 = 0, so the name is just
        ' "unfound.txt".
        unfoundfile = fileTextBox.Text.Substring(0, fileTextBox.Text.Replace("/", "\").LastIndexOf("\") + 1) & "unfound.txt"
        loadfiletext(unfoundfile, " ", False, 1)

        For i = 1 To dataendi
            partnum = UCase(Trim$(data(i, 0)))
            qty = Val(data(i, 1))
            ordTopForm.fileScanSendToOrd(partnum, qty, dretcode)
            countbox.Text = i.ToString
            If dretcode = 0 Then
                ' Each unfound row overwrites holdresults, so only the last row is kept. That is
                ' enough, because holdresults is later tested only for being non-empty.
                holdresults = data(i, 0) & Chr(seindex) & data(i, 1) & vbCrLf
                loadfiletext(unfoundfile, holdresults, True, 1)

            End If
        Next

        ' From here on, errors do not stop the code. Err.Clear makes the check below reflect only
        ' a failure in Kill or Rename.
        On Error Resume Next
        If Not Trim$(holdresults) = "" Then
            Err.Clear()
            ' The original file is deleted first so that the rename can take its name.
            Kill(fileTextBox.Text)
            Rename(unfoundfile, fileTextBox.Text)
            If Err.Number <> 0 Then
                MsgBox("The import file could not be replaced. Not-found parts are in - " & _
                            unfoundfile, MsgBoxStyle.Critical)
            ElseIf MsgBox("ALL NOT-FOUND PARTS ARE RESAVED TO THE FILE - " & _
                            fileTextBox.Text & vbCr & "Do you wish to open file to view?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                loadprogram("notepad.exe ", 1, fileTextBox.Text)
            End If
        Else
            ' No row was unfound, so on Yes both the import file and unfound.txt are deleted.
            If MsgBox(" IMPORT ALL DONE " & vbCr & "Press Yes To delete the import file" & vbCr & "Press NO to keep.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Kill(fileTextBox.Text)
                Kill(unfoundfile)

            End If
        End If
        Me.Enabled = True
        Cursor = Cursors.Default
        importExitBut_Click(sender, e)

    End Sub
    Private Sub browseBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browseBut.Click
        Dim filepath, savefilename, PDAfilepath As String
        On Error Resume Next
        savefilename = " "
        filepath = CurDir() & "\"
        PDAfilepath = Trim$(CompSetup0.PDAdataPath0)
        If PDAfilepath Like Trim$("") Then PDAfilepath = "c:\"
        OpenFileDialog.InitialDirectory = PDAfilepath
        OpenFileDialog.FileName = ""
        If TabOpt.Checked Then
            OpenFileDialog.Filter = "Text Data (*.txt)|*.txt;*.csv|comma delimited (*.csv)|*.csv;*.txt|All files (*.*)|*.*"
        Else
            OpenFileDialog.Filter = "comma delimited (*.csv)|*.csv;*.txt|Text Data (*.txt)|*.txt;*.csv|All files (*.*)|*.*"
        End If

        OpenFileDialog.ShowDialog()
        savefilename = OpenFileDialog.FileName
        Me.Activate()
        Me.BringToFront()
        ' Restores the working directory that was saved before the dialog opened.
        ChDir(filepath)
        ' When the dialog is cancelled, FileName is empty, so LastIndexOf gives -1, the substring
        ' starts at 0 and is empty, and the text box keeps its value.
        If savefilename.Substring(savefilename.LastIndexOf("\") + 1) Like Trim$("") Then
            Exit Sub
        End If
        fileTextBox.Text = savefilename
    End Sub
End Class
