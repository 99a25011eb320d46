Imports System
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Security.Permissions
Imports Kixtarter.ColorRichTextBox

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ''' <summary>
    ''' Indents every line touched by the selection by putting one tab at the start of each line. It
    ''' walks the lines with the rich edit control's EM_LINEFROMCHAR and EM_LINEINDEX messages. The
    ''' caret nudge, the per-line loop and the closing highlight call have the same shape in
    ''' Outdent, Comment and Uncomment below.
    ''' </summary>
    Private Sub IndentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndentToolStripMenuItem.Click
        Dim startLine As Integer
        ' curLine is both the loop variable and the second argument to the highlight call, so its
        ' value after the loop matters as well as its value inside it.
        Dim curLine As Integer = 0
        Dim endLine As Integer
        ' The window stays locked and IsProcessingTextBoolean stays True across all the per-line
        ' selection changes below, until both are reset after the highlight step.
        LockWindow(True)
        IsProcessingTextBoolean = True

        ' Backup is called before any edit, so it sees the text as it was before the change.
        Backup()
        
        ' startLine is read before the nudge below, so it is the line the caret was on when the
        ' command ran. It becomes the first argument of the highlight call.
        startLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)

        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
            ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - _
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
             ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ' Only SelectionStart moves here. The selection length stays 0, so the later reads
            ' still see a single line.
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' Both bounds are read after the nudge. With a caret in the middle of a line and
            ' nothing selected, SelectionStart - 1 is on the same line, so curLine equals endLine
            ' and only that one line is indented.
            curLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                .SelectionStart, 0)
            endLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                (.SelectionStart + .SelectionLength - 1), 0)
            ' The To bound is evaluated once on entry. A tab adds no line break, so line numbers
            ' stay fixed while each insertion shifts every later character index. That is why
            ' EM_LINEINDEX is queried again for each line instead of stepping a character offset.
            For curLine = curLine To endLine
                With ScriptRichTextBox
                    ' EM_LINEINDEX returns the character index of the first character of the given
                    ' line, so the tab always lands at column 0 whatever column the caret was in.
                    .SelectionStart = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEINDEX, _
                        (curLine), 0)
                    ' A zero-length selection at the line's start makes the SelectedText
                    ' assignment an insertion rather than a replacement.
                    .SelectionLength = 0
                    ' After the assignment the caret sits just past the inserted tab with nothing
                    ' selected. The next pass overwrites SelectionStart, so only the caret left by
                    ' the last pass survives the loop.
                    .SelectedText = vbTab
                End With
            Next
        End With

        HighlightTheCurrentLineinRTB(startLine, curLine)
        ' The caret now sits after the last inserted tab rather than where the user left it, and
        ' the cursor readout is refreshed from that position.
        UpdateCursorInformation()

        ' The unlock comes after the highlight and cursor updates, so those updates run inside the
        ' same locked span as the edits.
        LockWindow(False)
        IsProcessingTextBoolean = False

    End Sub
    ''' <summary>
    ''' Removes at most one leading tab or space from each line in the selection range. The range
    ''' test and the line walk follow Indent, except for the line the loop starts from.
    ''' </summary>
    Private Sub OutdentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdentToolStripMenuItem.Click
        Dim startLine As Integer
        Dim curLine As Integer
        Dim endLine As Integer
        LockWindow(True)
        IsProcessingTextBoolean = True

        Backup()

        curLine = 0
        ' Read before the nudge. It serves as the first line of the loop and as the first
        ' highlight argument.
        startLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)

        ' This is the same caret nudge as in Indent. Without it, endLine would come out one below
        ' startLine for a bare caret at a line start.
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
            ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - _
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
             ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' Only endLine is read after the nudge in this handler. There is no second read of the
            ' nudged SelectionStart's line as in Indent.
            endLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                (.SelectionStart + .SelectionLength - 1), 0)
            ' This loop starts at startLine, read before the nudge, rather than at the line of the
            ' possibly moved SelectionStart as the other three commands do.
            For curLine = startLine To endLine
                With ScriptRichTextBox
                    ' Deleting a tab or a space never removes a line break, so the line numbers in
                    ' curLine and endLine stay valid while later character indexes shift left by
                    ' one per deletion.
                    .SelectionStart = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEINDEX, _
                        (curLine), 0)
                    ' Only the first character of each line is examined, and at most one tab or
                    ' one space is removed per run. A line indented with four spaces needs four
                    ' outdents to reach column 0, and a line starting with any other character is
                    ' left unchanged.
                    .SelectionLength = 1
                    ' On an empty line the one-character selection holds that line's break. A line
                    ' break matches neither test, so outdenting never joins a line to the next
                    ' one.
                    If .SelectedText = vbTab Or .SelectedText = " " Then
                        .SelectedText = ""
                    End If

                End With
            Next

        End With

        ' As in Indent, curLine is endLine + 1 after the loop. Here startLine is also the line the
        ' loop began from.
        HighlightTheCurrentLineinRTB(startLine, curLine)
        UpdateCursorInformation()

        ' Both flags are reset in the same order as in Indent: the window first, then
        ' IsProcessingTextBoolean.
        LockWindow(False)
        IsProcessingTextBoolean = False

    End Sub
    ''' <summary>
    ''' Puts a semicolon at column 0 of each line in the selection range, using the same nudge and
    ''' EM_LINEINDEX walk as Indent. Unlike Indent and Outdent, this handler does not set or clear
    ''' IsProcessingTextBoolean.
    ''' </summary>
    Private Sub CommentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommentToolStripMenuItem.Click
        Dim curLine As Integer
        Dim startLine As Integer
        Dim endLine As Integer

        LockWindow(True)

        ' As in Indent, Backup runs after the lock and before any semicolon is added.
        Backup()
        startLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)

        ' This is the same caret nudge as in Indent. Without it, a bare caret at the start of a
        ' line would give an empty line range.
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
            ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - _
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
             ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' curLine comes from the nudged SelectionStart. For a bare caret at the start of a
            ' line, the loop therefore starts on the line the caret moved into, while startLine
            ' still names the line read before the nudge.
            curLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                .SelectionStart, 0)
            endLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                (.SelectionStart + .SelectionLength - 1), 0)
            For curLine = curLine To endLine
                With ScriptRichTextBox
                    ' Inserting one semicolon adds no line break, so the line numbers stay fixed
                    ' even though every later character index grows by one.
                    .SelectionStart = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEINDEX, _
                        (curLine), 0)
                    .SelectionLength = 0
                    ' The semicolon goes at column 0, in front of any indentation, so an indented
                    ' line becomes ";    text". Uncomment still finds it there because it skips
                    ' leading blanks first.
                    .SelectedText = ";"
                End With
            Next
        End With

        ' As in Indent, curLine is endLine + 1 here.
        HighlightTheCurrentLineinRTB(startLine, curLine)
        UpdateCursorInformation()
        LockWindow(False)
    End Sub
    ''' <summary>
    ''' Removes one semicolon from each line in the selection range, looking past any leading tabs
    ''' and spaces. It therefore undoes Comment both on lines that Comment prefixed and on lines
    ''' where the semicolon sits after indentation.
    ''' </summary>
    Private Sub UncommentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UncommentToolStripMenuItem.Click
        Dim startLine As Integer
        Dim curLine As Integer = 0
        Dim endLine As Integer

        LockWindow(True)
        Backup()

        startLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)

        ' This is the same caret nudge as in Indent. Without it, a bare caret at the start of a
        ' line would give an empty line range.
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
            ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - _
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
             ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' Read after the nudge, as in Indent, so the loop can start one line below startLine
            ' when the caret was nudged.
            curLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                .SelectionStart, 0)
            endLine = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEFROMCHAR, _
                (.SelectionStart + .SelectionLength - 1), 0)
            For curLine = curLine To endLine
                With ScriptRichTextBox
                    .SelectionStart = UnsafeNativeMethods.SendMessageLong(.Handle, UnsafeNativeMethods.EM_LINEINDEX, _
                        (curLine), 0)
                    ' A one-character selection lets SelectedText be compared with a single tab,
                    ' space or semicolon.
                    .SelectionLength = 1
                    ' Indentation before the semicolon is skipped by sliding a one-character
                    ' selection forward, and nothing is deleted, so the spaces and tabs stay in
                    ' place.
                    Do While .SelectedText = " " Or .SelectedText = vbTab
                        ' Example: for a line that is a tab, two spaces and then ";x", the
                        ' selection moves from index 0 to 1, 2 and 3 in three steps. It stops on
                        ' the semicolon, which is then removed, leaving the tab, the two spaces
                        ' and "x". On a line with only blanks, the slide stops at the line break
                        ' because it is neither a space nor a tab.
                        .SelectionStart += 1
                        .SelectionLength = 1
                    Loop
                    ' At most one semicolon is removed per line per run, so ";;text" becomes
                    ' ";text". A line whose first non-blank character is not a semicolon is
                    ' untouched.
                    If .SelectedText = ";" Then .SelectedText = ""
                End With
            Next
        End With

        ' As in Indent, curLine is endLine + 1 here.
        HighlightTheCurrentLineinRTB(startLine, curLine)
        ' The cursor readout reflects wherever the last line's semicolon check left the selection,
        ' which is somewhere on the last line of the range.
        UpdateCursorInformation()

        LockWindow(False)
    End Sub
    Private Sub RunScriptNormallyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunScriptNormallyToolStripMenuItem.Click
        ' RunScript receives 0 here and 1 from the debug handler, and the two clicks differ only
        ' in that argument.
        RunScript(0)
    End Sub
    Private Sub RunScriptInDebugModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunScriptInDebugModeToolStripMenuItem.Click
        RunScript(1)
    End Sub
    ''' <summary>
    ''' Runs the external pre-tokenize command on the saved script file. Each step, the masked
    ''' command line and the console output are recorded in myDebugInfo, the same log that
    ''' DisplayDebugToolStripMenuItem_Click shows.
    ''' </summary>
    Private Sub PretokenizeScriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PretokenizeScriptToolStripMenuItem.Click
        Dim sKixtartPath As String
        ' sUsePassword stays empty unless a password was entered. That empty value is what makes
        ' the masking step further down skip itself.
        Dim sUsePassword As String = ""
        Dim sCommandString As String = ""
        ' With DebugClearInfo off, entries from earlier commands stay in myDebugInfo and this
        ' run's lines are appended after them.
        If My.Settings.DebugClearInfo Then myDebugInfo = ""
        ' KixtartFound is called before the saved check, so it runs even when the command is then
        ' cancelled.
        sKixtartPath = KixtartFound()
        ' This entry is written before the saved check, so a cancelled run still leaves both the
        ' issued line and the cancelled line in the log.
        myDebugInfo &= "- Pre-tokenize command issued" & vbLf
        ' The external command receives CurrentFileString, a path, so edits not yet written to
        ' that file would not be tokenized. The check stops the command before anything is run or
        ' any password is asked for.
        If Not FileSaved() Then
            MsgBox("To Pre-tokenize your script it must be saved first.  Please save your file and try this option again.")
            myDebugInfo &= "- Pre-tokenized cancelled..." & vbCrLf
            Exit Sub
        End If


        ' The Checked state of this menu item, flipped by its own click handler below, is the only
        ' thing that chooses between the password form and the plain form of the command.
        If PromptForAPassworduToolStripMenuItem.Checked Then
            ' InputBox returns an empty string when the user cancels, so both cancelling and
            ' entering only blanks lead to the cancel branch below. Trim also strips leading and
            ' trailing spaces from the password itself.
            sUsePassword = Trim(InputBox("Please enter a password to use for pre-tokenizing your script.", "Enter password"))
            If Len(sUsePassword) = 0 Then
                myDebugInfo &= "- Password option enabled but no password given.  Cancelling..." & vbCrLf
                ' The handler exits after logging, before any command is built or run, so a
                ' cancelled password prompt leaves no command line in the log.
                Exit Sub
            Else
                myDebugInfo &= "- Script will be protected with a password..." & vbCrLf
                ' The command is sKixtartPath, then a closing quote, a space, the file path in its
                ' own quotes, and the switches. Example with path C:\s\a.kix and password abc:
                ' sKixtartPath followed by " "C:\s\a.kix" -u:abc -t.
                sCommandString = sKixtartPath & Chr(34) & " " & Chr(34) & CurrentFileString & Chr(34) & " -u:" & sUsePassword & " -t"
            End If
        Else
            ' Without a password the command is the same string minus the -u switch: sKixtartPath,
            ' a quote, a space, the quoted file path, then " -t".
            sCommandString = sKixtartPath & Chr(34) & " " & Chr(34) & CurrentFileString & Chr(34) & " -t"
        End If

        myDebugInfo &= "- Script is being pre-tokenized..." & vbCrLf

        ' .NET strings are immutable, so the Replace below builds a new string for the log and
        ' sCommandString is left as it is.
        Dim sLoggedCommand As String = sCommandString
        ' Only the logged copy is masked, and the unmasked sCommandString is what gets run. Replace
        ' swaps the trailing " -u:<password> -t" pair for " -u:**** -t", so the typed password
        ' does not appear in the debug log.
        If Len(sUsePassword) > 0 Then sLoggedCommand = Replace(sCommandString, " -u:" & sUsePassword & " -t", " -u:**** -t")
        ' Only the masked copy goes into the log. When a password was given, the log shows -u:****
        ' in place of the password.
        myDebugInfo &= "- Command to pass is " & sLoggedCommand & vbCrLf
        ' The concatenation converts TimeOfDay to text, so the format of the stamp follows the
        ' current culture settings.
        myDebugInfo &= "- Starting Debug at " & TimeOfDay & "." & vbCrLf

        ' The console output is appended before the end time, so the start and end stamps bracket
        ' it in the log.
        myDebugInfo &= RunCommandInConsole(sCommandString) & "- Ended pre-tokenize at " & TimeOfDay & "." & vbCrLf
    End Sub
    Private Sub RefreshGroupMembershipInfoCachefToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshGroupMembershipInfoCachefToolStripMenuItem.Click
        ' The click only flips Checked, and no other state changes here.
        RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = Not RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked
    End Sub
    Private Sub InvisibleModeiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvisibleModeiToolStripMenuItem.Click
        ' Same pattern as the group-cache item above: the click only flips the check mark.
        InvisibleModeiToolStripMenuItem.Checked = Not InvisibleModeiToolStripMenuItem.Checked
    End Sub
    ''' <summary>
    ''' Only the Checked state changes here. PretokenizeScriptToolStripMenuItem_Click reads it to
    ''' decide whether to ask for a password.
    ''' </summary>
    Private Sub PromptForAPassworduToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PromptForAPassworduToolStripMenuItem.Click
        PromptForAPassworduToolStripMenuItem.Checked = Not PromptForAPassworduToolStripMenuItem.Checked
    End Sub
    Private Sub DisplayDebugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayDebugToolStripMenuItem.Click
        ' The placeholder is written into myDebugInfo itself. The next logged command therefore
        ' appends after it, unless DebugClearInfo clears the log first.
        If myDebugInfo = "" Then myDebugInfo = "No Info Recorded Yet"
        ' MsgBox shows the whole accumulated log at once, so every entry written since the last
        ' clear appears in the same box.
        MsgBox(myDebugInfo)

    End Sub
    Private Sub LargeTextBIGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeTextBIGToolStripMenuItem.Click
        ' Assigning SelectedText replaces the current selection with the template, or inserts it
        ' at the caret when nothing is selected. The template text first passes through
        ' mColorRTB.InsertTextString, and trailing spaces in the template are part of what is
        ' inserted.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BIG ")
    End Sub
    ''' <summary>
    ''' Same pattern as the BIG template: the template is passed through InsertTextString and the
    ''' result replaces the selection. These template handlers make no Backup or LockWindow call,
    ''' unlike the four line commands above.
    ''' </summary>
    Private Sub ClearScreenCLSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearScreenCLSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLS ")
    End Sub
    Private Sub ChangeTextColorCOLORToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTextColorCOLORToolStripMenuItem.Click
        ' The template is a single line with no quotes. The parenthesised plus signs and the slash
        ' are literal text for the user to overwrite.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COLOR forgroundcolor(+)/backgroundcolor(+)")
    End Sub
    Private Sub SmallTextSMALLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmallTextSMALLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SMALL ")
    End Sub
    Private Sub ChangeDirectoryCDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeDirectoryCDToolStripMenuItem.Click
        ' A Chr(34) on each side makes the placeholder a quoted string, so the inserted text is CD
        ' "directory".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CD " & Chr(34) & "directory" & Chr(34))
    End Sub
    Private Sub CopyAFileCOPYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAFileCOPYToolStripMenuItem.Click
        ' Two quoted placeholders separated by one space, giving COPY "source" "destination". The
        ' MOVE template below has the same shape.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COPY " & Chr(34) & "source" & Chr(34) & " " & Chr(34) & "destination" & Chr(34))
    End Sub
    Private Sub DeleteAFileDELToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAFileDELToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DEL " & Chr(34) & "filename" & Chr(34))
    End Sub
    Private Sub MakeADirectoryMDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeADirectoryMDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MD " & Chr(34) & "directory" & Chr(34))
    End Sub
    Private Sub MoveAFileMOVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveAFileMOVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MOVE " & Chr(34) & "source" & Chr(34) & " " & Chr(34) & "destination" & Chr(34))
    End Sub
    Private Sub RemoveADirectoryRDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveADirectoryRDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RD " & Chr(34) & "directory" & Chr(34))
    End Sub
    Private Sub ChangeDriveGOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeDriveGOToolStripMenuItem.Click
        ' The square brackets around GO are literal characters in the template. Nothing in the
        ' code treats them as an option marker.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("[GO] driveletter:")
    End Sub
    Private Sub GetACharacterFromTheKeyboardGETToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetACharacterFromTheKeyboardGETToolStripMenuItem.Click
        ' Variable placeholders in these templates start with a dollar sign and are followed by a
        ' trailing space. GETS, DIM, GLOBAL and REDIM follow the same pattern.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GET $variablename ")
    End Sub
    Private Sub GetALineOfCharactersGETSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetALineOfCharactersGETSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETS $variablename ")
    End Sub
    Private Sub FlushKeyboardBufferFLUSHKBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlushKeyboardBufferFLUSHKBToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FLUSHKB ")
    End Sub
    Private Sub DeclareAVariableDIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeclareAVariableDIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DIM $variablename ")
    End Sub
    Private Sub DeclareAGlobalVariableGLOBALToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeclareAGlobalVariableGLOBALToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GLOBAL $variablename ")
    End Sub
    Private Sub RedimensionAVariableREDIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedimensionAVariableREDIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("REDIM $variablename ")
    End Sub
    Private Sub AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Click
        ' The vertical bar in ON|OFF is inserted as typed. The user keeps one word and deletes the
        ' other.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BREAK ON|OFF ")
    End Sub
    Private Sub EnableOrDisableDebugModeDEBUGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableOrDisableDebugModeDEBUGToolStripMenuItem.Click
        ' Here ON|OFF is wrapped in quotes with Chr(34), unlike in the BREAK template.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DEBUG " & Chr(34) & "ON|OFF" & Chr(34))
    End Sub
    Private Sub DoUntilLoopDOUNTILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoUntilLoopDOUNTILToolStripMenuItem.Click
        ' Unlike the other loop templates, this one stays on a single line with no line breaks.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DO this UNTIL that = something")
    End Sub
    Private Sub RunAnotherScriptCALLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunAnotherScriptCALLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CALL " & Chr(34) & "scriptname" & Chr(34))
    End Sub
    Private Sub ExitTheCurrentScriptEXITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitTheCurrentScriptEXITToolStripMenuItem.Click
        ' No trailing space follows the placeholder here, unlike templates such as BEEP or RETURN.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXIT optionalvalue")
    End Sub
    Private Sub ExecuteASubprocedureGOSUBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecuteASubprocedureGOSUBToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GOSUB label")
    End Sub
    Private Sub ForEachLoopFOREACHNEXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForEachLoopFOREACHNEXTToolStripMenuItem.Click
        ' Multi-line templates put vbCrLf between lines and indent the body with five spaces, not
        ' a tab, so Outdent needs five runs to remove that indent.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FOR EACH $element IN group" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "NEXT ")
    End Sub
    Private Sub ForNextLoopFORNEXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForNextLoopFORNEXTToolStripMenuItem.Click
        ' Three lines with one body line indented by five spaces. The square brackets around STEP
        ' step are literal text.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FOR $counter = start TO end [STEP step]" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "NEXT ")
    End Sub
    Private Sub FunctionProcedureFUNCTIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionProcedureFUNCTIONToolStripMenuItem.Click
        ' Four lines: the header, two body lines each indented by five spaces, and ENDFUNCTION
        ' followed by a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FUNCTION name [(argument1, argument2]" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "     name = expression" & vbCrLf & _
                                                       "ENDFUNCTION ")
    End Sub
    Private Sub JumpToASubprocedureGOTOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JumpToASubprocedureGOTOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GOTO label")
    End Sub
    Private Sub ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Click
        ' Five lines with two indented body lines. The ELSE line has a trailing space before its
        ' line break, and that space is inserted too.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("IF this" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "ELSE " & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "ENDIF ")
    End Sub
    Private Sub IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INCLUDE " & Chr(34) & "scriptfile" & Chr(34))
    End Sub
    Private Sub ReturnToCallingStatementRETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnToCallingStatementRETURNToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RETURN ")
    End Sub
    Private Sub HaltScriptExecutionSLEEPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaltScriptExecutionSLEEPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SLEEP numberofseconds")
    End Sub
    Private Sub SelectStatementSELECTCASEENDSELECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Click
        ' Six lines with two CASE branches. The first body line is "     run this " with a space
        ' inside and one at the end, while the second body line is "     runthis".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SELECT" & vbCrLf & _
                                                       "CASE thisistrue" & vbCrLf & _
                                                       "     run this " & vbCrLf & _
                                                       "CASE thisistrue" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "ENDSELECT ")
    End Sub
    Private Sub DoWhileLoopWHILELOOPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoWhileLoopWHILELOOPToolStripMenuItem.Click
        ' Three lines, the same layout as the FOR templates: header, one indented body line, then
        ' LOOP and a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WHILE expression" & vbCrLf & _
                                                       "     runthis" & vbCrLf & _
                                                       "LOOP ")
    End Sub
    Private Sub ExitKiXtartQUITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitKiXtartQUITToolStripMenuItem.Click
        ' Inserted with no trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("QUIT")
    End Sub

    Private Sub ForCurrentUserSETToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForCurrentUserSETToolStripMenuItem.Click
        ' SET, SETL and SETM differ only in the keyword. Each wraps "variable=string" in quotes
        ' made with Chr(34).
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SET " & Chr(34) & "variable=string" & Chr(34))
    End Sub
    Private Sub ForKiXtartScriptSETLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForKiXtartScriptSETLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETL " & Chr(34) & "variable=string" & Chr(34))
    End Sub
    Private Sub ForLocalComputerSETMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForLocalComputerSETMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETM " & Chr(34) & "variable=string" & Chr(34))
    End Sub
    Private Sub CreateCookieCOOKIE1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateCookieCOOKIE1ToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COOKIE1 ")
    End Sub
    Private Sub DisplayAFileDISPLAYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayAFileDISPLAYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DISPLAY " & Chr(34) & "filename" & Chr(34))
    End Sub
    Private Sub RunACommandAndContinueRUNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunACommandAndContinueRUNToolStripMenuItem.Click
        ' RUN and SHELL differ only in the keyword. Both take one quoted placeholder.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RUN " & Chr(34) & "command" & Chr(34))
    End Sub
    Private Sub RunACommandAndWaitSHELLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunACommandAndWaitSHELLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHELL " & Chr(34) & "command" & Chr(34))
    End Sub
    Private Sub PlayMusicPLAYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayMusicPLAYToolStripMenuItem.Click
        ' The placeholder carries a file extension inside its quotes, giving PLAY "filename.wav".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("PLAY " & Chr(34) & "filename.wav" & Chr(34))
    End Sub
    Private Sub SynchronizeSystemClockSETTIMEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SynchronizeSystemClockSETTIMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETTIME " & Chr(34) & "source" & Chr(34))
    End Sub

    Private Sub ConnectToShareUSEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToShareUSEToolStripMenuItem.Click
        ' The pieces join to USE driveletter:"\\server\share".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("USE driveletter:" & Chr(34) & "\\server" & "\" & "share" & Chr(34))
    End Sub

    Private Sub SystemBeepBEEPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemBeepBEEPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BEEP ")
    End Sub
    Private Sub CallFunctionOLECALLFUNCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallFunctionOLECALLFUNCToolStripMenuItem.Click
        ' A doubled quote inside a VB string literal is one quote character, so this inserts
        ' OLECALLFUNC(objecthandle,"methodname",...). Chr(34) in the other handlers produces the
        ' same character.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECALLFUNC(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub CallProcedureOLECALLPROCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallProcedureOLECALLPROCToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECALLPROC(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub CreateObjectOLECREATEOBJECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateObjectOLECREATEOBJECTToolStripMenuItem.Click
        ' One argument written with doubled quotes, so the inserted text is
        ' OLECREATEOBJECT("serverclassname") followed by a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECREATEOBJECT(""serverclassname"") ")
    End Sub
    Private Sub EnumerateObjectOLEENUMOBJECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Click
        ' Neither handle is quoted, and the template ends with a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEENUMOBJECT(objecthandle, enumerationhandle) ")
    End Sub
    Private Sub GetObjectOLEGETOBJECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetObjectOLEGETOBJECTToolStripMenuItem.Click
        ' mode is left unquoted while the two names are quoted, and unlike the other OLE templates
        ' there is no trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETOBJECT(mode,""objectname"",""classname"")")
    End Sub
    Private Sub GetPropertyOLEGETPROPERTYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetPropertyOLEGETPROPERTYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETPROPERTY(objecthandle,""propertyname"") ")
    End Sub
    Private Sub GetSubObjectOLEGETSUBOBJECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETSUBOBJECT(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub PutPropertyOLEPUTPROPERTYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PutPropertyOLEPUTPROPERTYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEPUTPROPERTY(objecthandle,""propertyname"",""value"") ")
    End Sub
    Private Sub ReleaseObjectOLERELEASEOBJECTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLERELEASEOBJECT(objecthandle) ")
    End Sub
    Private Sub AddKeyADDKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddKeyADDKEYToolStripMenuItem.Click
        ' The registry templates from here through WRITEVALUE write string arguments with doubled
        ' quotes and have no trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDKEY(""subkey"")")
    End Sub
    Private Sub SaveKeySAVEKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveKeySAVEKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SAVEKEY(""subkey"",""filename"")")
    End Sub
    Private Sub DeleteKeyDELKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteKeyDELKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELKEY(""subkey"")")
    End Sub
    Private Sub DeleteValueDELVALUEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteValueDELVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELVALUE(""subkey"",""entry"")")
    End Sub
    Private Sub DeleteKeyAndSubkeysDELTREEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELTREE(""subkey"")")
    End Sub
    Private Sub EnumerateKeyENUMKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnumerateKeyENUMKEYToolStripMenuItem.Click
        ' index is left unquoted, as it is in the ENUMVALUE template below.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMKEY(""subkey"",index)")
    End Sub
    Private Sub GetKeyNameENUMVALUEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetKeyNameENUMVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMVALUE(""subkey"",index)")
    End Sub
    Private Sub CheckIfKeyExistsEXISTKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckIfKeyExistsEXISTKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXISTKEY(""subkey"")")
    End Sub
    Private Sub CheckIfKeyExistsKEYEXISTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckIfKeyExistsKEYEXISTToolStripMenuItem.Click
        ' Same shape as the EXISTKEY template above. Only the function name differs.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("KEYEXIST(""subkey"")")
    End Sub
    Private Sub LoadHiveLOADHIVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadHiveLOADHIVEToolStripMenuItem.Click
        ' LOADHIVE and UNLOADHIVE use "key" as the placeholder, where the other registry templates
        ' use "subkey".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOADHIVE(""key"",""filename"")")
    End Sub
    Private Sub UnloadHiveUNLOADHIVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnloadHiveUNLOADHIVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UNLOADHIVE(""key"")")
    End Sub
    Private Sub LoadKeyLOADKEYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadKeyLOADKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOADKEY(""subkey"",""filename"")")
    End Sub
    Private Sub ReadTypeREADTYPEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadTypeREADTYPEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READTYPE(""subkey"",""entry"")")
    End Sub
    Private Sub ReadValueREADVALUEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadValueREADVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READVALUE(""subkey"",""entry"")")
    End Sub
    Private Sub WriteValueWRITEVALUEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteValueWRITEVALUEToolStripMenuItem.Click
        ' Four quoted arguments, the last being "data type" with a space inside the quotes.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITEVALUE(""subkey"",""entry"",""expression"",""data type"")")
    End Sub
    Private Sub AnExpressionToDoubleCDBLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExpressionToDoubleCDBLToolStripMenuItem.Click
        ' The conversion templates from here down to INT each end with a trailing space after the
        ' closing parenthesis.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CDBL(expression) ")
    End Sub
    Private Sub AnExpressionToIntegerCINTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExpressionToIntegerCINTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CINT(expression) ")
    End Sub
    Private Sub AnExpressionToStringCSTRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExpressionToStringCSTRToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CSTR(expression) ")
    End Sub
    Private Sub AStringToLowercaseLCASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AStringToLowercaseLCASEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LCASE(""string"") ")
    End Sub
    Private Sub AStringToUppercaseUCASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AStringToUppercaseUCASEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UCASE(""string"") ")
    End Sub
    Private Sub ADecimalToHexadecimalDECTOHEXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Click
        ' The placeholder Decimal value is unquoted and contains a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DECTOHEX(Decimal value) ")
    End Sub
    Private Sub AFractionToIntegerRoundedUpFIXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AFractionToIntegerRoundedUpFIXToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FIX(expression) ")
    End Sub
    Private Sub AFractionToIntegerRoundedDownINTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AFractionToIntegerRoundedDownINTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INT(expression) ")
    End Sub
    Private Sub SplitAStringIntoAArraySPLITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitAStringIntoAArraySPLITToolStripMenuItem.Click
        ' count is unquoted, and the template has no trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SPLIT(""string"",""delimiter"",count)")
    End Sub
    Private Sub ASCIICodeOfACharacterASCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASCIICodeOfACharacterASCToolStripMenuItem.Click
        ' character is unquoted, and no trailing space follows.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ASC(character)")
    End Sub
    Private Sub JoinStringsInArrayJOINToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JoinStringsInArrayJOINToolStripMenuItem.Click
        ' array and count are unquoted, delimiter is quoted, and the template ends with a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("JOIN(array,""delimiter"",count) ")
    End Sub
    Private Sub LengthOfAStringLENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LengthOfAStringLENToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LEN(""string"") ")
    End Sub
    Private Sub CharactersFromLeftOfStringLEFTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharactersFromLeftOfStringLEFTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LEFT(""string"",length) ")
    End Sub
    Private Sub CharactersFromRightOfStringRIGHTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharactersFromRightOfStringRIGHTToolStripMenuItem.Click
        ' Same shape as the LEFT template: a quoted "string", an unquoted length and a trailing
        ' space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RIGHT(""string"",length) ")
    End Sub


End Class
