Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " String "

    ''' <summary>
    ''' All template handlers below follow this pattern. Assigning SelectedText replaces the
    ''' selection, or inserts at the caret when nothing is selected, and leaves the caret after
    ''' the new text. Doubled quotes are VB escapes, so this inserts LTRIM("string") followed by
    ''' one space. Some templates end with a space and some do not, and the caret position
    ''' afterwards follows that.
    ''' </summary>
    Private Sub StripLeadingSpacesFromStringLTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Click
        ' The template is a fixed literal and never reads the current selection, so a selected
        ' word such as a variable name is overwritten rather than wrapped, and has to be typed
        ' again inside the parentheses. None of the template handlers call Backup themselves; only
        ' the three Popups handlers do.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LTRIM(""string"") ")
    End Sub

    ''' <summary>
    ''' Same layout as the LTRIM template: one quoted placeholder and a trailing space. Only the
    ''' keyword differs.
    ''' </summary>
    Private Sub StripTrailingSpacesFromStringRTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RTRIM(""string"") ")
    End Sub

    ''' <summary>
    ''' This is the third trim template. Like the other two it ends with a space, so the caret lands
    ''' one column past the closing parenthesis, ready for the next token.
    ''' </summary>
    Private Sub StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("TRIM(""string"") ")
    End Sub

    ''' <summary>
    ''' One quoted placeholder and a trailing space, the same layout as the three trim templates,
    ''' although the keyword here is VAL.
    ''' </summary>
    Private Sub ValueOfAStringVALToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValueOfAStringVALToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VAL(""string"") ")
    End Sub

    ''' <summary>
    ''' The handler name and the inserted keyword both read SUBSTR. Of the three arguments, only the
    ''' first is quoted.
    ''' </summary>
    Private Sub GetPartOfAStringSUBSTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetPartOfAStringSUBSTRToolStripMenuItem.Click
        ' start and length are inserted literally as placeholder words; nothing here fills
        ' them in. The result is SUBSTR("string",start,length) followed by a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SUBSTR(""string"",start,length) ")
    End Sub

    ''' <summary>
    ''' Both placeholders are quoted. To replace one, select just the word inside the quotes to keep
    ''' them, or select across the quotes to drop them.
    ''' </summary>
    Private Sub FindAStringINSTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindAStringINSTRToolStripMenuItem.Click
        ' This template has no trailing space, so the caret ends right after the closing
        ' parenthesis. Argument order is "string1" then "string2".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INSTR(""string1"",""string2"")")
    End Sub

    ''' <summary>
    ''' The keyword differs from the INSTR template only by the REV suffix. The argument layout is
    ''' otherwise the same.
    ''' </summary>
    Private Sub FindAStringInReverseINSTRREVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindAStringInReverseINSTRREVToolStripMenuItem.Click
        ' Same argument order as INSTR above, and also without a trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INSTRREV(""string1"",""string2"")")
    End Sub

#End Region

#Region " Number "

    ''' <summary>
    ''' The placeholder expression is unquoted, so whatever replaces it goes into the script as code
    ''' and not as a string literal.
    ''' </summary>
    Private Sub AbsoluteValueOfANumberABSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbsoluteValueOfANumberABSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ABS(expression) ")
    End Sub

    ''' <summary>
    ''' Two unquoted placeholders separated by a comma with no space, then one space after the
    ''' closing parenthesis.
    ''' </summary>
    Private Sub RoundANumberToXDecimalPlacesROUNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ROUND(expression,decimalplaces) ")
    End Sub

    ''' <summary>
    ''' A single unquoted placeholder named range. Nothing in this handler chooses or checks a value
    ''' for it.
    ''' </summary>
    Private Sub ReturnARandomNumberRNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnARandomNumberRNDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RND(range) ")
    End Sub

    ''' <summary>
    ''' Mirrors the RND template, with seed in place of range, and is also followed by one space.
    ''' </summary>
    Private Sub ReturnASeededRandomNumberSRNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnASeededRandomNumberSRNDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SRND(seed) ")
    End Sub

    ''' <summary>
    ''' This is the longest template in the Number region. With its trailing space the caret ends
    ''' past the parenthesis, so reaching the first placeholder means moving back across all five
    ''' arguments.
    ''' </summary>
    Private Sub FormatANumberFORMATNUMBERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormatANumberFORMATNUMBERToolStripMenuItem.Click
        ' Five placeholders in a fixed order: expression, decimalplaces, leadingdigit,
        ' parentheses, group. All are unquoted.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FORMATNUMBER(expression,decimalplaces,leadingdigit,parentheses,group) ")
    End Sub

#End Region

    ''' <summary>
    ''' This handler sits between the Number and Search an array regions, outside any region, but it
    ''' follows the same one-line insert pattern as its neighbours.
    ''' </summary>
    Private Sub InsertASpecialCharacterCHRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsertASpecialCharacterCHRToolStripMenuItem.Click
        ' The placeholder contains a space and goes in as the two words character code.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CHR(character code) ")
    End Sub

#Region " Search an array "

    ''' <summary>
    ''' The word start appears here as it does in the SUBSTR template, but here it is the third of
    ''' four arguments, after array and expression.
    ''' </summary>
    Private Sub SearchAnArrayForAnExpressionASCANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchAnArrayForAnExpressionASCANToolStripMenuItem.Click
        ' Inserts four unquoted placeholders; array comes first and expression second.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ASCAN(array,expression,start,length) ")
    End Sub

#End Region

#Region " Variable "

    ''' <summary>
    ''' Two unquoted placeholders, array then dimension, with the same trailing space as the Number
    ''' templates.
    ''' </summary>
    Private Sub GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UBOUND(array,dimension) ")
    End Sub

    ''' <summary>
    ''' The placeholder carries a $ prefix, unlike the bare variable placeholder in the ISDECLARED
    ''' template further down.
    ''' </summary>
    Private Sub GetNumericTypeOfVariableVARTYPEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VARTYPE($variable) ")
    End Sub

    ''' <summary>
    ''' Identical to the VARTYPE template apart from the keyword, including the $variable
    ''' placeholder and the trailing space.
    ''' </summary>
    Private Sub GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VARTYPENAME($variable) ")
    End Sub

#End Region

#Region " Window "

    ''' <summary>
    ''' Like many of the templates that follow, this one stops at the closing parenthesis with no
    ''' space, so the caret sits directly after it and the next character typed touches the
    ''' parenthesis.
    ''' </summary>
    Private Sub MoveCursorToACertainPositionATToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveCursorToACertainPositionATToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("AT(row,column)")
    End Sub

    ''' <summary>
    ''' Five arguments. The four coordinate names use underscores, so each is one word, unlike the
    ''' space-separated placeholders in the program group templates further down.
    ''' </summary>
    Private Sub DrawABoxBOXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DrawABoxBOXToolStripMenuItem.Click
        ' The four coordinates come first, top left row and column and then bottom right row
        ' and column. Only linestyle is quoted.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BOX(top_left_row,top_left_column,bottom_right_row,bottom_right_column,""linestyle"")")
    End Sub

