Imports System.IO

' Printing, print preview and export (issue 4). No printer here: each job goes through the
' export path (utilform's Export, then a format button) and the file written in
' NetPath\documents\computer<N>\ is checked.
Public Class PrintingTests

    ' First start in a fresh folder with book A holding one order of three lines (A1).
    Private Function StartWithOrder() As ordform
        NewWorkFolder()
        Dim f As New ordform
        Using New Answerer("Yes")
            f.Show()
            Pump(1500)
        End Using
        Pre = "A"
        cleanInvTop(IvTopRec0)
        IvTopRec0.Stat0 = "N" : IvTopRec0.PageLen0 = "3" : IvTopRec0.Actnum0 = "0"
        IvTopRec0.name0 = "Acme Supplies" : IvTopRec0.add0 = "1 Main St" : IvTopRec0.city0 = "Perth"
        IvTopRec0.invTotal0 = "72.00"
        For n = 1 To 80
            cleanInvline(ivlist0(n))
        Next
        Dim parts() As String = {"BOLT10", "NUT10", "WASHER10"}
        For n = 1 To 3
            ivlist0(n).Qty0 = CStr(n)
            ivlist0(n).partnum0 = parts(n - 1)
            ivlist0(n).partname0 = "Line item " & n
            ivlist0(n).cost0 = "12.00"
            ivlist0(n).tax0 = "0"
        Next
        saveOrder("A", 1)
        Return f
    End Function

    ' Answers utilform: Export on the print panel, then the given format button.
    Private Function ExportAnswer(ByVal format As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim u = TryCast(d, utilform)
                   If u Is Nothing Then d.Close() : Return
                   If u.PrintPanel.Visible Then
                       u.Exportbut.PerformClick()
                   ElseIf u.formatPanel.Visible Then
                       CType(u.formatPanel.Controls(format), Button).PerformClick()
                   End If
               End Sub
    End Function

    Private Function ExportFolder() As String
        Return Path.Combine(CurDir(), "documents", "computer" & computer)
    End Function

    ' Job 1: the order window's Print button, Export as PDF and as JPEG.
    <Fact>
    Public Sub OrderFromOrderWindowExportsPdfAndJpeg()
        Dim f = StartWithOrder()
        InvNumber = 1
        loadOrder("A", 1)
        Order.My.MyProject.Forms.ordTopForm.Show()
        Pump(500)
        For Each fmt In {"pdfbut", "Jpegbut"}
            Using ans As New Answerer()
                ans.OnForm = ExportAnswer(fmt)
                Order.My.MyProject.Forms.ordTopForm.PrnBut.PerformClick()
                Pump(300)
            End Using
            Dim files = Directory.GetFiles(ExportFolder())
            Assert.Equal(1, files.Length)
        Next
        Order.My.MyProject.Forms.ordTopForm.Close()
        f.Close()
    End Sub

End Class
