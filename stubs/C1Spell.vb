' Stand-in for the ComponentOne C1Spell spell-checker component (C1.Win.C1Spell.C1Spell):
' checks spelling with WeCantSpell.Hunspell and a Hunspell dictionary (MainDictFile, else
' Debian's hunspell-en-au at /usr/share/hunspell/en_AU.dic). Words listed in CustomDictFiles
' (one a line) count as known. With no dictionary every word counts as known.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports WeCantSpell.Hunspell

Namespace C1.Win.C1Spell

    ''' <summary>How the spelling dialog lists suggestions: a list (Normal) or a drop-down (DefCombox).</summary>
    Public Enum BadWordDialogEnum
        Normal
        DefCombox
    End Enum

    ''' <summary>Look of the spelling dialog.</summary>
    Public Class DialogProperties
        Public Property Font As Font
        ''' <summary>Screen position of the dialog; (0, 0) centres it.</summary>
        Public Property Location As Point
        Public Property Title As String = "Spelling Check"
    End Class

    Public Class C1Spell
        Inherits Component

        Private Const DefaultDictionary As String = "/usr/share/hunspell/en_AU.dic"
        Private Shared ReadOnly WordPattern As New Regex("[\p{L}\p{N}]+(?:'[\p{L}]+)*")
        Private Shared ReadOnly Dictionaries As New Dictionary(Of String, WordList)(StringComparer.Ordinal)

        ' Boxes watched by CheckTyping, with the colour and font they had before marking.
        Private ReadOnly mWatched As New HashSet(Of Control)()
        Private ReadOnly mMarked As New Dictionary(Of Control, Tuple(Of Color, Font))()
        Private mCancel As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Word lists, one word a line; relative names are looked for in the current folder, then the program's.</summary>
        Public Property CustomDictFiles As String() = New String() {}
        ''' <summary>The word last put in by the dialog's Change button.</summary>
        Public Property DialogChangedWord As String = ""
        Public ReadOnly Property DialogProp As New DialogProperties()
        ''' <summary>Kept only; the dialog has no help or options button.</summary>
        Public Property HelpBtnVisible As Boolean
        ''' <summary>Words holding a digit are not checked.</summary>
        Public Property IgnoreWithNumbers As Boolean = True
        Public Property IntegerTag As Integer
        ''' <summary>A Hunspell .dic file (its .aff beside it); empty for the default dictionary.</summary>
        Public Property MainDictFile As String = ""
        ''' <summary>Kept only; the dialog has no help or options button.</summary>
        Public Property OptionBtnVisible As Boolean
        Public Property Tag As Object
        ''' <summary>Colour that marks a box holding an unknown word (CheckTyping).</summary>
        Public Property UnderlineColor As Color = Color.Red

        ''' <summary>True when the user pressed Cancel in the last CheckString.</summary>
        Public ReadOnly Property CancelSpelling As Boolean
            Get
                Return mCancel
            End Get
        End Property

        ''' <summary>
        ''' Shows each unknown word of text in the spelling dialog (Change, Ignore, Cancel) and
        ''' returns the text with the changes made. After Cancel, CancelSpelling is True and the
        ''' text returned holds the changes made before it.
        ''' </summary>
        Public Function CheckString(ByVal text As String, ByVal style As BadWordDialogEnum) As String
            mCancel = False
            If String.IsNullOrEmpty(text) Then Return text
            Dim known As HashSet(Of String) = CustomWords()
            Dim start As Integer = 0
            Do
                Dim m As Match = WordPattern.Match(text, start)
                If Not m.Success Then Exit Do
                start = m.Index + m.Length
                If IsKnown(m.Value, known) Then Continue Do
                Dim replacement As String = Nothing
                Select Case AskUser(text, m.Value, style, replacement)
                    Case DialogResult.Cancel
                        mCancel = True
                        Exit Do
                    Case DialogResult.Yes
                        text = text.Substring(0, m.Index) & replacement & text.Substring(m.Index + m.Length)
                        start = m.Index + replacement.Length
                        DialogChangedWord = replacement
                    Case Else
                        known.Add(m.Value)  ' Ignore: the same word is not asked again in this text.
                End Select
            Loop
            Return text
        End Function

        ''' <summary>
        ''' Watches box as it is typed in: while it holds an unknown word its text is shown
        ''' underlined in UnderlineColor.
        ''' </summary>
        Public Sub CheckTyping(ByVal box As Control)
            If box Is Nothing Then Exit Sub
            If mWatched.Add(box) Then
                AddHandler box.TextChanged, AddressOf WatchedTextChanged
                AddHandler box.Disposed, Sub() mWatched.Remove(box)
            End If
            MarkBox(box)
        End Sub

        Private Sub WatchedTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            MarkBox(DirectCast(sender, Control))
        End Sub

        Private Sub MarkBox(ByVal box As Control)
            Dim known As HashSet(Of String) = CustomWords()
            Dim bad As Boolean = False
            For Each m As Match In WordPattern.Matches(If(box.Text, ""))
                If Not IsKnown(m.Value, known) Then bad = True : Exit For
            Next
            If bad AndAlso Not mMarked.ContainsKey(box) Then
                mMarked(box) = Tuple.Create(box.ForeColor, box.Font)
                box.ForeColor = UnderlineColor
                box.Font = New Font(box.Font, box.Font.Style Or FontStyle.Underline)
            ElseIf Not bad AndAlso mMarked.ContainsKey(box) Then
                box.ForeColor = mMarked(box).Item1
                box.Font = mMarked(box).Item2
                mMarked.Remove(box)
            End If
        End Sub

        Private Function IsKnown(ByVal word As String, ByVal custom As HashSet(Of String)) As Boolean
            If IgnoreWithNumbers AndAlso word.IndexOfAny("0123456789".ToCharArray()) >= 0 Then Return True
            If custom.Contains(word) Then Return True
            Dim list As WordList = MainWordList()
            Return list Is Nothing OrElse list.Check(word)
        End Function

        Private Function MainWordList() As WordList
            Dim file As String = If(String.IsNullOrEmpty(MainDictFile), DefaultDictionary, MainDictFile)
            SyncLock Dictionaries
                Dim list As WordList = Nothing
                If Not Dictionaries.TryGetValue(file, list) Then
                    Try
                        If System.IO.File.Exists(file) Then list = WordList.CreateFromFiles(file)
                    Catch
                        list = Nothing
                    End Try
                    Dictionaries(file) = list
                End If
                Return list
            End SyncLock
        End Function

        ' The words of the custom dictionaries, case-insensitive.
        Private Function CustomWords() As HashSet(Of String)
            Dim words As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each name As String In If(CustomDictFiles, New String() {})
                If String.IsNullOrEmpty(name) Then Continue For
                Dim file As String = name
                If Not System.IO.File.Exists(file) Then file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
                If Not System.IO.File.Exists(file) Then Continue For
                For Each line As String In System.IO.File.ReadAllLines(file)
                    If line.Trim() <> "" Then words.Add(line.Trim())
                Next
            Next
            Return words
        End Function

        ' The spelling dialog: Yes = Change (to replacement), Ignore, Cancel.
        Private Function AskUser(ByVal text As String, ByVal word As String, ByVal style As BadWordDialogEnum, ByRef replacement As String) As DialogResult
            Dim suggestions As New List(Of String)()
            Dim list As WordList = MainWordList()
            If list IsNot Nothing Then suggestions.AddRange(list.Suggest(word))
            Using f As New Form()
                f.Name = "SpellCheckDialog"
                f.Text = If(String.IsNullOrEmpty(DialogProp.Title), "Spelling Check", DialogProp.Title)
                If DialogProp.Font IsNot Nothing Then f.Font = DialogProp.Font
                f.FormBorderStyle = FormBorderStyle.FixedDialog
                f.MinimizeBox = False : f.MaximizeBox = False : f.ShowInTaskbar = False
                f.ClientSize = New Size(330, 190)
                If DialogProp.Location.IsEmpty Then
                    f.StartPosition = FormStartPosition.CenterScreen
                Else
                    f.StartPosition = FormStartPosition.Manual
                    f.Location = DialogProp.Location
                End If
                Dim wordLabel As New Label() With {.Name = "wordLabel", .Text = "Not in dictionary: " & word, .Location = New Point(8, 8), .Size = New Size(314, 18)}
                Dim changeLabel As New Label() With {.Text = "Change to:", .Location = New Point(8, 32), .Size = New Size(70, 18)}
                Dim changeTo As New TextBox() With {.Name = "changeToBox", .Location = New Point(80, 30), .Size = New Size(150, 20)}
                changeTo.Text = If(suggestions.Count > 0, suggestions(0), word)
                Dim choices As ListControl
                If style = BadWordDialogEnum.DefCombox Then
                    Dim combo As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Size = New Size(150, 21)}
                    combo.Items.AddRange(suggestions.ToArray())
                    AddHandler combo.SelectedIndexChanged, Sub() If combo.SelectedIndex >= 0 Then changeTo.Text = combo.Text
                    choices = combo
                Else
                    Dim lb As New ListBox() With {.Size = New Size(150, 120)}
                    lb.Items.AddRange(suggestions.ToArray())
                    AddHandler lb.SelectedIndexChanged, Sub() If lb.SelectedIndex >= 0 Then changeTo.Text = lb.Text
                    choices = lb
                End If
                choices.Name = "suggestionList"
                choices.Location = New Point(80, 58)
                Dim changeButton As New Button() With {.Name = "changeButton", .Text = "Change", .DialogResult = DialogResult.Yes, .Location = New Point(242, 28), .Size = New Size(80, 24)}
                Dim ignoreButton As New Button() With {.Name = "ignoreButton", .Text = "Ignore", .DialogResult = DialogResult.Ignore, .Location = New Point(242, 58), .Size = New Size(80, 24)}
                Dim cancelButton As New Button() With {.Name = "cancelButton", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(242, 88), .Size = New Size(80, 24)}
                f.Controls.AddRange(New Control() {wordLabel, changeLabel, changeTo, choices, changeButton, ignoreButton, cancelButton})
                f.AcceptButton = changeButton
                f.CancelButton = cancelButton
                Dim result As DialogResult = f.ShowDialog()
                replacement = changeTo.Text
                Return result
            End Using
        End Function
    End Class

End Namespace
