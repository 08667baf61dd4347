' Stand-in for the HTMLProducer component (HTMLMake): builds a piece of HTML markup step by step
' (tables with header widths, alignments and captions, rows, font strings, image links, lines and
' spaces) for the program's e-mail messages. Text passed in may already hold markup and is written
' as it is.
Imports System.Text

Namespace HTMLProducer

    Public Enum HTMLColumnAlignment
        Left
        Center
        Right
    End Enum

    Public Enum HTMLFontStyle
        Normal
        Strong
    End Enum

    Public Enum HTMLTableBorderStyle
        None
        Solid
    End Enum

    Public Class HTMLMake
        Private ReadOnly mHtml As New StringBuilder()
        Private mWidths As Integer() = New Integer() {}
        Private mAligns As HTMLColumnAlignment() = New HTMLColumnAlignment() {}

        ''' <summary>Font face for table cells and lines; empty for the browser's default.</summary>
        Public Property FontName As String = ""
        ''' <summary>HTML font size (1 to 7) for table cells, lines and spaces; 0 for the default.</summary>
        Public Property FontSize As Integer = 0

        ''' <summary>The markup built so far.</summary>
        Public ReadOnly Property HTML As String
            Get
                Return mHtml.ToString()
            End Get
        End Property

        Public Sub StartTable(ByVal border As HTMLTableBorderStyle)
            mWidths = New Integer() {}
            mAligns = New HTMLColumnAlignment() {}
            If border = HTMLTableBorderStyle.Solid Then
                mHtml.Append("<table width=""100%"" border=""1"" cellspacing=""0"" cellpadding=""2"" style=""border-collapse:collapse;border:1px solid black"">")
            Else
                mHtml.Append("<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""2"">")
            End If
            mHtml.AppendLine()
        End Sub

        ''' <summary>Column widths in percent; 0 (or Nothing) leaves a column's width free.</summary>
        Public Sub ColumnHeaderWidths(ByVal widths As Integer())
            mWidths = If(widths, New Integer() {})
        End Sub

        Public Sub ColumnHeaderAlignments(ByVal aligns As HTMLColumnAlignment())
            mAligns = If(aligns, New HTMLColumnAlignment() {})
        End Sub

        Public Sub TableHeaderCaptions(ByVal captions As String())
            WriteRow(captions, "th")
        End Sub

        Public Sub TableAddInlineRow(ByVal cells As String())
            WriteRow(cells, "td")
        End Sub

        Public Sub EndTable()
            mHtml.AppendLine("</table>")
        End Sub

        ''' <summary>Returns text in the given font face, size (0 = default) and style.</summary>
        Public Function HTMLSpecialFontString(ByVal text As String, ByVal fontName As String, ByVal size As Integer, ByVal style As HTMLFontStyle) As String
            Dim s As String = FontTag(fontName, size, text)
            If style = HTMLFontStyle.Strong Then s = "<strong>" & s & "</strong>"
            Return s
        End Function

        Public Function HTMLImageLink(ByVal path As String) As String
            Return "<img src=""" & ImageSource(path) & """ border=""0"">"
        End Function

        ''' <summary>Writes text in the current font, followed by a line break.</summary>
        Public Sub WriteLine(ByVal text As String)
            mHtml.Append(FontTag(FontName, FontSize, text)).AppendLine("<br>")
        End Sub

        ''' <summary>Writes an empty line in the current font size.</summary>
        Public Sub WriteSpace()
            mHtml.Append(FontTag("", FontSize, "&nbsp;")).AppendLine("<br>")
        End Sub

        Private Sub WriteRow(ByVal cells As String(), ByVal tag As String)
            If cells Is Nothing Then Exit Sub
            mHtml.Append("<tr>")
            For i As Integer = 0 To cells.Length - 1
                mHtml.Append("<").Append(tag)
                If i < mWidths.Length AndAlso mWidths(i) > 0 Then mHtml.Append(" width=""").Append(mWidths(i)).Append("%""")
                If i < mAligns.Length Then mHtml.Append(" align=""").Append(mAligns(i).ToString().ToLowerInvariant()).Append("""")
                mHtml.Append(">")
                Dim text As String = If(cells(i), "")
                If text.Trim() = "" Then text = "&nbsp;"
                mHtml.Append(FontTag(FontName, FontSize, text))
                mHtml.Append("</").Append(tag).Append(">")
            Next
            mHtml.AppendLine("</tr>")
        End Sub

        Private Shared Function FontTag(ByVal face As String, ByVal size As Integer, ByVal text As String) As String
            Dim attrs As String = ""
            If Not String.IsNullOrEmpty(face) Then attrs &= " face=""" & face & """"
            If size > 0 Then attrs &= " size=""" & size & """"
            If attrs = "" Then Return text
            Return "<font" & attrs & ">" & text & "</font>"
        End Function

        ' A local Windows path ("C:\x\y.jpg") or a folder path becomes a file: URL.
        Private Shared Function ImageSource(ByVal path As String) As String
            If path Is Nothing Then Return ""
            If path.Contains("://") Then Return path
            Dim p As String = path.Replace("\", "/")
            If p.StartsWith("/") Then Return "file://" & p
            If p.Length > 1 AndAlso p(1) = ":"c Then Return "file:///" & p
            Return p
        End Function
    End Class

End Namespace
