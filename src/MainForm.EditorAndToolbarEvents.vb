Imports System.IO

Partial Public Class MainForm
  Inherits System.Windows.Forms.Form

  Private Sub ScriptHeaderToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScriptHeaderToolStripMenuItem.Click
    Dim ScriptHeaderForm As New InsertScriptHeaderForm
    ScriptHeaderForm.ShowDialog(Me)
    'Try to run the Script Header process
    If (ScriptHeaderForm.CancelClicked = False) Then
      ' The header always goes at the very start of the document, and the caret is left just after
      ' it. With a 40-character header the caret ends at 40.
      ScriptRichTextBox.SelectionStart = 0
      ScriptRichTextBox.SelectionLength = 0
      ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ScriptHeaderForm.Header)
      ScriptRichTextBox.SelectionLength = 0
      ScriptRichTextBox.SelectionStart = Len(ScriptHeaderForm.Header)
      Backup()
    End If
    ScriptHeaderForm = Nothing
  End Sub

  Private Sub RegistryAccessToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegistryAccessToolStripMenuItem.Click
    Dim RegistryAccessForm As New InsertRegistryAccessForm
    RegistryAccessForm.ShowDialog(Me)
    'Try to run the Registry Access process
    If (RegistryAccessForm.CancelClicked = False) Then
      ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(RegistryAccessForm.TextToInsert)
      Backup()
    End If
    RegistryAccessForm = Nothing
  End Sub

  Private Sub TodaysDateTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TodaysDateTimeToolStripMenuItem.Click
    ScriptRichTextBox.SelectedText = Date.Now.ToString(myDTFI)
    Backup()
  End Sub

  Private Sub TextFromAFileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextFromAFileToolStripMenuItem.Click
    'Setup to run the Text From A File.
    Dim odBrowseForFile As New OpenFileDialog
    If (LastOpenedFileExtensionString = "") Then
      LastOpenedFileExtensionString = ".kix"
    End If
    If (LastOpenedFilePathString = "") Then
      LastOpenedFilePathString = Application.StartupPath
    End If
    Dim FileFilterString As String = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|" & _
          "*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"
    Dim sFileName As String
    'Display dialog to user to find file to read from.
    With odBrowseForFile
      .Title = "Insert File..."
      .Filter = FileFilterString
      If .ShowDialog() = Windows.Forms.DialogResult.OK Then
        'Check if file name is empty
        If Len(.FileName) = 0 Then
          Exit Sub
        End If
        'Remember current filename, path, and extension
        sFileName = .FileName
        LastOpenedFilePathString = My.Computer.FileSystem.GetParentPath(.FileName)
        ' The extension is kept with its leading dot, as in ".kix".
        LastOpenedFileExtensionString = My.Computer.FileSystem.GetFileInfo(.FileName).Extension
      Else
        Exit Sub
      End If
    End With
    odBrowseForFile = Nothing
    'Try to run the Text From A File.
    Dim TextFromFileForm As New InsertTextFromFileForm
    Dim sr As New StreamReader(sFileName)
    TextFromFileForm.TextToInsert = sr.ReadToEnd()
    sr.Close()
    TextFromFileForm.ShowDialog(Me)
    If (TextFromFileForm.CancelClicked = False) Then
      ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(TextFromFileForm.TextToInsert)
      Backup()
    End If
    TextFromFileForm = Nothing
  End Sub

  Private Sub ClearMRUListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearMRUListToolStripMenuItem.Click
    ClearOutMRU()
  End Sub

  Private Sub DisplayLineNumbersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayLineNumbersToolStripMenuItem.Click
    DisplayLineNumbersToolStripMenuItem.Checked = Not DisplayLineNumbersToolStripMenuItem.Checked
    LineNumberingDisplay()
  End Sub

  Private Sub WordWrapToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WordWrapToolStripMenuItem.Click
    WordWrapToolStripMenuItem.Checked = Not WordWrapToolStripMenuItem.Checked
    MainForm_Resize(Me, New System.EventArgs())
  End Sub

  Private Sub OptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
    'Setup to set options
    Dim OptionsFormInstance As New OptionsForm
    OptionsFormInstance.ShowDialog(Me)

    'Run necessary subs depending to changes made via options dialog
    If OptionsFormInstance.CompatibilityChange Then
      SetupInsertMenu()
      RecolorTextBox()
      ' RecolorTextBox has already run for the compatibility change. Clearing ColorChange stops
      ' the next line from recoloring a second time.
      OptionsFormInstance.ColorChange = False
    End If
    If OptionsFormInstance.ColorChange Then RecolorTextBox()
    OptionsFormInstance = Nothing
    MainForm_Resize(Me, New System.EventArgs())
  End Sub

  Private Sub ContentsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
    'Setup to check the and access the help subs
    Dim CheckPath As String = Application.StartupPath & "\kixtarter.chm"
    'Check if the help file exists
    If My.Computer.FileSystem.FileExists(CheckPath) Then
      'Open the help file
      System.Diagnostics.Process.Start(CheckPath)
    Else
      'The help file doesn't exist
      MsgBox("The help file was not found.  Please run the updater " & _
        "and download the Kixtarter.chm file to reinstall it.", MsgBoxStyle.Critical, "No Help File!")
    End If
  End Sub

  Private Sub TipOfTheDayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TipOfTheDayToolStripMenuItem.Click
    Dim Tform As New TipOfTheDayForm
    Tform.ShowDialog(Me)
    Tform = Nothing
  End Sub

  Private Sub SubmitBugOrFeedbackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubmitBugOrFeedbackToolStripMenuItem.Click
    'Setup to load the kixtarter page
    Dim aURL As String = "http://www.software-vendor.example/kixtarter.html"
    'Direct the program to open the Kixtarter page in the default browser 
    System.Diagnostics.Process.Start(aURL)
  End Sub

  Private Sub MakeADonationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakeADonationToolStripMenuItem.Click
    ' The setting is recorded before the page is opened.
    My.Settings.DonateLinkClicked = True
    'Setup to load the donation page
    Dim aURL As String = "https://www.paypal.com/xclick/business=donations%40software-vendor%2eexample&item_name=Kixtarter%20Donations&no_shipping=0&no_note=1&tax=0&currency_code=USD"
    'Direct the program to open the donation page in the default browser
    System.Diagnostics.Process.Start(aURL)
  End Sub

  Private Sub AboutKixtarterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutKixtarterToolStripMenuItem.Click
    ShowAboutDialog()
  End Sub

  Private Sub ContextMenuUndoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuUndoToolStripMenuItem.Click
    UndoToolStripMenuItem_Click(UndoToolStripMenuItem, New EventArgs)
  End Sub

  Private Sub ContextMenuCutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuCutToolStripMenuItem.Click
    CutToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuCopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuCopyToolStripMenuItem.Click
    CopyToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuPasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuPasteToolStripMenuItem.Click
    PasteToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuSelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuSelectAllToolStripMenuItem.Click
    SelectAllToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuPlainTextToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuPlainTextToolStripMenuItem.Click
    PlainTextToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuStraightHTMLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStraightHTMLToolStripMenuItem.Click
    StraightHTMLToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ContextMenuSingleCelledTableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuSingleCelledTableToolStripMenuItem.Click
    SingleCelledTableToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub ScriptRichTextBox_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScriptRichTextBox.EnabledChanged
    ' The line-number label follows the box's enabled state, and it takes the system control color
    ' while the box is disabled.
    myLineNumberingLabel.Enabled = ScriptRichTextBox.Enabled
    If ScriptRichTextBox.Enabled Then
      myLineNumberingLabel.BackColor = ScriptRichTextBox.BackColor
    Else
      myLineNumberingLabel.BackColor = SystemColors.Control
    End If
  End Sub

  Private Sub ScriptRichTextBox_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScriptRichTextBox.SelectionChanged
    'If the program is processing Exit the Sub.
    If IsProcessingTextBoolean Then Exit Sub
    'Disable the Cut, Copy, And Paste options if no text is selected.
    SetupCutCopyPaste()
  End Sub

  Private Sub ScriptRichTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ScriptRichTextBox.KeyDown
    'Resest the handler for a handled key-press event to false.
    HandleKeypressBoolean = False
    'Handle the KeyDown event for the function, help, escape, up, down, F13, F14, F15, Control, & Alt keys.
    'Handle function keys. (F1-F12, SHIFT+F1-SHIFT+F3, CTRL+F, & CTRL+G)
    If e.KeyValue >= Keys.F1 And e.KeyValue <= Keys.F11 Then
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the indenting of script code when pressing TAB on a selection that spans more than one line.
    ElseIf e.KeyCode = Keys.Tab And e.Modifiers <> Keys.Shift AndAlso UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0) <> UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionLength + ScriptRichTextBox.SelectionStart, 0) Then
      IndentToolStripMenuItem_Click(Me, New EventArgs)
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the outdenting oi script code when pressing SHIFT + TAB.
    ElseIf e.KeyCode = Keys.Tab And e.Modifiers = Keys.Shift Then
      OutdentToolStripMenuItem_Click(Me, New EventArgs)
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the keydown events for control & alt.
    ElseIf e.Modifiers = Keys.Control Or e.Modifiers = Keys.Alt Then
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the creation of multi-celled tables
    ElseIf e.KeyValue >= Keys.LWin And e.KeyValue <= Keys.Apps Then
      'Don't backup for multi-celled tables.
      Exit Sub
      'Handle the pasting of text in plain text format when pressing SHIFT + INSERT.
    ElseIf e.KeyCode = Keys.Insert And e.Modifiers = Keys.Shift Then
      ' Backup runs before the control's own Shift+Insert paste, because KeyDown leaves the key
      ' unhandled.
      Backup()
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the cuting of text when pressing SHIFT + DELETE.
    ElseIf e.KeyCode = Keys.Delete And e.Modifiers = Keys.Shift Then
      CutToolStripMenuItem_Click(Me, New EventArgs)
      HandleKeypressBoolean = True
      Exit Sub
      'Handle Key press events for the delete key.
    ElseIf e.KeyCode = Keys.Delete Then
      ClearToolStripMenuItem_Click(Me, New EventArgs)
      HandleKeypressBoolean = True
      Exit Sub
      'Handle the rest of the keys & stuff.
      'If a backup was done during the LostFocus event, don't back up again.
    ElseIf Not DocumentChangedBoolean And Not (IsControlKey(e.KeyCode) Or e.KeyValue = Keys.Clear Or e.KeyValue = Keys.Down Or e.KeyValue = Keys.Up Or e.KeyValue = Keys.Space) Then
      Backup()
      'If the Minimize or Maximize button are pressed, Update the Caption
    Else
      UpdateCaption()
    End If
  End Sub

  Private Sub ScriptRichTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScriptRichTextBox.KeyPress
    'Check if there is currently a key press that needs to be handled before Exiting
    If HandleKeypressBoolean Then e.Handled = True
    ' Clearing here stops a suppression from carrying over to the next character.
    HandleKeypressBoolean = False 'Signal all current keys are handled
  End Sub

  Private Sub ScriptRichTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ScriptRichTextBox.KeyUp
    'If the GoTo box has the focus, then don't do anything with the RichTextBox handlers.
    If IgnoreKeyOnGoToBoolean Then
      IgnoreKeyOnGoToBoolean = False
      Exit Sub
      'If Quick Find box has focus, don't do anything.
    ElseIf IgnoreKeyOnQuickFind Then
      IgnoreKeyOnQuickFind = False
      Exit Sub
    End If
    'Check if the control key was pressed.
    If (e.KeyValue >= Keys.F1 And e.KeyValue <= Keys.F11) Then
      Exit Sub
      'Handle multi-cell cut and paste
    ElseIf (e.KeyValue >= Keys.LWin And e.KeyValue <= Keys.Apps) Then
      Exit Sub
    ElseIf (e.KeyCode = Keys.Control) Then
      Exit Sub
    ElseIf (e.KeyCode = Keys.Alt) Then
      Exit Sub
    ElseIf (e.Modifiers = Keys.Control) Then
      Exit Sub
    ElseIf (e.Modifiers = Keys.Alt) Then
      Exit Sub
    ElseIf HandleKeypressBoolean Then
      Exit Sub
      'Handles the Backup.
    ElseIf Not (IsControlKey(e.KeyCode) Or e.KeyValue = Keys.Clear Or e.KeyValue = Keys.Down Or e.KeyValue = Keys.Up Or e.KeyValue = Keys.Space) Then
      Backup()
    Else
      'If the Minimize or Maximize button are pressed, Update The Caption
      UpdateCaption()
    End If
    'Update the cursor information in the Status Strip.
    UpdateCursorInformation()
    ' Auto-indent runs only for Enter, and only when AutoNestBoolean is set.
    If AutoNestBoolean Then
      If e.KeyCode = Keys.Enter Then
        'Check if the last line of code is a nested If...Endif branch
        Dim Indentation As Integer = 0
        Dim CursorPosition As Integer
        ' LockWindow(True) and LockWindow(False) bracket the temporary selection used to read the
        ' previous line, and they must stay paired.
        LockWindow(True)
        ' After Enter the caret sits at the start of the new line, so stepping back two characters
        ' makes the line lookups land on the line that was just ended, whose text drives the
        ' indentation.
        CursorPosition = ScriptRichTextBox.SelectionStart - 2
        HighlightTheCurrentLineinRTB(UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, CursorPosition, 0), UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, CursorPosition + ScriptRichTextBox.SelectionLength - 1, 0) + 1)
        Dim LineToWorkWith As String
        ' The line's text is read from the selection left after the highlight call; the caret is
        ' put back at its position after Enter on the next lines.
        LineToWorkWith = ScriptRichTextBox.SelectedText
        ScriptRichTextBox.SelectionLength = 0
        ScriptRichTextBox.SelectionStart = CursorPosition + 2
        'Remove indentation index if IndentCharacterString is "Tab"
        If String.Compare(IndentCharacterString, vbTab) = 0 Then
          ' Counts leading tabs one at a time. Each pass strips the first character, so
          ' Indentation ends equal to the number of leading tabs.
          Do While InStr(1, Mid(LTrim(RTrim(LineToWorkWith)), 1, 1), vbTab) > 0
            LineToWorkWith = Mid(LineToWorkWith, 2, Len(LineToWorkWith))
            Indentation += 1
          Loop
        Else
          'If IndentCharacterString deos not equal to "Tab"
          'find out how many space and remove them from the Lineblockstring for indentation index.
          Do While InStr(1, Mid(RTrim(LineToWorkWith), 1, Len(IndentCharacterString)), IndentCharacterString) > 0
            LineToWorkWith = Mid(LineToWorkWith, Len(IndentCharacterString) + 1, Len(LineToWorkWith))
            Indentation += 1
            'End of finding out how many spaces to remove.
          Loop
        End If
        'Well, by now Lineblockstring is trimmed of blank spaces, inc or dec are flags to find out how many things on the line
        'that need to be indented or unindented 
        Dim IncArray() As String
        Dim DecArray() As String
        ' The two lists pair up by index. IF opens and ENDIF closes, ELSE opens and ENDIF closes,
        ' and so on, so any change must keep both lists the same length and in step.
        IncArray = Split("IF,ELSE,SELECT,CASE,WHILE,DO,FOR", ",")
        DecArray = Split("ENDIF,ENDIF,ENDSELECT,ENDSELECT,LOOP,UNTIL,NEXT", ",")
        Dim Inc As Integer = 0
        For x As Integer = 0 To UBound(IncArray)
          ' An opening keyword counts 1 only when the upper-cased line starts with it. A closing
          ' keyword subtracts the position where it appears anywhere in the line. For "If $a = 1"
          ' the total is 1. For "EndIf" it is -2, because ENDIF is listed twice and found at
          ' position 1 each time.
          Inc += InStr(1, UCase(Mid(LTrim(RTrim(LineToWorkWith)), 1, Len(IncArray(x)))), IncArray(x))
          Inc -= InStr(1, UCase(Mid(LTrim(RTrim(LineToWorkWith)), 1, Len(LineToWorkWith))), DecArray(x))
        Next x 'Finished translating Lineblock into Control Flow information
        ' Only a positive total adds one level. A zero or negative total never lowers the
        ' indentation below the previous line's.
        If Inc > 0 Then
          Indentation += 1
        End If
        'Indent ScriptTextBox For control flow with spaces or tabs set by user.
        For x As Integer = 1 To Indentation
          ScriptRichTextBox.SelectedText = IndentCharacterString
        Next x
        LockWindow(False)
      End If
    End If
  End Sub

  Private Sub ScriptRichTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScriptRichTextBox.MouseDown
    'Determine if the user clicked a button.
    If e.Button = Windows.Forms.MouseButtons.Left Then
      'Update the cursor information in the Status Strip.
      UpdateCursorInformation()
    End If
  End Sub

  Private Sub ScriptRichTextBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScriptRichTextBox.MouseUp
    'Determine if the user clicked the Right mouse button
    If e.Button = Windows.Forms.MouseButtons.Right Then
      ' Opens the menu 10 pixels left of and 5 pixels above the click point.
      ContextMenuStripForRichTextBox.Show(ScriptRichTextBox, New Point(e.X - 10, e.Y - 5))
    End If
    'Determine if the user clicked a default mouse button.
    If e.Button = Windows.Forms.MouseButtons.Left Then
      'Update the cursor information in the Status Strip.
      UpdateCursorInformation()
    End If
  End Sub

  Private Sub ScriptRichTextBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ScriptRichTextBox.DragEnter
    'Setup to perform Drag & Drop.
    If (e.Data.GetDataPresent(DataFormats.Rtf) = True) Or (e.Data.GetDataPresent(DataFormats.Text) = True) Or (e.Data.GetDataPresent(DataFormats.Html) = True) Then
      e.Effect = DragDropEffects.Copy
    Else
      e.Effect = DragDropEffects.None
    End If
  End Sub

  Private Sub ScriptRichTextBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ScriptRichTextBox.DragDrop
    'Doing a drag and drop.
    If (e.Data.GetDataPresent(DataFormats.Rtf) = True) Or (e.Data.GetDataPresent(DataFormats.Text) = True) Or (e.Data.GetDataPresent(DataFormats.Html) = True) Then
      InsertTextString = CStr(e.Data.GetData(DataFormats.Text))
      ' IsDragDropBoolean is set only for the duration of the insert and the backup, and it is
      ' cleared right after.
      IsDragDropBoolean = True
      ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(InsertTextString)
      Backup()
      IsDragDropBoolean = False
    Else
      Exit Sub
    End If
  End Sub

  Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
    ' redirects Click event to File/New menu click event
    NewToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub OpenToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
    ' redirects Click event to File/Open menu click event
    OpenToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub SaveToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
    ' redirects Click event to File/Save menu click event
    SaveToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub CutToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripButton.Click
    ' redirects Click event to Edit/Cut menu click event
    CutToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub CopyToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click
    ' redirects Click event to Edit/Copy menu click event
    CopyToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub PasteToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripButton.Click
    ' redirects Click event to Edit/Paste menu click event
    PasteToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub FindToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindToolStripButton.Click
    ' redirects Click event to Edit/Find menu click event
    FindToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub UndoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndoToolStripButton.Click
    ' redirects Click event to Edit/Undo menu click event
    UndoToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub RedoToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripButton.Click
    ' redirects Click event to Edit/Redo menu click event
    RedoToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub IndentToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndentToolStripButton.Click
    ' redirects Click event to Edit/Indent menu click event
    IndentToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub OutdentToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdentToolStripButton.Click
    ' redirects Click event to Edit/Outdent menu click event
    OutdentToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub CommentToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentToolStripButton.Click
    ' redirects Click event to Edit/Comment menu click event
    CommentToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub UncommentToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UncommentToolStripButton.Click
    ' redirects Click event to Edit/Uncomment menu click event
    UncommentToolStripMenuItem_Click(Me, New EventArgs)
  End Sub

  Private Sub GoToLineNumberToolStripTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoToLineNumberToolStripTextBox.Click
    GoToLineNumberToolStripTextBox.SelectAll()
    GoToLineNumberToolStripTextBox.BackColor = System.Drawing.SystemColors.Window
  End Sub

  Private Sub GoToLineNumberToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GoToLineNumberToolStripTextBox.KeyDown
    'Check if Enter pressed
    If e.KeyCode = Keys.Enter Then
      ' Val turns non-numeric text into 0; a Double holds any number typed without overflowing.
      Dim LineNumberToGoTo As Double = Val(Trim(GoToLineNumberToolStripTextBox.Text))
      'Check if a numeric value is typed in
      If IsNumeric(LineNumberToGoTo) Then
        'Check if entered line number is within range
        If LineNumberToGoTo >= 1 AndAlso LineNumberToGoTo <= UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) Then
          'If so, go place the cursor on the selected line
          ScriptRichTextBox.SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, CInt(Val(Trim(GoToLineNumberToolStripTextBox.Text)) - 1), 0)
          IgnoreKeyOnGoToBoolean = True
          GoToLineNumberToolStripTextBox.BackColor = System.Drawing.SystemColors.Window
          UpdateCursorInformation()
          ScriptRichTextBox.Focus()
        Else
          'Otherwise, post an invalid line number message
          MsgBox("The line number must be a numeric number between 1 and " & UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0), MsgBoxStyle.OkOnly, "Invalid Line Number")
          GoToLineNumberToolStripTextBox.BackColor = System.Drawing.Color.Pink
          Exit Sub
        End If
      End If
    ElseIf e.KeyCode = Keys.Back And Len(GoToLineNumberToolStripTextBox.Text) > 0 Then
      ' KeyPress drops every non-digit, including the backspace character, so Backspace is done
      ' here. It always removes the last character, whatever the caret position, and then moves
      ' the caret to the end.
      GoToLineNumberToolStripTextBox.Text = Mid(GoToLineNumberToolStripTextBox.Text, 1, Len(GoToLineNumberToolStripTextBox.Text) - 1)
      GoToLineNumberToolStripTextBox.SelectionStart = Len(GoToLineNumberToolStripTextBox.Text)
    End If
  End Sub

  Private Sub GoToLineNumberToolStripTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GoToLineNumberToolStripTextBox.KeyPress
    ' Only digits reach the box, and Backspace is handled in KeyDown.
    If Not Char.IsDigit(e.KeyChar) Then e.Handled = True
  End Sub

  Private Sub FindToolStripTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindToolStripTextBox.Click
    FindToolStripTextBox.SelectAll()
    FindToolStripTextBox.BackColor = System.Drawing.SystemColors.Window
  End Sub

  Private Sub FindToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FindToolStripTextBox.KeyDown
    'Check for Enter key
    If e.KeyCode = Keys.Enter Then
      FindDialogForm.strLastFind = FindToolStripTextBox.Text

      Dim FindStartInt As Integer = 0

      ' A repeated Enter continues from the end of the current match. Any edit to the search text
      ' resets QuickFindNext, so the next search starts again at 0.
      If QuickFindNext = True Then
        FindStartInt = ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength
      Else
        FindStartInt = 0
      End If

      If ScriptRichTextBox.Find(FindToolStripTextBox.Text, FindStartInt, RichTextBoxFinds.None) = -1 Then
        FindToolStripTextBox.BackColor = System.Drawing.Color.Pink
        QuickFindNext = False
      Else
        ' The rich text box's next KeyUp is skipped once.
        IgnoreKeyOnQuickFind = True
        FindToolStripTextBox.BackColor = System.Drawing.SystemColors.Window
        QuickFindNext = True
      End If
    ElseIf e.KeyCode = Keys.Back And Len(FindToolStripTextBox.Text) > 0 Then
      ' KeyPress drops control characters, including backspace, so the last character is removed
      ' here and the caret is moved to the end.
      Me.FindToolStripTextBox.Text = Mid(FindToolStripTextBox.Text, 1, Len(FindToolStripTextBox.Text) - 1)
      Me.FindToolStripTextBox.SelectionStart = Len(FindToolStripTextBox.Text)
    End If
  End Sub

  Private Sub FindNextToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    If ScriptRichTextBox.Find(FindToolStripTextBox.Text, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength, RichTextBoxFinds.None) = -1 Then
      FindToolStripTextBox.BackColor = System.Drawing.Color.Pink
      QuickFindNext = False
    Else
      FindToolStripTextBox.BackColor = System.Drawing.SystemColors.Window
      QuickFindNext = True
    End If
  End Sub

  Private Sub FindToolStripTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FindToolStripTextBox.KeyPress
    If Char.IsControl(e.KeyChar) Then e.Handled = True
  End Sub

  Private Sub FindToolStripTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindToolStripTextBox.TextChanged
    QuickFindNext = False
  End Sub

  Private Sub PopulateMRUList()

    Dim AnyFileAdded As Boolean

    RecentFilesToolStripMenuItem.DropDownItems.Clear()
    ' The list is rebuilt from the settings into 16 blank slots, MRU0 to MRU15.
    ReDim MostRecentlyUsedFilePathsStringArray(15)

    Dim ItemIndex As Integer
    Dim SkippedCount As Integer = 0
    Dim mySetting As String

    For ItemIndex = 0 To My.Settings.GeneralMRUSize - 1
      Try
        Select Case ItemIndex
          Case Is = 0
            mySetting = My.Settings.MRU0
          Case Is = 1
            mySetting = My.Settings.MRU1
          Case Is = 2
            mySetting = My.Settings.MRU2
          Case Is = 3
            mySetting = My.Settings.MRU3
          Case Is = 4
            mySetting = My.Settings.MRU4
          Case Is = 5
            mySetting = My.Settings.MRU5
          Case Is = 6
            mySetting = My.Settings.MRU6
          Case Is = 7
            mySetting = My.Settings.MRU7
          Case Is = 8
            mySetting = My.Settings.MRU8
          Case Is = 9
            mySetting = My.Settings.MRU9
          Case Is = 10
            mySetting = My.Settings.MRU10
          Case Is = 11
            mySetting = My.Settings.MRU11
          Case Is = 12
            mySetting = My.Settings.MRU12
          Case Is = 13
            mySetting = My.Settings.MRU13
          Case Is = 14
            mySetting = My.Settings.MRU14
          ' Index 15 and any larger index read MRU15, so a GeneralMRUSize above 16 repeats that
          ' entry.
          Case Else
            mySetting = My.Settings.MRU15
        End Select
        If My.Computer.FileSystem.FileExists(mySetting) Then
          AnyFileAdded = True
          ' SkippedCount counts settings that were skipped, so the paths that still exist are packed
          ' with no gaps. If MRU0 is missing and MRU1 exists, MRU1 is stored at index 0 and
          ' labelled "1 - name". A write outside the array's bounds lands in the Catch and counts
          ' as a skip.
          MostRecentlyUsedFilePathsStringArray(ItemIndex - SkippedCount) = mySetting
          Dim MRUToolStripButton As New ToolStripButton
          ' The leading number must stay in front of " - ", because MRUMenuClick parses it back to
          ' find the array index.
          MRUToolStripButton.Text = CStr(ItemIndex - SkippedCount + 1) & " - " & My.Computer.FileSystem.GetName(mySetting)
          RecentFilesToolStripMenuItem.DropDownItems.Add(MRUToolStripButton)
          AddHandler MRUToolStripButton.Click, AddressOf MRUMenuClick
        Else
          SkippedCount += 1
        End If
      Catch ex As Exception
        SkippedCount += 1
      End Try
    Next ItemIndex
    ' AnyFileAdded stays False only when no stored path exists, so "(None)" is the only item in that
    ' case.
    If Not AnyFileAdded Then RecentFilesToolStripMenuItem.DropDownItems.Add("(None)")

    If RecentFilesToolStripMenuItem.DropDownItems.Count <= 0 Then
      ClearMRUListToolStripMenuItem.Enabled = False
      Exit Sub
    End If

    If RecentFilesToolStripMenuItem.DropDownItems(0).Text <> "(None)" Then
      ClearMRUListToolStripMenuItem.Enabled = True
      ' Sets the first item's width to about 4 pixels per character of its text.
      RecentFilesToolStripMenuItem.DropDownItems.Item(0).Width = (Len(Me.RecentFilesToolStripMenuItem.DropDownItems.Item(0).Text) * 4)
    Else
      ClearMRUListToolStripMenuItem.Enabled = False
    End If

  End Sub

  Private Sub MRUMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim MRUListNumberInteger As Integer
    'The item text starts with its list number, followed by " - "
    MRUListNumberInteger = CInt(Split(sender.ToString, " - ")(0)) - 1
    If My.Computer.FileSystem.FileExists(MostRecentlyUsedFilePathsStringArray(MRUListNumberInteger)) Then
      PassedCommandString = MostRecentlyUsedFilePathsStringArray(MRUListNumberInteger)
      OpenFile("Existing")
    Else
      MsgBox("This file has been moved, deleted, or you currently do not have access to it.", MsgBoxStyle.OkOnly, "File Not Found.")
      ' Rebuilding the list drops the missing file and renumbers the rest, so the labels and the
      ' array stay aligned.
      PopulateMRUList()
    End If
  End Sub

End Class
