Partial Module rwmod

    ''' <summary>
    ''' The trial check, run at start with the first 3 characters of the serial. A trial ("Tri")
    ''' keeps, in record prog of pup.fil in the working folder, the day the program first ran as a
    ''' trial, and d returns the trial's day count. Any other serial is left as it is: no key is
    ''' made or read here, and a trial stays a trial.
    ''' </summary>
    Public Sub PUP(ByVal ser As String, ByRef d As String, ByVal prog As Integer)
        Dim endi As Integer
        d = ""
        If ser <> "Tri" Then Exit Sub
        pupfile0 = New pupfile
        loadNoPath("pup.fil", endi, prog, 30, pupln)
        Dim s As String = pupfile0.startDate0 & ""
        If pupfile0.serial0 <> ser Or Val(Mid(s, 1, 4)) = 0 Then
            pupfile0.serial0 = ser
            pupfile0.startDate0 = Format(Today, "yyyy/MM/dd")
            saveNoPath("pup.fil", endi, prog, 30, pupln)
            s = pupfile0.startDate0
        End If
        d = "Trial day " & (DateDiff(DateInterval.Day, DateSerial(CInt(Val(Mid(s, 1, 4))), CInt(Val(Mid(s, 6, 2))), CInt(Val(Mid(s, 9, 2)))), Today) + 1).ToString
    End Sub

End Module
