Module RichTextFormattoHTMLModule

    ''' <summary>
    ''' The character formatting an RTF group carries. An opening brace saves a copy of it and
    ''' the closing brace puts the copy back, so formatting set inside a group ends with it.
    ''' </summary>
    Private Class RtfGroupState
        Friend FontNumber As Integer
        Friend HalfPoints As Integer = 24
        Friend ColorNumber As Integer
        Friend Bold As Boolean
        Friend Italic As Boolean
        Friend UnicodeSkip As Integer = 1
        ' "" for document text, "fonttbl" and "colortbl" for the two tables, "skip" for anything
        ' else that is not shown (\*, \info, \stylesheet, \pict).
        Friend Destination As String = ""

        Friend Function Copy() As RtfGroupState
            Return CType(MemberwiseClone(), RtfGroupState)
        End Function
    End Class

    ' Spaces a tab stands for; a tab moves on to the next multiple of this column.
    Private Const TabWidthInteger As Integer = 4

    ''' <summary>
    ''' Turns the editor's RTF (RichTextBox.Rtf or SelectedRtf, as Mono's RichTextBox or Windows'
    ''' RichEdit write it) into HTML showing the same text with its colours, bold, italics, fonts,
    ''' line breaks and tabs. ExportAsHTML in MainForm builds the options string:
    ''' -FF leaves font names out, -FS leaves font sizes out, +G makes a whole web page instead of
    ''' a fragment, +H adds the full header, +T='text' adds a title, +CR puts a line end after each
    ''' &lt;br&gt;. My.Settings.ForceConversionOfSpacesInHTML turns every space into &amp;nbsp;.
    ''' </summary>
    Friend Function ConvertRTFtoHTML(ByVal rtf As String, ByVal options As String) As String
        ' The title is free text, so it is taken out before looking for the other options. Nothing
        ' after it holds a quote, so the last quote closes it.
        Dim titleString As String = Nothing
        Dim titleStart As Integer = options.IndexOf("+T='")
        If titleStart >= 0 Then
            Dim titleEnd As Integer = options.LastIndexOf("'")
            titleString = options.Substring(titleStart + 4, titleEnd - titleStart - 4)
            options = options.Remove(titleStart, titleEnd - titleStart + 1)
        End If
        Dim leaveFontOut As Boolean = options.Contains("-FF")
        Dim leaveSizeOut As Boolean = options.Contains("-FS")
        Dim wholePage As Boolean = options.Contains("+G")
        Dim fullHeader As Boolean = options.Contains("+H")
        Dim lineEnd As String = If(options.Contains("+CR"), "<br>" & vbCrLf, "<br>")
        Dim allSpacesToNbsp As Boolean = My.Settings.ForceConversionOfSpacesInHTML

        Dim fonts As New Dictionary(Of Integer, String)
        Dim colors As New List(Of String) ' "#RRGGBB", or "" for the automatic colour
        Dim defaultFont As Integer
        Dim fontName As New System.Text.StringBuilder
        Dim red, green, blue As Integer
        Dim colorGiven As Boolean
        Dim codePage As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)

        Dim groups As New Stack(Of RtfGroupState)
        Dim state As New RtfGroupState

        Dim body As New System.Text.StringBuilder
        Dim openStyle As String = "" ' style of the <span> now open, "" when none is
        Dim pendingBreaks As Integer ' \par read but not yet written, so the last one can be dropped
        Dim column As Integer
        Dim lastWasSpace As Boolean = True ' a plain space written last, or at the start of a line

        Dim i As Integer = 0
        Do While i < rtf.Length
            Dim c As Char = rtf(i)
            Dim textChar As String = Nothing ' a character of text, vbTab, or vbLf for a line break
            i += 1

            Select Case c
                Case "{"c
                    groups.Push(state.Copy)
                Case "}"c
                    If groups.Count = 0 Then Exit Do
                    state = groups.Pop()
                    If groups.Count = 0 Then Exit Do
                Case vbCr, vbLf
                    ' Line ends in RTF are only there to keep lines short.
                Case vbTab
                    textChar = vbTab
                Case "\"c
                    If i >= rtf.Length Then Exit Do
                    If rtf(i) Like "[a-zA-Z]" Then
                        ' A control word, an optional number, and one space that ends it
                        Dim wordStart As Integer = i
                        Do While i < rtf.Length AndAlso rtf(i) Like "[a-zA-Z]"
                            i += 1
                        Loop
                        Dim word As String = rtf.Substring(wordStart, i - wordStart)
                        Dim hasNumber As Boolean = False
                        Dim number As Integer = 0
                        If i < rtf.Length AndAlso rtf(i) Like "[-0-9]" Then
                            Dim numberStart As Integer = i
                            i += 1
                            Do While i < rtf.Length AndAlso rtf(i) Like "[0-9]"
                                i += 1
                            Loop
                            number = CInt(rtf.Substring(numberStart, i - numberStart))
                            hasNumber = True
                        End If
                        If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1

                        Select Case word
                            Case "fonttbl", "colortbl"
                                state.Destination = word
                            Case "info", "stylesheet", "pict"
                                state.Destination = "skip"
                            Case "ansicpg"
                                codePage = System.Text.Encoding.GetEncoding(number)
                            Case "deff"
                                defaultFont = number
                                state.FontNumber = number
                            Case "f"
                                state.FontNumber = number
                            Case "fs"
                                state.HalfPoints = number
                            Case "cf"
                                state.ColorNumber = number
                            Case "b"
                                state.Bold = Not hasNumber OrElse number <> 0
                            Case "i"
                                state.Italic = Not hasNumber OrElse number <> 0
                            Case "plain"
                                state.FontNumber = defaultFont
                                state.HalfPoints = 24
                                state.ColorNumber = 0
                                state.Bold = False
                                state.Italic = False
                            Case "red"
                                red = number
                                colorGiven = True
                            Case "green"
                                green = number
                                colorGiven = True
                            Case "blue"
                                blue = number
                                colorGiven = True
                            Case "par", "line"
                                textChar = vbLf
                            Case "tab"
                                textChar = vbTab
                            Case "uc"
                                state.UnicodeSkip = number
                            Case "u"
                                textChar = ChrW(If(number < 0, number + 65536, number))
                                ' Skip the stand-in characters written for readers without Unicode
                                For skipped As Integer = 1 To state.UnicodeSkip
                                    If i + 1 < rtf.Length AndAlso rtf(i) = "\"c AndAlso rtf(i + 1) = "'"c Then
                                        i += 4
                                    ElseIf i < rtf.Length AndAlso rtf(i) <> "\"c AndAlso rtf(i) <> "{"c AndAlso rtf(i) <> "}"c Then
                                        i += 1
                                    End If
                                Next
                        End Select
                    Else
                        ' A control symbol: a backslash and one character
                        Dim symbol As Char = rtf(i)
                        i += 1
                        Select Case symbol
                            Case "'"c
                                textChar = codePage.GetString(New Byte() {CByte(Convert.ToInt32(rtf.Substring(i, 2), 16))})
                                i += 2
                            Case "\"c, "{"c, "}"c
                                textChar = symbol
                            Case "~"c
                                textChar = ChrW(160)
                            Case "_"c
                                textChar = "-"
                            Case "*"c
                                state.Destination = "skip"
                            Case vbCr, vbLf
                                textChar = vbLf
                        End Select
                    End If
                Case Else
                    textChar = c
            End Select

            If textChar Is Nothing Then Continue Do

            Select Case state.Destination
                Case "fonttbl"
                    ' {\f0\fnil\fcharset0 Courier New;}
                    If textChar = ";" Then
                        fonts(state.FontNumber) = fontName.ToString.Trim
                        fontName.Length = 0
                    Else
                        fontName.Append(textChar)
                    End If

                Case "colortbl"
                    ' \red0\green128\blue0; and an entry with no colour is the automatic one
                    If textChar = ";" Then
                        colors.Add(If(colorGiven, "#" & red.ToString("X2") & green.ToString("X2") & blue.ToString("X2"), ""))
                        red = 0
                        green = 0
                        blue = 0
                        colorGiven = False
                    End If

                Case ""
                    If textChar = vbLf Then
                        pendingBreaks += 1
                        Continue Do
                    End If
                    Do While pendingBreaks > 0
                        body.Append(lineEnd)
                        pendingBreaks -= 1
                        column = 0
                        lastWasSpace = True
                    Loop

                    If textChar = vbTab Then
                        Do
                            body.Append("&nbsp;")
                            column += 1
                        Loop Until column Mod TabWidthInteger = 0
                        lastWasSpace = False
                    ElseIf textChar = " " Then
                        ' A browser shows a run of spaces as one, so only the first space of a
                        ' run stays plain unless every space is to be converted.
                        If allSpacesToNbsp OrElse lastWasSpace Then
                            body.Append("&nbsp;")
                            lastWasSpace = False
                        Else
                            body.Append(" ")
                            lastWasSpace = True
                        End If
                        column += 1
                    Else
                        ' Spaces and line breaks stay in whatever span is open; other text opens a
                        ' new span when its formatting differs.
                        Dim style As String = HTMLStyle(state, fonts, colors, leaveFontOut, leaveSizeOut)
                        If style <> openStyle Then
                            If openStyle <> "" Then body.Append("</span>")
                            If style <> "" Then body.Append("<span style=""" & style & """>")
                            openStyle = style
                        End If
                        body.Append(HTMLEscape(textChar))
                        column += 1
                        lastWasSpace = False
                    End If
            End Select
        Loop

        ' RTF ends the last line with a \par of its own, which the text doesn't have.
        Do While pendingBreaks > 1
            body.Append(lineEnd)
            pendingBreaks -= 1
        Loop
        If openStyle <> "" Then body.Append("</span>")

        If Not wholePage Then Return body.ToString

        Dim page As New System.Text.StringBuilder
        If fullHeader Then page.Append("<!DOCTYPE html>" & vbCrLf)
        page.Append("<html>" & vbCrLf)
        If fullHeader OrElse titleString IsNot Nothing Then
            page.Append("<head>" & vbCrLf)
            If fullHeader Then page.Append("<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"">" & vbCrLf)
            If titleString IsNot Nothing Then page.Append("<title>" & HTMLEscape(titleString) & "</title>" & vbCrLf)
            page.Append("</head>" & vbCrLf)
        End If
        page.Append("<body>" & vbCrLf)
        page.Append(body.ToString & vbCrLf)
        page.Append("</body>" & vbCrLf)
        page.Append("</html>" & vbCrLf)
        Return page.ToString
    End Function

    ''' <summary>
    ''' The CSS for text in the given formatting, e.g. "font-family:'Courier New';font-size:10pt;color:#008000;font-style:italic".
    ''' </summary>
    Private Function HTMLStyle(ByVal state As RtfGroupState, ByVal fonts As Dictionary(Of Integer, String), ByVal colors As List(Of String), ByVal leaveFontOut As Boolean, ByVal leaveSizeOut As Boolean) As String
        Dim parts As New List(Of String)
        If Not leaveFontOut AndAlso fonts.ContainsKey(state.FontNumber) Then parts.Add("font-family:'" & fonts(state.FontNumber) & "'")
        If Not leaveSizeOut Then parts.Add("font-size:" & (state.HalfPoints / 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "pt")
        If state.ColorNumber < colors.Count AndAlso colors(state.ColorNumber) <> "" Then parts.Add("color:" & colors(state.ColorNumber))
        If state.Bold Then parts.Add("font-weight:bold")
        If state.Italic Then parts.Add("font-style:italic")
        Return String.Join(";", parts)
    End Function

    ''' <summary>
    ''' Escapes the characters HTML gives a meaning to. Characters beyond ASCII are written as
    ''' numbered references, so the page shows them whatever encoding the browser assumes.
    ''' </summary>
    Private Function HTMLEscape(ByVal text As String) As String
        Dim escaped As New System.Text.StringBuilder
        For Each c As Char In text
            Select Case c
                Case "&"c
                    escaped.Append("&amp;")
                Case "<"c
                    escaped.Append("&lt;")
                Case ">"c
                    escaped.Append("&gt;")
                Case """"c
                    escaped.Append("&quot;")
                Case "'"c
                    escaped.Append("&#39;")
                Case Else
                    If AscW(c) > 127 Then
                        escaped.Append("&#" & AscW(c) & ";")
                    Else
                        escaped.Append(c)
                    End If
            End Select
        Next
        Return escaped.ToString
    End Function

End Module
