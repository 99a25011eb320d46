#Region " Imports "
Imports System.IO
#End Region

Partial Public Class MainForm

    Inherits System.Windows.Forms.Form

#Region " Main Form Events "

    Private Sub MainForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated


        'start with setting up the cut, copy, and paste options
        SetupCutCopyPaste()

        'make sure undo/redo are set up correctly
        UpdateUndoRedo()

        'check whether a file is open
        If ScriptRichTextBox.Enabled = True Then   'a file is at least open

            'go ahead and make sure all options that need to be enabled are
            GoToLineNumberToolStripTextBox.Enabled = True
            CloseToolStripMenuItem.Enabled = True
            PropertiesToolStripMenuItem.Enabled = True
            SaveToolStripMenuItem.Enabled = True
            SaveAsToolStripMenuItem.Enabled = True
            ExportFileAsToolStripMenuItem.Enabled = True
            PrintToolStripMenuItem.Enabled = True
            EditToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            FindToolStripMenuItem.Enabled = True
            ReplaceToolStripMenuItem.Enabled = True
            GoToToolStripMenuItem.Enabled = True
            FindToolStripTextBox.Enabled = True
            FormatToolStripMenuItem.Enabled = True
            InsertToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            DebugToolStripMenuItem.Enabled = True
            RunScriptNormallyToolStripMenuItem.Enabled = True

            'now set up the Compatibility Version related items
            If CompatibilityVersionInteger = 423 Or CompatibilityVersionInteger = 466 Then

                RunScriptInDebugModeToolStripMenuItem.Enabled = True
                RefreshGroupMembershipInfoCachefToolStripMenuItem.Enabled = True
                InvisibleModeiToolStripMenuItem.Enabled = True

            Else

                RunScriptInDebugModeToolStripMenuItem.Enabled = False
                RefreshGroupMembershipInfoCachefToolStripMenuItem.Enabled = False
                InvisibleModeiToolStripMenuItem.Enabled = False

            End If

            'this is only available on KiXtart 4.66
            If CompatibilityVersionInteger = 466 Then

                PretokenizeScriptToolStripMenuItem.Enabled = True

                PretokenizeScriptToolStripMenuItem.Enabled = True

            Else

                PretokenizeScriptToolStripMenuItem.Enabled = False

                PretokenizeScriptToolStripMenuItem.Enabled = False

            End If

        Else   'no file is open

            'disable everything that would need to be disabled
            GoToLineNumberToolStripTextBox.Enabled = False
            CloseToolStripMenuItem.Enabled = False
            PrintToolStripMenuItem.Enabled = False
            PropertiesToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            SaveAsToolStripMenuItem.Enabled = False
            ExportFileAsToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            FindToolStripMenuItem.Enabled = False
            FormatToolStripMenuItem.Enabled = False
            InsertToolStripMenuItem.Enabled = False
            DebugToolStripMenuItem.Enabled = False
            FindToolStripTextBox.Enabled = False
            GoToToolStripMenuItem.Enabled = False

            'also damn well better reset the line numbering if no file is open
            myLineNumberingLabel.Text = "1"

        End If

        'now mirror every save, print, open file, etc... command in the menu in the toolstrip
        OpenToolStripButton.Enabled = OpenToolStripMenuItem.Enabled
        SaveToolStripButton.Enabled = SaveToolStripMenuItem.Enabled
        FindToolStripButton.Enabled = FindToolStripMenuItem.Enabled
        IndentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        OutdentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        CommentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        UncommentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled

        'same thing for the context menu
        ContextMenuCopyToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCopyAsToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCutToolStripMenuItem.Enabled = CutToolStripMenuItem.Enabled
        ContextMenuPasteToolStripMenuItem.Enabled = PasteToolStripMenuItem.Enabled
        ContextMenuSelectAllToolStripMenuItem.Enabled = SelectAllToolStripMenuItem.Enabled

    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'save changes check
        If DocumentChangedBoolean = True Then 'make sure they are prompted to save any unsaved work

            'if they have the option set, go ahead and save on exit...
            If My.Settings.AutoSaveOnExit = True Then

                'perform the save
                SaveToolStripButton_Click(Me, New EventArgs)

                'a save that was cancelled or failed keeps the program open with the changes
                If DocumentChangedBoolean = True Then
                    e.Cancel = True
                    Exit Sub
                End If

                'skip the rest
                GoTo PerformSettingsSave

            End If

            'otherwise do the normal save specific routine
            Select Case MsgBox("You have made changes to the current document.  Would you like to save the document?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Information, "Save Changes?")
                Case MsgBoxResult.Yes  'they want to save their work, so save the work, then skip the rest of program
                    SaveToolStripButton_Click(Me, New EventArgs)
                    If DocumentChangedBoolean = True Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel  'they really do not want to close
                    e.Cancel = True
                    Exit Sub
            End Select

        End If

        'did we get any information in that needs to be retained for the next time?
PerformSettingsSave:
        If RestoreToDefaultsBoolean = False Then

            'general
            My.Settings.GeneralWordWrap = WordWrapToolStripMenuItem.Checked
            My.Settings.GeneralLineNumbering = DisplayLineNumbersToolStripMenuItem.Checked
            My.Settings.DebugISwitch = InvisibleModeiToolStripMenuItem.Checked
            My.Settings.DebugFSwitch = RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked
            My.Settings.DebugUSwitch = PromptForAPassworduToolStripMenuItem.Checked
            My.Settings.GeneralWindowState = Me.WindowState

            'now if tihngs are out of wack, save things
            If WindowState = FormWindowState.Normal Then
                My.Settings.GeneralMainFormHeight = Me.Height
                My.Settings.GeneralMainFormWidth = Me.Width
            End If

            'paths
            My.Settings.PathsLastSaved = LastSavedFilePathString
            My.Settings.PathsLastOpened = LastOpenedFilePathString
            My.Settings.PathsLastOpenedEXT = LastOpenedFileExtensionString

            'save all that jazz to the XML settings file
            My.Settings.Save()

        End If

        'clear out the undo directory
        ClearUndo()

    End Sub

    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'keep the program open from any window effects until the very end, when everything has been done that has to be
        Hide()

        'set up the font for the rich text box
        NormalRichTextFont = My.Settings.GeneralFont

        'this just needs to be delared once...
        Const varDefault As String = "."
        Dim sDecimal As String

        sDecimal = My.Computer.Registry.GetValue( _
        "HKEY_CURRENT_USER\Control Panel\International", _
        "sDecimal", varDefault).ToString()

        'get the version number pulled out of the project info settings
        myVersionNumber = CStr(My.Application.Info.Version.Major) + sDecimal + IIf(My.Application.Info.Version.Minor < 10, "0" + My.Application.Info.Version.Minor.ToString, My.Application.Info.Version.Minor).ToString

        'get the word wrap setting from the last close
        WordWrapToolStripMenuItem.Checked = My.Settings.GeneralWordWrap

        'get the debug setting settings from the last close
        InvisibleModeiToolStripMenuItem.Checked = My.Settings.DebugISwitch
        RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = My.Settings.DebugFSwitch
        PromptForAPassworduToolStripMenuItem.Checked = My.Settings.DebugUSwitch

        'get the Formatting settings from the last close and set everything up
        ConvertMacrosBoolean = My.Settings.FormattingConvertMacros
        ConvertCommandsAndFunctionsBoolean = My.Settings.FormattingConvertCommandsAndFunctions
        AutoNestBoolean = My.Settings.FormattingAutoNest
        Select Case My.Settings.FormattingAutoNestAmount
            Case "TAB"
                IndentCharacterString = vbTab
            Case "2spaces"
                IndentCharacterString = "  "
            Case "4spaces"
                IndentCharacterString = "    "
        End Select

        'set up the kix version stuff
        CompatibilityVersionInteger = My.Settings.Compatibility

        'make an exception for otherwise corrupted versions
        If CompatibilityVersionInteger <> 363 And CompatibilityVersionInteger <> 423 And CompatibilityVersionInteger <> 466 Then
            CompatibilityVersionInteger = 466
        End If

        'last saved and last opened paths
        LastSavedFilePathString = My.Settings.PathsLastSaved
        LastOpenedFilePathString = My.Settings.PathsLastOpened
        LastOpenedFileExtensionString = My.Settings.PathsLastOpenedEXT

        'get the color coding done first
        SetupColorCoding()

        'set up  RTB properties
        With ScriptRichTextBox
            .AcceptsTab = True
            .AllowDrop = True
            .DetectUrls = False
            .Enabled = False
            .Font = NormalRichTextFont
            .HideSelection = False
            .TabIndex = 0
            .WordWrap = False
        End With

        'create the color code rich text box object
        mColorRTB = New ColorRichTextBox.ColorRichTextBoxObject(ScriptRichTextBox)

        'check to when loading just to make sure the version is updated
        CheckVersion()

        'setup the new title card on the main form
        Me.Text = "Kixtarter" + " - KiXtart Script Editor" + " - v" + myVersionNumber

        'setup the insert menus from the saved XML file of calls <- error checking
        SetupInsertMenu()

        'do the load position/resize hide for last run through
        With Me
            .Height = My.Settings.GeneralMainFormHeight
            .Width = My.Settings.GeneralMainFormWidth
            .WindowState = My.Settings.GeneralWindowState
        End With
        MainForm_Resize(Me, New EventArgs)

        'go ahead and try to load up the MRU list from any saved file present
        PopulateMRUList()

        'load up the favorites and drop down and popup submenus
        PopulateFavorites()

        'initialize the undo file array
        ClearUndo()

        'disable the save/cut/copy/paste/etc on the menu and context menu until they are needed/active
        SetupCutCopyPaste()

        'show the line numbers as selected before
        DisplayLineNumbersToolStripMenuItem.Checked = My.Settings.GeneralLineNumbering

        'Setup the line numbering
        LineNumberingDisplay()

        'restore the form show-ability
        Show()
        Refresh()

        'last (but definitely not least): see if their is a temp file that exists for the debug process,
        'and if there is, assume the debug process crashed and ask about recovering the script
        Dim tempFileString As String = My.Settings.DebugLastTempFileName

        If My.Computer.FileSystem.FileExists(tempFileString) Then

            'ummm this file exists?!  Ask the user about this
            If MsgBox("Kixtarter has detected a temp file used by this program still exists.  This usually means that the debug process crashed.  Would you like to try and recover the temp file?", MsgBoxStyle.YesNo, "Recover file?") = MsgBoxResult.Yes Then

                'opens the FOUND temp file, not what you might was to recover...
                PassedCommandString = tempFileString
                OpenFile("Existing")

                'since recovery, set this as a modified file
                DocumentChangedBoolean = True

                'and update the caption
                UpdateCaption()

            Else

                'well, no recovery now, but if a file was passed still load it
                CheckForPassedFile()

            End If

            'in any case, we don't need this file any more, since it's recovered or rejected
            My.Computer.FileSystem.DeleteFile(tempFileString)

        Else

            'we now finally check to see if we were opened by loading a file from a group/user login script vs. manually
            CheckForPassedFile()

        End If

        'ok finally, the splash screen/tip of the day form
        If My.Settings.GeneralShowTipsAtStartup = True Then
            'ok if not set to skip this, then direct to the form
            Dim showTipForm As New TipOfTheDayForm
            showTipForm.ShowDialog(Me)
            showTipForm = Nothing
        End If

        'next lets check to see if the user deserves a milestone/donation tip
        My.Settings.TimesProgramRun = My.Settings.TimesProgramRun + 1
        If My.Settings.TimesProgramRun > 24 And My.Settings.DonateLinkClicked = False Then

            'ok we have a hit!  Do the check actually here
            If MsgBox("This is the 25th time you have run Kixtarter.  Hopefully you have found this program helpful in your KiXtart script editing.  Please consider making a donation to the creator of this software so I can continue updates to it.  Would you like to visit my PayPal donation link now?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Thanks for using this program!") = MsgBoxResult.Yes Then

                'they click the yes button
                MakeADonationToolStripMenuItem_Click(Me, New EventArgs)

            Else

                'remind them when done
                MsgBox("If you'd like to make a donation in the future please click the Help menu ans select Make a Donation.", MsgBoxStyle.Information, "Maybe next time")

            End If

        End If

    End Sub

    Private Sub MainForm_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize

        'minimum window size, but not if minimized
        If WindowState = FormWindowState.Normal Then
            If Me.Width < 350 Then
                Me.Width = 350
            End If
            If Me.Height < 140 Then
                Me.Height = 140
            End If
        End If

        'adjust the line numbering label's vertical size
        myLineNumberingLabel.Height = ScriptRichTextBox.Height

        'update the display
        updateLineNumberLabel()

        'patch turning off word wrap
        ScriptRichTextBox.WordWrap = WordWrapToolStripMenuItem.Checked

    End Sub

#End Region

#Region " Main Form Menu Events "

#Region " File Menu "

    'New script wizard
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        'can always do a new since that first closes the existing file before doing any work

        'attempt to close file first
        If CloseFile() = False Then Exit Sub

        'is the new skip wizard enabled?
        If My.Settings.NewScriptSkipWizard = True Then

            'check to see if the rtb is turned on or not
            If ScriptRichTextBox.Enabled = False Then

                'start with a blank script
                ScriptRichTextBox.Text = ""
                ScriptRichTextBox.SelectionColor = Color.Black
                EnableTextBox("JunkName")

                'update which options are enabled
                MainForm_Activated(Me, New System.EventArgs)

            End If

        Else

            'create a new document wizard form
            Dim newKixtartScriptWizard As New NewScriptWizardForm

            'tell the wizard if the rtb is enabled or not
            newKixtartScriptWizard.RTBEnabled = ScriptRichTextBox.Enabled

            'show the wizard
            newKixtartScriptWizard.ShowDialog(Me)

            'check to that the return value for the form was not null i.e. they did not hit the cancel button
            If newKixtartScriptWizard.CancelClicked = True Then

                'close button pressed or some other way they want to cancel...
                ScriptRichTextBox.Text = ""
                ScriptRichTextBox.SelectionColor = Color.Black
                EnableTextBox("JunkName")

            Else

                'now add the information
                ScriptRichTextBox.SelectionStart = 0
                ScriptRichTextBox.SelectionLength = 0
                ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(newKixtartScriptWizard.Header)

                'finally see if we define the new file name or not
                Select Case newKixtartScriptWizard.ScriptName
                    Case "" 'no script name was given

                        'enable the text box without a file name
                        EnableTextBox("JunkName")

                    Case Else

                        'in any case, take the passed name and set it as the current file name
                        Dim fileExtensionString As String

                        'get the filename
                        fileExtensionString = LCase(My.Computer.FileSystem.GetFileInfo(newKixtartScriptWizard.ScriptName).Extension)

                        'make sure the filename that is typed in has the right extension, and if not set it
                        If fileExtensionString = ".scr" Or fileExtensionString = ".kix" Or fileExtensionString = ".udf" Or fileExtensionString = ".kxs" Or fileExtensionString = ".txt" Or fileExtensionString = ".kxf" Then
                            'file extension is "ok"
                            CurrentFileString = newKixtartScriptWizard.ScriptName
                        Else
                            'file extension is not "ok"
                            CurrentFileString = newKixtartScriptWizard.ScriptName + ".kix"
                        End If

                        'Update the title text
                        EnableTextBox(CurrentFileString)

                End Select

                'EnableTextBox starts a clean document, so the inserted header is marked after it
                DocumentChangedBoolean = True
                UpdateCaption()

            End If

            'update which options are enabled
            MainForm_Activated(Me, New System.EventArgs)

            'update the display
            UpdateCursorInformation()

            'disposes of wizard to make room
            newKixtartScriptWizard = Nothing

            'go to the end of the text
            If Len(ScriptRichTextBox.Text) > 1 Then
                ScriptRichTextBox.SelectionStart = Len(ScriptRichTextBox.Text) - 1
            End If

        End If

        'make sure the rich text box has the focus
        ScriptRichTextBox.Focus()

        'update the display again
        UpdateCursorInformation()

    End Sub

    'Open a script file
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        'open a file the 'old fashoined' way
        OpenFile("New")

    End Sub

    'close the file
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        'close the current file by clicking close on the file menu
        CloseFile()

    End Sub

    'File properties
    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click

        'we are calling the property screen
        Dim getFileProperties As New FileInformationForm

        'pass the currently open file to this new form
        getFileProperties.FileToCheck = CurrentFileString

        'actually run the form
        getFileProperties.ShowDialog(Me)
        getFileProperties = Nothing


    End Sub

    'save script
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        'save the file
        If CurrentFileString = "Untitled" Or CurrentFileString = "" Or StatusStriponFormMain.Items(5).Text = "Editing New File" Then  'treat a new file different

            'ok the file is untitled, so throw it at the SaveAs routine for processing
            SaveFileDialogFilenameString = "Untitled" + LastOpenedFileExtensionString

            'process the request via the saveas event fired
            SaveAsToolStripMenuItem_Click(Me, New EventArgs)

        ElseIf StatusStriponFormMain.Items(5).Text = "Editing Created File" Then   'see if this is a created file vs. an open file

            'add the extension if the name has none
            If InStr(1, CurrentFileString, ".") = 0 Then
                CurrentFileString = CurrentFileString + LastOpenedFileExtensionString
            End If

            'throw it at the SaveAs routine for processing
            SaveFileDialogFilenameString = CurrentFileString

            'process the request via the saveas event fired
            SaveAsToolStripMenuItem_Click(Me, New EventArgs)

        Else

            'save the file and don't reset the ".." variable as it is already setup
            FileSave(CurrentFileString)

            'set the last file save location
            LastSavedFilePathString = My.Computer.FileSystem.GetParentPath(CurrentFileString)

        End If

    End Sub

    'save as " . . . "  code
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click

        'kick in here to see if any file save path has been passed to this routine
        If LastSavedFilePathString = "" Then
            LastSavedFilePathString = "C:\"
        End If

        'have to do the full dialog stuff here
        Dim myDialogBox As New SaveFileDialog

        'pass this information to start in on the dialog box
        With myDialogBox
            .InitialDirectory = LastSavedFilePathString
            .FileName = SaveFileDialogFilenameString
            .Title = "Save Script File As"
            .OverwritePrompt = True
            .Filter = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"

            'This displays the dialog box and if the user 
            'pressed cool then save
            If .ShowDialog() = DialogResult.OK Then
                If Len(.FileName) = 0 Then Exit Sub

                If .FileName = "" Then
                    CurrentFileString = StatusStriponFormMain.Items(0).Text
                Else
                    CurrentFileString = .FileName
                End If
                SaveFileDialogFilenameString = CurrentFileString


                'set the last file save location
                LastSavedFilePathString = My.Computer.FileSystem.GetParentPath(CurrentFileString)

                'do the actual file save routine...
                FileSave(CurrentFileString)

            End If
        End With

        myDialogBox = Nothing

    End Sub

    'save as RTF file
    Private Sub RichTextFormatrtfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextFormatrtfToolStripMenuItem.Click

        Dim myDialogBox As New SaveFileDialog

        If LastOpenedFileExtensionString = "" Then LastOpenedFileExtensionString = ".rtf"
        If LastOpenedFilePathString = "" Then LastOpenedFilePathString = Application.StartupPath

        'pass this information to start in on the dialog box
        With myDialogBox
            If CurrentFileString = "" Then CurrentFileString = "Untitled"
            .FileName = CurrentFileString + ".rtf"
            .Title = "Export Rich Text Format File..."
            .Filter = "Rich Text Format (*.rtf)|*.rtf|All files (*.*)|*.*"

            'This displays the dialog box and if the user 
            'pressed cool then save
            If .ShowDialog() = DialogResult.OK Then
                If Len(.FileName) = 0 Then Exit Sub

                'save the document as rich text
                ScriptRichTextBox.SaveFile(.FileName)

            End If
        End With

        myDialogBox = Nothing

    End Sub

    'save as webpage
    Private Sub WebPagehtmhtmlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebPagehtmhtmlToolStripMenuItem.Click

        Dim oldSelectionStart As Integer
        Dim oldSelectionLength As Integer

        ' ###### Highlight entire RTB ######

        'reset the actually main screen selection data, so they don't "see" us muck with it
        oldSelectionStart = ScriptRichTextBox.SelectionStart
        oldSelectionLength = ScriptRichTextBox.SelectionLength
        LockWindow(True)
        ScriptRichTextBox.SelectionStart = 0
        ScriptRichTextBox.SelectionLength = Len(ScriptRichTextBox.Text)

        'get the completely selected text and pass it to the HTML routine
        Dim insertText As String = ScriptRichTextBox.SelectedRtf

        ' reset the display information to how the user sees it
        ScriptRichTextBox.SelectionStart = oldSelectionStart
        ScriptRichTextBox.SelectionLength = oldSelectionLength
        LockWindow(False)

        ExportAsHTML(insertText, 0)

    End Sub

    'print script
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        Dim printTextString As String
        Dim tempFileString As String
        Dim pd As System.Drawing.Printing.PrintDocument
        Dim pdi As New PrintDialog()
        pd = New System.Drawing.Printing.PrintDocument()

        'not sure how reliable this is, but try to move all tabs to a space or two...
        tempFileString = My.Computer.FileSystem.GetTempFileName
        printTextString = Replace$(ScriptRichTextBox.Text, vbTab, "     ")
        Dim oFile As New StreamWriter(tempFileString)

        'write the editing file to a temp location to be worked with
        oFile.Write(printTextString)

        'close out the temp file
        oFile.Close()

        With pdi
            .Document = pd
            .AllowSomePages = False
            .AllowSelection = False
            .AllowPrintToFile = False
            .ShowHelp = False
        End With

        If pdi.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Try
                StreamToPrint = New StreamReader(tempFileString)
                Try
                    AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
                    pd.Print()
                Catch ex As Exception
                    MsgBox("Error thrown.  Details: " + ex.Message, MsgBoxStyle.Critical, "Printing Error")
                Finally
                    StreamToPrint.Close()
                End Try
            Catch ex As Exception
                MsgBox("Error thrown.  Details: " + ex.Message, MsgBoxStyle.Critical, "Printing Error")
            End Try
        End If

        'now, dump any temp file
        My.Computer.FileSystem.DeleteFile(tempFileString)

        'clean up
        oFile = Nothing
        pd = Nothing
        pdi = Nothing

    End Sub

    'close Kixtarter
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        'can just basically call the form close event
        Me.Close()

    End Sub

#End Region

#Region " Edit Menu "

    'Perform the undo action, change the undo/redo actions correctly and tbe status text
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click

        IsProcessingTextBoolean = True

        If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(UndoPositionInteger - 1)) Then
            ScriptRichTextBox.LoadFile(UndoBufferFilePathStringArray(UndoPositionInteger - 1), RichTextBoxStreamType.RichText)
            ScriptRichTextBox.SelectionStart = UndoBufferCursorPositionIntegerArray(UndoPositionInteger - 1)
            If UndoPositionInteger > 1 Then UndoPositionInteger = UndoPositionInteger - 1
            If UndoPositionInteger < 2 Then
                UndoToolStripMenuItem.Enabled = False
                DocumentChangedBoolean = False
                UpdateCaption()
            End If
            RedoToolStripMenuItem.Enabled = True
        Else
            UndoToolStripMenuItem.Enabled = False
        End If
        UpdateUndoRedo()

        IsProcessingTextBoolean = False

    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click

        IsProcessingTextBoolean = True

        UndoToolStripMenuItem.Enabled = True
        If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(UndoPositionInteger + 1)) Then
            ScriptRichTextBox.LoadFile(UndoBufferFilePathStringArray(UndoPositionInteger + 1), RichTextBoxStreamType.RichText)
            ScriptRichTextBox.SelectionStart = UndoBufferCursorPositionIntegerArray(UndoPositionInteger + 1)
            UndoPositionInteger = UndoPositionInteger + 1
            If UndoPositionInteger = UndoCountInteger Then
                RedoToolStripMenuItem.Enabled = False
            End If
        Else
            RedoToolStripMenuItem.Enabled = False
        End If
        UpdateUndoRedo()

        IsProcessingTextBoolean = False

    End Sub

    'cut code
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

        'cut
        ScriptRichTextBox.Cut()

        'set a dulplicate backup for redo things
        Backup()

    End Sub

    'copy code
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

        'copy only, so no backup needed
        ScriptRichTextBox.Copy()

    End Sub

    'copy as straight HTML
    Private Sub StraightHTMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StraightHTMLToolStripMenuItem.Click

        'get the completely selected text and pass it to the HTML routine
        ExportAsHTML(ScriptRichTextBox.SelectedRtf, 1)

    End Sub

    'copy as HTML single table cell
    Private Sub SingleCelledTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleCelledTableToolStripMenuItem.Click

        ExportAsHTML(ScriptRichTextBox.SelectedRtf, 1)

        'get the current clipboard data, add a table to it, and resave the data
        Dim currentClipBoardData As String = Clipboard.GetDataObject.GetData(DataFormats.Text)
        currentClipBoardData = "<TABLE BGCOLOR='FFFFFF'><TR><TD>" + currentClipBoardData + "</TD></TR></TABLE>"
        Clipboard.SetDataObject(currentClipBoardData, True)

    End Sub

    'copy as plaintext
    Private Sub PlainTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlainTextToolStripMenuItem.Click

        'get the plain text string for processing
        Clipboard.SetDataObject(ScriptRichTextBox.SelectedText)

    End Sub

    'paste text
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

        'paste in selected character (not up code) information and backup this change to this point
        InsertTextString = Clipboard.GetDataObject.GetData(DataFormats.Text)
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(InsertTextString)
        Backup()

    End Sub

    'clear text
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click

        'delete the selected text and backup this change to this point
        ScriptRichTextBox.SelectedText = ""
        Backup()

    End Sub

    'select everything
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click

        'select everything and update the display
        ScriptRichTextBox.SelectAll()

    End Sub

