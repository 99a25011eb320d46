Imports Kixtarter.ColorRichTextBox
Imports Kixtarter.GeneralFunctionsModule

''' <summary>
''' Each test builds its own box through ColoredBox and reads colours back by selecting a span, so
''' the offsets below are character positions in box.Text, with each vbCrLf counted as two
''' characters.
''' </summary>
Public Class ColorRichTextBoxTests

    ''' <summary>
    ''' Sets the globals the engine reads, puts scriptString in a new box and colours all of it.
    ''' </summary>
    Private Shared Function ColoredBox(ByVal scriptString As String, ByVal version As Integer) As RichTextBox
        ' The colour and option fields are shared globals that the colouring engine reads, so they
        ' must be set before the ColorRichTextBoxObject is built and before RecolorEntireText
        ' runs; every test resets them here.
        gCommentsColor = Color.Green
        gCommandsColor = Color.Blue
        gFunctionsColor = Color.Purple
        gMacrosColor = Color.Red
        gVariablesColor = Color.Teal
        gStringsColor = Color.Maroon
        gOperatorsColor = Color.Olive
        ItalicizeCommentsBoolean = True
        NormalRichTextFont = New Font("DejaVu Sans Mono", 10)
        ' version decides which keywords count, as the 363 and 423 cases show; the two Convert
        ' flags turn on the case changes checked in KeywordCaseIsConvertedWhenTypedAndInserted.
        CompatibilityVersionInteger = version
        ConvertMacrosBoolean = True
        ConvertCommandsAndFunctionsBoolean = True
        Dim box As New RichTextBox()
        box.WordWrap = False
        box.Text = scriptString
        ' The text is in place before the colorer is attached and ColorCode is set, so nothing is
        ' coloured until RecolorEntireText colours all of it in one pass.
        Dim colorer As New ColorRichTextBoxObject(box)
        colorer.ColorCode = True
        colorer.RecolorEntireText()
        ' The colorer is kept in Tag so a test can get it back later and call InsertTextString on
        ' the same box.
        box.Tag = colorer
        Return box
    End Function

    Private Shared Function ColorAt(ByVal box As RichTextBox, ByVal start As Integer, ByVal length As Integer) As Color
        ' Every assertion checks a colour by selecting the span and reading SelectionColor, which
        ' moves the box's own selection as a side effect.
        box.SelectionStart = start
        box.SelectionLength = length
        Return box.SelectionColor
    End Function

    <Fact>
    Public Sub OpenedScriptGetsEachKindOfTokenInItsColour()
        ' Line one is If (0,2), $x (3,2), = (6), @USERID (8,7) and "; note" (16,6); the vbCrLf
        ' takes 22 and 23, so ReadValue starts at 29, "k" with its quotes spans 39 to 41, and the
        ' comma at 42 stays black.
        Using box As RichTextBox = ColoredBox("If $x = @USERID ; note" & vbCrLf & "$s = ReadValue(""k"", ""v"")", 466)
            Assert.Equal(Color.Blue, ColorAt(box, 0, 2))
            Assert.Equal(Color.Teal, ColorAt(box, 3, 2))
            Assert.Equal(Color.Olive, ColorAt(box, 6, 1))
            Assert.Equal(Color.Red, ColorAt(box, 8, 7))
            Assert.Equal(Color.Green, ColorAt(box, 16, 6))
            Assert.Equal(Color.Purple, ColorAt(box, 29, 9))
            Assert.Equal(Color.Maroon, ColorAt(box, 39, 3))
            Assert.Equal(Color.Black, ColorAt(box, 42, 1))
            ' The RTF colour table must hold 0,0,255 and 128,0,128, the RGB values of Color.Blue
            ' and Color.Purple.
            Assert.Contains("\red0\green0\blue255;", box.Rtf)
            Assert.Contains("\red128\green0\blue128;", box.Rtf)
        End Using
    End Sub

    <Fact>
    Public Sub CommentRunsFromSemicolonToLineEndInItalics()
        ' The comment runs from the semicolon at 4 through the closing quote at 19, 16 characters,
        ' so the keyword, macro and string after it take no colour of their own; Beep starts line
        ' two at 21, just after the vbLf.
        Using box As RichTextBox = ColoredBox("Cls ; If @USERID ""x""" & vbLf & "Beep", 466)
            Assert.Equal(Color.Green, ColorAt(box, 4, 16))
            Assert.True(box.SelectionFont.Italic)
            Assert.Equal(Color.Blue, ColorAt(box, 21, 4))
            Assert.False(box.SelectionFont.Italic)
        End Using
    End Sub

    <Fact>
    Public Sub SemicolonInsideAStringIsNoComment()
        ' "a;b" spans 5 to 9, + is at 11, 'c;d' spans 13 to 17 and the real comment starts at 19,
        ' so both quote kinds hide a semicolon.
        Using box As RichTextBox = ColoredBox("$s = ""a;b"" + 'c;d' ; e", 466)
            Assert.Equal(Color.Maroon, ColorAt(box, 5, 5))
            Assert.Equal(Color.Olive, ColorAt(box, 11, 1))
            Assert.Equal(Color.Maroon, ColorAt(box, 13, 5))
            Assert.Equal(Color.Green, ColorAt(box, 19, 3))
        End Using
    End Sub

    <Fact>
    Public Sub LabelAtLineStartHasTheCommandsColourGoToLooksFor()
        ' The label's colon sits at 12, after "GoTo end", a two-character break and two spaces;
        ' the "x:y" at 24 is inside a string and so is not a label.
        Using box As RichTextBox = ColoredBox("GoTo end" & vbCrLf & "  :end" & vbCrLf & "$a = ""x:y""", 466)
            ' GoToForm selects the name after the colon up to the line feed, then the whole ":name".
            Assert.True(ColorAt(box, 13, 4).Equals(gCommandsColor))
            Assert.True(ColorAt(box, 12, 4).Equals(gCommandsColor))
            Assert.False(ColorAt(box, 24, 3).Equals(gCommandsColor))
        End Using
    End Sub

    <Fact>
    Public Sub KeywordCaseIsConvertedWhenTypedAndInserted()
        Using box As RichTextBox = ColoredBox("", 466)
            ' Setting SelectedText one character at a time runs the typing path, so if and @userid
            ' are recased as they are typed.
            For Each c As Char In "if $x = @userid ; note"
                box.SelectedText = c
            Next
            Assert.Equal("If $x = @USERID ; note", box.Text)
            Assert.Equal(Color.Blue, ColorAt(box, 0, 2))
            Assert.Equal(Color.Red, ColorAt(box, 8, 7))
            Assert.Equal(Color.Green, ColorAt(box, 16, 6))

            box.SelectionStart = box.TextLength
            box.SelectionLength = 0
            Dim colorer As ColorRichTextBoxObject = box.Tag
            ' InsertTextString returns the recased text without putting it in the box: readvalue
            ' inside quotes and the variable $if keep their case, while the function, EndIf and
            ' @CRLF are converted.
            Dim insertString As String = colorer.InsertTextString(vbLf & "$v = readvalue(""readvalue"") endif @crlf $if")
            Assert.Equal(vbLf & "$v = ReadValue(""readvalue"") EndIf @CRLF $if", insertString)
            box.SelectedText = insertString
            ' The insert begins at 22 with the vbLf, so ReadValue lands at 28 and EndIf at 51.
            Assert.Equal(Color.Purple, ColorAt(box, 28, 9))
            Assert.Equal(Color.Blue, ColorAt(box, 51, 5))
        End Using
    End Sub

    <Fact>
    Public Sub VersionOnlyKeywordsFollowTheCompatibilityVersion()
        ' Split spans 5 to 9, ExistKey 17 to 24 and @CRLF 32 to 36; under 363 only ExistKey is a
        ' function, while under 423 Split and @CRLF are coloured and ExistKey falls back to black.
        Dim scriptString As String = "$a = Split($s) + ExistKey($k) + @CRLF"
        Using box As RichTextBox = ColoredBox(scriptString, 363)
            Assert.Equal(Color.Black, ColorAt(box, 5, 5))
            Assert.Equal(Color.Purple, ColorAt(box, 17, 8))
            Assert.Equal(Color.Black, ColorAt(box, 32, 5))
        End Using
        Using box As RichTextBox = ColoredBox(scriptString, 423)
            Assert.Equal(Color.Purple, ColorAt(box, 5, 5))
            Assert.Equal(Color.Black, ColorAt(box, 17, 8))
            Assert.Equal(Color.Red, ColorAt(box, 32, 5))
        End Using
    End Sub

End Class
