Partial Public Class docmanform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One document of DocMan.fil. The widths add to 256 bytes, the value of docln.
    ''' </summary>
    Public Structure DocRec
        <VBFixedString(1)> Dim doctype0 As String        '0 supplier 1 order
        <VBFixedString(6)> Dim docnum0 As String         'supplier or order record number
        <VBFixedString(10)> Dim docdate0 As String
        <VBFixedString(60)> Dim desc0 As String          'file name as added
        <VBFixedString(179)> Dim docfile0 As String      'file name in the documents folder
    End Structure
    Public Docrec0 As DocRec
    Public Const docln As Integer = 256
    Public Const DocFile As String = "DocMan.fil"
    ''' <summary>
    ''' Where the caller came from (0 the supplier list or card).
    ''' </summary>
    Public returnform As Integer
    Private docfiles As New List(Of String)

    ''' <summary>
    ''' The documents are copied into the documents folder beside the data files.
    ''' </summary>
    Public Function DocFolder() As String
        If Trim(NetPath) = "" Then Return IO.Path.Combine(CurDir(), "documents")
        Return IO.Path.Combine(Trim(NetPath), "documents")
    End Function

    ''' <summary>
    ''' The record number the documents belong to: the supplier for DocManType 0, the order for 1.
    ''' </summary>
    Private Function docnum() As Integer
        If DocManType = 1 Then Return Val(IvTopRec0.recordnum0)
        Return custrecnum
    End Function

    Private Sub docmanform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The supplier list sets its row's document flag from custrec0 when this closes.
        If DocManType = 0 Then rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        loadlist()
        docList.Focus()
    End Sub

    Public Sub loadlist()
        Dim endi As Integer = 0
        docList.Items.Clear()
        docfiles.Clear()
        rwmod.loadone(DocFile, endi, 1, 99, docln)
        For R As Integer = 1 To endi
            rwmod.loadone(DocFile, 0, R, 16, docln)
            If Trim(Docrec0.doctype0) = DocManType.ToString And Val(Docrec0.docnum0) = docnum() Then
                docList.Items.Add(Trim(Docrec0.docdate0) & "   " & Trim(Docrec0.desc0))
                docfiles.Add(Trim(Docrec0.docfile0))
            End If
        Next
        If docList.Items.Count > 0 Then docList.SelectedIndex = docList.Items.Count - 1
    End Sub

    Private Sub addBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBut.Click
        If docnum() = 0 Then Beep() : Exit Sub
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        adddoc(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Copies the file into the documents folder as S or O, the record number and its own name,
    ''' appends its record to DocMan.fil and flags the supplier or order as having documents.
    ''' </summary>
    Public Sub adddoc(ByVal FileName As String)
        On Error GoTo failed
        Dim Folder As String = DocFolder()
        If Not IO.Directory.Exists(Folder) Then IO.Directory.CreateDirectory(Folder)
        Dim Short1 As String = IO.Path.GetFileName(FileName)
        Dim Stored As String = IIf(DocManType = 1, "O", "S") & docnum().ToString & "-" & Short1
        IO.File.Copy(FileName, IO.Path.Combine(Folder, Stored), True)

        Docrec0.doctype0 = DocManType.ToString
        Docrec0.docnum0 = docnum().ToString
        Docrec0.docdate0 = Format(Now, "dd/MM/yyyy")
        Docrec0.desc0 = Short1
        Docrec0.docfile0 = Stored
        Dim endi As Integer = 0
        rwmod.loadone(DocFile, endi, 1, 99, docln)
        rwmod.saveone(DocFile, 0, endi + 1, 16, docln)

        If DocManType = 1 Then
            IvTopRec0.doctag0 = "1"
        Else
            rwmod.loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
            custrec0.doc0 = "1"
            rwmod.saveone("SNamedata.bw3", 0, custrecnum, 10, custln)
        End If
        loadlist()
        Exit Sub
failed:
        MsgBox(FileName & " could not be added " & Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub openBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openBut.Click, docList.DoubleClick
        If docList.SelectedIndex = -1 Then Beep() : Exit Sub
        Dim Path1 As String = IO.Path.Combine(DocFolder(), docfiles(docList.SelectedIndex))
        If Not IO.File.Exists(Path1) Then
            MsgBox(Path1 & " is missing", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Mono starts the file itself ("Access denied"): there it goes to xdg-open, as help pages do.
            If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & Replace(Path1, "\", "/") & """") Else Process.Start(Path1)
        Catch ex As Exception
            MsgBox(Path1 & " could not be opened " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub exitbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbut.Click
        Me.Close()
    End Sub

    Private Sub docmanform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitbut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub
End Class
