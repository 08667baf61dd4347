Imports System.IO

' Finalising an order (issue 9): Fill / Part Fill in the order window, the expense category
' (CatExpform), freight and stock, and Payinputform posting to creditors or to the ledger.
Public Class FillTests

    Private Function Frm() As Order.My.MyProject.MyForms
        Return Order.My.MyProject.Forms
    End Function

    ' First start in a fresh folder; supplier 2 "Acme Supplies"; stock book Stock.Pbr with
    ' BOLT10 and NUT10; order A1 with the given lines (qty, part, cost, tax), status N.
    Private Sub StartWithOrder(ByVal ParamArray lines()() As String)
        NewWorkFolder()
        Dim ans As New Answerer("Yes")
        Frm.ordform.Show()
        Pump(1500)
        custrec0 = New cust
        custrec0.name0 = "Acme Supplies" : custrec0.term0 = "30" : custrec0.md0 = "D"
        custrec0.pointBAL0 = "0" : custrec0.LINK0 = "0" : custrec0.ActToPay0 = "0"
        saveone("SNamedata.bw3", 0, 2, 10, custln)
        Dim parts() As String = {"BOLT10", "NUT10"}
        For n = 1 To 2
            partrec0 = New Partrec
            partrec0.recordNum0 = CStr(n) : partrec0.partnum0 = parts(n - 1) : partrec0.partname0 = parts(n - 1)
            partrec0.buy0 = "10.00" : partrec0.cost0 = "10.00" : partrec0.tax0 = "10"
            partrec0.Stock0 = "0" : partrec0.OnOrder0 = "0" : partrec0.backord0 = "0"
            saveone("Stock.Pbr", 0, n, 1, partln)
        Next
        Pre = "A"
        cleanInvTop(IvTopRec0)
        IvTopRec0.Stat0 = "N" : IvTopRec0.PageLen0 = CStr(lines.Length) : IvTopRec0.Actnum0 = "2"
        IvTopRec0.name0 = "Acme Supplies" : IvTopRec0.PartPaid0 = "0" : IvTopRec0.locktag0 = "0"
        Dim total As Decimal
        For n = 1 To 80
            cleanInvline(ivlist0(n))
        Next
        For n = 1 To lines.Length
            Dim l = lines(n - 1)
            ivlist0(n).Qty0 = l(0) : ivlist0(n).partnum0 = l(1) : ivlist0(n).partname0 = l(1)
            ivlist0(n).cost0 = l(2) : ivlist0(n).tax0 = l(3) : ivlist0(n).TotQtyRecv0 = "0"
            Dim i = Array.IndexOf(parts, l(1))
            If i >= 0 Then
                ivlist0(n).FileName0 = "Stock" : ivlist0(n).recordNum0 = CStr(i + 1)
                AdjustStockAndSales(ivlist0(n), "N", 0, 0, 1)
            End If
            total += Val(l(0)) * Val(l(2)) * (1 + Val(l(3)) / 100)
        Next
        IvTopRec0.invTotal0 = Format(total, "0.00")
        saveOrder("A", 1)
        InvNumber = 1
        loadOrder("A", 1)
        Frm.ordTopForm.Show()
        Pump(500)
        ans.Dispose()
    End Sub

    Private Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Pump(100)
    End Sub

    <Fact>
    Public Sub Explore()
        StartWithOrder({"2", "BOLT10", "10.00", "10"}, {"1", "FREIGHT - in", "20.00", "10"})
        Dim seen As New List(Of String)
        Using ans As New Answerer("Yes", "Yes", "Yes", "Yes")
            ans.OnForm = Sub(d As Form)
                             seen.Add(d.GetType().Name)
                             Dim c = TryCast(d, CatExpform)
                             If c IsNot Nothing Then
                                 c.listcats.Items(4).Focused = True
                                 c.okbut.PerformClick() : Return
                             End If
                             Dim p = TryCast(d, Payinputform)
                             If p IsNot Nothing Then
                                 seen.Add("amt=" & p.amtbox.Text & " tax=" & p.taxbox.Text)
                                 p.invbox.Text = "INV100"
                                 p.okbut.PerformClick() : Return
                             End If
                             d.Close()
                         End Sub
            Frm.ordTopForm.PayInvBut.PerformClick()
            Pump(300)
            For Each t In ans.Texts : Console.WriteLine("MSG: " & t) : Next
        End Using
        For Each s In seen.Distinct() : Console.WriteLine("FORM: " & s) : Next
        Console.WriteLine("credrec exists: " & File.Exists("credrec.led"))
        If File.Exists("credrec.led") Then Console.WriteLine(File.ReadAllText("credrec.led"))
        loadone("AOrdtop.iv3", 0, 1, 20, IvTopLn)
        Console.WriteLine("stat=" & IvTopRec0.Stat0 & " paid=" & IvTopRec0.PartPaid0 & " lock=" & IvTopRec0.locktag0)
        loadone("SNamedata.bw3", 0, 2, 10, custln)
        Console.WriteLine("bal=" & custrec0.pointBAL0 & " ccat=" & custrec0.ccat0)
        loadone("Stock.Pbr", 0, 1, 8, partln)
        Console.WriteLine("stock=" & CHECKPart0.Stock0 & " onord=" & CHECKPart0.OnOrder0 & " buy=" & CHECKPart0.buy0 & " cost=" & CHECKPart0.cost0)
        CloseAll()
    End Sub

End Class
