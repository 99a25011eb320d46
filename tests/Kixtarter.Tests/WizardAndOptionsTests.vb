''' <summary>
''' The Insert wizards, Tools > Options and the Help menu, each opened through its menu item.
''' </summary>
Public Class WizardAndOptionsTests

    Private Shared Function EditorText(ByVal form As Kixtarter.MainForm) As String
        ' Carriage returns are stripped so that every expected string can be written with vbLf
        ' breaks alone, whichever break style the rich text box reports.
        Return form.ScriptRichTextBox.Text.Replace(vbCr, "")
    End Function

    ''' <summary>
    ''' Each click is one press of the given button. With a wizard's Next button that is one step,
    ''' so ClickNext(f.cmdNext, 2) lands two panels further on.
    ''' </summary>
    Private Shared Sub ClickNext(ByVal button As Button, ByVal times As Integer)
        For i As Integer = 1 To times
            button.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub TextFromAFileShowsTheFileAndInsertsAllOrTheSelection()
        ' The sample file is written with CRLF breaks, so the preview check below also shows that
        ' carriage returns are all that EditorText removes.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "wizard-insert.kix")
        File.WriteAllText(path, "; sample" & vbCrLf & "$a = 1" & vbCrLf)
        Dim form = StartWithScript("")
        Try
            Dim preview As String = Nothing
            ' The loop runs twice against the same editor. The first pass inserts the whole file
            ' and the second only the selected line, so the second insertion lands after the
            ' first.
            For Each selectionOnly In {False, True}
                ' Both handlers are registered before the menu click that opens the forms. The
                ' insert form's handler is set up inside the file dialog's handler and before the
                ' dialog is answered, because answering it is what brings that form up.
                WhenFormOpens(Function(f) f.Text = "Insert File...",
                              Sub(dialog)
                                  ' The open-file dialog: type the name and press Open.
                                  WhenFormOpens(Of Kixtarter.InsertTextFromFileForm)(
                                      Sub(f)
                                          preview = f.txtTextToInsert.Text.Replace(vbCr, "")
                                          ' The colour button is pressed before inserting, and the
                                          ' later text assertion shows that it leaves the inserted
                                          ' characters unchanged.
                                          f.cmdColorInsertText.PerformClick()
                                          If selectionOnly Then
                                              ' The selection starts at "$a" and has length 6,
                                              ' which is exactly "$a = 1" without its line break.
                                              ' So the second pass appends that line with no
                                              ' trailing newline.
                                              f.txtTextToInsert.Select(f.txtTextToInsert.Text.IndexOf("$a"), 6)
                                              f.cmdInsertSelectedText.PerformClick()
                                          Else
                                              f.cmdInsertAllText.PerformClick()
                                          End If
                                      End Sub)
                                  AnswerFileDialog(dialog, path)
                              End Sub)
                form.TextFromAFileToolStripMenuItem.PerformClick()
            Next
            ' The preview is overwritten on the second pass, but both passes read the same file,
            ' so one check covers both.
            Assert.Equal("; sample" & vbLf & "$a = 1" & vbLf, preview)
            ' The first pass gives "; sample", "$a = 1" and a trailing break. The second appends
            ' the selected six characters right after that break, so the text ends without one.
            Assert.Equal("; sample" & vbLf & "$a = 1" & vbLf & "$a = 1", EditorText(form))
            ' the file is let go once read
            Using New FileStream(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using
        Finally
            ' The file is deleted before the main form closes. The FileShare.None open above has
            ' already shown that nothing still holds it.
            File.Delete(path)
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub MessageBoxWizardInsertsTheMessageBoxLine()
        Dim form = StartWithScript("")
        Try
            WhenFormOpens(Of Kixtarter.InsertMessageBoxForm)(
                Sub(f)
                    ' Each Next click moves the wizard to the panel whose options are set on the
                    ' following lines: input mode, button set, icon, then message, title, default
                    ' button, modality and timeout.
                    ClickNext(f.cmdNext, 1)
                    f.optAllowUserInput.Checked = True
                    ClickNext(f.cmdNext, 1)
                    f.optYesNoandCancel.Checked = True
                    ClickNext(f.cmdNext, 1)
                    f.optQuestion.Checked = True
                    ClickNext(f.cmdNext, 1)
                    ' The embedded double quotes cannot sit inside a KiXtart string literal, so
                    ' the wizard splits the text and joins in CHR(34) for each quote, as the
                    ' expected line shows.
                    f.txtMessage.Text = "Save ""all"" changes?"
                    f.txtTitle.Text = "Question"
                    f.optSecond.Checked = True
                    f.chkSystemModal.Checked = True
                    f.txtTimeout.Text = "5"
                    ClickNext(f.cmdNext, 1)
                    f.cmdFinish.PerformClick()
                End Sub)
            form.MessageBoxToolStripMenuItem.PerformClick()
            ' The style number is the sum of its parts: the remaining 35 after taking off 4096 for
            ' system modal and 256 for the second default button can only be 3 + 32 among the
            ' allowed values, so Yes/No/Cancel gives 3 and Question gives 32.
            Assert.Equal("$MessageResponse=MESSAGEBOX(""Save ""+CHR(34)+""all""+CHR(34)+"" changes?"",""Question"",4387,5)", EditorText(form), ignoreCase:=True)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' Style number: buttons 0-5, icon 16/32/48/64, default button 0/256/512, modal 4096. With no
    ''' user input the set is OK only and no variable is assigned; empty boxes get placeholders.
    ''' </summary>
    <Theory>
    <InlineData("input", "OKandCancel", "Exclamation", "Second", False, "$MessageResponse=MESSAGEBOX(""m"",""t"",305,0)")>
    <InlineData("input", "AbortRetryandIgnore", "Info", "Third", True, "$MessageResponse=MESSAGEBOX(""m"",""t"",4674,0)")>
    <InlineData("none", "OKOnly", "Stop", "First", False, "MESSAGEBOX(""This is where your message will go"",""Message Box Title"",16,0)")>
    Public Sub MessageBoxStyleNumberSumsTheChoices(ByVal input As String, ByVal buttons As String, ByVal icon As String, ByVal defaultButton As String, ByVal modal As Boolean, ByVal expected As String)
        ' Each InlineData names radio buttons by their suffix, so the test works for any option
        ' without a separate case per control.
        Dim form = StartWithScript("")
        Try
            WhenFormOpens(Of Kixtarter.InsertMessageBoxForm)(
                Sub(f)
                    ClickNext(f.cmdNext, 1)
                    ' Choosing no user input changes the output to a bare MESSAGEBOX call with no
                    ' $MessageResponse assignment. The third case checks this.
                    If input = "input" Then f.optAllowUserInput.Checked = True Else f.optNoUserInput.Checked = True
                    ClickNext(f.cmdNext, 1)
                    ' Controls.Find with True searches nested panels and returns every match. The
                    ' first one is taken, and a name with no matching control makes the (0) index
                    ' throw.
                    DirectCast(f.Controls.Find("opt" & buttons, True)(0), RadioButton).Checked = True
                    ClickNext(f.cmdNext, 1)
                    DirectCast(f.Controls.Find("opt" & icon, True)(0), RadioButton).Checked = True
                    ClickNext(f.cmdNext, 1)
                    DirectCast(f.Controls.Find("opt" & defaultButton, True)(0), RadioButton).Checked = True
                    f.chkSystemModal.Checked = modal
                    ' Message and title are only filled for the input cases. The none case leaves
                    ' them empty so the placeholder text shows up in its expected line.
                    If input = "input" Then
                        f.txtMessage.Text = "m"
                        f.txtTitle.Text = "t"
                    End If
                    f.cmdFinish.PerformClick()
                End Sub)
            form.MessageBoxToolStripMenuItem.PerformClick()
            ' Worked sums: 305 = 1 + 48 + 256 (OK/Cancel, Exclamation, second button); 4674 = 2 +
            ' 64 + 512 + 4096 (Abort/Retry/Ignore, Info, third button, modal); 16 is Stop alone
            ' with the first button and no modality.
            Assert.Equal(expected, EditorText(form), ignoreCase:=True)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub DriveMappingWizardInsertsTheUseLine()
        Dim form = StartWithScript("")
        Try
            Dim masked As Boolean
            WhenFormOpens(Of Kixtarter.InsertDriveMappingForm)(
                Sub(f)
                    ' Two Next clicks reach the share step. No drive letter is picked on the way,
                    ' so the H: in the expected line is the wizard's starting choice.
                    ClickNext(f.cmdNext, 2)
                    ' The share path contains a space, and the expected USE line wraps it in
                    ' double quotes.
                    f.txtSharedResource.Text = "\\srv\home dirs"
                    ClickNext(f.cmdNext, 1)
                    f.chkConnectAsDifferentUser.Checked = True
                    f.txtUserName.Text = "bob"
                    f.txtPassword.Text = "pw1"
                    ' The password box counts as masked whenever PasswordChar is anything other
                    ' than the null character.
                    masked = f.txtPassword.PasswordChar <> ControlChars.NullChar
                    f.cmdFinish.PerformClick()
                End Sub)
            form.DriveMappingToolStripMenuItem.PerformClick()
            ' The persistence box is never touched in this test, yet /PERSISTENT appears, so the
            ' box starts checked. The user and password options follow the share in the order
            ' shown.
            Assert.Equal("USE H: ""\\srv\home dirs"" /USER:bob /PASSWORD:pw1 /PERSISTENT", EditorText(form), ignoreCase:=True)
            Assert.True(masked)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' Finish with no share warns and goes back to the share step; Cancel then inserts nothing.
    ''' </summary>
    <Fact>
    Public Sub DriveMappingWithoutAShareWarnsAndCancelInsertsNothing()
        Dim form = StartWithScript("")
        Try
            Dim warning As String = Nothing
            Dim header As String = Nothing
            WhenFormOpens(Of Kixtarter.InsertDriveMappingForm)(
                Sub(f)
                    ' Only one Next click is made, so the share box is still empty when Finish is
                    ' pressed.
                    ClickNext(f.cmdNext, 1)
                    ' This handler is registered inside the wizard's handler because the warning
                    ' box only opens from the Finish click below. It is matched by its title
                    ' together with being modal.
                    WhenFormOpens(Function(m) m.Text = "Kixtarter" AndAlso m.Modal,
                                  Sub(m)
                                      ' The text of every control on the warning box is gathered.
                                      ' The test only asserts that a warning appeared, not its
                                      ' wording.
                                      warning = String.Join(" ", m.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                                      ' Setting DialogResult closes the modal box, which lets the
                                      ' Finish click return so the header can be read.
                                      m.DialogResult = DialogResult.OK
                                  End Sub)
                    f.cmdFinish.PerformClick()
                    ' The header is read after the warning is dismissed, to show that the wizard
                    ' has moved back to the share step.
                    header = f.lblHeader.Text
                    ' A change made just before Cancel must still not reach the editor. The
                    ' empty-text assertion covers this.
                    f.chkPersistentConnection.Checked = False
                    f.cmdCancel.PerformClick()
                End Sub)
            form.DriveMappingToolStripMenuItem.PerformClick()
            Assert.NotNull(warning)
            Assert.StartsWith("Enter the universal naming convention name", header)
            Assert.Equal("", EditorText(form))
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub LoginBannerWizardInsertsTheBanner()
        Dim form = StartWithScript("")
        Try
            Dim bannerPanelShown As Boolean
            WhenFormOpens(Of Kixtarter.InsertLogonDialogForm)(
                Sub(f)
                    ' One Next click reaches the banner step. The z-order check compares child
                    ' indexes, where a lower index is drawn in front.
                    ClickNext(f.cmdNext, 1)
                    ' The step's panel lies in front of the white background.
                    bannerPanelShown = f.fraBannerDisplay.Visible AndAlso
                        f.Controls.GetChildIndex(f.fraBannerDisplay) < f.Controls.GetChildIndex(f.sWhiteBackground) AndAlso
                        f.Controls.GetChildIndex(f.fraOtherOptions) < f.Controls.GetChildIndex(f.sWhiteBackground)
                    f.txtHeaderTitle.Text = "Welcome to Acme"
                    f.optStars.Checked = True
                    ClickNext(f.cmdNext, 1)
                    f.optDark.Checked = True
                    f.optGreen.Checked = True
                    ClickNext(f.cmdNext, 1)
                    f.chkDomainName.Checked = False
                    f.chkPasswordInfo.Checked = False
                    f.cmdFinish.PerformClick()
                End Sub)
            form.LoginBannerToolStripMenuItem.PerformClick()
            ' The border line is "? " followed by a quoted run of 65 asterisks. It appears above
            ' and below the title and again at the end.
            Dim stars = "? """ & New String("*"c, 65) & """"
            Assert.True(bannerPanelShown)
            ' Dark green gives "COLOR G/n" and the end resets to "COLOR w/n". With the domain box
            ' unchecked, the logged-on line is the "You are logged on as" form.
            Assert.Equal(String.Join(vbLf, {"CLS", "?", "COLOR G/n", stars, "? ""Welcome to Acme""",
                "? ""Today is "" + @DAY + "", "" + @MONTH + "" "" + @MDAYNO + "".""", stars,
                "? ""Hello ""  + @FULLNAME + "".""", "? ""You are logged on as "" + @USERID + "".""",
                "? ""Your access level in the domain is "" + @PRIV + "".""",
                "$expire = (@MAXPWAGE - @PWAGE - 1)", stars, "COLOR w/n", "?"}), EditorText(form), ignoreCase:=True)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>Light colours add "+"; the domain box swaps the logged-on line.</summary>
    <Fact>
    Public Sub LoginBannerLightColourAndDomainLines()
        Dim form = StartWithScript("")
        Try
            WhenFormOpens(Of Kixtarter.InsertLogonDialogForm)(
                Sub(f)
                    ' Only the banner step's options are set here. Everything else keeps its
                    ' starting value, so the assertions use Contains on just the lines that
                    ' change.
                    ClickNext(f.cmdNext, 1)
                    f.optCyan.Checked = True
                    f.optLight.Checked = True
                    f.chkDomainName.Checked = True
                    f.cmdFinish.PerformClick()
                End Sub)
            form.LoginBannerToolStripMenuItem.PerformClick()
            Dim text = EditorText(form)
            ' The light option turns the cyan code C into C+, and the vbLf on each side makes sure
            ' it is a whole line.
            Assert.Contains(vbLf & "COLOR C+/n" & vbLf, text, StringComparison.OrdinalIgnoreCase)
            Assert.Contains("? ""You are logged onto the "" + @DOMAIN + "" domain as "" + @USERID + "".""", text, StringComparison.OrdinalIgnoreCase)
            Assert.DoesNotContain("You are logged on as", text, StringComparison.OrdinalIgnoreCase)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' The editor starts empty here, and the body is set explicitly below so there is existing text
    ''' for the header to go above.
    ''' </summary>
    <Fact>
    Public Sub ScriptHeaderGoesAtTheStartWithEachDescriptionLineCommented()
        Dim form = StartWithScript("")
        ' The author settings are captured first so the Finally block can put them back after this
        ' test changes them.
        Dim useAuthor = Kixtarter.My.MySettings.Default.NewScriptUseAuthor
        Dim author = Kixtarter.My.MySettings.Default.NewScriptAuthorName
        Try
            Kixtarter.My.MySettings.Default.NewScriptUseAuthor = True
            Kixtarter.My.MySettings.Default.NewScriptAuthorName = "Ann Lee"
            ' The existing body line is there to show that the header is placed before it rather
            ' than appended.
            form.ScriptRichTextBox.Text = "? ""body"""
            Dim seenAuthor As String = Nothing
            WhenFormOpens(Of Kixtarter.InsertScriptHeaderForm)(
                Sub(f)
                    seenAuthor = f.txtAuthor.Text
                    f.txtScriptName.Text = "map.kix"
                    ' The date is typed in rather than left at its default, so the expected text
                    ' stays fixed.
                    f.txtDate.Text = "1/2/2030"
                    ' A typed line break, as Mono's text box gives it.
                    f.txtDescription.Text = "Maps drives" & vbLf & "and prints"
                    f.cmdEnterNewWizardInfo.PerformClick()
                End Sub)
            form.ScriptHeaderToolStripMenuItem.PerformClick()
            ' Each header border is a semicolon followed by 73 asterisks.
            Dim line = ";" & New String("*"c, 73)
            Assert.Equal("Ann Lee", seenAuthor)
            ' ";  Description:   " is 18 characters, so each later description line is a semicolon
            ' plus 17 spaces, which lines it up under the first. A line holding a single space
            ' separates the header from the body.
            Assert.Equal(String.Join(vbLf, {line, ";  Script Name:   map.kix", ";  Author:        Ann Lee",
                ";  Date:          1/2/2030", ";  Description:   Maps drives", ";                 and prints",
                line, " ", "? ""body"""}), EditorText(form))

            ' Cancelling must leave the text as it was: 7 header lines, the one-space line and the
            ' body give the 9 lines counted below.
            WhenFormOpens(Of Kixtarter.InsertScriptHeaderForm)(Sub(f) f.cmdCancel.PerformClick())
            form.ScriptHeaderToolStripMenuItem.PerformClick()
            Assert.Equal(9, EditorText(form).Split(CChar(vbLf)).Length)
        Finally
            Kixtarter.My.MySettings.Default.NewScriptUseAuthor = useAuthor
            Kixtarter.My.MySettings.Default.NewScriptAuthorName = author
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub RegistryWizardReadsAValueChosenInTheBrowser()
        ' The test key is created under the current user's hive so the browser has a known value
        ' to find. The Finally block deletes the whole subtree.
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\WizardTest")
            key.SetValue("Greeting", "hello")
        End Using
        Dim form = StartWithScript("")
        Try
            Dim shownValue As String = Nothing
            Dim keptKeyAndValue As String = Nothing
            Dim pickedHiveKept As Boolean
            WhenFormOpens(Of Kixtarter.InsertRegistryAccessForm)(
                Sub(f)
                    ClickNext(f.cmdNext, 1)
                    f.rbReadaValue.Checked = True
                    ClickNext(f.cmdNext, 1)
                    ' Choosing the hive fills the key box with its prefix. The later assertion
                    ' shows it as "HKEY_CURRENT_USER\" with nothing after it yet.
                    f.rbHKEYCU.Checked = True
                    f.txtValue.Text = "Typed"
                    ' closed without a choice, the browser leaves the key and value as they were
                    WhenFormOpens(Of Kixtarter.RegistryBrowserForm)(Sub(b) b.Close())
                    f.btnBrowseRegistry.PerformClick()
                    ' The key and value boxes are captured right after the browser closes without
                    ' a choice, to show neither was overwritten.
                    keptKeyAndValue = f.txtKeyName.Text & "|" & f.txtValue.Text
                    WhenFormOpens(Of Kixtarter.RegistryBrowserForm)(
                        Sub(b)
                            ' The browser picks its start hive when activated, which needs a window
                            ' manager; without one the user picks it.
                            Dim showGreeting = Function()
                                                   b.rbHKEY_CURRENT_USER.Checked = True
                                                   Dim software = b.tvRegistryKeys.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text.Equals("Software", StringComparison.OrdinalIgnoreCase))
                                                   b.tvRegistryKeys.SelectedNode = software.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text.Equals("WizardTest", StringComparison.OrdinalIgnoreCase))
                                                   Return b.lvValues.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Greeting")
                                               End Function
                            ' The Activated handler is called directly through reflection, since
                            ' the existing comment notes it does not fire on its own here.
                            CallPrivate(b, "RegistryBrowserForm_Activated", b, EventArgs.Empty)
                            ' Sub-item 1 is read as the value's data column, which holds "hello"
                            ' for the value written above.
                            shownValue = showGreeting().SubItems(1).Text
                            ' another hive replaces the listed values and stays when the browser is activated again
                            b.rbHKEY_USERS.Checked = True
                            CallPrivate(b, "RegistryBrowserForm_Activated", b, EventArgs.Empty)
                            ' After the other hive is picked and the form is activated again, the
                            ' hive choice must survive and the value list must be empty.
                            pickedHiveKept = b.rbHKEY_USERS.Checked AndAlso b.lvValues.Items.Count = 0
                            ' The lambda is run a second time to switch back to the current-user
                            ' hive and select Greeting, so Select Value fills the wizard's key and
                            ' value.
                            Dim item = showGreeting()
                            item.Selected = True
                            b.btnSelectValue.PerformClick()
                        End Sub)
                    f.btnBrowseRegistry.PerformClick()
                    ClickNext(f.cmdNext, 1)
                    ' The return variable chosen here names both the READVALUE assignment and the
                    ' feedback line. The feedback box keeps its starting state, so the If @ERROR
                    ' block is included.
                    f.txtReturnCode.Text = "$Greet"
                    f.cmdFinish.PerformClick()
                End Sub)
            form.RegistryAccessToolStripMenuItem.PerformClick()
            Assert.Equal("HKEY_CURRENT_USER\|Typed", keptKeyAndValue)
            Assert.Equal("hello", shownValue)
            Assert.True(pickedHiveKept)
            Assert.Equal("$Greet=READVALUE(""HKEY_CURRENT_USER\Software\WizardTest"",""Greeting"")" & vbLf &
                         "If @ERROR = 0" & vbLf & vbTab & "? ""Result of registry read: ""+ $Greet" & vbLf & "Endif",
                         EditorText(form), ignoreCase:=True)
        Finally
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\WizardTest")
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' Write takes the data type chosen on its own panel and the value as typed; a blank return
    ''' variable becomes $ReturnCode; Add a key takes the key alone.
    ''' </summary>
    <Theory>
    <InlineData(True, "$ReturnCode=WRITEVALUE(""HKEY_LOCAL_MACHINE\Software\X"",""Size"",""  42"",""REG_DWORD"")")>
    <InlineData(False, "$ReturnCode=ADDKEY(""HKEY_LOCAL_MACHINE\Software\X"")")>
    Public Sub RegistryWizardWriteAndAddKeyLines(ByVal write As Boolean, ByVal expected As String)
        Dim form = StartWithScript("")
        Try
            WhenFormOpens(Of Kixtarter.InsertRegistryAccessForm)(
                Sub(f)
                    ClickNext(f.cmdNext, 1)
                    ' The same key input serves both modes. For Add a key the value name "Size" is
                    ' set too but is left out of the ADDKEY line.
                    If write Then f.rbWriteAValue.Checked = True Else f.rbAddaKey.Checked = True
                    ClickNext(f.cmdNext, 1)
                    f.rbHKEYLM.Checked = True
                    ' Appending keeps the hive prefix that the radio button put in the box, which
                    ' gives "HKEY_LOCAL_MACHINE\Software\X".
                    f.txtKeyName.Text &= "Software\X"
                    f.txtValue.Text = "Size"
                    ClickNext(f.cmdNext, 1)
                    ' A return variable of only whitespace counts as blank and becomes
                    ' $ReturnCode. Turning feedback off keeps the output to that single line.
                    f.txtReturnCode.Text = " "
                    f.chkAddFeedback.Checked = False
                    If write Then
                        ' The leading spaces are deliberate: the expected WRITEVALUE line keeps
                        ' the value exactly as typed, "  42".
                        f.txtValueToWrite.Text = "  42"
                        ' The data type sits on its own panel. The test goes there, picks
                        ' REG_DWORD and returns before Finish, so the choice must outlive the
                        ' panel switch.
                        f.btnChangeDataType.PerformClick()
                        f.rbREG_DWORD.Checked = True
                        f.btnBackToOptions.PerformClick()
                    End If
                    f.cmdFinish.PerformClick()
                End Sub)
            form.RegistryAccessToolStripMenuItem.PerformClick()
            Assert.Equal(expected, EditorText(form), ignoreCase:=True)
        Finally
            CloseMainForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub OptionsSaveKeepsTheChoicesAndUseDefaultColorsRestoresTheColours()
        Dim s = Kixtarter.My.MySettings.Default
        ' Every setting the test changes, plus the module's compatibility field, is captured so
        ' the Finally block can restore them all.
        Dim keep = New Object() {s.ColorComments, s.ColorStrings, s.NewScriptUseAuthor, s.NewScriptAuthorName, s.GeneralMRUSize, s.Compatibility, Kixtarter.GeneralFunctionsModule.CompatibilityVersionInteger}
        Dim form = StartMainForm()
        Try
            ' Non-default colours are saved and colour coding is rebuilt, so the Use Default
            ' Colors button has something to change.
            s.ColorComments = Color.Fuchsia
            s.ColorStrings = Color.Yellow
            s.Save()
            Kixtarter.GeneralFunctionsModule.SetupColorCoding()
            WhenFormOpens(Of Kixtarter.OptionsForm)(
                Sub(f)
                    f.chkUseFollowingAuthor.Checked = True
                    ' The padded name is saved trimmed, as the assertion on the reloaded setting
                    ' shows.
                    f.txtDefaultName.Text = "  Ann Lee "
                    f.MRUNumericUpDown.Value = 10
                    f.optVersion423.Checked = True
                    ' The formatting tab is selected before its button is clicked, as a user would
                    ' see it.
                    f.OptionsTabControl.SelectedTab = f.FormattingTabPage
                    f.cmdUseDefaultColors.PerformClick()
                    f.cmdSave.PerformClick()
                End Sub)
            form.OptionsToolStripMenuItem.PerformClick()
            ' Reload rereads the saved values, so the assertions show what Save wrote rather than
            ' values held in memory.
            s.Reload()
            Assert.Equal(Color.Green.ToArgb(), s.ColorComments.ToArgb())
            Assert.Equal(Color.Gray.ToArgb(), s.ColorStrings.ToArgb())
            Assert.True(s.NewScriptUseAuthor)
            Assert.Equal("Ann Lee", s.NewScriptAuthorName)
            Assert.Equal(10, s.GeneralMRUSize)
            Assert.Equal(423, s.Compatibility)
            ' The 423 option updates both the saved Compatibility setting and the module's
            ' CompatibilityVersionInteger field.
            Assert.Equal(423, Kixtarter.GeneralFunctionsModule.CompatibilityVersionInteger)
        Finally
            s.ColorComments = CType(keep(0), Color)
            s.ColorStrings = CType(keep(1), Color)
            s.NewScriptUseAuthor = CBool(keep(2))
            s.NewScriptAuthorName = CStr(keep(3))
            s.GeneralMRUSize = CInt(keep(4))
            s.Compatibility = CInt(keep(5))
            Kixtarter.GeneralFunctionsModule.CompatibilityVersionInteger = CInt(keep(6))
            s.Save()
            ' Colour coding is rebuilt after restoring so the restored colours take effect again,
            ' not just the saved values.
            Kixtarter.GeneralFunctionsModule.SetupColorCoding()
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel drops the edits and a blank author is saved as "(None)"; Reset to Defaults asks, then
    ''' saves every default.
    ''' </summary>
    <Fact>
    Public Sub OptionsCancelBlankAuthorAndResetToDefaults()
        Dim s = Kixtarter.My.MySettings.Default
        ' Every setting is captured by name, since Reset to Defaults below changes all of them.
        Dim keep As New Dictionary(Of String, Object)
        For Each p As Configuration.SettingsProperty In s.Properties
            keep(p.Name) = s(p.Name)
        Next
        Dim form = StartMainForm()
        Try
            s.NewScriptAuthorName = "Ann Lee"
            s.Save()
            WhenFormOpens(Of Kixtarter.OptionsForm)(
                Sub(f)
                    f.txtDefaultName.Text = "Bob"
                    ' Cancel must discard the typed name. The reload afterwards shows the saved
                    ' name is unchanged.
                    f.cmdCancel.PerformClick()
                End Sub)
            form.OptionsToolStripMenuItem.PerformClick()
            s.Reload()
            Assert.Equal("Ann Lee", s.NewScriptAuthorName)

            WhenFormOpens(Of Kixtarter.OptionsForm)(
                Sub(f)
                    ' A name of only spaces counts as blank and is saved as "(None)" rather than
                    ' as an empty string.
                    f.txtDefaultName.Text = "   "
                    f.cmdSave.PerformClick()
                End Sub)
            form.OptionsToolStripMenuItem.PerformClick()
            s.Reload()
            Assert.Equal("(None)", s.NewScriptAuthorName)

            s.NewScriptAuthorName = "Ann Lee"
            s.Save()
            Dim asked As New List(Of String)
            WhenFormOpens(Of Kixtarter.OptionsForm)(
                Sub(f)
                    ' The confirmation box's handler registers the Done! box's handler before
                    ' answering Yes, because that answer is what leads to the second box. The list
                    ' records the order in which they appeared.
                    WhenFormOpens(Function(m) m.Text = "Restore Defaults?",
                                  Sub(m)
                                      asked.Add(m.Text)
                                      WhenFormOpens(Function(d) d.Text = "Done!",
                                                    Sub(d)
                                                        asked.Add(d.Text)
                                                        d.DialogResult = DialogResult.OK
                                                    End Sub)
                                      m.DialogResult = DialogResult.Yes
                                  End Sub)
                    f.cmdResetSettingsToDefaults.PerformClick()
                End Sub)
            form.OptionsToolStripMenuItem.PerformClick()
            s.Reload()
            Assert.Equal({"Restore Defaults?", "Done!"}, asked)
            ' After the reset, the name saved just before has become "(None)", which is its
            ' default.
            Assert.Equal("(None)", s.NewScriptAuthorName)
        Finally
            ' The flag is set back to False before the settings are restored.
            Kixtarter.GeneralFunctionsModule.RestoreToDefaultsBoolean = False
            For Each name In keep.Keys
                s(name) = keep(name)
            Next
            s.Save()
            CloseMainForm(form)
        End Try
    End Sub

    ''' <summary>
    ''' Tip of the Day saves its check box on OK, About names the program and version, and Contents
    ''' reports the missing help file. Submit Bug and Make a Donation shell-execute a URL, which this
    ''' Mono cannot do, so they are not run here.
    ''' </summary>
    <Fact>
    Public Sub HelpMenuTipAboutAndMissingHelpFile()
        Dim s = Kixtarter.My.MySettings.Default
        Dim form = StartMainForm()
        Try
            Dim firstTip As String = Nothing
            WhenFormOpens(Of Kixtarter.TipOfTheDayForm)(
                Sub(f)
                    ' The first tip is read before Next Tip is clicked. Only that it is not empty
                    ' is checked.
                    firstTip = f.lblTipText.Text
                    f.chkLoadTipsAtStartup.Checked = True
                    f.cmdNextTip.PerformClick()
                    f.cmdOK.PerformClick()
                End Sub)
            form.TipOfTheDayToolStripMenuItem.PerformClick()
            s.Reload()
            Assert.False(String.IsNullOrEmpty(firstTip))
            ' The reload shows the check box was written to the saved settings when OK was
            ' pressed.
            Assert.True(s.GeneralShowTipsAtStartup)

            Dim about As String = Nothing
            WhenFormOpens(Of Kixtarter.AboutBoxForm)(
                Sub(f)
                    ' Title and version label are joined into one string so a single comparison
                    ' checks both.
                    about = f.Text & "|" & f.VersionLabel.Text
                    f.OKButton.PerformClick()
                End Sub)
            form.AboutKixtarterToolStripMenuItem.PerformClick()
            ' ProductName comes from the entry assembly: "Kixtarter" in the program, the test host here.
            Assert.Equal("About " & Kixtarter.My.Application.Info.ProductName & "|Version " & Kixtarter.My.Application.Info.Version.ToString(), about)

            Dim missing As String = Nothing
            ' Any modal form other than the main one is taken to be the missing-help message. Its
            ' title is recorded and the box is closed with OK.
            WhenFormOpens(Function(m) m.Modal AndAlso Not TypeOf m Is Kixtarter.MainForm,
                          Sub(m)
                              missing = m.Text
                              m.DialogResult = DialogResult.OK
                          End Sub)
            form.ContentsToolStripMenuItem.PerformClick()
            Assert.Equal("No Help File!", missing)
        Finally
            ' The tip setting is set to False and saved, not restored from a captured value.
            s.GeneralShowTipsAtStartup = False
            s.Save()
            CloseMainForm(form)
        End Try
    End Sub

End Class
