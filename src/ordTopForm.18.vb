Imports System.reflection
Imports System.Windows
Imports C1.Win.C1Spell
Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All status option buttons share one handler and pass their own sender through.
    ''' </summary>
    Private Sub C4Ck_Click(sender As System.Object, e As System.EventArgs) Handles C4Ck.Click, blkbut.Click, C0Ck.Click, c1Ck.Click, C2Ck.Click, C3Ck.Click, C5Ck.Click, C6Ck.Click, C7Ck.Click, C8Ck.Click
        blkbut_CheckedChanged(sender, e)
    End Sub

    Private Sub PUpBut_MouseDown(sender As Object, e As System.EventArgs) Handles PUpBut.MouseDown
        keyRepeat("{PGUP}", PartsList, Timer1)
    End Sub

    Private Sub PDnBut_MouseDown(sender As Object, e As System.EventArgs) Handles PDnBut.MouseDown
        keyRepeat("{PGDN}", PartsList, Timer1)
    End Sub

    Private Sub upBut_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles upBut.MouseUp, DnBut.MouseUp, PUpBut.MouseUp, PDnBut.MouseUp
        ' Cleared on both release and leave, so paging stops however the press ends.
        keyrept = 0
        PartsList.Focus()
    End Sub

    Private Sub upBut_MouseLeave(sender As Object, e As System.EventArgs) Handles upBut.MouseLeave, PUpBut.MouseLeave, PDnBut.MouseLeave, DnBut.MouseLeave
        keyrept = 0
        PartsList.Focus()


    End Sub
    Private Sub FindwebBut_Click(sender As System.Object, e As System.EventArgs) Handles FindwebBut.Click
        Rub = Uri.EscapeDataString(Trim(namebox.Text)) & "+" & Uri.EscapeDataString(Trim(addBox.Text)) & "+" & Uri.EscapeDataString(Trim(CityBox.Text)) & "+" & Uri.EscapeDataString(Trim(PostBox.Text))
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)

    End Sub
    Private Sub MapBut1_Click(sender As System.Object, e As System.EventArgs) Handles MapBut1.Click
        ' The same search, but without the customer name.
        Rub = Uri.EscapeDataString(Trim(addBox.Text)) & "+" & Uri.EscapeDataString(Trim(CityBox.Text)) & "+" & Uri.EscapeDataString(Trim(PostBox.Text))
        loadprogramNoDir("https://www.google.com.au/?gws_rd=ssl#q=" & Rub)

    End Sub

    Private Sub PDABut_Click(sender As System.Object, e As System.EventArgs) Handles PDABut.Click
        ' Statuses P, D and C block adding parts. Any other value, including blank, goes on to the
        ' import.
        If IvTopRec0.Stat0 = "P" Or IvTopRec0.Stat0 = "D" Or IvTopRec0.Stat0 = "C" Then
            MsgBox("Parts on Filled Orders or Credited Returns  can not be Added." & Chr(13) & "To Edit, change Order Status to Not Paid", vbCritical, "Edit Order Bottom")
        Else
            stockBut_Click(sender, e)
            ' The default ImportForm instance is reused, so the file box is cleared to stop an
            ' earlier import's file from showing.
            ImportForm.fileTextBox.Text = ""
            ' Timer1 is off while the modal import runs and during editBut_Click, and is turned
            ' back on only after both finish.
            Timer1.Enabled = False
            ImportForm.ShowDialog()
            editBut_Click(sender, e)
            Timer1.Enabled = True
        End If
    End Sub

    '==========
    'PART PICTURE PANEL
    '==========
    ''' <summary>
    ''' The order line whose part the picture panel shows; 0 when the part was picked in the stock
    ''' list.
    ''' </summary>
    Dim pictrow As Integer

    ''' <summary>
    ''' Shows a picture from NetPath\Pictures in the picture panel, as the part card shows it: a part
    ''' with no picture shows white.JPG, and a missing file leaves the panel empty. The file is read
    ''' as a stream because its name keeps the program's "\" separators, which on Mono only managed
    ''' file access maps (MONO_IOMAP), not the image decoder.
    ''' </summary>
    Private Sub showPicture(ByVal pictname As String)
        picturePanel.Visible = True
        picturePanel.BringToFront()
        PictureBox1.Image = Nothing
        On Error Resume Next
        If Trim(pictname) = "" Then pictname = "white.JPG" Else pictname = "Pictures" & "\" & Trim(pictname)
        PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(NetPath & pictname)))
    End Sub
    ''' <summary>
    ''' Shows the picture of the part on order line pictrow, read from that line's part book.
    ''' </summary>
    Private Sub showLinePicture()
        If Trim(ivlist0(pictrow).FileName0) = "" Then showPicture("") : Exit Sub
        loadone(Trim(ivlist0(pictrow).FileName0) & ".Pbr", 0, Val(ivlist0(pictrow).recordNum0), 8, partln)
        showPicture(CHECKPart0.partpict0)
    End Sub
    Private Sub picBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBut.Click
        pictrow = Row
        showLinePicture()
    End Sub
    Private Sub showPictBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showPictBut.Click
        If PartsList.SelectedIndices.Count = 0 Then Beep() : Exit Sub
        pictrow = 0
        showPicture(parttemp0(PartsList.SelectedIndices(0) + 1).partpict0)
    End Sub
    Private Sub upPicBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles upPicBut.Click
        ' Steps back to the previous order line that holds a stock part.
        For r As Integer = pictrow - 1 To 1 Step -1
            If Trim(ivlist0(r).FileName0) <> "" Then pictrow = r : showLinePicture() : Exit Sub
        Next
        Beep()
    End Sub
    Private Sub dnpicbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dnpicbut.Click
        For r As Integer = pictrow + 1 To 80
            If Trim(ivlist0(r).FileName0) <> "" Then pictrow = r : showLinePicture() : Exit Sub
        Next
        Beep()
    End Sub
    Private Sub maxpicBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxpicBut.Click, PicttopPanel.MouseDoubleClick
        ' Enlarged, the picture covers the stock and order lines; again, it goes back.
        If picturePanel.Width < 700 Then picturePanel.SetBounds(0, 52, 715, 614) Else picturePanel.SetBounds(300, 60, 420, 360)
    End Sub
    Private Sub exPicbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exPicbut.Click, PictureBox1.MouseClick
        picturePanel.Visible = False
    End Sub

    '==========
    'DOCUMENTS
    '==========
    Private Sub AccDocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccDocBut.Click
        ' The supplier's documents, opened as the supplier list opens them.
        custrecnum = Val(IvTopRec0.Actnum0)
        docmanform.listNameLabel.Text = "For " & Trim(IvTopRec0.name0)
        DocManType = 0
        docmanform.returnform = 1
        docmanform.ShowDialog()
        Activate() : BringToFront()
        loadone("SNamedata.bw3", 0, custrecnum, 10, custln)
        If custrec0.doc0 = "1" Then AccDocBut.BackColor = Drawing.Color.DeepSkyBlue
    End Sub
    Private Sub InvDocBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvDocBut.Click, invDocVBut.Click
        ' The documents kept with this order (DocManType 1, by the order's record number).
        docmanform.listNameLabel.Text = "For Order " & Pre & InvNumber.ToString
        DocManType = 1
        docmanform.returnform = 1
        docmanform.ShowDialog()
        Activate() : BringToFront()
        If IvTopRec0.doctag0 = "1" Then invDocVBut.BackColor = Drawing.Color.DeepSkyBlue : InvDocBut.BackColor = Drawing.Color.DeepSkyBlue
        ' In View mode nothing else saves the top record, so the document flag is kept now.
        If InvMode = 0 Then saveone(Pre & "Ordtop.iv3", 0, InvNumber, 20, IvTopLn)
    End Sub

    '==========
    'ORDER
    '==========
    ''' <summary>
    ''' Copies the order on screen into a free slot of the current book, as the main window's Copy
    ''' does, and opens the copy for editing.
    ''' </summary>
    Private Sub copyBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copyBut.Click
        Dim oldnum As Integer = InvNumber
        loadOrdertocopy(Pre, InvNumber)
        FindEmptyOrder(Pre & "Ordtop.iv3", 0, InvNumber, IvTopLn)
        If InvNumber = 0 Then
            MsgBox("Order max size is set to " & AllSetup0.OrdPerBook0 & Chr(13) & "And Order book " & Pre & " is Full!" & Chr(13) & "Please change Book Prefix first.", MsgBoxStyle.Critical)
            InvNumber = oldnum : loadOrder(Pre, InvNumber) : fillOrderBoxs()
            Exit Sub
        End If
        IvTopRec0.Page2recnum0 = "0"
        If IvTopRec0.Stat0 = "P" Then IvTopRec0.Stat0 = "N"
        If IvTopRec0.Stat0 = "C" Then IvTopRec0.Stat0 = "R"
        For I = 1 To 80
            AdjustStockAndSales(ivlist0(I), IvTopRec0.Stat0, 0, 0, 1)
        Next
        IvTopRec0.IPre0 = Pre : IvTopRec0.IDay0 = dateday0 : IvTopRec0.IMonth0 = datemonth0 : IvTopRec0.IYear0 = dateyear0
        IvTopRec0.crdate0 = dateyear0 & datemonth0 & dateday0
        IvTopRec0.sentEmail0 = "0"
        IvTopRec0.printStat0 = "0"
        saveOrder(Pre, InvNumber)
        newinvtag = 1
        fillOrderBoxs()
        editBut_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Puts this order on another supplier: the supplier list's type 2 moves the order header to the
    ''' supplier picked there and comes back to this order.
    ''' </summary>
    Private Sub replaceBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replaceBut.Click
        fillOrderRecToSave()
        custlisttype = 2
        custForm.Show()
        Me.Hide()
    End Sub
    Private Sub ServiceBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceBut.Click
        ' The service and invoicing program, as the main window starts it.
        loadprogram("Invoice.exe", 0, " ")
    End Sub

    '==========
    'WINDOW
    '==========
    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("ortop.htm")
    End Sub
    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' As on the order list: back to the normal size, then taller, then maximised.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Me.Top = topp : Me.Height = Ht : Me.Width = wt
        ElseIf Me.Height < Ht - 2 Or Me.Width < wt - 2 Then
            Me.Top = topp : Me.Height = Ht : Me.Width = wt
        ElseIf Me.Height > Ht + 1 Or Hgt < 780 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.Top = 5 : Me.Height = Hgt - 20 : Me.Width = wt
        End If
    End Sub

End Class
