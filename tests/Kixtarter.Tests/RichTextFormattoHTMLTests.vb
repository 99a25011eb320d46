''' <summary>
''' Checks RTF-to-HTML conversion in two ways: by calling ConvertRTFtoHTML directly on RTF from a
''' live RichTextBox or on hand-written RichEdit strings, and by clicking MainForm's export and copy
''' menu items. The options string chains switches such as -FF, -FS, +CR and +T='…', and each test
''' shows what one switch adds or removes. StripSpans strips the style tags so that a text check
''' ignores styling. One test changes a shared setting and puts it back in Finally, and that order
''' must be kept.
''' </summary>
Public Class RichTextFormattoHTMLTests

    ' RTF as the editor's RichTextBox writes it for a small coloured script:
    ' a green italic comment, a red bold variable in another font and size, a blue keyword.
    Private Shared Function ScriptBox() As RichTextBox
        Dim box As New RichTextBox()
        ' Reading Handle creates the native control before the text and the per-range formatting
        ' are applied.
        Dim h = box.Handle
        box.Font = New Font("Courier New", 10)
        ' The offsets used below come from this text: "; comment" is 0–8, the line feed is 9, the
        ' tab is 10, "$x" is 11–12 and "If" is 18–19.
        box.Text = "; comment" & vbLf & vbTab & "$x = 1" & vbLf & "If"
        Colour(box, 0, 9, Color.Green, New Font("Courier New", 10, FontStyle.Italic))
        Colour(box, 11, 2, Color.Red, New Font("Arial", 12, FontStyle.Bold))
        ' Passing the box's own font changes only the colour of "If", so its span has no bold or
        ' italic.
        Colour(box, 18, 2, Color.Blue, box.Font)
        Return box
    End Function

    Private Shared Sub Colour(ByVal box As RichTextBox, ByVal start As Integer, ByVal length As Integer, ByVal colour As Color, ByVal font As Font)
        box.Select(start, length)
        box.SelectionColor = colour
        box.SelectionFont = font
    End Sub

    Private Shared Function Convert(ByVal rtf As String, ByVal options As String) As String
        Return Kixtarter.RichTextFormattoHTMLModule.ConvertRTFtoHTML(rtf, options)
    End Function

    <Fact>
    Public Sub Job10ExportWebPageWritesAPageWithTheScriptsLines()
        ' A Guid in "N" form gives each run its own export file, so runs never collide.
        Dim file = Path.Combine(Path.GetTempPath(), "export-" & Guid.NewGuid().ToString("N") & ".html")
        Dim form = StartWithScript("; comment" & vbLf & "$x = 1")
        Try
            ' The answer is set up before PerformClick, because that click shows the save dialog
            ' inside the same call.
            WhenDialogOpens(Sub(f) AnswerFileDialog(f, file))
            form.WebPagehtmhtmlToolStripMenuItem.PerformClick()
            Dim page = System.IO.File.ReadAllText(file)
            Assert.StartsWith("<", page)
            Assert.Contains("<html>", page)
            ' With the spans stripped, only the text and the <br> after each line are left to
            ' compare.
            Assert.Contains("; comment<br>", StripSpans(page))
            Assert.Contains("$x = 1", StripSpans(page))
        Finally
            CloseMainForm(form)
            System.IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub Job15CopyAsHTMLPutsTheSelectionOnTheClipboard()
        Dim form = StartWithScript("$a = 1" & vbLf & "$x = 2")
        Try
            ' "$a = 1" spans 0–5 and the line feed is at 6, so (7, 6) selects exactly "$x = 2".
            form.ScriptRichTextBox.Select(7, 6)
            form.StraightHTMLToolStripMenuItem.PerformClick()
            Assert.StartsWith("<span style=", Clipboard.GetText())
            Assert.Equal("$x = 2", StripSpans(Clipboard.GetText()))
            ' Each menu item puts the same selection on the clipboard again in another form:
            ' wrapped in a white single-cell table, or as plain text with no markup.
            form.SingleCelledTableToolStripMenuItem.PerformClick()
            Assert.StartsWith("<TABLE BGCOLOR='FFFFFF'><TR><TD><span", Clipboard.GetText())
            form.PlainTextToolStripMenuItem.PerformClick()
            Assert.Equal("$x = 2", Clipboard.GetText())
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ColoursBoldItalicFontsAndSizesAreKept()
        Using box = ScriptBox()
            ' Empty options keep every style property: family, size, colour and weight or italic.
            Dim html = Convert(box.Rtf, "")

            ' Mono names the font it really uses for Courier New and Arial.
            Dim monoFont = box.Font.FontFamily.Name
            Assert.Contains("<span style=""font-family:'" & monoFont & "';font-size:10pt;color:#008000;font-style:italic"">; comment<br>", html)
            Dim arialFont = New Font("Arial", 12).FontFamily.Name
            Assert.Contains("<span style=""font-family:'" & arialFont & "';font-size:12pt;color:#FF0000;font-weight:bold"">$x", html)
            Assert.Contains("color:#0000FF"">If</span>", html)
        End Using

        ' Windows' RichEdit starts the colour table with the automatic colour, which gets no colour.
        Dim richEdit = "{\rtf1\ansi\ansicpg1252\deff0\nouicompat\deflang1033{\fonttbl{\f0\fnil\fcharset0 Courier New;}}" & vbCrLf &
            "{\colortbl ;\red0\green128\blue0;}" & vbCrLf &
            "{\*\generator Riched20 10.0.19041}\viewkind4\uc1 " & vbCrLf &
            "\pard\cf1\i\f0\fs20\lang9 ; c\cf0\i0\par" & vbCrLf & "\tab x\par" & vbCrLf & "}" & vbCrLf & ChrW(0)
        ' A style change takes effect only at the next text character. The break and the four
        ' &nbsp; from the tab stay inside the green span, which closes just before "x". \cf1 means
        ' green because entry 0 is the automatic colour.
        Assert.Equal("<span style=""color:#008000;font-style:italic"">; c<br>&nbsp;&nbsp;&nbsp;&nbsp;</span>x", Convert(richEdit, "-FF-FS"))
    End Sub

    <Fact>
    Public Sub SpecialAndNonASCIICharactersAreEscaped()
        Using box As New RichTextBox()
            box.Text = "If $a<>""x"" & 'é'"
            ' Markup characters become named entities, and the apostrophe and é become decimal
            ' references (&#39;, &#233;).
            Assert.Equal("If $a&lt;&gt;&quot;x&quot; &amp; &#39;&#233;&#39;", StripSpans(Convert(box.Rtf, "")))
        End Using

        ' RichEdit writes characters outside the code page as \uN with a stand-in to skip.
        Assert.Equal("&#8364;1 {\}", Convert("{\rtf1\ansi{\fonttbl{\f0 Arial;}}\uc1\u8364?1 \{\\\}\par}", "-FF-FS"))
    End Sub

    <Fact>
    Public Sub DefaultFontOptionsLeaveNameAndSizeOut()
        Using box = ScriptBox()
            ' -FF drops only font-family, and -FS drops only font-size. Together they leave just
            ' colour and style.
            Dim noName = Convert(box.Rtf, "-FF")
            Assert.DoesNotContain("font-family", noName)
            Assert.Contains("font-size:10pt", noName)

            Dim noSize = Convert(box.Rtf, "-FS")
            Assert.Contains("font-family", noSize)
            Assert.DoesNotContain("font-size", noSize)

            Assert.Contains("<span style=""color:#008000;font-style:italic"">", Convert(box.Rtf, "-FF-FS"))
        End Using
    End Sub

    <Fact>
    Public Sub FullHeaderWithTitle()
        Using box = ScriptBox()
            ' The apostrophe inside the single-quoted title does not end it, and the whole title
            ' is then HTML-escaped.
            Dim page = Convert(box.Rtf, "-FF-FS+G+H+T='KiXtart Script: Bob's <test> Converted to HTML'")

            ' With these options the output starts with a doctype, a utf-8 meta tag and the
            ' escaped title, and the first span comes right after <body>.
            Assert.StartsWith("<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf & "<head>" & vbCrLf &
                "<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"">" & vbCrLf &
                "<title>KiXtart Script: Bob&#39;s &lt;test&gt; Converted to HTML</title>" & vbCrLf &
                "</head>" & vbCrLf & "<body>" & vbCrLf & "<span", page)
        End Using
    End Sub

    <Fact>
    Public Sub CarriageReturnAfterEachLine()
        Using box As New RichTextBox()
            box.Text = "a" & vbLf & vbLf & "b"
            ' +CR adds a CRLF after every <br>, so the empty middle line becomes a <br> on its own
            ' line.
            Assert.Equal("a<br>" & vbCrLf & "<br>" & vbCrLf & "b", StripSpans(Convert(box.Rtf, "+CR")))
            Assert.Equal("a<br><br>b", StripSpans(Convert(box.Rtf, "")))
        End Using
    End Sub

    <Fact>
    Public Sub ForceConversionOfSpacesToNonBreakingSpaces()
        ' The setting is shared process-wide, so its value is saved here and restored in Finally
        ' for later tests.
        Dim saved = Kixtarter.My.MySettings.Default.ForceConversionOfSpacesInHTML
        Try
            Using box As New RichTextBox()
                box.Text = " a b  c"
                ' " a b  c" has a leading space, one single interior space and a double space, so
                ' both settings can be checked.
                Kixtarter.My.MySettings.Default.ForceConversionOfSpacesInHTML = False
                ' Only spaces a browser would drop become &nbsp;
                Assert.Equal("&nbsp;a b &nbsp;c", StripSpans(Convert(box.Rtf, "")))
                ' With forcing on, all four spaces become &nbsp;, including the single one between
                ' a and b.
                Kixtarter.My.MySettings.Default.ForceConversionOfSpacesInHTML = True
                Assert.Equal("&nbsp;a&nbsp;b&nbsp;&nbsp;c", StripSpans(Convert(box.Rtf, "")))
            End Using
        Finally
            Kixtarter.My.MySettings.Default.ForceConversionOfSpacesInHTML = saved
        End Try
    End Sub

    Private Shared Function StripSpans(ByVal html As String) As String
        ' This matches opening and closing span tags with any attributes, and leaves <br> and the
        ' text alone.
        Return System.Text.RegularExpressions.Regex.Replace(html, "</?span[^>]*>", "")
    End Function

End Class
