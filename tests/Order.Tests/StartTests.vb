Imports System.IO

Public Class StartTests

    ' First start in an empty folder: the program asks about the missing data files, the user
    ' answers Yes, and the main window comes up with its setup files made and book A's last order.
    <Fact>
    Public Sub FirstStartMakesSetupFilesAndShowsLastOrder()
        ResetProgram()
        Dim dir = NewWorkFolder()
        Using ans As New Answerer("Yes")
            Dim f = Global.Order.My.MyProject.Forms.ordform
            f.Show()
            Pump(1500)
            Assert.Contains(ans.Texts, Function(t) t.Contains("Files were not found"))
            Assert.True(File.Exists(Path.Combine(dir, "OrdSetup1.fil")))
            Assert.True(File.Exists(Path.Combine(dir, "AllSetup.fil")))
            Assert.Equal("Last Order  A0", f.loadedLabel.Text.Trim())
            Assert.Contains("Orders", f.Text)
        End Using
        CloseAll()
    End Sub

    ' Every window of the program opens its designer (resources included) without an exception,
    ' once the program has started; the sticker list sizes its rows before its layout window opens.
    <Fact>
    Public Sub EveryFormCanBeConstructed()
        ResetProgram()
        NewWorkFolder()
        Using New Answerer("Yes")
            Global.Order.My.MyProject.Forms.ordform.Show()
            Pump(1500)
        End Using
        ReDim bartemp0(80)
        For Each t In GetType(ordform).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
            Using f As Form = CType(Activator.CreateInstance(t), Form)
                Assert.NotNull(f)
            End Using
        Next
        CloseAll()
    End Sub

End Class
