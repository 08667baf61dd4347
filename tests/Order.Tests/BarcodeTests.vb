Imports System.IO

' Barcode stickers (issue 8): barListForm from the order window's Barcodes button, barcodeForm's
' layout, queue and print (listForm.printtype, doctype 15) through the export path.
Public Class BarcodeTests

    Private Function Frm() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a fresh folder; stock book Stock.Pbr with BOLT10 and NUT10; order A1 with
    ' BOLT10 x 2 and NUT10 x 3, loaded in the order window.
    Private Sub StartWithOrder()
        NewWorkFolder()
        Using a As New Answerer("Yes")
            a.OnForm = Sub(d As Form)
                           Log("start form " & d.Name)
                       End Sub
            Frm.ordform.Show()
            Pump(1500)
        Log("main shown")
        custrec0 = New cust
        custrec0.name0 = "Acme Supplies" : custrec0.pointBAL0 = "0" : custrec0.LINK0 = "0"
        saveone("SNamedata.bw3", 0, 2, 10, custln)
        Dim parts() As String = {"BOLT10", "NUT10"}
        For n = 1 To 2
            partrec0 = New Partrec
            partrec0.recordNum0 = CStr(n) : partrec0.partnum0 = parts(n - 1) : partrec0.partname0 = parts(n - 1) & " part"
            partrec0.Retail0 = CStr(5 * n) & ".00" : partrec0.cost0 = "2.00" : partrec0.tax0 = "10"
            partrec0.bin0 = "B" & n : partrec0.catalogNum0 = "CAT" & n : partrec0.Stock0 = "7"
            saveone("Stock.Pbr", 0, n, 1, partln)
        Next
        Pre = "A"
        cleanInvTop(IvTopRec0)
        IvTopRec0.Stat0 = "N" : IvTopRec0.PageLen0 = "2" : IvTopRec0.Actnum0 = "2" : IvTopRec0.name0 = "Acme Supplies"
        For n = 1 To 80
            cleanInvline(ivlist0(n))
        Next
        For n = 1 To 2
            ivlist0(n).Qty0 = CStr(n + 1) : ivlist0(n).partnum0 = parts(n - 1) : ivlist0(n).partname0 = parts(n - 1)
            ivlist0(n).cost0 = "2.00" : ivlist0(n).tax0 = "10"
            ivlist0(n).FileName0 = "Stock" : ivlist0(n).recordNum0 = CStr(n)
        Next
        Log("parts saved")
        saveOrder("A", 1)
        Log("order saved")
        InvNumber = 1
        loadOrder("A", 1)
        Log("order loaded")
        Frm.ordTopForm.Show()
        Pump(500)
        For Each t In a.Texts : Log("MSG0 " & t) : Next
        End Using
    End Sub

    Private Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Pump(100)
    End Sub

    Private Sub Log(ByVal t As String)
        File.AppendAllText("/tmp/bc-log.txt", t & vbLf)
    End Sub

    Private Sub Shot(ByVal name As String)
        Process.Start("import", "-window root /tmp/bc-" & name & ".png").WaitForExit()
    End Sub

    <Fact>
    Public Sub Explore()
        Log("start")
        StartWithOrder()
        Log("order shown")
        ' The sounds are played from the data folder (a missing one stops Mono's test host).
        For Each w In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.wav")
            File.Copy(w, Path.GetFileName(w))
        Next
        Dim step1 As Integer = 0
        Using ans As New Answerer("Yes", "Yes", "Yes")
            ans.OnForm = Sub(d As Form)
                             Log("FORM " & d.Name & " step " & step1 & " " & CurDir() & " " & File.Exists("posdone.wav"))
                             Dim b = TryCast(d, barListForm)
                             If b IsNot Nothing Then
                                 If step1 = 0 Then
                                     step1 = 1
                                     Shot("list")
                                     For i = 0 To b.barList.Items.Count - 1
                                         Log("ROW " & String.Join("|", b.barList.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text)))
                                     Next
                                     b.selectallBut.PerformClick()
                                     b.BeginInvoke(Sub()
                                                       b.PrintBut.PerformClick()
                                                       Log("quick printed " & stickercount)
                                                       step1 = 2
                                                       b.setupBut.PerformClick()
                                                       Log("setup closed")
                                                       b.Close()
                                                   End Sub)
                                 End If
                                 Return
                             End If
                             Dim u = TryCast(d, utilform)
                             If u IsNot Nothing Then
                                 If u.PrintPanel.Visible Then
                                     u.Exportbut.PerformClick()
                                 ElseIf u.formatPanel.Visible Then
                                     CType(u.formatPanel.Controls("Htmlbut"), Button).PerformClick()
                                 End If
                                 Return
                             End If
                             Dim bf = TryCast(d, barcodeForm)
                             If bf IsNot Nothing Then
                                 Shot("setup")
                                 Log("pending " & bf.pendingLabel.Text & " sc=" & stickercount)
                                 bf.BeginInvoke(Sub() bf.texitbut.PerformClick())
                                 Return
                             End If
                             d.Close()
                         End Sub
            Frm.ordTopForm.barcodebut.PerformClick()
            Pump(300)
            For Each t In ans.Texts : Log("MSG " & t) : Next
        End Using
        Dim dir = Path.Combine(CurDir(), "documents", "computer" & computer)
        If Directory.Exists(dir) Then
            For Each f In Directory.GetFiles(dir)
                Log("FILE " & f)
                File.Copy(f, "/tmp/bc-" & Path.GetFileName(f), True)
            Next
        End If
        CloseAll()
    End Sub

End Class