#End Region

#Region " Search Menu "

    'Find code
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click

        'do a find, not a replace
        IsReplaceBoolean = False

        'give the form focus
        FindDialog.Focus()

        'you really can't hide it, but you get tired of hitting F3 constantly...
        FindDialog.Show()

    End Sub

    'Find Next code
    Private Sub FindNextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindNextToolStripMenuItem.Click

        'do a find, not a replace
        IsReplaceBoolean = False

        'you really can't hide it, but you get tired of hitting F3 constantly...
        FindDialog.FindNext = True

        'give the form focus
        FindDialog.Focus()
        FindDialog.Show()


    End Sub

    'Replace code
    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click

        'do a replace, not a find
        IsReplaceBoolean = True

        'give the form focus
        FindDialog.Focus()
        FindDialog.Show()

    End Sub

    'Goto to a position in the file
    Private Sub GoToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToToolStripMenuItem.Click

        Dim getGoToLinePosition As New GoToForm

        'set the mouse pointer
        Me.Cursor = Cursors.WaitCursor

        'show the go to form
        getGoToLinePosition.ShowDialog(Me)

        'update the cursor information unless they cancelled
        If getGoToLinePosition.CancelClicked = False Then

            'reset cursor position
            UpdateCursorInformation()

        End If

        getGoToLinePosition = Nothing

        Me.Cursor = Cursors.Default

    End Sub

#End Region

#Region " Format Menu "

    'recolor entire document
    Private Sub ManualRecolorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualRecolorToolStripMenuItem.Click

        'recolor the entire body of code
        RecolorTextBox()

    End Sub

#End Region

#End Region


End Class
