Namespace ColorRichTextBox

    ''' <summary>
    ''' Colours the KiXtart script in one rich text box: comments, commands (and labels),
    ''' functions, macros, variables, strings and operators in the g*Color colours, everything else
    ''' black in NormalRichTextFont. It listens to the box's TextChanged itself and, while ColorCode
    ''' is True, recolours the lines an edit touched. Positions are taken from the box's Text rather
    ''' than its line functions, because Mono counts wrapped lines as lines.
    ''' </summary>
    Friend Class ColorRichTextBoxObject

        ''' <summary>
        ''' The keywords in their MixedCase spelling (macros in upper case). A name marked "3:"
        ''' counts only for KiXtart 3.63, "4:" for 4.23 and 4.66, "6:" for 4.66 alone, the same way
        ''' SetupInsertMenu enables the Insert menu items.
        ''' </summary>
        Private Const CommandsString As String = "Beep,Big,Break,Call,Case,CD,Cls,Color,Cookie1,4:Debug,Del,Dim,Display,Do,4:Each," & _
            "Else,4:EndFunction,EndIf,EndSelect,Exit,FlushKB,4:For,4:Function,Get,Gets,Global,Go,GoSub,GoTo,If,4:In,6:Include," & _
            "Loop,MD,4:Move,4:Next,Play,Quit,RD,4:ReDim,Return,Run,Select,Set,SetL,SetM,SetTime,Shell,Sleep,Small,4:Step,4:To," & _
            "Until,Use,While"
        Private Const FunctionsString As String = "4:Abs,AddKey,AddPrinterConnection,AddProgramGroup,AddProgramItem,Asc,4:AScan,At," & _
            "BackupEventLog,Box,4:CDbl,Chr,4:CInt,ClearEventLog,Close,CompareFileTimes,4:CreateObject,4:CStr,DecToHex,DelKey," & _
            "DelPrinterConnection,DelProgramGroup,DelProgramItem,DelTree,DelValue,Dir,EnumGroup,4:EnumIpInfo,EnumKey," & _
            "EnumLocalGroup,EnumValue,Execute,Exist,3:ExistKey,ExpandEnvironmentVars,4:Fix,4:FormatNumber,4:FreeFileHandle," & _
            "GetCommandLine,GetDiskSpace,GetFileAttr,GetFileSize,GetFileTime,GetFileVersion,4:GetObject,4:IIf,InStr,4:InStrRev," & _
            "4:Int,4:IsDeclared,4:Join,4:KbHit,4:KeyExist,LCase,4:Left,Len,LoadHive,LoadKey,LogEvent,LogOff,LTrim,4:MemorySize," & _
            "MessageBox,3:OLECallFunc,3:OLECallProc,3:OLECreateObject,3:OLEEnumObject,3:OLEGetObject,3:OLEGetProperty," & _
            "3:OLEGetSubObject,3:OLEPutProperty,3:OLEReleaseObject,Open,ReadLine,ReadProfileString,ReadType,ReadValue," & _
            "RedirectOutput,4:Right,Rnd,4:Round,RTrim,SaveKey,SendMessage,SetConsole,SetDefaultPrinter,SetFileAttr,4:SetOption," & _
            "4:SetSystemState,4:SetTitle,SetWallpaper,ShowProgramGroup,Shutdown,4:SidToName,4:Split,SRnd,SubStr,4:Trim," & _
            "4:UBound,UCase,UnloadHive,Val,4:VarType,4:VarTypeName,WriteLine,WriteProfileString,WriteValue"
        Private Const MacrosString As String = "ADDRESS,4:BUILD,COMMENT,4:CPU,4:CRLF,4:CSD,CURDIR,DATE,DAY,DOMAIN,DOS,ERROR," & _
            "FULLNAME,HOMEDIR,HOMEDRIVE,HOMESHR,HOSTNAME,INWIN,IPADDRESS0,IPADDRESS1,IPADDRESS2,IPADDRESS3,KIX,LANROOT,LDOMAIN," & _
            "LDRIVE,LM,4:LOGONMODE,LONGHOMEDIR,LSERVER,MAXPWAGE,MDAYNO,4:MHZ,MONTH,MONTHNO,4:MSECS,6:ONWOW64,PRIMARYGROUP,PRIV," & _
            "4:PRODUCTSUITE,4:PRODUCTTYPE,PWAGE,RAS,RSERVER,SCRIPTDIR,4:SCRIPTNAME,SERROR,SID,SITE,STARTDIR,SYSLANG,4:TICKS," & _
            "TIME,6:TSSESSION,USERID,USERLANG,WDAYNO,WKSTA,WUSERID,YDAYNO,YEAR"
        'the word operators and the operator characters, coloured in gOperatorsColor
        Private Const OperatorWordsString As String = ",AND,OR,NOT,MOD,"
        Private Const OperatorsString As String = "+-*/=<>&|^~!"

        ''' <summary>
        ''' One piece of a line to colour. NewText is the keyword's converted spelling, or Nothing
        ''' when the piece is not converted.
        ''' </summary>
        Private Structure Token
            Dim Start As Integer
            Dim Length As Integer
            Dim TokenColor As Color
            Dim Italic As Boolean
            Dim NewText As String
        End Structure

        Private WithEvents mBox As RichTextBox

        ''' <summary>
        ''' While True, the lines changed by typing, pasting, dropping or replacing are coloured.
        ''' </summary>
        Friend ColorCode As Boolean

        ''' <summary>
        ''' Upper-case name to spelling, for the keywords of the compatibility version in force
        ''' when the object was made.
        ''' </summary>
        Private mCommands As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private mFunctions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private mMacros As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        'set while this object changes the box itself, so its own edits are not coloured again
        Private mIsColoring As Boolean
        'the box's length after the last change, to tell how much an edit inserted
        Private mTextLength As Integer
        'where the text handed out by InsertTextString goes; -1 when nothing is pending
        Private mInsertStart As Integer = -1
        Private mInsertLength As Integer

        Friend Sub New(ByVal box As RichTextBox)
            mBox = box
            mTextLength = box.TextLength
            AddKeywords(mCommands, CommandsString)
            AddKeywords(mFunctions, FunctionsString)
            AddKeywords(mMacros, MacrosString)
        End Sub

        ''' <summary>
        ''' Colours the whole box. Case is left as it is.
        ''' </summary>
        Friend Sub RecolorEntireText()
            ColorText(0, mBox.TextLength, False)
        End Sub

        ''' <summary>
        ''' Returns textString with its keywords' case converted as the settings say, and remembers
        ''' the selection it will replace, so the TextChanged that follows colours the inserted lines.
        ''' </summary>
        Friend Function InsertTextString(ByVal textString As String) As String
            Dim newText As New System.Text.StringBuilder(textString)
            Dim lineStart As Integer = 0
            For Each lineString As String In Split(newText.ToString, vbLf)
                For Each piece As Token In ScanLine(lineString)
                    If piece.NewText IsNot Nothing Then
                        newText.Remove(lineStart + piece.Start, piece.Length)
                        newText.Insert(lineStart + piece.Start, piece.NewText)
                    End If
                Next
                lineStart += Len(lineString) + 1
            Next
            mInsertStart = mBox.SelectionStart
            mInsertLength = newText.Length
            Return newText.ToString
        End Function

        Private Sub mBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mBox.TextChanged
            If mIsColoring Then Exit Sub
            Dim changeInteger As Integer = mBox.TextLength - mTextLength
            mTextLength = mBox.TextLength
            ' Undo, indenting and the replace dialog's delete set IsProcessingTextBoolean, and
            ' RecolorTextBox sets RecoloringBoolean; those edits are left alone.
            If ColorCode AndAlso Not IsProcessingTextBoolean AndAlso Not RecoloringBoolean Then
                Dim caretInteger As Integer = mBox.SelectionStart
                If mInsertStart >= 0 AndAlso caretInteger = mInsertStart + mInsertLength Then
                    'text from InsertTextString (template, paste, drop, replace): already converted
                    ColorText(mInsertStart, caretInteger, False)
                Else
                    'typed text: from the first character inserted (or the caret) to the caret
                    ColorText(caretInteger - Math.Max(changeInteger, 0), caretInteger, True)
                End If
            End If
            mInsertStart = -1
        End Sub

        ''' <summary>
        ''' Colours the whole lines from the one holding firstInteger to the one holding
        ''' lastInteger. With convertBoolean the keywords there also get their case converted,
        ''' except a word that ends at the caret, which the user may still be typing.
        ''' </summary>
        Private Sub ColorText(ByVal firstInteger As Integer, ByVal lastInteger As Integer, ByVal convertBoolean As Boolean)
            Dim textString As String = mBox.Text
            'an edit away from the caret (a native drop) can put the first position before 0
            firstInteger = Math.Max(firstInteger, 0)
            Dim startInteger As Integer = 0
            If firstInteger > 0 Then startInteger = textString.LastIndexOf(vbLf, firstInteger - 1) + 1
            Dim endInteger As Integer = textString.IndexOf(vbLf, lastInteger)
            If endInteger < 0 Then endInteger = textString.Length

            Dim oldStart As Integer = mBox.SelectionStart, oldLength As Integer = mBox.SelectionLength
            Dim oldProcessing As Boolean = IsProcessingTextBoolean
            Dim italicFont As New Font(NormalRichTextFont, FontStyle.Italic)
            ' Other handlers (SelectionChanged, the status timer) stand aside while the selection
            ' is moved about.
            mIsColoring = True
            IsProcessingTextBoolean = True

            'start from black in the normal font
            mBox.SelectionStart = startInteger
            mBox.SelectionLength = endInteger - startInteger
            mBox.SelectionColor = Color.Black
            mBox.SelectionFont = NormalRichTextFont

            Dim lineStart As Integer = startInteger
            For Each lineString As String In Split(textString.Substring(startInteger, endInteger - startInteger), vbLf)
                For Each piece As Token In ScanLine(lineString)
                    mBox.SelectionStart = lineStart + piece.Start
                    mBox.SelectionLength = piece.Length
                    If convertBoolean AndAlso piece.NewText IsNot Nothing AndAlso lineStart + piece.Start + piece.Length <> oldStart _
                            AndAlso String.CompareOrdinal(piece.NewText, lineString.Substring(piece.Start, piece.Length)) <> 0 Then
                        'same length, so no position moves
                        mBox.SelectedText = piece.NewText
                        mBox.SelectionStart = lineStart + piece.Start
                        mBox.SelectionLength = piece.Length
                    End If
                    mBox.SelectionColor = piece.TokenColor
                    If piece.Italic Then mBox.SelectionFont = italicFont
                Next
                lineStart += lineString.Length + 1
            Next

            'put the caret and selection back where the user had them
            mBox.SelectionStart = oldStart
            mBox.SelectionLength = oldLength
            IsProcessingTextBoolean = oldProcessing
            mIsColoring = False
        End Sub

        ''' <summary>
        ''' Splits one line (without its line feed) into the pieces that get a colour. Anything not
        ''' returned stays black.
        ''' </summary>
        Private Function ScanLine(ByVal lineString As String) As List(Of Token)
            Dim pieces As New List(Of Token)
            Dim lengthInteger As Integer = Len(lineString)
            'a line from CR LF text keeps its CR, which is left uncoloured
            If lengthInteger > 0 AndAlso lineString(lengthInteger - 1) = ControlChars.Cr Then lengthInteger -= 1
            Dim i As Integer = 0
            Dim j As Integer
            Dim wordString As String = ""
            Dim spellingString As String = ""

            'a label is a colon at the start of the line (after any indentation) and its name
            Do While i < lengthInteger AndAlso Char.IsWhiteSpace(lineString(i))
                i += 1
            Loop
            If i < lengthInteger AndAlso lineString(i) = ":"c Then
                j = EndOfWord(lineString, i + 1)
                ' GoToForm reads the colour from the name to the line feed, which under Mono
                ' includes a CR, so a name that ends the line takes the CR along.
                If j = lengthInteger Then
                    AddToken(pieces, i, Len(lineString), gCommandsColor, Nothing)
                Else
                    AddToken(pieces, i, j, gCommandsColor, Nothing)
                End If
                i = j
            End If

            Do While i < lengthInteger
                Dim c As Char = lineString(i)
                j = i + 1
                If c = ";"c Then
                    'a comment runs to the end of the line
                    j = lengthInteger
                    pieces.Add(New Token With {.Start = i, .Length = j - i, .TokenColor = gCommentsColor, .Italic = ItalicizeCommentsBoolean})
                ElseIf c = """"c OrElse c = "'"c Then
                    'a string runs to its closing quote, or to the end of the line
                    j = lineString.IndexOf(c, i + 1) + 1
                    If j = 0 Then j = lengthInteger
                    AddToken(pieces, i, j, gStringsColor, Nothing)
                ElseIf c = "$"c Then
                    j = EndOfWord(lineString, i + 1)
                    AddToken(pieces, i, j, gVariablesColor, Nothing)
                ElseIf c = "@"c Then
                    j = EndOfWord(lineString, i + 1)
                    If mMacros.TryGetValue(lineString.Substring(i + 1, j - i - 1), spellingString) Then
                        AddToken(pieces, i, j, gMacrosColor, If(ConvertMacrosBoolean, "@" & spellingString, Nothing))
                    End If
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c Then
                    j = EndOfWord(lineString, i)
                    wordString = lineString.Substring(i, j - i)
                    If mCommands.TryGetValue(wordString, spellingString) Then
                        AddToken(pieces, i, j, gCommandsColor, If(ConvertCommandsAndFunctionsBoolean, spellingString, Nothing))
                    ElseIf mFunctions.TryGetValue(wordString, spellingString) Then
                        AddToken(pieces, i, j, gFunctionsColor, If(ConvertCommandsAndFunctionsBoolean, spellingString, Nothing))
                    ElseIf InStr(OperatorWordsString, "," & UCase(wordString) & ",") > 0 Then
                        AddToken(pieces, i, j, gOperatorsColor, Nothing)
                    End If
                ElseIf OperatorsString.IndexOf(c) >= 0 Then
                    'a run of operator characters such as "<>" is one piece
                    Do While j < lengthInteger AndAlso OperatorsString.IndexOf(lineString(j)) >= 0
                        j += 1
                    Loop
                    AddToken(pieces, i, j, gOperatorsColor, Nothing)
                End If
                i = j
            Loop
            Return pieces
        End Function

        Private Shared Function EndOfWord(ByVal lineString As String, ByVal i As Integer) As Integer
            Do While i < lineString.Length AndAlso (Char.IsLetterOrDigit(lineString(i)) OrElse lineString(i) = "_"c)
                i += 1
            Loop
            Return i
        End Function

        Private Shared Sub AddToken(ByVal pieces As List(Of Token), ByVal startInteger As Integer, ByVal endInteger As Integer, ByVal tokenColor As Color, ByVal newText As String)
            Dim piece As New Token
            piece.Start = startInteger
            piece.Length = endInteger - startInteger
            piece.TokenColor = tokenColor
            piece.NewText = newText
            pieces.Add(piece)
        End Sub

        ''' <summary>
        ''' Fills list from a comma-separated name list, leaving out the names another
        ''' compatibility version marks as its own.
        ''' </summary>
        Private Shared Sub AddKeywords(ByVal list As Dictionary(Of String, String), ByVal namesString As String)
            For Each nameString As String In Split(namesString, ",")
                Select Case Left(nameString, 2)
                    Case "3:"
                        If CompatibilityVersionInteger <> 363 Then Continue For
                    Case "4:"
                        If CompatibilityVersionInteger <> 423 And CompatibilityVersionInteger <> 466 Then Continue For
                    Case "6:"
                        If CompatibilityVersionInteger <> 466 Then Continue For
                End Select
                nameString = Mid(nameString, InStr(nameString, ":") + 1)
                list(nameString) = nameString
            Next
        End Sub

    End Class

End Namespace
