' Runs the script editor's file life cycle: closing and clearing the document, saving it, running
' it with the KiXtart interpreter, and keeping a disk-backed undo history. Menus, toolbar buttons
' and the context menu are kept in step with the editor state. The shared flags
' DocumentChangedBoolean and CurrentFileString link these steps. FileSave clears the changed flag
' only when a save succeeds, and CloseFile and RunScript read that flag to decide what to do.
' Backup, ClearUndo and UpdateUndoRedo keep the undo arrays, their counters and the Undo and Redo
' controls consistent with each other.
Imports System.IO
Imports Kixtarter.ColorRichTextBox
Imports System.ComponentModel


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has the same signature as SetStatusBarValue, so that method can pass itself to Invoke when
    ''' it is called from a thread that does not own the status strip.
    ''' </summary>
    Public Delegate Sub SetStatusBarStatusCallback(ByVal text As String, ByVal panel As Integer)

    'Needed for the close on x event
    Private Function CloseFile() As Boolean
        ' Returns False when the user cancels, or when a save is cancelled or fails. Every other
        ' path clears the editor and returns True. With AutoSaveOnOpen set, changes are saved
        ' without asking.
        If DocumentChangedBoolean Then
            ' SaveToolStripMenuItem_Click returns nothing, so DocumentChangedBoolean is read after
            ' it instead. FileSave clears that flag only when the write succeeds, so a flag still
            ' set here means the save did not happen.
            If My.Settings.AutoSaveOnOpen Then
                SaveToolStripMenuItem_Click(Me, New System.EventArgs)
                If DocumentChangedBoolean Then Return False
            Else
                Select Case MsgBox("You have made changes to the current document.  Would you like to save the document?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information, "Save Changes?")
                    Case MsgBoxResult.Yes
                        SaveToolStripMenuItem_Click(Me, New System.EventArgs)
                        If DocumentChangedBoolean Then Return False
                    Case MsgBoxResult.Cancel
                        Return False
                End Select
            End If
        End If
        ' The return value is set before the reset so that every path reaching this point reports
        ' success. The steps below put the form back into its empty, disabled state.
        CloseFile = True
        ' Colour coding is switched off before the text is cleared, so the colouriser does not
        ' process the removal of the old text.
        mColorRTB.ColorCode = False
        myDebugInfo = ""
        With ScriptRichTextBox
            .Text = ""
            .Enabled = False
            .BackColor = Me.BackColor
        End With
        DocumentChangedBoolean = False
        CurrentFileString = ""
        Me.Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber
        Call UpdateCaption()
        StatusStriponFormMain.Items.Item(0).Text = ""
        StatusStriponFormMain.Items.Item(5).Text = ""
        ' Deletes the temporary snapshot files from the closed document so that Undo cannot bring
        ' its text back into the empty editor.
        Call ClearUndo()
        LineColumnToolStripLabel.Text = "Ln 0, Col 0"
        ScriptRichTextBox.SelectionLength = 0
        ScriptRichTextBox.SelectionStart = 0

        ' The Activated handler is called directly so that menu enabling is recalculated for the
        ' now-disabled editor.
        MainForm_Activated(Me, New System.EventArgs) 'This is used to update the menu

    End Function

    Private Sub SetupCutCopyPaste()

        ' Returns without changing any item while a bulk text operation is in progress.
        If IsProcessingTextBoolean Then Return

        ' Copy depends only on whether something is selected. Cut and Clear copy its state below,
        ' so all three switch on and off together.
        If ScriptRichTextBox.SelectionLength > 0 Then
            CopyToolStripMenuItem.Enabled = True
            CopyAsToolStripMenuItem.Enabled = True
        Else
            CopyToolStripMenuItem.Enabled = False
            CopyAsToolStripMenuItem.Enabled = False
        End If

        CutToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ClearToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled

        If ScriptRichTextBox.Enabled Then
            ' Paste is offered only when the editor is enabled and the clipboard holds text. Mono
            ' gives no data object at all for an empty clipboard, so ask for text directly.
            PasteToolStripMenuItem.Enabled = Clipboard.ContainsText()
        Else
            PasteToolStripMenuItem.Enabled = False
        End If

        ' Toolbar slots 4, 5, 6 and 8 are addressed by position and take the states of Cut, Copy,
        ' Paste and Find. Reordering the toolbar would link these buttons to the wrong commands.
        ToolbarOnMainForm.Items(4).Enabled = CutToolStripMenuItem.Enabled
        ToolbarOnMainForm.Items(5).Enabled = CopyToolStripMenuItem.Enabled
        ToolbarOnMainForm.Items(6).Enabled = PasteToolStripMenuItem.Enabled
        ToolbarOnMainForm.Items(8).Enabled = FindToolStripMenuItem.Enabled

        ' The context menu mirrors the main menu, so the two menus always agree after this call.
        ContextMenuCopyToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCopyAsToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCutToolStripMenuItem.Enabled = CutToolStripMenuItem.Enabled
        ContextMenuPasteToolStripMenuItem.Enabled = PasteToolStripMenuItem.Enabled

    End Sub


    ''' <summary>
    ''' Writes the editor content as plain text, so any colouring is not stored in the file.
    ''' </summary>
    Private Sub FileSave(ByRef filepath As String)
        'saves to a file
        'remember to reset any document changed ONLY if you are not passing a temp file
        Try
            Me.ScriptRichTextBox.SaveFile(filepath, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            MsgBox("I was unable to save the file due to the following reason: " & ex.Message, MsgBoxStyle.Information, "Unable to save!")
            ' When the write fails, the changed flag, the caption and the undo history are all
            ' left as they were. Callers such as CloseFile detect the failure because
            ' DocumentChangedBoolean is still True.
            Exit Sub
        End Try
        DocumentChangedBoolean = False
        ' GetFileInfo(...).Name keeps only the file name. For example, a path ending in
        ' \scripts\logon.kix gives "logon.kix" for both the caption and status panel 0.
        Me.Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  " & My.Computer.FileSystem.GetFileInfo(filepath).Name
        StatusStriponFormMain.Items.Item(0).Text = My.Computer.FileSystem.GetFileInfo(filepath).Name
        StatusStriponFormMain.Items.Item(5).Text = "Editing Existing File"
        ' The undo history is discarded on every successful save, so Undo cannot step back past
        ' the saved version.
        Call ClearUndo()
    End Sub

    ''' <summary>
    ''' A runmode of 1 adds the -d switch, and any other value runs without it. KixtartFound returns
    ''' the interpreter path, or the text "Cancelled!" when its location dialog was dismissed.
    ''' </summary>
    Private Sub RunScript(ByVal runmode As Short)
        Dim kixloc As String
        Dim myCommand As String = ""
        Dim myTempFile As String = ""
        Dim CmdPara As String

        kixloc = KixtartFound()

        ' The debug log is either started fresh or appended to, depending on the DebugClearInfo
        ' setting. Each step below adds one line to it.
        If My.Settings.DebugClearInfo Then myDebugInfo = ""
        myDebugInfo &= "- Run command issued" & vbLf

        If My.Computer.FileSystem.FileExists(kixloc) Then

            ' Unsaved edits are run from a new temporary file only when the temp-file setting is
            ' on. Otherwise the script file on disk is run, so the unsaved text in the editor is
            ' not executed.
            If DocumentChangedBoolean Then
                If My.Settings.DebugUseTempFiles Then
                    myDebugInfo &= "- Using a temporary file instead of script file" & ControlChars.NewLine
                    myTempFile = My.Computer.FileSystem.GetTempFileName
                    ScriptRichTextBox.SaveFile(myTempFile, RichTextBoxStreamType.PlainText)
                    ' The pieces are joined as the interpreter path, a closing quote, a space, an
                    ' opening quote, and then the script path. The outer quotes are not added
                    ' here.
                    myCommand = kixloc & Chr(34) & " " & Chr(34) & myTempFile
                    ' The temporary file's name is stored in the settings before it is run.
                    My.Settings.DebugLastTempFileName = myTempFile
                Else
                    ' With no saved file and no temporary file there is nothing to pass to the
                    ' interpreter, so the run stops after telling the user and logging why.
                    If CurrentFileString = "" Then
                        MsgBox("KiXtart needs a file to run on but you have not saved the current file or enbled to use of temp files for KiXtart to execute.  Either save the current file or turn on the temp file option in the settings menu.", MsgBoxStyle.OkOnly, "No File!")
                        myDebugInfo &= "- No file to debug!  The file needs to be saved or the use of temp files enabled." & ControlChars.NewLine
                        Exit Sub
                    End If
                    ' The run goes ahead either way. The log only notes when FileSaved() reports
                    ' False.
                    If Not FileSaved() Then myDebugInfo &= "- File has changed but was not saved.  Debugging last saved version." & ControlChars.NewLine
                    myCommand = kixloc & Chr(34) & " " & Chr(34) & CurrentFileString
                End If
            Else
                If CurrentFileString = "" Then
                    MsgBox("KiXtart needs a file to run on but you have not saved the current file or enbled to use of temp files for KiXtart to execute.  Either save the current file or turn on the temp file option in the settings menu.", MsgBoxStyle.OkOnly, "No File!")
                    myDebugInfo &= "- No file to debug!  The file needs to be saved or the use of temp files enabled." & ControlChars.NewLine
                    Exit Sub
                End If
                myDebugInfo &= "- File hasn't been changed since last save.  Debugging current version." & ControlChars.NewLine
                myCommand = kixloc & Chr(34) & " " & Chr(34) & CurrentFileString
            End If
            ' The switches are added in a fixed order: -f, then -i, then -d. When any are present,
            ' a closing quote goes in front of them. For example, a debug run of a.kix gives
            ' kix32.exe" "a.kix" -d, while a run with no switches ends with the bare script path.
            CmdPara = ""
            If RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked Then CmdPara &= " -f"
            If InvisibleModeiToolStripMenuItem.Checked Then CmdPara &= " -i"
            If runmode = 1 Then CmdPara &= " -d"
            If Len(CmdPara) > 0 Then myCommand &= Chr(34) & CmdPara
            myDebugInfo &= "- Command to pass is " & myCommand & ControlChars.NewLine & _
                "- Starting Debug at " & TimeOfDay & "." & ControlChars.NewLine
            ' RunCommandInConsole is called inline, so this method does not return until it does.
            ' Whatever it returns is logged between the start and end times.
            myDebugInfo &= RunCommandInConsole(myCommand) & _
                "- Ended Debug at " & TimeOfDay & "." & ControlChars.NewLine
            ' When the temp-file setting is on but the document was unchanged, myTempFile is still
            ' "" and the existence check skips the delete.
            If My.Settings.DebugUseTempFiles Then
                If My.Computer.FileSystem.FileExists(myTempFile) Then
                    My.Computer.FileSystem.DeleteFile(myTempFile)
                    myDebugInfo &= "- Cleaning up temp file." & vbNewLine
                End If
            End If
        Else
            ' "Cancelled!" is the marker that KixtartFound returns when its location dialog is
            ' dismissed. That case is only logged, and any other missing path shows an error box.
            If kixloc = "Cancelled!" Then
                myDebugInfo &= "- KiXtart location dialog cancelled out.  Skipping debug." & ControlChars.NewLine
            Else
                MsgBox("KiXtart either could not be found or there was a error accessing it.  Please make sure you have selected the right version of KiXtart in the Options screen and try this operation again.", MsgBoxStyle.OkOnly, "Error Debugging!")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets which insert-menu commands are offered based on CompatibilityVersionInteger. The first
    ''' group is enabled for 423 and 466, the EXISTKEY and OLE pair only for 363, and the last three
    ''' items only for 466. Any other value disables all of them.
    ''' </summary>
    Private Sub SetupInsertMenu()

        'New for 4.4
        If CompatibilityVersionInteger = 423 Or CompatibilityVersionInteger = 466 Then
            Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Enabled = True
            Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Enabled = True
            Me.ForNextLoopFORNEXTToolStripMenuItem.Enabled = True
            Me.FunctionProcedureFUNCTIONToolStripMenuItem.Enabled = True
            Me.MoveAFileMOVEToolStripMenuItem.Enabled = True
            Me.RedimensionAVariableREDIMToolStripMenuItem.Enabled = True
            Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Enabled = True
            Me.AnExpressionToDoubleCDBLToolStripMenuItem.Enabled = True
            Me.AnExpressionToIntegerCINTToolStripMenuItem.Enabled = True
            Me.AnExpressionToStringCSTRToolStripMenuItem.Enabled = True
            Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Enabled = True
            Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Enabled = True
            Me.JoinStringsInArrayJOINToolStripMenuItem.Enabled = True
            Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Enabled = True
            Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Enabled = True
            Me.FindAStringInReverseINSTRREVToolStripMenuItem.Enabled = True
            Me.AbsoluteValueOfANumberABSToolStripMenuItem.Enabled = True
            Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Enabled = True
            Me.FormatANumberFORMATNUMBERToolStripMenuItem.Enabled = True
            Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Enabled = True
            Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Enabled = True
            Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Enabled = True
            Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Enabled = True
            Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Enabled = True
            Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Enabled = True
            Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Enabled = True
            Me.CreateObjectCREATEOBJECTToolStripMenuItem.Enabled = True
            Me.GetObjectGETOBJECTToolStripMenuItem.Enabled = True
            Me.ImmediateIFIIFToolStripMenuItem.Enabled = True
            Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Enabled = True
            Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Enabled = True
            Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Enabled = True
            Me.CheckForKeyboardInputKBHITToolStripMenuItem.Enabled = True
            Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Enabled = True
            Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Enabled = True
            Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Enabled = True
            Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Enabled = True
            Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Enabled = True
            Me.CPUNameCPUToolStripMenuItem.Enabled = True
            Me.CPUSpeedMHZToolStripMenuItem.Enabled = True
            Me.CSDInformationCSDToolStripMenuItem.Enabled = True
            Me.OSBuildNumberBUILDToolStripMenuItem.Enabled = True
            Me.OSSuitePRODUCTSUITEToolStripMenuItem.Enabled = True
            Me.OSTypePRODUCTTYPEToolStripMenuItem.Enabled = True
            Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Enabled = True
            Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem.Enabled = True
            Me.CurrentMillisecondsMSECSToolStripMenuItem.Enabled = True
            Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Enabled = True
        Else
            Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Enabled = False
            Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Enabled = False
            Me.ForNextLoopFORNEXTToolStripMenuItem.Enabled = False
            Me.FunctionProcedureFUNCTIONToolStripMenuItem.Enabled = False
            Me.MoveAFileMOVEToolStripMenuItem.Enabled = False
            Me.RedimensionAVariableREDIMToolStripMenuItem.Enabled = False
            Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Enabled = False
            Me.AnExpressionToDoubleCDBLToolStripMenuItem.Enabled = False
            Me.AnExpressionToIntegerCINTToolStripMenuItem.Enabled = False
            Me.AnExpressionToStringCSTRToolStripMenuItem.Enabled = False
            Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Enabled = False
            Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Enabled = False
            Me.JoinStringsInArrayJOINToolStripMenuItem.Enabled = False
            Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Enabled = False
            Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Enabled = False
            Me.FindAStringInReverseINSTRREVToolStripMenuItem.Enabled = False
            Me.AbsoluteValueOfANumberABSToolStripMenuItem.Enabled = False
            Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Enabled = False
            Me.FormatANumberFORMATNUMBERToolStripMenuItem.Enabled = False
            Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Enabled = False
            Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Enabled = False
            Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Enabled = False
            Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Enabled = False
            Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Enabled = False
            Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Enabled = False
            Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Enabled = False
            Me.CreateObjectCREATEOBJECTToolStripMenuItem.Enabled = False
            Me.GetObjectGETOBJECTToolStripMenuItem.Enabled = False
            Me.ImmediateIFIIFToolStripMenuItem.Enabled = False
            Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Enabled = False
            Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Enabled = False
            Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Enabled = False
            Me.CheckForKeyboardInputKBHITToolStripMenuItem.Enabled = False
            Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Enabled = False
            Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Enabled = False
            Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Enabled = False
            Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Enabled = False
            Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Enabled = False
            Me.CPUNameCPUToolStripMenuItem.Enabled = False
            Me.CPUSpeedMHZToolStripMenuItem.Enabled = False
            Me.CSDInformationCSDToolStripMenuItem.Enabled = False
            Me.OSBuildNumberBUILDToolStripMenuItem.Enabled = False
            Me.OSSuitePRODUCTSUITEToolStripMenuItem.Enabled = False
            Me.OSTypePRODUCTTYPEToolStripMenuItem.Enabled = False
            Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Enabled = False
            Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONToolStripMenuItem.Enabled = False
            Me.CurrentMillisecondsMSECSToolStripMenuItem.Enabled = False
            Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Enabled = False
        End If
        If CompatibilityVersionInteger = 363 Then
            Me.OLEToolStripMenuItem.Enabled = True
            Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Enabled = True
        Else
            Me.OLEToolStripMenuItem.Enabled = False
            Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Enabled = False
        End If
        'New for 4.6
        If CompatibilityVersionInteger = 466 Then
            Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Enabled = True
            Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem.Enabled = True
            Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Enabled = True
        Else
            Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Enabled = False
            Me.CurrentProcessIsRunningOnTheWOW64SubsystemWOW64ToolStripMenuItem.Enabled = False
            Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Recolouring happens only when ManualRecolorToolStripMenuItem is enabled once
    ''' SetupColorCoding has run. Otherwise the text keeps its current formatting.
    ''' </summary>
    Friend Sub RecolorTextBox()
        'This will colorize the entire textbox.  This is mainly used after a open.  It may also be needed after a redo.

        Call SetupColorCoding()

        If Me.ManualRecolorToolStripMenuItem.Enabled Then
            Me.Cursor = Cursors.WaitCursor
            ' RecoloringBoolean is raised for the whole pass and lowered afterwards, so other code
            ' can tell that this pass is running.
            RecoloringBoolean = True
            'If the color coding was on then turn it off before starting again.
            If Not mColorRTB Is Nothing Then
                ' The old colouriser is turned off before it is replaced, so it stops acting on
                ' the text box that the new object will take over.
                If mColorRTB.ColorCode Then mColorRTB.ColorCode = False
            End If
            mColorRTB = New ColorRichTextBoxObject(Me.ScriptRichTextBox)
            mColorRTB.ColorCode = True
            mColorRTB.RecolorEntireText()
            RecoloringBoolean = False
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Passing "" or the name "JunkName" marks the document as Untitled and leaves
    ''' CurrentFileString unchanged. Any other value becomes the current file.
    ''' </summary>
    Friend Sub EnableTextBox(ByVal myPath As String)

        HandleKeypressBoolean = True
        ScriptRichTextBox.SelectionLength = 0
        ScriptRichTextBox.SelectionStart = 0
        ScriptRichTextBox.BackColor = Color.White
        ScriptRichTextBox.Enabled = True
        ' The box is hidden while it is recoloured and shown again at the end, so the user sees
        ' only the finished result.
        ScriptRichTextBox.Visible = False
        If myPath = "JunkName" Or myPath = "" Then
            Me.Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  Untitled"
            StatusStriponFormMain.Items.Item(0).Text = "Untitled"
            StatusStriponFormMain.Items.Item(5).Text = "Editing New File"
        Else
            Me.Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  " & My.Computer.FileSystem.GetFileInfo(myPath).Name
            StatusStriponFormMain.Items.Item(0).Text = myPath
            CurrentFileString = myPath
            ' The status shows "Existing" when the path matches the name last chosen in the save
            ' dialog, and "Created" otherwise.
            If SaveFileDialogFilenameString = CurrentFileString Then
                StatusStriponFormMain.Items.Item(5).Text = "Editing Existing File"
            Else
                StatusStriponFormMain.Items.Item(5).Text = "Editing Created File"
            End If
        End If

        Call RecolorTextBox()

        ' The changed flag and the undo history are reset only after recolouring, so the freshly
        ' loaded and coloured text becomes the clean starting point.
        DocumentChangedBoolean = False
        Call ClearUndo()
        UpdateCaption()
        ScriptRichTextBox.Visible = True

    End Sub

    Friend Sub UpdateCaption()
        'This sub will update the caption on the form and show if the text has changed with a *
        If DocumentChangedBoolean Then
            ' Adds or removes one trailing asterisk, so repeated calls never stack marks. For
            ' example, "... - a.kix" becomes "... - a.kix*" and changes back once the flag is
            ' cleared.
            If Mid$(Text, Len(Text), 1) <> "*" Then Text &= "*"
        Else
            If Mid$(Text, Len(Text), 1) = "*" Then Text = Mid(Me.Text, 1, Len(Me.Text) - 1)
        End If
    End Sub

    ''' <summary>
    ''' Each call saves the whole editor as a temporary RTF file together with the caret position.
    ''' Indexes start at 1. UndoCountInteger is the newest snapshot and UndoPositionInteger is the
    ''' one currently shown.
    ''' </summary>
    Public Sub Backup()
        'This is used to add to the buffer when the used makes a change
        Dim i As Integer

        ' A position behind the count means Undo has been used, so the redo snapshots after it are
        ' deleted before a new one is added. For example, with count 3 and position 1, files 2 and
        ' 3 are removed and the count drops to 1.
        If UndoPositionInteger <> UndoCountInteger Then
            For i = UndoPositionInteger + 1 To UndoCountInteger
                If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(i)) Then My.Computer.FileSystem.DeleteFile(UndoBufferFilePathStringArray(i))
            Next i
            ReDim Preserve UndoBufferFilePathStringArray(UndoPositionInteger)
            ReDim Preserve UndoBufferFilePathStringArray(UndoPositionInteger + 10)
            UndoCountInteger = UndoPositionInteger
        End If

        ' The arrays grow ten slots at a time when the count is a multiple of ten. A count of 0
        ' gives indexes up to 10, and a count of 10 gives indexes up to 20, so the next index
        ' always fits.
        If UndoCountInteger Mod 10 = 0 Then
            ReDim Preserve UndoBufferFilePathStringArray(UndoCountInteger + 10)
            ReDim Preserve UndoBufferCursorPositionIntegerArray(UndoCountInteger + 10)
        End If

        UndoCountInteger += 1
        UndoBufferFilePathStringArray(UndoCountInteger) = My.Computer.FileSystem.GetTempFileName
        UndoBufferCursorPositionIntegerArray(UndoCountInteger) = ScriptRichTextBox.SelectionStart
        ' The snapshot is saved as RichText rather than plain text, so formatting is stored along
        ' with the text.
        ScriptRichTextBox.SaveFile(UndoBufferFilePathStringArray(UndoCountInteger), RichTextBoxStreamType.RichText)
        UndoPositionInteger = UndoCountInteger
        UndoToolStripMenuItem.Enabled = True
        ' A new change ends any redo branch, so Redo is switched off and Undo on, and the document
        ' is marked as changed.
        RedoToolStripMenuItem.Enabled = False
        DocumentChangedBoolean = True
        Call UpdateUndoRedo()
        Call UpdateCaption()
    End Sub

    Public Sub UpdateUndoRedo()
        ' Toolbar slots 10 and 11 take the enabled state and caption of the Undo and Redo menu
        ' items, so the menu items must be set first. The context menu carries only Undo.
        ToolbarOnMainForm.Items(10).Enabled = Me.UndoToolStripMenuItem.Enabled
        ToolbarOnMainForm.Items(11).Enabled = Me.RedoToolStripMenuItem.Enabled
        ToolbarOnMainForm.Items(10).ToolTipText = Me.UndoToolStripMenuItem.Text
        ToolbarOnMainForm.Items(11).ToolTipText = Me.RedoToolStripMenuItem.Text
        Me.ContextMenuUndoToolStripMenuItem.Enabled = Me.UndoToolStripMenuItem.Enabled
        Me.ContextMenuUndoToolStripMenuItem.Text = Me.UndoToolStripMenuItem.Text
    End Sub

    ''' <summary>
    ''' Deletes snapshot files 1 to UndoCountInteger, resets both counters to 0, and shrinks the
    ''' path array back to indexes 0 to 10. After this, the first Backup starts again at index 1.
    ''' </summary>
    Public Sub ClearUndo()
        Dim i As Integer
        UndoToolStripMenuItem.Enabled = False
        RedoToolStripMenuItem.Enabled = False
        Call UpdateUndoRedo()
        For i = 1 To UndoCountInteger
            If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(i)) Then My.Computer.FileSystem.DeleteFile(UndoBufferFilePathStringArray(i))
        Next i
        ReDim UndoBufferFilePathStringArray(10)
        UndoCountInteger = 0
        UndoPositionInteger = 0
    End Sub

    Public Sub updateLineNumberLabel()
        'This can be a timmer controled by the gui thread.  Note that this needs to put a tiny amout of text and then scale to allow for many different
        'fonts for the main script text box 
        'Refresh the line numbers according to the current scroll position.
        Dim charIndex As Integer
        Dim firstLine As Integer
        Dim lastLine As Integer
        Dim s As String
        Dim lineIndex As Integer
        Dim oldText As String

        ' Skipped during bulk text processing or when the label is hidden, so no work is done that
        ' would not be shown.
        If IsProcessingTextBoolean Then Exit Sub
        If myLineNumberingLabel.Visible = False Then Exit Sub   'Don't calculate or change anything if the lable is not displayed

        oldText = myLineNumberingLabel.Text
        ' Adjust the font size so it is a bit smaller than the text editor
        myLineNumberingLabel.Font = New Font(ScriptRichTextBox.Font.FontFamily, ScriptRichTextBox.Font.Size - 0.28F)

        ' GetCharIndexFromPosition gives a character index and GetLineFromCharIndex turns it into
        ' a zero-based line.
        charIndex = ScriptRichTextBox.GetCharIndexFromPosition(New Point(1, 1))
        ' The character at client point (1,1) gives the first visible line. The character at the
        ' form's bottom-right client corner gives the last.
        firstLine = ScriptRichTextBox.GetLineFromCharIndex(charIndex)

        charIndex = ScriptRichTextBox.GetCharIndexFromPosition(New Point(Me.ClientRectangle.Width, Me.ClientRectangle.Height))
        lastLine = ScriptRichTextBox.GetLineFromCharIndex(charIndex)

        s = ""
        ' GetLineFromCharIndex counts from zero, so one is added before display. For example,
        ' firstLine 4 and lastLine 6 give "5", "6" and "7", each on its own line.
        For lineIndex = firstLine To lastLine
            s = s & CStr(lineIndex + 1) & vbNewLine
        Next

        ' Assigning an identical string would only cause a repaint, so the label is updated only
        ' when the visible range has changed.
        If s = oldText Then
            Exit Sub        'If no change then don't update
        End If

        ' Writes the line numbers.
        myLineNumberingLabel.Text = s
    End Sub

    Private Sub LineNumberingDisplay()
        'This will show the label and move the panel.  The other code is in main form resize.
        If DisplayLineNumbersToolStripMenuItem.Checked Then
            myLineNumberingLabel.Visible = True
            ' The resize handler is called so that the label is positioned as soon as it becomes
            ' visible.
            Call MainForm_Resize(Me, New System.EventArgs)
        Else
            myLineNumberingLabel.Visible = False
        End If

    End Sub

    'write status
    'Accepts a string and a integer (panel to write to)
    Friend Sub SetStatusBarValue(ByVal text As String, ByVal panel As Integer)

        ' When called from another thread, the call is sent to the form's thread through Invoke,
        ' which waits for it and calls this method again with the same arguments. The else branch
        ' then does the update.
        If StatusStriponFormMain.InvokeRequired Then
            Dim d As New SetStatusBarStatusCallback(AddressOf SetStatusBarValue)
            Me.Invoke(d, New Object() {text, panel})
        Else
            StatusStriponFormMain.Items.Item(panel).Text = text
            ' Refresh repaints the strip immediately, so the text shows even while the UI thread
            ' is busy with longer work.
            StatusStriponFormMain.Refresh()

        End If

    End Sub


End Class
