''' <summary>
''' The main window's own jobs, each through its menu item as a user clicks it.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartRestoresSettings()
        ' Both settings are read when the window starts, so they are set before StartMainForm and
        ' put back in Finally, since settings are shared between tests.
        Kixtarter.My.MySettings.Default.GeneralWordWrap = True
        Kixtarter.My.MySettings.Default.Compatibility = 363
        Dim form = StartMainForm()
        Try
            Assert.True(form.WordWrapToolStripMenuItem.Checked)
            ' The editor stays disabled until a script is created or opened.
            Assert.False(form.ScriptRichTextBox.Enabled)
            Assert.StartsWith("Kixtarter - KiXtart Script Editor - v", form.Text)
            ' 3.63 has no FOR EACH and still has the OLE functions
            Assert.False(form.ForEachLoopFOREACHNEXTToolStripMenuItem.Enabled)
            Assert.True(form.OLEToolStripMenuItem.Enabled)
        Finally
            Kixtarter.My.MySettings.Default.GeneralWordWrap = False
            Kixtarter.My.MySettings.Default.Compatibility = 466
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub DefaultColoursAndFontSurviveASave()
        With Kixtarter.My.MySettings.Default
            ' Reset, Save and Reload round-trip the defaults through storage.
            .Reset()
            .Save()
            .Reload()
            ' Colours are compared by ARGB value, since Color equality also looks at whether a
            ' colour is named.
            Assert.Equal(Color.Green.ToArgb, .ColorComments.ToArgb)
            Assert.Equal(9.75F, .GeneralFont.Size)
        End With
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveAndCancelKeepsTheScript()
        Dim form = StartWithScript("abc")
        Try
            ' The changed flag is set directly so Close sees unsaved changes.
            Kixtarter.GeneralFunctionsModule.DocumentChangedBoolean = True
            Dim seen As String = Nothing
            WhenDialogOpens(Sub(f)
                                seen = f.Text
                                ' Cancel on the save prompt stops the close and leaves the script
                                ' in the box.
                                f.DialogResult = DialogResult.Cancel
                            End Sub)
            form.CloseToolStripMenuItem.PerformClick()
            Assert.Equal("Save Changes?", seen)
            Assert.Equal("abc", form.ScriptRichTextBox.Text)

            ' Yes, then cancelling Save As, keeps the script, on Close and on closing the window
            For Each closeWindow In {False, True}
                WhenDialogOpens(Sub(f)
                                    ' The Save As dialog is matched by its title rather than as
                                    ' the next modal window, so only that dialog can be cancelled.
                                    WhenFormOpens(Function(d) d.Text = "Save Script File As", Sub(d) d.CancelButton.PerformClick())
                                    f.DialogResult = DialogResult.Yes
                                End Sub)
                ' form.Close runs the window's closing path, and the cancelled save also stops the
                ' window from closing.
                If closeWindow Then form.Close() Else form.CloseToolStripMenuItem.PerformClick()
                Assert.Equal("abc", form.ScriptRichTextBox.Text)
            Next
            Assert.False(form.IsDisposed)

            ' No discards the changes, so the script is closed and the editor is emptied and
            ' disabled.
            WhenDialogOpens(Sub(f) f.DialogResult = DialogResult.No)
            form.CloseToolStripMenuItem.PerformClick()
            Assert.False(form.ScriptRichTextBox.Enabled)
            Assert.Equal("", form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettings()
        Dim form = StartWithScript("abc")
        Dim wrap = Not form.WordWrapToolStripMenuItem.Checked
        ' The menu item toggles wrap; wrap holds the value it should now have.
        form.WordWrapToolStripMenuItem.PerformClick()
        ' The flag is cleared so Exit asks nothing; Exit disposes the window, so no Finally is
        ' needed.
        Kixtarter.GeneralFunctionsModule.DocumentChangedBoolean = False
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        ' Reload proves the toggled value was written to storage on Exit.
        Kixtarter.My.MySettings.Default.Reload()
        Assert.Equal(wrap, Kixtarter.My.MySettings.Default.GeneralWordWrap)
    End Sub

    <Fact>
    Public Sub CutCopyPasteClearSelectAll()
        Dim form = StartWithScript("one two")
        Try
            ' as the box's SelectionChanged does when the user selects
            form.ScriptRichTextBox.Select(0, 3)
            CallPrivate(form, "SetupCutCopyPaste")
            form.CopyToolStripMenuItem.PerformClick()
            ' Copy puts "one" on the clipboard without changing the text.
            Assert.Equal("one", Clipboard.GetText())
            form.ScriptRichTextBox.Select(4, 3)
            CallPrivate(form, "SetupCutCopyPaste")
            ' Cutting the span at 4 to 6 removes "two", leaving "one ", and puts "two" on the
            ' clipboard.
            form.CutToolStripMenuItem.PerformClick()
            Assert.Equal("one ", form.ScriptRichTextBox.Text)
            form.ScriptRichTextBox.Select(0, 0)
            CallPrivate(form, "SetupCutCopyPaste")
            ' Pasting at 0 puts the last cut, "two", in front: "twoone ".
            form.PasteToolStripMenuItem.PerformClick()
            Assert.Equal("twoone ", form.ScriptRichTextBox.Text)
            form.SelectAllToolStripMenuItem.PerformClick()
            ' Select All covers all seven characters.
            Assert.Equal(7, form.ScriptRichTextBox.SelectionLength)
            ' a selection enables the toolbar's Cut button, none disables it
            CallPrivate(form, "SetupCutCopyPaste")
            Assert.True(form.ToolbarOnMainForm.Items(4).Enabled)
            form.ClearToolStripMenuItem.PerformClick()
            Assert.Equal("", form.ScriptRichTextBox.Text)
            CallPrivate(form, "SetupCutCopyPaste")
            Assert.False(form.ToolbarOnMainForm.Items(4).Enabled)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub FindReplaceAndFindAgainAfterClosingTheDialog()
        Dim form = StartWithScript("x = 1" & vbLf & "x = 2" & vbLf)
        Try
            ' Find opens the default instance of the find dialog, which the test drives directly.
            form.FindToolStripMenuItem.PerformClick()
            Dim dialog = Kixtarter.My.MyProject.Forms.FindDialogForm
            dialog.txtFindMulti.Text = "x"
            dialog.cmdFind.PerformClick()
            Assert.Equal(0, form.ScriptRichTextBox.SelectionStart)
            ' Line one, "x = 1" with its break, is six characters, so the second x is at 6.
            dialog.cmdFind.PerformClick()
            Assert.Equal(6, form.ScriptRichTextBox.SelectionStart)
            ' the first Replace click opens the replace panel
            dialog.cmdReplace.PerformClick()
            dialog.txtReplaceMulti.Text = "y"
            form.ScriptRichTextBox.Select(0, 0)
            Dim finished As String = Nothing
            WhenDialogOpens(Sub(f)
                                finished = f.Text
                                f.Close()
                            End Sub)
            ' Replace All runs from the caret at 0 and ends with a message box, closed by the
            ' watcher.
            dialog.cmdReplaceAll.PerformClick()
            Assert.Equal("Replace All Finished", finished)
            Assert.Equal("y = 1" & vbLf & "y = 2" & vbLf, form.ScriptRichTextBox.Text)

            ' closed with its title bar's X, the dialog comes back for the next Find
            dialog.Close()
            Application.DoEvents()
            ' MainForm_Activated is called by reflection to stand in for the window being
            ' activated again after the dialog closed.
            CallPrivate(form, "MainForm_Activated", form, EventArgs.Empty)
            form.FindToolStripMenuItem.PerformClick()
            Dim again = Kixtarter.My.MyProject.Forms.FindDialogForm
            ' The closed dialog was disposed, so the default instance is a new form.
            Assert.NotSame(dialog, again)
            form.ScriptRichTextBox.Select(0, 0)
            again.txtFindMulti.Text = "2"
            again.cmdFind.PerformClick()
            ' In "y = 1" plus a line break and "y = 2", the "2" is at 10.
            Assert.Equal(10, form.ScriptRichTextBox.SelectionStart)
            again.Close()
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub FindAndReplaceKeepToTheDirectionAndTheCaseOption()
        Dim form = StartWithScript("xx Xx")
        Dim dialog As Kixtarter.FindDialogForm = Nothing
        Try
            form.FindToolStripMenuItem.PerformClick()
            dialog = Kixtarter.My.MyProject.Forms.FindDialogForm
            dialog.txtFindMulti.Text = "x"
            dialog.cmdReplace.PerformClick()
            dialog.txtReplaceMulti.Text = "y"
            ' up from the end, Find Next moves to the match before, whatever its case
            dialog.optUp.Checked = True
            form.ScriptRichTextBox.Select(5, 0)
            dialog.cmdFind.PerformClick()
            ' From the caret at 5, going up, the first Find selects the x at 4 and the second the
            ' X at 3.
            dialog.cmdFind.PerformClick()
            Assert.Equal(3, form.ScriptRichTextBox.SelectionStart)
            ' Replace takes the "X" with Match Case off, then selects the match before it
            dialog.cmdReplace.PerformClick()
            Assert.Equal("xx yx", form.ScriptRichTextBox.Text)
            ' Replace turns the X at 3 into y and then selects the x at 1, the next match going
            ' up.
            Assert.Equal(1, form.ScriptRichTextBox.SelectionStart)
            ' Replace All up stops at the start, though the replacement begins with the find text
            dialog.txtReplaceMulti.Text = "xz"
            WhenDialogOpens(Sub(f) f.Close())
            ' From the selection at 1 only the x at 0 lies before it; it becomes "xz", and the x
            ' in the new text is not found again.
            dialog.cmdReplaceAll.PerformClick()
            Assert.Equal("xzx yx", form.ScriptRichTextBox.Text)
            ' Replace All down takes adjacent matches too
            form.ScriptRichTextBox.Text = "xxx"
            form.ScriptRichTextBox.Select(0, 0)
            dialog.optDown.Checked = True
            dialog.txtReplaceMulti.Text = "y"
            WhenDialogOpens(Sub(f) f.Close())
            ' Going down from 0, all three adjacent x are replaced.
            dialog.cmdReplaceAll.PerformClick()
            Assert.Equal("yyy", form.ScriptRichTextBox.Text)
        Finally
            ' The dialog is closed only when it was opened, since an early failure leaves it
            ' Nothing.
            If dialog IsNot Nothing Then dialog.Close()
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub QuickFindMovesToEachMatchThenTurnsPink()
        Dim form = StartWithScript("ab ab")
        Try
            ' The quick find box on the toolbar is 120 pixels wide.
            Assert.Equal(120, form.FindToolStripTextBox.TextBox.Width)
            form.FindToolStripTextBox.Text = "ab"
            ' The KeyDown handler is called by reflection with Enter, as pressing Enter in the box
            ' would.
            CallPrivate(form, "FindToolStripTextBox_KeyDown", form.FindToolStripTextBox, New KeyEventArgs(Keys.Enter))
            Assert.Equal(0, form.ScriptRichTextBox.SelectionStart)
            CallPrivate(form, "FindToolStripTextBox_KeyDown", form.FindToolStripTextBox, New KeyEventArgs(Keys.Enter))
            ' Each Enter searches on from the last match, so the second finds "ab" at 3.
            Assert.Equal(3, form.ScriptRichTextBox.SelectionStart)
            CallPrivate(form, "FindToolStripTextBox_KeyDown", form.FindToolStripTextBox, New KeyEventArgs(Keys.Enter))
            ' A third Enter finds nothing after 3; the box turns pink instead of going back to the
            ' start.
            Assert.Equal(Color.Pink, form.FindToolStripTextBox.BackColor)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub GoToLineFromTheDialogAndTheToolbar()
        Dim form = StartWithScript("a" & vbLf & "bb" & vbLf & "ccc" & vbLf)
        Try
            WhenDialogOpens(Sub(f)
                                Dim dialog = DirectCast(f, Kixtarter.GoToForm)
                                dialog.optLine.Checked = True
                                dialog.txtLineNumber.Text = "3"
                                dialog.cmdGo.PerformClick()
                            End Sub)
            form.GoToToolStripMenuItem.PerformClick()
            Assert.Equal(5, form.ScriptRichTextBox.SelectionStart)
            Assert.Equal("Ln 3, Col 1", form.LineColumnToolStripLabel.Text)

            form.GoToLineNumberToolStripTextBox.Text = "2"
            CallPrivate(form, "GoToLineNumberToolStripTextBox_KeyDown", form.GoToLineNumberToolStripTextBox, New KeyEventArgs(Keys.Enter))
            Assert.Equal(2, form.ScriptRichTextBox.SelectionStart)

            ' after a find and a click past the text, the box's go-to selects nothing: a typed key replaces no text
            form.FindToolStripTextBox.Text = "ccc"
            CallPrivate(form, "FindToolStripTextBox_KeyDown", form.FindToolStripTextBox, New KeyEventArgs(Keys.Enter))
            ' The standard Windows left-button down and up messages are sent, with the point
            ' packed as y times 65536 plus x, here 200,200, which lies past the text.
            CallPrivate(form.ScriptRichTextBox, "WndProc", Message.Create(form.ScriptRichTextBox.Handle, &H201, New IntPtr(1), New IntPtr(200 * 65536 + 200)))
            CallPrivate(form.ScriptRichTextBox, "WndProc", Message.Create(form.ScriptRichTextBox.Handle, &H202, IntPtr.Zero, New IntPtr(200 * 65536 + 200)))
            Assert.Equal("", form.ScriptRichTextBox.SelectedText)
            CallPrivate(form, "GoToLineNumberToolStripTextBox_KeyDown", form.GoToLineNumberToolStripTextBox, New KeyEventArgs(Keys.Enter))
            Assert.Equal(2, form.ScriptRichTextBox.SelectionStart)
            ' A key-down and then a character message type "Y", which goes in before "bb" and
            ' replaces nothing.
            CallPrivate(form.ScriptRichTextBox, "WndProc", Message.Create(form.ScriptRichTextBox.Handle, &H100, New IntPtr(Keys.Y), IntPtr.Zero))
            CallPrivate(form.ScriptRichTextBox, "WndProc", Message.Create(form.ScriptRichTextBox.Handle, &H102, New IntPtr(AscW("Y"c)), IntPtr.Zero))
            Assert.Equal("a" & vbLf & "Ybb" & vbLf & "ccc" & vbLf, form.ScriptRichTextBox.Text)

            ' an indented label that ends the script is listed whole, and the dialog goes to it
            form.ScriptRichTextBox.Text = "a = 1" & vbLf & " :done"
            ' The script is recoloured first, because the go-to dialog finds labels by their
            ' colour.
            form.ManualRecolorToolStripMenuItem.PerformClick()
            Dim labels As String() = Nothing
            WhenDialogOpens(Sub(f)
                                Dim dialog = DirectCast(f, Kixtarter.GoToForm)
                                labels = dialog.cboLabelCombo.Items.Cast(Of String)().ToArray()
                                dialog.optLabel.Checked = True
                                dialog.cmdGo.PerformClick()
                            End Sub)
            form.GoToToolStripMenuItem.PerformClick()
            ' The label is listed without its colon, though it is indented and ends the script
            ' with no line break.
            Assert.Equal({"done"}, labels)
            ' Going to it selects the whole label with its colon.
            Assert.Equal(":done", form.ScriptRichTextBox.SelectedText)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub IndentAndOutdentTheSelectedLines()
        Dim form = StartWithScript("a" & vbLf & "b" & vbLf & "c")
        Try
            ' Tab on a selection indents its lines and types no tab of its own
            form.ScriptRichTextBox.Select(2, 2)
            ' The key-down message for Tab is sent straight to the box, as a keypress would be.
            CallPrivate(form.ScriptRichTextBox, "WndProc", Message.Create(form.ScriptRichTextBox.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero))
            Assert.Equal("a" & vbLf & vbTab & "b" & vbLf & "c", form.ScriptRichTextBox.Text)
            ' from the start of line 1 to the start of line 3: lines 1 and 2
            form.ScriptRichTextBox.Select(0, 5)
            form.IndentToolStripMenuItem.PerformClick()
            Assert.Equal(vbTab & "a" & vbLf & vbTab & vbTab & "b" & vbLf & "c", form.ScriptRichTextBox.Text)
            form.ScriptRichTextBox.Select(0, 7)
            form.OutdentToolStripMenuItem.PerformClick()
            Assert.Equal("a" & vbLf & vbTab & "b" & vbLf & "c", form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub CommentAndUncommentTheSelectedLines()
        Dim form = StartWithScript("a" & vbLf & "  b" & vbLf & "c")
        Try
            form.ScriptRichTextBox.Select(0, 6)
            form.CommentToolStripMenuItem.PerformClick()
            Assert.Equal(";a" & vbLf & ";  b" & vbLf & "c", form.ScriptRichTextBox.Text)
            form.ScriptRichTextBox.Select(0, 8)
            form.UncommentToolStripMenuItem.PerformClick()
            Assert.Equal("a" & vbLf & "  b" & vbLf & "c", form.ScriptRichTextBox.Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub WordWrapAndLineNumbers()
        ' Lines "1" to "100", enough to scroll.
        Dim form = StartWithScript(String.Join(vbLf, Enumerable.Range(1, 100)))
        Try
            Dim wrap = form.WordWrapToolStripMenuItem.Checked
            form.WordWrapToolStripMenuItem.PerformClick()
            ' The menu click toggles the box's WordWrap along with its own check.
            Assert.Equal(Not wrap, form.ScriptRichTextBox.WordWrap)

            ' The item toggles, so it is clicked only when numbers are off.
            If Not form.DisplayLineNumbersToolStripMenuItem.Checked Then form.DisplayLineNumbersToolStripMenuItem.PerformClick()
            Assert.True(form.myLineNumberingLabel.Visible)
            ' The label is refreshed directly; it lists numbers separated by vbCrLf.
            form.updateLineNumberLabel()
            Assert.StartsWith("1" & vbCrLf & "2" & vbCrLf, form.myLineNumberingLabel.Text)
            ' scrolled to the end, the numbers follow the text
            form.ScriptRichTextBox.Select(form.ScriptRichTextBox.TextLength, 0)
            form.ScriptRichTextBox.ScrollToCaret()
            ' DoEvents lets the scroll finish before the label is refreshed.
            Application.DoEvents()
            form.updateLineNumberLabel()
            Assert.Contains("100" & vbCrLf, form.myLineNumberingLabel.Text)
            ' Once scrolled to the end, the label starts at the first line shown, not at 1.
            Assert.False(form.myLineNumberingLabel.Text.StartsWith("1" & vbCrLf))
            form.DisplayLineNumbersToolStripMenuItem.PerformClick()
            Assert.False(form.myLineNumberingLabel.Visible)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub InsertTemplatesAtTheCaret()
        Dim form = StartWithScript("")
        Try
            form.SystemBeepBEEPToolStripMenuItem.PerformClick()
            ' The template is BEEP followed by a space; the case is ignored because colouring may
            ' change it.
            Assert.Equal("BEEP ", form.ScriptRichTextBox.Text, ignoreCase:=True)
            form.TodaysDateTimeToolStripMenuItem.PerformClick()
            ' The date goes in at the caret right after "BEEP ", so the first 5 plus the date's
            ' length characters end with that space and the date; anything after them is not
            ' checked.
            Assert.EndsWith(" " & Date.Now.ToString("d"), form.ScriptRichTextBox.Text.Substring(0, 5 + Date.Now.ToString("d").Length), StringComparison.OrdinalIgnoreCase)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub StatusBarShowsDateAndCaret()
        Dim form = StartWithScript("ab" & vbLf & "cde")
        Try
            form.ScriptRichTextBox.Select(5, 0)
            CallPrivate(form, "UpdateCursorInformation")
            ' The tick handler is called directly rather than waiting for the timer; status item 4
            ' then shows today's short date and item 5 the edit state.
            CallPrivate(form, "TimerForStatusBar_Tick", form.TimerForStatusBar, EventArgs.Empty)
            Assert.Equal("Ln 2, Col 3", form.LineColumnToolStripLabel.Text)
            Assert.Equal(Date.Now.ToShortDateString, form.StatusStriponFormMain.Items(4).Text)
            Assert.Equal("Editing New File", form.StatusStriponFormMain.Items(5).Text)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

End Class