#End Region

#Region " File "

    ''' <summary>
    ''' filehandle and mode are unquoted and filename is quoted, giving
    ''' OPEN(filehandle,"filename",mode) with no trailing space.
    ''' </summary>
    Private Sub OpenAFileOPENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenAFileOPENToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OPEN(filehandle,""filename"",mode)")
    End Sub

    ''' <summary>
    ''' Uses the same unquoted filehandle placeholder as OPEN, READLINE and WRITELINE, so the word
    ''' is the same across all four file-handle templates.
    ''' </summary>
    Private Sub CloseAFileCLOSEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAFileCLOSEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLOSE(filehandle)")
    End Sub

#End Region

#Region " Script "

    ''' <summary>
    ''' Inserted with no trailing space, so the caret stops right after the closing parenthesis.
    ''' </summary>
    Private Sub ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Click
        ' The placeholder script code is inserted without quotes and contains a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXECUTE(script code)")
    End Sub

    ''' <summary>
    ''' Only the keyword and empty parentheses are inserted, so the text is complete as soon as the
    ''' click finishes.
    ''' </summary>
    Private Sub CheckForKeyboardInputKBHITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForKeyboardInputKBHITToolStripMenuItem.Click
        ' The empty parentheses are part of the template; there is nothing to fill in.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("KBHIT()")
    End Sub

    ''' <summary>
    ''' Here the placeholder is variable without the $ prefix that the VARTYPE and VARTYPENAME
    ''' templates use.
    ''' </summary>
    Private Sub CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ISDECLARED(variable)")
    End Sub

    ''' <summary>
    ''' Only message and title are quoted. style and time-out go in as unquoted placeholders, and
    ''' time-out keeps its hyphen.
    ''' </summary>
    Private Sub DisplayAMessageBoxMESSAGEBOXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Click
        ' Inserts MESSAGEBOX("message","title",style, time-out), including the space after the
        ' last comma. The Popups section builds a filled-in message box through a dialog
        ' instead.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MESSAGEBOX(""message"",""title"",style, time-out)")
    End Sub

    ''' <summary>
    ''' A quoted filename followed by an unquoted overwrite placeholder, with no trailing space.
    ''' </summary>
    Private Sub RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("REDIRECTOUTPUT(""filename"",overwrite)")
    End Sub

    ''' <summary>
    ''' A single quoted placeholder, mode. The caret ends just after the closing parenthesis.
    ''' </summary>
    Private Sub ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETCONSOLE(""mode"")")
    End Sub

    ''' <summary>
    ''' Both option and value are quoted placeholders, in that order.
    ''' </summary>
    Private Sub SetKiXtartOptionsSETOPTIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Click
        ' The text written into the script is SETOPTION, whatever the handler name says.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETOPTION(""option"",""value"")")
    End Sub

    ''' <summary>
    ''' A single quoted title placeholder with no trailing space.
    ''' </summary>
    Private Sub SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETTITLE(""title"")")
    End Sub

#End Region

#Region " Disk "

    ''' <summary>
    ''' Two quoted placeholders, file1 then file2, in the same layout as the INSTR template, which
    ''' also has no trailing space.
    ''' </summary>
    Private Sub CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COMPAREFILETIMES(""file1"",""file2"")")
    End Sub

    ''' <summary>
    ''' The handler name and the inserted keyword both read DIR. The second argument is the only
    ''' unquoted one.
    ''' </summary>
    Private Sub GetListOfFilesInADirectoryDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetListOfFilesInADirectoryDIRToolStripMenuItem.Click
        ' path is quoted and index is not, so the result is DIR("path",index).
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DIR(""path"",index)")
    End Sub

    ''' <summary>
    ''' One quoted filename. EXIST and the four single-argument GETFILE templates below differ only
    ''' in their keyword.
    ''' </summary>
    Private Sub CheckIfAFileExistsEXISTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckIfAFileExistsEXISTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXIST(""filename"")")
    End Sub

    ''' <summary>
    ''' Empty parentheses, like KBHIT, so there is no placeholder to replace after the insert.
    ''' </summary>
    Private Sub ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FREEFILEHANDLE()")
    End Sub

    ''' <summary>
    ''' The placeholder drive is quoted. Selecting only the word keeps the quotes when it is
    ''' replaced.
    ''' </summary>
    Private Sub DiskSpaceAvailableGETDISKSPACEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETDISKSPACE(""drive"")")
    End Sub

    ''' <summary>
    ''' One quoted filename and no trailing space, the same form as EXIST.
    ''' </summary>
    Private Sub AttributesOfAFileGETFILEATTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttributesOfAFileGETFILEATTRToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILEATTR(""filename"")")
    End Sub

    ''' <summary>
    ''' Adds an unquoted attributes placeholder after the quoted filename that GETFILEATTR uses on
    ''' its own.
    ''' </summary>
    Private Sub SetAttributesOnAFileSETFILEATTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETFILEATTR(""filename"",attributes)")
    End Sub

    ''' <summary>
    ''' Same single-argument form as GETFILEATTR, with only the keyword changed.
    ''' </summary>
    Private Sub SizeOfAFileGETFILESIZEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SizeOfAFileGETFILESIZEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILESIZE(""filename"")")
    End Sub

    ''' <summary>
    ''' Same single-argument form as GETFILEATTR, with only the keyword changed.
    ''' </summary>
    Private Sub DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILETIME(""filename"")")
    End Sub

    ''' <summary>
    ''' The last of the single-argument file templates. Its literal matches GETFILESIZE and
    ''' GETFILETIME apart from the keyword.
    ''' </summary>
    Private Sub VersionOfAFileGETFILEVERSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfAFileGETFILEVERSIONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILEVERSION(""filename"")")
    End Sub

#End Region

    ''' <summary>
    ''' This file line handler sits after the Disk region and outside any region. The template takes
    ''' one unquoted filehandle.
    ''' </summary>
    Private Sub ReadALineFromAFileREADLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadALineFromAFileREADLINEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READLINE(filehandle)")
    End Sub

    ''' <summary>
    ''' filehandle is unquoted and linetowrite is quoted, in that order, with no trailing space.
    ''' </summary>
    Private Sub WriteALineToAFileWRITELINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteALineToAFileWRITELINEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITELINE(filehandle,""linetowrite"")")
    End Sub

    ''' <summary>
    ''' Three quoted placeholders in the order filename, section, key.
    ''' </summary>
    Private Sub ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READPROFILESTRING(""filename"",""section"",""key"")")
    End Sub

    ''' <summary>
    ''' Extends the READPROFILESTRING layout with a fourth quoted placeholder, string, placed after
    ''' key.
    ''' </summary>
    Private Sub WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITEPROFILESTRING(""filename"",""section"",""key"",""string"")")
    End Sub

    ''' <summary>
    ''' The quoted placeholder printer name contains a space, and the template ends with one space
    ''' after the parenthesis.
    ''' </summary>
    Private Sub AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPRINTERCONNECTION(""printer name"") ")
    End Sub

    ''' <summary>
    ''' Same quoted printer name placeholder and trailing space as ADDPRINTERCONNECTION.
    ''' </summary>
    Private Sub RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPRINTERCONNECTION(""printer name"") ")
    End Sub

    ''' <summary>
    ''' The third printer template, with the same layout as the add and remove templates just above.
    ''' </summary>
    Private Sub SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETDEFAULTPRINTER(""printer name"") ")
    End Sub

    ''' <summary>
    ''' The quoted group name has its space inside the quotes, while the unquoted flag placeholder
    ''' has its spaces in bare script text.
    ''' </summary>
    Private Sub AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Click
        ' common group flag is an unquoted placeholder containing spaces.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPROGRAMGROUP(""group name"",common group flag)")
    End Sub

    ''' <summary>
    ''' Same two placeholders as ADDPROGRAMGROUP, also without a trailing space.
    ''' </summary>
    Private Sub RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPROGRAMGROUP(""group name"",common group flag)")
    End Sub

    ''' <summary>
    ''' Ends at the closing parenthesis with no trailing space, like the other two program group
    ''' templates.
    ''' </summary>
    Private Sub DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Click
        ' Three arguments: the quoted group name, then show command and common group flag as
        ' unquoted placeholders.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHOWPROGRAMGROUP(""group name"",show command,common group flag)")
    End Sub

    ''' <summary>
    ''' This is the longest template in the file. The caret is left after the closing parenthesis,
    ''' so editing the arguments starts from the end.
    ''' </summary>
    Private Sub AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Click
        ' Eight arguments in a fixed order. Command line, name, icon path and default
        ' directory are quoted. Icon index, minimize, replace and run in own space go in
        ' unquoted, spaces included.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPROGRAMITEM(""command line"",""name"",""icon path"",icon index,""default directory"",minimize,replace,run in own space)")
    End Sub

    ''' <summary>
    ''' A single quoted item name, followed by one space after the parenthesis.
    ''' </summary>
    Private Sub DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPROGRAMITEM(""item name"") ")
    End Sub

    ''' <summary>
    ''' Two unquoted placeholders, mode and force, with no trailing space.
    ''' </summary>
    Private Sub ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETSYSTEMSTATE(mode,force)")
    End Sub

    ''' <summary>
    ''' The quoted wallpaper name comes first and the unquoted mode second, followed by a trailing
    ''' space.
    ''' </summary>
    Private Sub SetWallpaperSETWALLPAPERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetWallpaperSETWALLPAPERToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETWALLPAPER(""wallpaper name"",mode) ")
    End Sub

    ''' <summary>
    ''' One unquoted force placeholder, the same word used as the second argument of the
    ''' SETSYSTEMSTATE template.
    ''' </summary>
    Private Sub LogoffUserLOGOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoffUserLOGOFFToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOGOFF(force)")
    End Sub

    ''' <summary>
    ''' Five arguments. force appears again as an unquoted placeholder, here in fourth place.
    ''' </summary>
    Private Sub ShutdownComputerSHUTDOWNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShutdownComputerSHUTDOWNToolStripMenuItem.Click
        ' Only computer and message are quoted; wait, force and options are unquoted
        ' placeholders.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHUTDOWN(""computer"",""message"",wait,force,options)")
    End Sub

    ''' <summary>
    ''' Two quoted placeholders, eventlog then backupfile, with no trailing space.
    ''' </summary>
    Private Sub BackupEventLogBACKUPEVENTLOGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BACKUPEVENTLOG(""eventlog"",""backupfile"")")
    End Sub

    ''' <summary>
    ''' Takes only the first placeholder of the BACKUPEVENTLOG template, still quoted.
    ''' </summary>
    Private Sub ClearEventLogCLEAREVENTLOGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearEventLogCLEAREVENTLOGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLEAREVENTLOG(""eventlog"")")
    End Sub

    ''' <summary>
    ''' ID is the only placeholder in this template written in capitals; it goes in exactly as typed
    ''' here.
    ''' </summary>
    Private Sub LogAEventLOGEVENTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogAEventLOGEVENTToolStripMenuItem.Click
        ' All five placeholders, including message, are inserted unquoted.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOGEVENT(type,ID,message,target,source)")
    End Sub

    ''' <summary>
    ''' The quoted placeholder is a single string whose two words are joined by a dot.
    ''' </summary>
    Private Sub CreateObjectCREATEOBJECTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateObjectCREATEOBJECTToolStripMenuItem.Click
        ' There are no parentheses here. The quoted name follows the keyword after a space:
        ' CREATEOBJECT "serverclassname.typename".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CREATEOBJECT ""serverclassname.typename""")
    End Sub

    ''' <summary>
    ''' Ends at the closing quote with no trailing space, the same as CREATEOBJECT.
    ''' </summary>
    Private Sub GetObjectGETOBJECTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetObjectGETOBJECTToolStripMenuItem.Click
        ' Same form as CREATEOBJECT above, with no parentheses: GETOBJECT "objectname".
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETOBJECT ""objectname""")
    End Sub

    ''' <summary>
    ''' Ends with a space after the parenthesis, so the caret is not left touching the placeholder
    ''' text.
    ''' </summary>
    Private Sub GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Click
        ' The text 0 or 1 is inserted literally as the argument, and one of the two values has
        ' to be chosen in the script.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETCOMMANDLINE(0 or 1) ")
    End Sub

    ''' <summary>
    ''' Three unquoted placeholders and a trailing space.
    ''' </summary>
    Private Sub ImmediateIFIIFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImmediateIFIIFToolStripMenuItem.Click
        ' The separator is a comma followed by a space, unlike most other templates in this
        ' file.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("IIF(expression, returnvalue1, returnvalue2) ")
    End Sub

