Imports System.IO

Public Class StartTests

    ' First start in an empty folder: the program asks about the missing data files, the user
    ' answers Yes, and the main window comes up with its setup files made and book A's last order.
    <Fact>
    Public Sub FirstStartMakesSetupFilesAndShowsLastOrder()
        ResetProgram()
        Dim dir = NewWorkFolder()
        Using ans As New Answerer("Yes")
            Dim f As New ordform
            f.Show()
            Pump(1500)
            Assert.Contains(ans.Texts, Function(t) t.Contains("Files were not found"))
            Assert.True(File.Exists(Path.Combine(dir, "OrdSetup1.fil")))
            Assert.True(File.Exists(Path.Combine(dir, "AllSetup.fil")))
            Assert.Equal("Last Order  A0", f.loadedLabel.Text.Trim())
            Assert.Contains("Orders", f.Text)
            f.Close()
        End Using
    End Sub

    ' Every window of the program opens its designer (resources included) without an exception.
    <Fact>
    Public Sub EveryFormCanBeConstructed()
        NewWorkFolder()
        For Each t In GetType(ordform).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
            Using f As Form = CType(Activator.CreateInstance(t), Form)
                Assert.NotNull(f)
            End Using
        Next
    End Sub

End Class
