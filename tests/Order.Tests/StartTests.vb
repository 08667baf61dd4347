Imports System.IO

Public Class StartTests

    ' First start in an empty folder: the program asks about the missing data files, the user
    ' answers Yes, and the main window comes up with its setup files made and book A's last order.
    ' The start's background worker builds no order window on its own thread (My.Forms gives each
    ' thread its own; under Mono one built off the window thread corrupts libgdiplus's heap).
    <Fact>
    Public Sub FirstStartMakesSetupFilesAndShowsLastOrder()
        ResetProgram()
        Dim dir = NewWorkFolder()
        Using ans As New Answerer("Yes")
            Dim f = Global.Order.My.MyProject.Forms.ordform
            Dim workerForm As Object = "not run"
            AddHandler f.BackgroundWorker1.DoWork, Sub(s, e)
                                                       Dim forms = Global.Order.My.MyProject.Forms
                                                       workerForm = forms.GetType().GetField("m_ordTopForm").GetValue(forms)
                                                   End Sub
            f.Show()
            Pump(1500)
            Assert.Null(workerForm)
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

    ' Trial ended: started as the user starts it, in a folder whose pup.fil keeps a first day 31
    ' days back, the program answers the first start, says the trial has ended and ends its process
    ' without showing the main window.
    <Fact>
    Public Sub TrialPastItsDaysEndsTheProgram()
        Dim dir = NewWorkFolder()
        pupfile0.serial0 = "Tri" : pupfile0.startDate0 = Format(Today.AddDays(-31), "yyyy/MM/dd")
        saveNoPath("pup.fil", 0, 4, 30, pupln)
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Order.exe")
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.WorkingDirectory = dir, .UseShellExecute = False})
        Dim sawEnd = False, sawMain = False
        Dim stopAt As Date = Now.AddSeconds(60)
        Do Until p.HasExited OrElse Now > stopAt
            Threading.Thread.Sleep(300)
            If Xdo("search --onlyvisible --name ""Orders - """) <> "" Then sawMain = True
            If Xdo("search --onlyvisible --name ""^Trial Ended$""") <> "" Then sawEnd = True
            ' The user answers Yes to the missing files, OK to each message.
            For Each w In (Xdo("search --onlyvisible --name ""^Yes$""") & " " & Xdo("search --onlyvisible --name ""^OK$""")).Split({" "c, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Xdo("mousemove --window " & w & " 5 5 click 1")
            Next
        Loop
        Dim ended = p.WaitForExit(5000)
        If Not ended Then p.Kill()
        Assert.True(ended)
        Assert.True(sawEnd)
        Assert.False(sawMain)
    End Sub

End Class