#Region " Misc "

    ''' <summary>
    ''' A single unquoted type placeholder and a trailing space.
    ''' </summary>
    Private Sub AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MEMORYSIZE(type) ")
    End Sub

    ''' <summary>
    ''' The placeholder Index starts with a capital letter, unlike index in the DIR and ENUMIPINFO
    ''' templates; the text goes in with that casing.
    ''' </summary>
    Private Sub ListGroupsUserBelongsToENUMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMGROUP(Index) ")
    End Sub

    ''' <summary>
    ''' No trailing space here, unlike the neighbouring ENUMGROUP and ENUMIPINFO templates.
    ''' </summary>
    Private Sub ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Click
        ' Index is unquoted and source is quoted, giving ENUMLOCALGROUP(Index,"source").
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMLOCALGROUP(Index,""source"")")
    End Sub

    ''' <summary>
    ''' Two unquoted placeholders, index and type, followed by a space.
    ''' </summary>
    Private Sub ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMIPINFO(index,type) ")
    End Sub

    ''' <summary>
    ''' One quoted placeholder named string, followed by a trailing space.
    ''' </summary>
    Private Sub ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXPANDENVIRONMENTVARS(""string"") ")
    End Sub

    ''' <summary>
    ''' Two quoted placeholders, recipient then message, with no trailing space.
    ''' </summary>
    Private Sub SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SENDMESSAGE(""recipient"",""message"")")
    End Sub

    ''' <summary>
    ''' A single quoted sid placeholder. The template ends at the closing parenthesis.
    ''' </summary>
    Private Sub TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SIDTONAME(""sid"")")
    End Sub

