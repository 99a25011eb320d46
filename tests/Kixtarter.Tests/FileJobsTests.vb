Imports System.Reflection

''' <summary>
''' The file jobs (new, open, recent files, favorites, properties, save, export) and the editing
''' jobs undo/redo, auto-nest and drag and drop, run through the program's menus and handlers.
''' </summary>
Public Class FileJobsTests

    ''' <summary>
    ''' Each call makes a fresh folder under the temp path, named with a GUID in "N" form, so tests
    ''' never share files; nothing here deletes it.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "filejobs-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' Returns the full path it wrote, so one call both makes the script and gives the path to open
    ''' or compare against.
    ''' </summary>
    Private Shared Function Script(ByVal dir As String, ByVal name As String, ByVal text As String) As String
        Dim file As String = Path.Combine(dir, name)
        System.IO.File.WriteAllText(file, text)
        Return file
    End Function

    ''' <summary>Opens a file the way a recent file, a favorite or the command line does.</summary>
    Private Shared Sub OpenPath(ByVal form As Kixtarter.MainForm, ByVal file As String, Optional ByVal mode As String = "New")
        ' OpenFile reads its path from the shared PassedCommandString, so the path must be set
        ' first; mode goes to OpenFile unchanged, and the tests pass "Existing" before Properties,
        ' Save and Export.
        Kixtarter.GeneralFunctionsModule.PassedCommandString = file
        CallPrivate(form, "OpenFile", mode)
    End Sub

    ''' <summary>Raises a control event the way Windows Forms does, so the Handles clause runs.</summary>
    Private Shared Sub Raise(ByVal box As Control, ByVal onName As String, ByVal args As EventArgs)
        ' Control's protected On... methods are reached by reflection; invoking one raises the
        ' event, so handlers wired with Handles run. A misspelt name leaves GetMethod with Nothing
        ' and the call throws.
        GetType(Control).GetMethod(onName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {args})
    End Sub

    ''' <summary>
    ''' The texts come back in menu order, so an assertion can compare the whole drop-down at once.
    ''' </summary>
    Private Shared Function MenuTexts(ByVal menu As ToolStripMenuItem) As String()
        Return (From item As ToolStripItem In menu.DropDownItems Select item.Text).ToArray()
    End Function

    ''' <summary>
    ''' Blanks slots MRU0 to MRU15, the sixteen the list can hold, and keeps favorites out of it, so
    ''' each test starts with an empty recent list of the given size.
    ''' </summary>
    Private Shared Sub ForgetRecentFiles(ByVal size As Integer)
        With Kixtarter.My.MySettings.Default
            .GeneralMRUSize = size
            .GeneralAddFavoritesToMRU = False
            For i As Integer = 0 To 15
                .Item("MRU" & i) = ""
            Next
        End With
    End Sub

    ' ---- Job 2: New script ----

    <Fact>
    Public Sub NewScriptWizardInsertsHeaderAndNamesTheScript()
        ' All header options are off except Explicit, Break and AssignVarSO, so the header holds
        ' exactly the two option lines asserted below.
        With Kixtarter.My.MySettings.Default
            .NewScriptUseAuthor = False
            .NewScriptExplicit = True
            .NewScriptBreak = True
            .NewScriptAssignVarSO = True
            .NewScriptASCII = False
            .NewScriptCaseSensitive = False
            .NewScriptDisableDebugging = False
            .NewScriptHideCursor = False
            .NewScriptNoMacrosInStrings = False
            .NewScriptNoVariablesInStrings = False
            .NewScriptWrapAtEOL = False
        End With
        Dim form = StartMainForm()
        ' StartMainForm presets NewScriptSkipWizard to True, so it has to be turned off after the
        ' form starts, not before.
        Kixtarter.My.MySettings.Default.NewScriptSkipWizard = False
        Try
            ' The watcher must be set before the click, because PerformClick blocks while the
            ' modal wizard is shown; the timer then fills in the fields and presses Enter.
            WhenDialogOpens(Sub(f)
                                Dim wizard = CType(f, Kixtarter.NewScriptWizardForm)
                                wizard.txtScriptName.Text = "logon"
                                wizard.txtAuthor.Text = "Ann Lee"
                                wizard.txtDate.Text = "1/2/2024"
                                wizard.txtDescription.Text = "maps drives" & Environment.NewLine & "and printers"
                                wizard.cmdEnterNewWizardInfo.PerformClick()
                            End Sub)
            form.NewToolStripMenuItem.PerformClick()

            Dim lines = form.ScriptRichTextBox.Lines
            ' Each label is padded so its value starts at column 18, and the second description
            ' line is indented with ";" and 17 spaces to line up with the first.
            Assert.Equal(";  Script Name:   logon", lines(1))
            Assert.Equal(";  Author:        Ann Lee", lines(2))
            Assert.Equal(";  Date:          1/2/2024", lines(3))
            Assert.Equal(";  Description:   maps drives", lines(4))
            Assert.Equal(";                 and printers", lines(5))
            ' Colouring may change the keywords' case as they are inserted.
            Assert.Contains("$SO=SETOPTION(""Explicit"", ""ON"")", lines, StringComparer.OrdinalIgnoreCase)
            Assert.Contains("BREAK ON", lines, StringComparer.OrdinalIgnoreCase)
            ' The script name from the wizard becomes the current file name with .kix added,
            ' though nothing is saved yet.
            Assert.Equal("logon.kix", Kixtarter.GeneralFunctionsModule.CurrentFileString)
            Assert.True(form.ScriptRichTextBox.Enabled)
            ' the new script is unsaved, so it is marked changed
            Assert.EndsWith("logon.kix*", form.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' asciiAndWrap turns both ASCII and WrapAtEOL on; with AssignVarSO each SETOPTION line gets
    ''' "$SO=", without it the call stands bare, and with no option on there is no Script Options
    ''' section at all.
    ''' </summary>
    <Theory>
    <InlineData(True, False, True, "$SO=SETOPTION(""ASCII"", ""ON"")|$SO=SETOPTION(""WrapAtEOL"", ""ON"")")>
    <InlineData(True, False, False, "SETOPTION(""ASCII"", ""ON"")|SETOPTION(""WrapAtEOL"", ""ON"")")>
    <InlineData(False, True, False, "BREAK ON")>
    <InlineData(False, False, True, "")>
    Public Sub WizardScriptOptionLines(ByVal asciiAndWrap As Boolean, ByVal break As Boolean, ByVal assignSO As Boolean, ByVal expected As String)
        ' Explicit is off so only the options each case switches on can appear.
        With Kixtarter.My.MySettings.Default
            .NewScriptExplicit = False
            .NewScriptASCII = asciiAndWrap
            .NewScriptWrapAtEOL = asciiAndWrap
            .NewScriptBreak = break
            .NewScriptAssignVarSO = assignSO
        End With
        Using wizard As New Kixtarter.NewScriptWizardForm
            ' The wizard must be shown, since a Button's PerformClick does nothing while it cannot
            ' be selected.
            wizard.Show()
            wizard.cmdEnterNewWizardInfo.PerformClick()
            Dim header As String = wizard.Header
            If expected = "" Then
                Assert.DoesNotContain(";Script Options", header)
            Else
                ' Takes everything after the marker, splits it on vbCrLf without empty lines and
                ' joins with "|", so the expected value covers the rest of the header; the first
                ' case gives its two SETOPTION lines joined.
                Dim options = header.Substring(header.IndexOf(";Script Options") + ";Script Options".Length)
                Assert.Equal(expected, Join(options.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries), "|"))
            End If
        End Using
    End Sub

    <Fact>
    Public Sub NewScriptCancelledOrSkippedGivesBlankUntitledScript()
        Dim form = StartMainForm()
        Try
            ' Set after StartMainForm, which would otherwise put it back to True.
            Kixtarter.My.MySettings.Default.NewScriptSkipWizard = False
            WhenDialogOpens(Sub(f) CType(f, Kixtarter.NewScriptWizardForm).cmdCancel.PerformClick())
            form.NewToolStripMenuItem.PerformClick()
            Assert.Equal("", form.ScriptRichTextBox.Text)
            Assert.True(form.ScriptRichTextBox.Enabled)
            Assert.EndsWith("Untitled", form.Text)

            ' CloseMainForm clears the changed flag so no save prompt blocks, and the next
            ' StartMainForm gets a new default instance because the old one is disposed.
            CloseMainForm(form)
            form = StartMainForm()
            Kixtarter.My.MySettings.Default.NewScriptSkipWizard = True
            form.NewToolStripMenuItem.PerformClick()
            Assert.Equal("", form.ScriptRichTextBox.Text)
            Assert.True(form.ScriptRichTextBox.Enabled)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 3: Open ----

    <Fact>
    Public Sub OpenDialogLoadsScriptAndWarnsWhenReadOnly()
        Dim dir = NewFolder()
        Dim plain = Script(dir, "plain.kix", "? ""plain""")
        Dim locked = Script(dir, "locked.kix", "? ""locked""")
        ' The read-only attribute is what brings up the warning; Finally sets it back to Normal.
        System.IO.File.SetAttributes(locked, FileAttributes.ReadOnly)
        ForgetRecentFiles(8)
        Dim form = StartMainForm()
        Try
            ' AnswerFileDialog types the path into the dialog's editable combo and presses its
            ' accept button.
            WhenDialogOpens(Sub(f) AnswerFileDialog(f, plain))
            form.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("? ""plain""", form.ScriptRichTextBox.Text)
            Assert.EndsWith("plain.kix", form.Text)

            ' A cancelled dialog leaves the open script as it is.
            WhenDialogOpens(Sub(f) f.CancelButton.PerformClick())
            form.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("? ""plain""", form.ScriptRichTextBox.Text)

            Dim warning As String = Nothing
            ' The message box watcher is registered only once the file dialog is being answered;
            ' set up front, both watchers would match the file dialog, the first modal window.
            WhenDialogOpens(Sub(f)
                                WhenDialogOpens(Sub(m)
                                                    warning = m.Text
                                                    ' Setting DialogResult on a modal window closes it,
                                                    ' which lets OpenFile go on.
                                                    m.DialogResult = DialogResult.OK
                                                End Sub)
                                AnswerFileDialog(f, locked)
                            End Sub)
            form.OpenToolStripMenuItem.PerformClick()
            ' The warning is only a notice: the read-only script still opens.
            Assert.Equal("Read Only", warning)
            Assert.Equal("? ""locked""", form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
            System.IO.File.SetAttributes(locked, FileAttributes.Normal)
        End Try
    End Sub

    ' ---- Job 4: Recent files ----

    <Fact>
    Public Sub RecentFileOpensFromMenuAndPersistsAcrossRestart()
        Dim dir = NewFolder()
        Dim a = Script(dir, "a.kix", "? ""a""")
        Dim b = Script(dir, "b.kix", "? ""b""")
        ForgetRecentFiles(8)
        Dim form = StartMainForm()
        Try
            ' The default mode "New" is used, as the recent list would.
            OpenPath(form, a)
            OpenPath(form, b)
            ' The newest file is listed first, each entry numbered and showing only the file name.
            Assert.Equal({"1 - b.kix", "2 - a.kix"}, MenuTexts(form.RecentFilesToolStripMenuItem))
            ' Entry 1 is a.kix, because b.kix went on top when it was opened.
            form.RecentFilesToolStripMenuItem.DropDownItems(1).PerformClick()
            Assert.Equal("? ""a""", form.ScriptRichTextBox.Text)
            ' The size is changed here and checked after a restart, so it must be saved when the
            ' window closes.
            form.Width = 777
            form.Height = 555

            CloseMainForm(form)
            ' Reload reads the settings back from storage, so the asserts below see only what was
            ' saved on close, not values still held in memory.
            Kixtarter.My.MySettings.Default.Reload()
            form = StartMainForm()
            Assert.Equal({"1 - b.kix", "2 - a.kix"}, MenuTexts(form.RecentFilesToolStripMenuItem))
            Assert.Equal(777, form.Width)
            Assert.Equal(555, form.Height)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub RecentFilesReorderAndKeepSixteenAtMost()
        Dim dir = NewFolder()
        ForgetRecentFiles(16)
        Dim form = StartMainForm()
        Try
            For i As Integer = 1 To 17
                ' Seventeen files go into sixteen slots, so s1 drops off the end.
                OpenPath(form, Script(dir, "s" & i & ".kix", "? " & i))
            Next
            Dim texts = MenuTexts(form.RecentFilesToolStripMenuItem)
            Assert.Equal(16, texts.Length)
            Assert.Equal("1 - s17.kix", texts(0))
            Assert.Equal("16 - s2.kix", texts(15))
            ' Slots are numbered 0 to 15 and hold full paths, so the sixteenth entry, s2, is
            ' MRU15.
            Assert.Equal(Path.Combine(dir, "s2.kix"), Kixtarter.My.MySettings.Default.MRU15)

            ' Opening a listed file again moves it to the top and shifts the ones above it down.
            OpenPath(form, Path.Combine(dir, "s5.kix"))
            ' s5 was 13th; it goes to the top and s17 to s6 each move down one, so s6 becomes
            ' 13th, while s4, s3 and s2 below it keep their places.
            texts = MenuTexts(form.RecentFilesToolStripMenuItem)
            Assert.Equal({"1 - s5.kix", "2 - s17.kix", "3 - s16.kix"}, texts.Take(3).ToArray())
            Assert.Equal("13 - s6.kix", texts(12))
            Assert.Equal("14 - s4.kix", texts(13))
            Assert.Equal(16, texts.Length)
        Finally
            CloseMainForm(form)
            ' Puts the size back to 8 for later tests, since settings are shared.
            ForgetRecentFiles(8)
        End Try
    End Sub

    <Fact>
    Public Sub RecentFilesRenumberWhenOneIsGoneAndClear()
        Dim dir = NewFolder()
        Dim a = Script(dir, "a.kix", "a")
        Dim b = Script(dir, "b.kix", "b")
        Dim c = Script(dir, "c.kix", "c")
        Dim d = Script(dir, "d.kix", "d")
        ForgetRecentFiles(8)
        Dim form = StartMainForm()
        Try
            OpenPath(form, a)
            OpenPath(form, b)
            OpenPath(form, c)
            ' b.kix is deleted after it was listed, so the menu still offers it.
            System.IO.File.Delete(b)
            Dim message As String = Nothing
            WhenDialogOpens(Sub(m)
                                message = m.Text
                                m.DialogResult = DialogResult.OK
                            End Sub)
            ' Entry 1 is b.kix, between c.kix and a.kix; clicking it shows the message and drops
            ' it, and the rest are renumbered.
            form.RecentFilesToolStripMenuItem.DropDownItems(1).PerformClick()
            Assert.Equal("File Not Found.", message)
            Assert.Equal({"1 - c.kix", "2 - a.kix"}, MenuTexts(form.RecentFilesToolStripMenuItem))

            OpenPath(form, d)
            Assert.Equal({"1 - d.kix", "2 - c.kix", "3 - a.kix"}, MenuTexts(form.RecentFilesToolStripMenuItem))

            ' After clearing, the menu holds only "(None)", Clear is disabled, and the next open
            ' starts the list again at 1.
            form.ClearMRUListToolStripMenuItem.PerformClick()
            Assert.Equal({"(None)"}, MenuTexts(form.RecentFilesToolStripMenuItem))
            Assert.False(form.ClearMRUListToolStripMenuItem.Enabled)
            OpenPath(form, a)
            Assert.Equal({"1 - a.kix"}, MenuTexts(form.RecentFilesToolStripMenuItem))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 5: Favorites ----

    <Fact>
    Public Sub FavoritesListFolderScriptsAndOpenOne()
        Dim dir = NewFolder()
        Script(dir, "b.kix", "? ""b""")
        Script(dir, "a.kix", "? ""a""")
        ' The .txt file must not be listed: only scripts appear.
        Script(dir, "notes.txt", "not a script")
        Kixtarter.My.MySettings.Default.PathsFavorites = dir
        Dim form = StartMainForm()
        Try
            Dim texts = MenuTexts(form.FavoritesToolStripMenuItem)
            Assert.EndsWith("  (Change)", texts(0))
            ' Item 0 is the folder with "  (Change)" after it and script entries start at index 2,
            ' sorted by name whatever order they were written in.
            Assert.Equal({"1 - a.kix", "2 - b.kix"}, texts.Skip(2).ToArray())
            ' Index 3 is "2 - b.kix".
            form.FavoritesToolStripMenuItem.DropDownItems(3).PerformClick()
            Assert.Equal("? ""b""", form.ScriptRichTextBox.Text)

            ' Cancelling the folder dialog keeps the folder.
            WhenDialogOpens(Sub(f) f.CancelButton.PerformClick())
            ' Item 0 opens the folder dialog.
            form.FavoritesToolStripMenuItem.DropDownItems(0).PerformClick()
            Assert.Equal(dir, Kixtarter.My.MySettings.Default.PathsFavorites)
        Finally
            CloseMainForm(form)
            ' Clears the shared favorites folder so later tests start without one.
            Kixtarter.My.MySettings.Default.PathsFavorites = ""
        End Try
    End Sub

    <Fact>
    Public Sub FavoritesRenumberWhenOneIsGoneOrNoneFound()
        Dim dir = NewFolder()
        Script(dir, "a.kix", "a")
        Dim b = Script(dir, "b.kix", "b")
        Script(dir, "c.kix", "c")
        Kixtarter.My.MySettings.Default.PathsFavorites = dir
        Dim form = StartMainForm()
        Try
            ' b.kix is deleted after the menu was built, so it is still listed until it is
            ' clicked.
            System.IO.File.Delete(b)
            Dim message As String = Nothing
            WhenDialogOpens(Sub(m)
                                message = m.Text
                                m.DialogResult = DialogResult.OK
                            End Sub)
            form.FavoritesToolStripMenuItem.DropDownItems(3).PerformClick()
            Assert.Equal("File Not Found.", message)
            Assert.Equal({"1 - a.kix", "2 - c.kix"}, MenuTexts(form.FavoritesToolStripMenuItem).Skip(2).ToArray())

            ' PopulateFavorites is only reached by reflection here; rebuilt from an empty folder,
            ' the list shows one placeholder entry at index 2.
            Kixtarter.My.MySettings.Default.PathsFavorites = NewFolder()
            CallPrivate(form, "PopulateFavorites")
            Assert.Equal("No scripts found in this directory.", MenuTexts(form.FavoritesToolStripMenuItem)(2))
            form.FavoritesToolStripMenuItem.DropDownItems(2).PerformClick()
            ' Clicking the placeholder opens nothing, so the editor stays disabled as it is with
            ' no script.
            Assert.False(form.ScriptRichTextBox.Enabled)
        Finally
            CloseMainForm(form)
            Kixtarter.My.MySettings.Default.PathsFavorites = ""
        End Try
    End Sub

    ' ---- Job 7: File properties ----

    <Fact>
    Public Sub PropertiesShowTheOpenFileOrAskForASave()
        Dim dir = NewFolder()
        Dim file = Script(dir, "props.kix", "? 1")
        Dim form = StartMainForm()
        Try
            OpenPath(form, file, "Existing")
            Dim shown As String() = Nothing
            WhenDialogOpens(Sub(f)
                                Dim info = CType(f, Kixtarter.FileInformationForm)
                                ' The three captured values are the file name, its folder and the
                                ' read-only box's state as text.
                                shown = {info.FileNameLabel.Text, info.LocationLabel.Text, info.ReadOnlyCheckbox.Checked.ToString()}
                                info.OKButton.PerformClick()
                            End Sub)
            form.PropertiesToolStripMenuItem.PerformClick()
            ' The location is the bare folder path, with no file name or trailing separator.
            Assert.Equal({"props.kix", dir, "False"}, shown)

            ' With the wizard skipped, New gives an untitled script that has no file, so
            ' Properties shows a message in the name label instead.
            form.NewToolStripMenuItem.PerformClick()
            WhenDialogOpens(Sub(f)
                                shown = {CType(f, Kixtarter.FileInformationForm).FileNameLabel.Text}
                                f.Close()
                            End Sub)
            form.PropertiesToolStripMenuItem.PerformClick()
            Assert.Equal({"File needs to be saved before displaying properties..."}, shown)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 8: Save, Save As ----

    <Fact>
    Public Sub SaveWritesTheOpenFileAndSaveAsANewOne()
        Dim dir = NewFolder()
        Dim file = Script(dir, "save.kix", "old")
        Dim form = StartMainForm()
        Try
            OpenPath(form, file, "Existing")
            ' a line longer than the window, word wrap on: saved as the one line it is
            Dim text = "new " & String.Join(" ", Enumerable.Repeat("text", 100))
            ' The menu item toggles, so it is clicked only when wrap is off.
            If Not form.WordWrapToolStripMenuItem.Checked Then form.WordWrapToolStripMenuItem.PerformClick()
            form.ScriptRichTextBox.Text = text
            form.ScriptRichTextBox.SelectionStart = 8
            ' Backup records the edit and marks the script changed, which puts "*" after the name
            ' in the title.
            form.Backup()
            Assert.EndsWith("save.kix*", form.Text)
            form.SaveToolStripMenuItem.PerformClick()
            ' The file must equal the one-line text exactly, with no breaks where the box wrapped
            ' it.
            Assert.Equal(text, System.IO.File.ReadAllText(file))
            Assert.EndsWith("save.kix", form.Text)

            ' A new script goes to Save As; cancelling writes nothing.
            form.NewToolStripMenuItem.PerformClick()
            form.ScriptRichTextBox.Text = "fresh"
            Dim target = Path.Combine(dir, "fresh.kix")
            ' With no file yet, Save goes to Save As; the first dialog is cancelled.
            WhenDialogOpens(Sub(f) f.CancelButton.PerformClick())
            form.SaveToolStripMenuItem.PerformClick()
            Assert.False(System.IO.File.Exists(target))

            WhenDialogOpens(Sub(f) AnswerFileDialog(f, target))
            form.SaveToolStripMenuItem.PerformClick()
            Assert.Equal("fresh", System.IO.File.ReadAllText(target))
            ' After Save As, the status bar's sixth item reports that an existing file is being
            ' edited.
            Assert.Equal("Editing Existing File", form.StatusStriponFormMain.Items(5).Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 9: Export as Rich Text ----

    <Fact>
    Public Sub ExportRichTextWritesRtfOfTheScript()
        Dim dir = NewFolder()
        Dim file = Script(dir, "export.kix", "? ""exported""")
        Dim rtf = Path.Combine(dir, "export.rtf")
        Dim form = StartMainForm()
        Try
            OpenPath(form, file, "Existing")
            WhenDialogOpens(Sub(f) AnswerFileDialog(f, rtf))
            ' The menu item opens a save dialog, which is answered with the .rtf path.
            form.RichTextFormatrtfToolStripMenuItem.PerformClick()
            Using reader As New RichTextBox
                ' The file is read back through a second box to get its plain text; TrimEnd drops
                ' a trailing line break the load can add.
                reader.LoadFile(rtf, RichTextBoxStreamType.RichText)
                Assert.Equal("? ""exported""", reader.Text.TrimEnd())
            End Using
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 13: Undo, Redo ----

    <Fact>
    Public Sub UndoAndRedoWalkSeveralEdits()
        Dim form = StartMainForm()
        Try
            form.NewToolStripMenuItem.PerformClick()
            ' Each Backup records one state, so three edits give three steps to walk.
            For Each text As String In {"one", "one two", "one two three"}
                form.ScriptRichTextBox.Text = text
                form.Backup()
            Next
            Assert.True(form.UndoToolStripMenuItem.Enabled)

            form.UndoToolStripMenuItem.PerformClick()
            Assert.Equal("one two", form.ScriptRichTextBox.Text.TrimEnd())
            form.UndoToolStripMenuItem.PerformClick()
            Assert.Equal("one", form.ScriptRichTextBox.Text.TrimEnd())
            ' Two undos reach "one", the first state recorded, and Undo is then disabled.
            Assert.False(form.UndoToolStripMenuItem.Enabled)

            form.RedoToolStripMenuItem.PerformClick()
            Assert.Equal("one two", form.ScriptRichTextBox.Text.TrimEnd())
            form.RedoToolStripMenuItem.PerformClick()
            Assert.Equal("one two three", form.ScriptRichTextBox.Text.TrimEnd())
            ' Redo is disabled once the newest state is back.
            Assert.False(form.RedoToolStripMenuItem.Enabled)

            ' A new edit after undoing drops what could have been redone.
            form.UndoToolStripMenuItem.PerformClick()
            ' This edit comes after undoing to "one two", so "one two three" can no longer be
            ' redone.
            form.ScriptRichTextBox.Text = "one two four"
            form.Backup()
            Assert.False(form.RedoToolStripMenuItem.Enabled)
            form.UndoToolStripMenuItem.PerformClick()
            Assert.Equal("one two", form.ScriptRichTextBox.Text.TrimEnd())
            form.RedoToolStripMenuItem.PerformClick()
            ' Redo now gives the new edit, not the dropped "one two three".
            Assert.Equal("one two four", form.ScriptRichTextBox.Text.TrimEnd())
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 22: Auto-nest ----

    <Theory>
    <InlineData("If $a = 1", vbTab)>
    <InlineData(vbTab & "? $a", vbTab)>
    <InlineData(vbTab & "EndIf", vbTab)>
    <InlineData("EndIf", "")>
    <InlineData(vbTab & "Select", vbTab & vbTab)>
    Public Sub AutoNestIndentsTheNewLine(ByVal lineEnded As String, ByVal indent As String)
        ' Both settings are read at start, so they must be set before StartMainForm.
        Kixtarter.My.MySettings.Default.FormattingAutoNest = True
        Kixtarter.My.MySettings.Default.FormattingAutoNestAmount = "TAB"
        Dim form = StartMainForm()
        Try
            form.NewToolStripMenuItem.PerformClick()
            ' The text already ends with the line break and the caret sits after it, as if Enter
            ' had just been typed, because raising the key events inserts nothing.
            form.ScriptRichTextBox.Text = lineEnded & vbLf
            form.ScriptRichTextBox.SelectionStart = form.ScriptRichTextBox.TextLength
            Raise(form.ScriptRichTextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Raise(form.ScriptRichTextBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            ' After If the next line gets one more tab; a plain or EndIf line keeps its own
            ' indent; Select under one tab gives two.
            Assert.Equal(lineEnded & vbLf & indent, form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ' ---- Job 37: Drag text into the editor ----

    <Fact>
    Public Sub DraggedTextIsInsertedAtTheCaret()
        Dim form = StartMainForm()
        Try
            form.NewToolStripMenuItem.PerformClick()
            form.ScriptRichTextBox.Text = "ab"
            form.ScriptRichTextBox.SelectionStart = 1
            Dim data As New DataObject(DataFormats.Text, "? 1")
            ' The arguments are the data, no keys held, point 0,0, all effects allowed and None to
            ' start, so DragEnter must set Effect itself.
            Dim enter As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
            Raise(form.ScriptRichTextBox, "OnDragEnter", enter)
            Assert.Equal(DragDropEffects.Copy, enter.Effect)
            ' The text goes in at the caret, 1, between "a" and "b".
            Raise(form.ScriptRichTextBox, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.Copy))
            Assert.Equal("a? 1b", form.ScriptRichTextBox.Text)
            ' The drop is recorded as an edit, so Undo becomes available.
            Assert.True(form.UndoToolStripMenuItem.Enabled)

            ' Anything but text is refused.
            Dim files As New DataObject(DataFormats.FileDrop, New String() {"/tmp/x.kix"})
            Dim refused As New DragEventArgs(files, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
            Raise(form.ScriptRichTextBox, "OnDragEnter", refused)
            Assert.Equal(DragDropEffects.None, refused.Effect)
            ' Dropping the refused data still runs the handler but leaves the text unchanged.
            Raise(form.ScriptRichTextBox, "OnDragDrop", refused)
            Assert.Equal("a? 1b", form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

End Class
