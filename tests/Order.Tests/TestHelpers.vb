' Shared test helpers: a working folder of its own for each test, and an answerer for the
' modal dialogs (MsgBox, ShowDialog) that a test's own call opens.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHelpers

    ' Makes a new folder holding only the program's sounds and help pages (both read from
    ' CurDir, as the start command lays them), makes it the current folder (the program's data
    ' folder is CurDir) and returns it.
    Public Function NewWorkFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ordtest-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim binDir As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(dir, "help"))
        For Each fp In Directory.GetFiles(binDir).Where(Function(f) f.ToLower().EndsWith(".wav")).Concat(Directory.GetFiles(Path.Combine(binDir, "help")))
            File.Copy(fp, Path.Combine(dir, fp.Substring(binDir.Length).TrimStart("/"c)))
        Next
        Directory.SetCurrentDirectory(dir)
        Return dir
    End Function

    ' Disposes every window of the run, owned ones (the PIN prompt) before their owners, so the
    ' next start makes its windows afresh (their Load runs again). Their fonts are finalized here,
    ' not on Mono's finalizer thread beside the next test's drawing (libgdiplus's font cache is
    ' not thread-safe: it crashed the test process now and then).
    Public Sub CloseAll()
        Dim myForms = Global.Order.My.MyProject.Forms
        Dim all = Application.OpenForms.Cast(Of Form)().ToList()
        For Each fi In myForms.GetType().GetFields()
            Dim frm = TryCast(fi.GetValue(myForms), Form)
            If frm IsNot Nothing AndAlso Not all.Contains(frm) Then all.Add(frm)
            If frm IsNot Nothing Then fi.SetValue(myForms, Nothing)
        Next
        For Each frm In all.OrderBy(Function(x) If(x.Owner Is Nothing, 1, 0)).ToList()
            frm.Hide()
            frm.Dispose()
        Next
        Pump(100)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ' Module state as a new start of the program has it, with no window left from a test before.
    Public Sub ResetProgram()
        CloseAll()
        tagCompany = 0 : loadtest = 0 : password = 0 : NetPath = ""
        Utilfile0 = New Utilfil : pinSetup0 = New pinSetup : AllSetup0 = New AllSetup
        CompSetup0 = New CompSetup : priceSetup0 = New PriceSetup
        ReDim HEAD0(18) : ReDim bank0(40)
    End Sub

    ' Lets window messages run until done() holds, for ten seconds at the most.
    Public Sub WaitUntil(ByVal done As Func(Of Boolean))
        Dim stopAt As Date = Now.AddSeconds(10)
        Do
            Pump(100)
        Loop Until done() OrElse Now > stopAt
    End Sub

    ' Lets queued window messages (Load, Shown, timers) run for a while.
    Public Sub Pump(Optional ByVal ms As Integer = 200)
        Dim stopAt As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < stopAt
    End Sub

    ' Runs xdotool (as a user's keys and clicks reach the program's windows) and returns what it prints.
    Public Function Xdo(ByVal args As String) As String
        Dim x = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim o = x.StandardOutput.ReadToEnd()
        x.WaitForExit()
        Return o.Trim()
    End Function

End Module

' Answers modal dialogs while it lives: a message box gets the next button of the queue (else
' OK / Yes); any other modal form is handed to OnForm, which must close it. Texts holds what
' each message box said.
Public Class Answerer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public OnForm As Action(Of Form)
    Private ReadOnly answers As New Queue(Of String)
    Private WithEvents tick As New Timer With {.Interval = 50}

    Public Sub New(ParamArray buttons() As String)
        For Each b In buttons
            answers.Enqueue(b)
        Next
        tick.Start()
    End Sub

    Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            Dim textField As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If textField Is Nothing Then
                If OnForm IsNot Nothing Then OnForm(f)
                Continue For
            End If
            Texts.Add(CStr(textField.GetValue(f)))
            Dim wanted As String = If(answers.Count > 0, answers.Dequeue(), "")
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim pick = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = wanted)
            If pick Is Nothing Then pick = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
            If pick Is Nothing Then pick = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
            If pick Is Nothing Then pick = buttons.First()
            pick.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Stop()
        tick.Dispose()
    End Sub

End Class