#End Region

#Region " Macros "

    ''' <summary>
    ''' Each macro template inserts the name with its @ prefix and one trailing space, so text
    ''' typed next is kept apart from the macro name.
    ''' </summary>
    Private Sub CurrentDirectoryCURDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentDirectoryCURDIRToolStripMenuItem.Click
        ' Macro templates have no parentheses or placeholders, so nothing needs filling in after a
        ' click. Because the caret ends after the space, two clicks in a row such as @DATE then
        ' @TIME produce "@DATE @TIME " in one line.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CURDIR ")
    End Sub

    Private Sub HomeDirectoryHOMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HomeDirectoryHOMEToolStripMenuItem.Click
        ' Like every macro handler, this inserts a constant, and the selection is replaced and not
        ' read.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMEDIR ")
    End Sub

    Private Sub DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMEDRIVE ")
    End Sub

    Private Sub ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerAndShareNameOfHomeDirectorySHAREToolStripMenuItem.Click
        ' The text inserted is @HOMESHR as written in this literal. Menu captions do not affect
        ' what goes into the script.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMESHR ")
    End Sub

    Private Sub LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LongNameOfHomeDirectoryLONGHOMENAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LONGHOMEDIR ")
    End Sub

    Private Sub LogonDomainLDOMAINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogonDomainLDOMAINToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LDOMAIN ")
    End Sub

    Private Sub DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Click
        ' The same one-token insert; any selected text is replaced by @LDRIVE and its trailing
        ' space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LDRIVE ")
    End Sub

    Private Sub LogonServerLSERVERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogonServerLSERVERToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LSERVER ")
    End Sub

    Private Sub CurrentPasswordAgePWAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentPasswordAgePWAGEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PWAGE ")
    End Sub

    Private Sub MaximumPasswordAgeMAXPWAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MAXPWAGE ")
    End Sub

    Private Sub CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TSSESSION ")
    End Sub

    Private Sub CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem.Click
        ' The inserted text is the literal @ONWOW64, followed by one space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ONWOW64 ")
    End Sub

    Private Sub LastReturnCodeERRORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LastReturnCodeERRORToolStripMenuItem.Click
        ' @ERROR is inserted as plain text; nothing here evaluates or checks it.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ERROR ")
    End Sub

    Private Sub DescriptionOfLastErrorSERRORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DescriptionOfLastErrorSERRORToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SERROR ")
    End Sub

    Private Sub DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryWhereKiXtartStartedKIXSTARTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@STARTDIR ")
    End Sub

    Private Sub VersionOfKiXtartKIXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfKiXtartKIXToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@KIX ")
    End Sub

    Private Sub KXRPCServerBeingUsedRSERVERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KXRPCServerBeingUsedRSERVERToolStripMenuItem.Click
        ' Same pattern: the macro name, the @ prefix and one trailing space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@RSERVER ")
    End Sub

    Private Sub DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SCRIPTDIR ")
    End Sub

    Private Sub NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SCRIPTNAME ")
    End Sub

    Private Sub IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LOGONMODE ")
    End Sub

    Private Sub AddressOfTheNetworkAdapterADDRESSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ADDRESS ")
    End Sub

    ''' <summary>
    ''' The existing note applies: the x is inserted as part of the name.
    ''' </summary>
    Private Sub IPAddressIPADDRESSxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IPAddressIPADDRESSxToolStripMenuItem.Click
        ' The trailing x is part of the inserted text, giving @IPADDRESSx followed by a space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@IPADDRESSx ")
    End Sub

    Private Sub TCPIPHostNameHOSTNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TCPIPHostNameHOSTNAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOSTNAME ")
    End Sub

    Private Sub ComputerNameWKSTAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComputerNameWKSTAToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WKSTA ")
    End Sub

    Private Sub CPUNameCPUToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CPUNameCPUToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CPU ")
    End Sub

    Private Sub CPUSpeedMHZToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CPUSpeedMHZToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MHZ ")
    End Sub

    Private Sub CSDInformationCSDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSDInformationCSDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CSD ")
    End Sub

    Private Sub DomainComputerBelongsToDOMAINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DomainComputerBelongsToDOMAINToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DOMAIN ")
    End Sub

    Private Sub DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LANROOT ")
    End Sub

    Private Sub VersionOfNetworkSoftwareLMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfNetworkSoftwareLMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LM ")
    End Sub

    Private Sub WindowsNTVersionDOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsNTVersionDOSToolStripMenuItem.Click
        ' A constant insert with a trailing space, like each macro in this region.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DOS ")
    End Sub

    Private Sub OperatingSystemINWINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OperatingSystemINWINToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@INWIN ")
    End Sub

    Private Sub OSBuildNumberBUILDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSBuildNumberBUILDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@BUILD ")
    End Sub

    Private Sub OSSuitePRODUCTSUITEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSSuitePRODUCTSUITEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRODUCTSUITE ")
    End Sub

    Private Sub OSTypePRODUCTTYPEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSTypePRODUCTTYPEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRODUCTTYPE ")
    End Sub

    Private Sub OSLanguageSYSLANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSLanguageSYSLANGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SYSLANG ")
    End Sub

    Private Sub NameOfSiteInWhichSystemResidesSITEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SITE ")
    End Sub

    Private Sub CurrentTimeTIMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentTimeTIMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TIME ")
    End Sub

    Private Sub CurrentDateDATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentDateDATEToolStripMenuItem.Click
        ' Inserts @DATE followed by a space. Picking @TIME next gives "@DATE @TIME ", with the
        ' caret after the second space.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DATE ")
    End Sub

    Private Sub CurrentYearYEARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentYearYEARToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@YEAR ")
    End Sub

    Private Sub CurrentMillisecondsMSECSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentMillisecondsMSECSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MSECS ")
    End Sub

    Private Sub DayOfTheWeekDAYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayOfTheWeekDAYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DAY ")
    End Sub

    Private Sub DayOfTheMonthMDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayOfTheMonthMDAYNOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MDAYNO ")
    End Sub

    Private Sub DaysSinceSundayWDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaysSinceSundayWDAYNOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WDAYNO ")
    End Sub

    Private Sub DaysSinceJanuary1stYDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaysSinceJanuary1stYDAYNOToolStripMenuItem.Click
        ' Same one-token pattern as the other date macros in this group.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@YDAYNO ")
    End Sub

    Private Sub NameOfTheMonthMONTHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfTheMonthMONTHToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MONTH ")
    End Sub

    Private Sub MonthsSinceJanuaryMONTHNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MonthsSinceJanuaryMONTHNOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MONTHNO ")
    End Sub

    Private Sub MillisecondsSinceSystemStartedTICKSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TICKS ")
    End Sub

    Private Sub FullNameFULLNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullNameFULLNAMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@FULLNAME ")
    End Sub

    Private Sub SelectedLanguageUSERLANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectedLanguageUSERLANGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@USERLANG ")
    End Sub

    Private Sub SecurityIDSIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SecurityIDSIDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SID ")
    End Sub

    Private Sub WindowsUserIDWUSERIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsUserIDWUSERIDToolStripMenuItem.Click
        ' The inserted literal is @WUSERID, distinct from @USERID two handlers below.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WUSERID ")
    End Sub

    Private Sub WindowsNTUserIDUSERIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsNTUserIDUSERIDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@USERID ")
    End Sub

    Private Sub PrimaryGroupPRIMARYGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrimaryGroupPRIMARYGROUPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRIMARYGROUP ")
    End Sub

    Private Sub PrivilegeLevelPRIVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrivilegeLevelPRIVToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRIV ")
    End Sub

    Private Sub CommentCOMMENTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CommentCOMMENTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@COMMENT ")
    End Sub

    Private Sub CarriageReturnAndLineFeedCRLFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CarriageReturnAndLineFeedCRLFToolStripMenuItem.Click
        ' @CRLF is inserted as the literal macro text, with no line break added to the editor.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CRLF ")
    End Sub

    Private Sub NumberOfActiveRASConnectionsRASToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumberOfActiveRASConnectionsRASToolStripMenuItem.Click
        ' The last macro template. It keeps the same trailing-space form as the rest of the
        ' region.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@RAS ")
    End Sub

#End Region

#Region " Popups "

    ''' <summary>
    ''' Opens the message box builder modally and inserts the text it built. Only CancelClicked
    ''' decides whether anything is inserted; the DialogResult returned by ShowDialog is not
    ''' looked at.
    ''' </summary>
    Private Sub MessageBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MessageBoxToolStripMenuItem.Click
        ' A new builder is created on every click, so no instance from an earlier click is reused.
        Dim tInsertMessageBox As New InsertMessageBoxForm

        ' ShowDialog blocks here until the dialog closes. Passing Me makes this form its
        ' owner, so the editor cannot be used while the dialog is open and the selection stays
        ' where it was for the insert below.
        tInsertMessageBox.ShowDialog(Me)

        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so
        ' CancelClicked and TextToInsert can still be read after ShowDialog returns.
        If tInsertMessageBox.CancelClicked = False Then
            ' Replaces the current selection with the built snippet, or inserts it at the
            ' caret when nothing is selected.
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(tInsertMessageBox.TextToInsert)
            ' Runs only for an accepted dialog, and only after the insert, so the backup is
            ' taken with the snippet already in the editor. A cancelled dialog leaves both the
            ' editor and the backup untouched.
            Backup()
        End If

        ' Dispose is needed because a form shown with ShowDialog is hidden, not disposed, on
        ' close. It runs on both the cancel and the accept paths.
        tInsertMessageBox.Dispose()
        ' Clears the local reference after Dispose, so the disposed form is not reached through it
        ' for the rest of the method.
        tInsertMessageBox = Nothing
    End Sub

    ''' <summary>
    ''' Same flow as MessageBoxToolStripMenuItem_Click, using the drive mapping builder. The
    ''' snippet is inserted first and the backup follows, and only when CancelClicked is False.
    ''' </summary>
    Private Sub DriveMappingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DriveMappingToolStripMenuItem.Click
        ' Created fresh on each click, the same as the message box builder.
        Dim tInsertDriveMapping As New InsertDriveMappingForm

        ' Blocks until the builder closes. The returned DialogResult is dropped, and the outcome
        ' is judged from CancelClicked below.
        tInsertDriveMapping.ShowDialog(Me)

        ' When CancelClicked is True, nothing is inserted and no backup runs.
        If tInsertDriveMapping.CancelClicked = False Then
            ' TextToInsert is read only after ShowDialog has returned and only on the accepted
            ' path. The snippet replaces any selected text.
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(tInsertDriveMapping.TextToInsert)
            ' Stays after the insert for the same reason as in the message box handler: the
            ' backup then sees the new snippet.
            Backup()
        End If

        ' Disposed on both paths, after TextToInsert has already been read when the dialog was
        ' accepted.
        tInsertDriveMapping.Dispose()
        ' Drops the local reference once the form is disposed.
        tInsertDriveMapping = Nothing
    End Sub

    ''' <summary>
    ''' Same flow as the other two popups, using InsertLogonDialogForm. Insert first, then
    ''' backup, and both only when the dialog was not cancelled.
    ''' </summary>
    Private Sub LoginBannerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginBannerToolStripMenuItem.Click
        ' Created fresh on each click, the same as the other two builders, so no earlier instance
        ' is reused.
        Dim tInsertLogonDialog As New InsertLogonDialogForm

        ' This form is the owner, so the editor stays blocked and its selection unchanged until
        ' the dialog closes.
        tInsertLogonDialog.ShowDialog(Me)

        ' When CancelClicked is True, the editor is left exactly as it was.
        If tInsertLogonDialog.CancelClicked = False Then
            ' A cancelled dialog's TextToInsert is never read. Only the accepted path reaches this
            ' assignment.
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(tInsertLogonDialog.TextToInsert)
            ' Kept after the insert so the backup includes the banner snippet.
            Backup()
        End If

        ' Disposal comes after the insert and Backup, so the form's properties are no longer
        ' needed at this point.
        tInsertLogonDialog.Dispose()
        ' Drops the local reference to the disposed form.
        tInsertLogonDialog = Nothing
    End Sub

#End Region

End Class
