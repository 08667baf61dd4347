Partial Module rwmod

    ''' <summary>Days a trial copy runs, counted from the day it first ran.</summary>
    Public Const trialDays As Integer = 30

    ''' <summary>
    ''' The trial check, run at start with the first 3 characters of the serial. No serial can be
    ''' proven (no key is made or read here), so every serial runs as a trial: record prog of
    ''' pup.fil in the working folder keeps the day the program first ran, written only when none
    ''' is kept, and d returns the trial's day count. Past trialDays the program tells the user and
    ''' ends.
    ''' </summary>
    Public Sub PUP(ByVal ser As String, ByRef d As String, ByVal prog As Integer)
        Dim endi As Integer
        pupfile0 = New pupfile
        loadNoPath("pup.fil", endi, prog, 30, pupln)
        Dim s As String = pupfile0.startDate0 & ""
        If Val(Mid(s, 1, 4)) = 0 Then
            pupfile0.serial0 = ser
            pupfile0.startDate0 = Format(Today, "yyyy/MM/dd")
            saveNoPath("pup.fil", endi, prog, 30, pupln)
            s = pupfile0.startDate0
        End If
        Dim days As Long = DateDiff(DateInterval.Day, DateSerial(CInt(Val(Mid(s, 1, 4))), CInt(Val(Mid(s, 6, 2))), CInt(Val(Mid(s, 9, 2)))), Today) + 1
        d = "Trial day " & days.ToString
        If days > trialDays Then
            MsgBox("The " & trialDays & " day trial has ended." & vbCr & "The program will close.", MsgBoxStyle.Critical + MsgBoxStyle.SystemModal, "Trial Ended")
            End
        End If
    End Sub

End Module
