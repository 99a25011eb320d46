''' <summary>
''' Loads the editor's settings from My.Settings into the controls on Load, and writes them back and
''' saves them only when the save button is clicked. The color swatches and the font button change
''' the sample text boxes and the global NormalRichTextFont straight away, and cmdSave_Click copies
''' those into My.Settings. CompatibilityChange, ColorChange and CanceledOut are public, so the code
''' that showed the form can tell whether to redo highlighting or ignore the session. The isLoading
''' flag is raised in Load and dropped in Activated, so some change handlers do not count the
''' initial fill as a user edit. Setting CalledFromDebug before the form loads opens the debugging
''' tab instead of the general one.
''' </summary>
Public Class OptionsForm

#Region "Private Variables"

    ''' <summary>
    ''' True from Load until the first Activated event. While it is set, ChangeColor and
    ''' chkItalicizeComments_CheckedChanged return early, so filling the controls does not count as
    ''' a color change and swatch clicks are ignored.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Compatibility value read on Load. cmdSave_Click compares it with the newly chosen value to
    ''' decide whether to raise CompatibilityChange.
    ''' </summary>
    Private intOldCompatibility As Integer
    ''' <summary>
    ''' Records a color, font or italic change made in this session. Only cmdSave_Click turns it
    ''' into ColorChange, so cancelling drops it.
    ''' </summary>
    Private myColorChanged As Boolean
    Private mCompatibilityChange As Boolean
    Private mColorChange As Boolean
    ''' <summary>
    ''' Read only in Load, so it must be set before the form is first shown.
    ''' </summary>
    Private mCalledFromDebug As Boolean
    ''' <summary>
    ''' Set only by the cancel button. Closing the form any other way leaves it False.
    ''' </summary>
    Private mCanceledOut As Boolean

#End Region

#Region "Public Variables & Functions"

    ''' <summary>
    ''' Raised by cmdSave_Click when the chosen compatibility differs from the loaded one, and
    ''' ColorChange is always raised with it.
    ''' </summary>
    Public Property CompatibilityChange() As Boolean
        Get
            CompatibilityChange = mCompatibilityChange
        End Get
        Set(ByVal Value As Boolean)
            mCompatibilityChange = Value
        End Set
    End Property

    ''' <summary>
    ''' Raised on save after a color, font, italic or compatibility change. The default-colors
    ''' button raises it at once, so it stays set even if the form is then cancelled.
    ''' </summary>
    Public Property ColorChange() As Boolean
        Get
            ColorChange = mColorChange
        End Get
        Set(ByVal Value As Boolean)
            mColorChange = Value
        End Set
    End Property

    Public Property CanceledOut() As Boolean
        Get
            CanceledOut = mCanceledOut
        End Get
        Set(ByVal Value As Boolean)
            mCanceledOut = Value
        End Set
    End Property

    Public Property CalledFromDebug() As Boolean
        Get
            CalledFromDebug = mCalledFromDebug
        End Get
        Set(ByVal Value As Boolean)
            mCalledFromDebug = Value
        End Set
    End Property

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Fills every tab from the stored settings, resolves the executable path, shows its version
    ''' and picks the starting tab. The order matters: the version options must be set before
    ''' DisplayVersion compares the file's version with them.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load

        ' Raised before any control is filled, so the change events fired by the assignments below
        ' are seen as part of loading.
        isLoading = True

        ' Reload drops in-memory setting values that were never saved, so the form always starts
        ' from the persisted values.
        My.Settings.Reload()

        chkUseMultipleLinesforFindandReplace.Checked = My.Settings.GeneralFindMultipleLines
        ' NumericUpDown throws if Value is outside its Minimum..Maximum range, so the stored count
        ' must stay inside the designer's limits.
        FindLinesNumericUpDown.Value = My.Settings.GeneralFindLinesToDisplay
        chkAlphabetizeLabels.Checked = My.Settings.GeneralAlphabatizeLables
        MRUNumericUpDown.Value = My.Settings.GeneralMRUSize
        chkAddFavoritesToMRU.Checked = My.Settings.GeneralAddFavoritesToMRU

        'Script Automation
        chkSkipWizard.Checked = My.Settings.NewScriptSkipWizard
        chkUseFollowingAuthor.Checked = My.Settings.NewScriptUseAuthor
        txtDefaultName.Text = My.Settings.NewScriptAuthorName
        cbSOASCII.Checked = My.Settings.NewScriptASCII
        cbSOCaseSensitive.Checked = My.Settings.NewScriptCaseSensitive
        cbSODisableDebugging.Checked = My.Settings.NewScriptDisableDebugging
        cbSOExplicit.Checked = My.Settings.NewScriptExplicit
        cbSOHideCursor.Checked = My.Settings.NewScriptHideCursor
        cbSONoVarsInStrings.Checked = My.Settings.NewScriptNoVariablesInStrings
        cbSONoMacrosInStrings.Checked = My.Settings.NewScriptNoMacrosInStrings
        cbSOWrapAtEOL.Checked = My.Settings.NewScriptWrapAtEOL
        cbBreak.Checked = My.Settings.NewScriptBreak
        cbSOAssignVarSO.Checked = My.Settings.NewScriptAssignVarSO
        chkAutomaticallySaveChangesOnExit.Checked = My.Settings.AutoSaveOnExit
        chkAutosaveWhenOpeningAnotherFile.Checked = My.Settings.AutoSaveOnOpen
        chkAutomaticallySaveChangesWhenDebugging.Checked = My.Settings.DebugAutoSaveOnDebug
        chkUseTemporaryFiles.Checked = My.Settings.DebugUseTempFiles
        chkClearDebugWindow.Checked = My.Settings.DebugClearInfo

        'Formatting
        chkAutoConvertMacrosToUppercase.Checked = My.Settings.FormattingConvertMacros
        chkAutoConvertCommandsandFunctionsCase.Checked = My.Settings.FormattingConvertCommandsAndFunctions
        chkAutoNest.Checked = My.Settings.FormattingAutoNest
        chkItalicizeComments.Checked = My.Settings.FormattingItalicizeComments
        ' A stored string other than these three leaves the indent buttons as the designer set
        ' them.
        Select Case My.Settings.FormattingAutoNestAmount
            Case "TAB"
                rbIndentUseTab.Checked = True
            Case "2spaces"
                rbIndentUse2Spaces.Checked = True
            Case "4spaces"
                rbIndentUse4Spaces.Checked = True
        End Select

        'HTML Export
        chkHTMLFullHeader.Checked = My.Settings.HTMLExportFullHeader
        chkHTMLAddTitle.Checked = My.Settings.HTMLExportAddTitle
        chkHTMLUseDefaultFont.Checked = My.Settings.HTMLExportDefaultFontName
        chkHTMLUseDefaultFontSize.Checked = My.Settings.HTMLExportDefaultFontSize
        chkHTMLAddCR.Checked = My.Settings.HTMLExportAddCR
        chkHTMLExecuteAfterExport.Checked = My.Settings.HTMLExportExecuteAfterExport
        ConvertSpacesToNonBreakingCheckBox.Checked = My.Settings.ForceConversionOfSpacesInHTML

        'Compatibility
        intOldCompatibility = My.Settings.Compatibility
        ' All three options are cleared first, so exactly one ends up checked after the Select
        ' below.
        optVersion363.Checked = False
        optVersion423.Checked = False
        optVersion466.Checked = False
        ' Only 423 and 363 have their own cases. Any other stored number, including 466, selects
        ' optVersion466.
        Select Case intOldCompatibility
            Case 423
                optVersion423.Checked = True
            Case 363
                optVersion363.Checked = True
            Case Else
                optVersion466.Checked = True
        End Select

        ' Load the color highlighting stuff
        LoadColors()

        ' Called directly because setting Checked to the value it already has raises no
        ' CheckedChanged. Without these calls the dependent controls would keep their designer
        ' enabled state.
        chkHTMLFullHeader_CheckedChanged(Me, New System.EventArgs)
        chkSkipWizard_CheckedChanged(Me, New System.EventArgs)

        ' Set up KiXtart location from saved settings.
        txtKixtartLocation.Text = My.Settings.DebugKiXtartLocation
        ' Used when the saved path is empty or no longer points at a file. It tries WKix32.exe and
        ' then Kix32.exe in the Windows directory, then the reverse order in the startup folder.
        ' If none of these exists, the missing path stays in the box.
        If txtKixtartLocation.Text = "" Or Not My.Computer.FileSystem.FileExists(txtKixtartLocation.Text) Then
            'This is here for when the debugging location is called for the first time and a valid location is the nonexistent saved path
            If My.Computer.FileSystem.FileExists(Environ("windir") & "\WKix32.exe") Then
                txtKixtartLocation.Text = Environ("windir") & "\WKix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Environ("windir") & "\Kix32.exe") Then
                txtKixtartLocation.Text = Environ("windir") & "\Kix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Kix32.exe") Then
                txtKixtartLocation.Text = Application.StartupPath & "\Kix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\WKix32.exe") Then
                txtKixtartLocation.Text = Application.StartupPath & "\WKix32.exe"
            End If
        End If
        ' Runs after the path is settled, so the version shown belongs to the fallback file when
        ' one was found. Setting the path text above already cleared lblVersion through
        ' TextChanged.
        DisplayVersion()

        ' Load correct tab
        If mCalledFromDebug Then
            ' Adds a line to the shared myDebugInfo text so the debug trace records that the path
            ' was put to the user.
            myDebugInfo &= "- Verifying KiXtart location with user..." & vbCrLf
            OptionsTabControl.SelectedTab = DebuggingTabPage
        Else
            OptionsTabControl.SelectedTab = GeneralTabPage
        End If

    End Sub

    ''' <summary>
    ''' Opens a color dialog seeded with the sample text box's ForeColor. On OK it applies the pick
    ''' to both the sample and its swatch label. The color reaches My.Settings only when
    ''' cmdSave_Click reads the sample's ForeColor.
    ''' </summary>
    Private Sub ChangeColor(ByVal myTextbox As TextBox, ByVal myColorbox As Windows.Forms.Label)

        Dim myColorDialog As New ColorDialog

        If isLoading Then Exit Sub

        With myColorDialog
            .AnyColor = True
            .AllowFullOpen = True
            .Color = myTextbox.ForeColor
            .ShowHelp = True
        End With

        If myColorDialog.ShowDialog = DialogResult.OK Then
            ' Reported only through ColorChange on save.
            myColorChanged = True
            myTextbox.ForeColor = myColorDialog.Color
            myColorbox.BackColor = myColorDialog.Color
        End If

    End Sub

    ''' <summary>
    ''' The first activation ends the loading phase, and later activations keep the flag False.
    ''' </summary>
    Private Sub frmSettings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        isLoading = False

    End Sub

    ''' <summary>
    ''' Shows the global highlight colors, not the My.Settings values, in each sample text box and
    ''' swatch, so the form displays what the editor currently uses. cmdUseDefaultColors_Click calls
    ''' it right after SetupColorCoding.
    ''' </summary>
    Private Sub LoadColors()

        'Commments
        txtCommentsColor.ForeColor = gCommentsColor
        txtCommentsColorBox.BackColor = gCommentsColor

        'Commands
        txtCommandsColor.ForeColor = gCommandsColor
        txtCommandsColorBox.BackColor = gCommandsColor

        'Functions
        txtFunctionsColor.ForeColor = gFunctionsColor
        txtFunctionsColorBox.BackColor = gFunctionsColor

        'Macros
        txtMacrosColor.ForeColor = gMacrosColor
        txtMacrosColorBox.BackColor = gMacrosColor

        'Variables
        txtVariablesColor.ForeColor = gVariablesColor
        txtVariablesColorBox.BackColor = gVariablesColor

        'Strings
        txtStringsColor.ForeColor = gStringsColor
        txtStringsColorBox.BackColor = gStringsColor

        'Operators
        txtOperatorsColor.ForeColor = gOperatorsColor
        txtOperatorsColorBox.BackColor = gOperatorsColor

        'Font
        lblCurrentFont.Font = NormalRichTextFont
        ' The label shows the name and point size, so a 10-point Arial font reads as Arial,10.
        lblCurrentFont.Text = NormalRichTextFont.Name & "," & NormalRichTextFont.SizeInPoints

    End Sub

    ''' <summary>
    ''' Replaces the global NormalRichTextFont as soon as the dialog returns OK, not at save.
    ''' </summary>
    Private Sub btnChangeFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFont.Click

        Dim myFontDialog As New FontDialog

        With myFontDialog
            .ShowEffects = False
            .ShowColor = False
            .Font = NormalRichTextFont
        End With

        If myFontDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            myColorChanged = True
            ' Rebuilt with GraphicsUnit.Point so SizeInPoints equals the size picked in the
            ' dialog.
            NormalRichTextFont = New Drawing.Font(myFontDialog.Font.FontFamily, myFontDialog.Font.Size, myFontDialog.Font.Style, Drawing.GraphicsUnit.Point)
            ' The label gets its own Font instance built from the same name, size and style.
            lblCurrentFont.Font = New Font(NormalRichTextFont.Name, NormalRichTextFont.Size, NormalRichTextFont.Style)
            lblCurrentFont.Text = NormalRichTextFont.Name & "," & NormalRichTextFont.SizeInPoints()
        End If

    End Sub

    ''' <summary>
    ''' When the wizard is skipped, both author controls are disabled whatever the author box holds.
    ''' Otherwise the author handler works out the text box state again from chkUseFollowingAuthor.
    ''' </summary>
    Private Sub chkSkipWizard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSkipWizard.CheckedChanged

        If chkSkipWizard.Checked Then
            chkUseFollowingAuthor.Enabled = False
            txtDefaultName.Enabled = False
            ' Takes the form's background so the disabled name box looks inactive.
            txtDefaultName.BackColor = Me.BackColor()
        Else
            chkUseFollowingAuthor.Enabled = True
            txtDefaultName.BackColor = Color.White
            Call chkUseFollowingAuthor_CheckedChanged(chkUseFollowingAuthor, New System.EventArgs)
        End If

    End Sub

    Private Sub chkUseFollowingAuthor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseFollowingAuthor.CheckedChanged

        ' The name box is editable only while the author option is checked, and its background
        ' switches between white and the form color to match.
        txtDefaultName.Enabled = chkUseFollowingAuthor.Checked

        If txtDefaultName.Enabled Then
            txtDefaultName.BackColor = Color.White
        Else
            txtDefaultName.BackColor = Me.BackColor()
        End If

    End Sub

    ''' <summary>
    ''' Each swatch click passes its paired sample text box and the swatch itself to ChangeColor.
    ''' The seven handlers below follow the same pattern.
    ''' </summary>
    Private Sub txtStringsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStringsColorBox.Click
        ChangeColor(txtStringsColor, txtStringsColorBox)
    End Sub

    Private Sub txtVariablesColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVariablesColorBox.Click
        ChangeColor(txtVariablesColor, txtVariablesColorBox)
    End Sub

    Private Sub txtMacrosColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMacrosColorBox.Click
        ChangeColor(txtMacrosColor, txtMacrosColorBox)
    End Sub

    Private Sub txtFunctionsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFunctionsColorBox.Click
        ChangeColor(txtFunctionsColor, txtFunctionsColorBox)
    End Sub

    Private Sub txtOperatorsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOperatorsColorBox.Click
        ChangeColor(txtOperatorsColor, txtOperatorsColorBox)
    End Sub

    Private Sub txtCommandsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommandsColorBox.Click
        ChangeColor(txtCommandsColor, txtCommandsColorBox)
    End Sub

    Private Sub txtCommentsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommentsColorBox.Click
        ChangeColor(txtCommentsColor, txtCommentsColorBox)
    End Sub

    ''' <summary>
    ''' Copies every control into the globals and My.Settings, sets the change flags for the caller,
    ''' saves and closes.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Dim myCompatibilityChanged As Boolean

        'Set these first.  This turns off TextChanged events to it loads faster.
        ConvertMacrosBoolean = chkAutoConvertMacrosToUppercase.Checked
        ConvertCommandsAndFunctionsBoolean = chkAutoConvertCommandsandFunctionsCase.Checked
        AutoNestBoolean = chkAutoNest.Checked
        ' Maps the options to 363, 423 or 466. 466 is used whenever neither of the first two is
        ' checked.
        If optVersion363.Checked Then
            CompatibilityVersionInteger = 363
        ElseIf optVersion423.Checked Then
            CompatibilityVersionInteger = 423
        Else
            CompatibilityVersionInteger = 466
        End If
        ' For example, loaded 423 and optVersion466 picked gives 423 <> 466, so the compatibility
        ' flag is raised.
        If intOldCompatibility <> CompatibilityVersionInteger Then
            myCompatibilityChanged = True
        End If

        'General
        My.Settings.GeneralFindMultipleLines = chkUseMultipleLinesforFindandReplace.Checked
        My.Settings.GeneralFindLinesToDisplay = FindLinesNumericUpDown.Value
        My.Settings.GeneralAlphabatizeLables = chkAlphabetizeLabels.Checked
        My.Settings.GeneralMRUSize = MRUNumericUpDown.Value
        My.Settings.GeneralAddFavoritesToMRU = chkAddFavoritesToMRU.Checked

        'Script Automation
        My.Settings.NewScriptSkipWizard = chkSkipWizard.Checked
        My.Settings.NewScriptUseAuthor = chkUseFollowingAuthor.Checked
        ' A blank or whitespace-only name is stored as the literal (None), and the text box shows
        ' it as well.
        If Trim(txtDefaultName.Text) = "" Then txtDefaultName.Text = "(None)"
        My.Settings.NewScriptAuthorName = Trim(txtDefaultName.Text)
        My.Settings.NewScriptASCII = cbSOASCII.Checked
        My.Settings.NewScriptCaseSensitive = cbSOCaseSensitive.Checked
        My.Settings.NewScriptDisableDebugging = cbSODisableDebugging.Checked
        My.Settings.NewScriptExplicit = cbSOExplicit.Checked
        My.Settings.NewScriptHideCursor = cbSOHideCursor.Checked
        My.Settings.NewScriptNoMacrosInStrings = cbSONoMacrosInStrings.Checked
        My.Settings.NewScriptNoVariablesInStrings = cbSONoVarsInStrings.Checked
        My.Settings.NewScriptWrapAtEOL = cbSOWrapAtEOL.Checked
        My.Settings.NewScriptBreak = cbBreak.Checked
        My.Settings.NewScriptAssignVarSO = cbSOAssignVarSO.Checked
        My.Settings.AutoSaveOnExit = chkAutomaticallySaveChangesOnExit.Checked
        My.Settings.AutoSaveOnOpen = chkAutosaveWhenOpeningAnotherFile.Checked

        'Debugging
        My.Settings.Compatibility = CompatibilityVersionInteger
        My.Settings.DebugAutoSaveOnDebug = chkAutomaticallySaveChangesWhenDebugging.Checked
        My.Settings.DebugUseTempFiles = chkUseTemporaryFiles.Checked
        My.Settings.DebugClearInfo = chkClearDebugWindow.Checked
        'We only want to save the new Kixtart location when saving so it doesn't clear out if cancel is pressed.
        My.Settings.DebugKiXtartLocation = Trim(txtKixtartLocation.Text)

        'Formatting
        My.Settings.FormattingConvertMacros = chkAutoConvertMacrosToUppercase.Checked
        My.Settings.FormattingConvertCommandsAndFunctions = chkAutoConvertCommandsandFunctionsCase.Checked
        My.Settings.FormattingAutoNest = chkAutoNest.Checked
        ' Sets both the stored keyword read back in Load and the global IndentCharacterString,
        ' which takes effect at once. When neither space option is checked, TAB is stored.
        If rbIndentUse2Spaces.Checked Then
            My.Settings.FormattingAutoNestAmount = "2spaces"
            IndentCharacterString = "  "
        ElseIf rbIndentUse4Spaces.Checked Then
            My.Settings.FormattingAutoNestAmount = "4spaces"
            IndentCharacterString = "    "
        Else
            My.Settings.FormattingAutoNestAmount = "TAB"
            IndentCharacterString = vbTab
        End If

        'Colors and Fonts
        My.Settings.ColorComments = txtCommentsColor.ForeColor
        ' Colors are taken from the sample text boxes, so picks made through ChangeColor are saved
        ' along with the rest.
        My.Settings.ColorCommands = txtCommandsColor.ForeColor
        My.Settings.ColorFunctions = txtFunctionsColor.ForeColor
        My.Settings.ColorMacros = txtMacrosColor.ForeColor
        My.Settings.ColorOperators = txtOperatorsColor.ForeColor
        My.Settings.ColorStrings = txtStringsColor.ForeColor
        My.Settings.ColorVariables = txtVariablesColor.ForeColor
        My.Settings.FormattingItalicizeComments = chkItalicizeComments.Checked
        ' Saves the global font object that btnChangeFont_Click may already have replaced.
        My.Settings.GeneralFont = NormalRichTextFont

        ' HTML Export Options
        My.Settings.HTMLExportFullHeader = chkHTMLFullHeader.Checked
        My.Settings.HTMLExportAddTitle = chkHTMLAddTitle.Checked
        My.Settings.HTMLExportDefaultFontName = chkHTMLUseDefaultFont.Checked
        My.Settings.HTMLExportDefaultFontSize = chkHTMLUseDefaultFontSize.Checked
        My.Settings.HTMLExportAddCR = chkHTMLAddCR.Checked
        My.Settings.HTMLExportExecuteAfterExport = chkHTMLExecuteAfterExport.Checked
        My.Settings.ForceConversionOfSpacesInHTML = ConvertSpacesToNonBreakingCheckBox.Checked

        'We need to know the compatibility version changed or if we just need to redo the coloring
        If myCompatibilityChanged Then
            ' A compatibility change always raises both flags, so recoloring happens too.
            CompatibilityChange = True
            ColorChange = True
        ElseIf myColorChanged Then
            ColorChange = True
        End If

        'Save the changes to the registry
        My.Settings.Save()

        ' CanceledOut stays False on this path.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Sets each color setting from its declared default, parsed with Color.FromName. It then
    ''' rebuilds the highlighting and refreshes the swatches. ColorChange is raised at once, so it
    ''' stays set even if the form is cancelled afterwards.
    ''' </summary>
    Private Sub cmdUseDefaultColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUseDefaultColors.Click

        My.Settings.ColorCommands = Color.FromName(My.Settings.Properties("ColorCommands").DefaultValue)
        My.Settings.ColorComments = Color.FromName(My.Settings.Properties("ColorComments").DefaultValue)
        My.Settings.ColorFunctions = Color.FromName(My.Settings.Properties("ColorFunctions").DefaultValue)
        My.Settings.ColorMacros = Color.FromName(My.Settings.Properties("ColorMacros").DefaultValue)
        My.Settings.ColorOperators = Color.FromName(My.Settings.Properties("ColorOperators").DefaultValue)
        My.Settings.ColorStrings = Color.FromName(My.Settings.Properties("ColorStrings").DefaultValue)
        My.Settings.ColorVariables = Color.FromName(My.Settings.Properties("ColorVariables").DefaultValue)
        ColorChange = True
        SetupColorCoding()
        LoadColors()

    End Sub

    ''' <summary>
    ''' Answering No does nothing. Answering Yes resets all settings, saves the defaults and closes,
    ''' and the user is told to restart.
    ''' </summary>
    Private Sub cmdResetSettingsToDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetSettingsToDefaults.Click

        ' User wants to reset to defaults.
        If MsgBox("This will delete all program settings in the registry including file associations, colors, font selections, and window positions.  Are you sure you want to do this?", vbYesNo, "Restore Defaults?") = MsgBoxResult.Yes Then
            My.Settings.Reset()
            MsgBox("Settings reset to defaults.  Please restart Kixtarter to complete this process.", vbOKOnly, "Done!")
            ' Reset so current events won't fire (saving the old defaults back to the registry
            RestoreToDefaultsBoolean = True
            'This line saves all of the defaults to the registry.
            My.Settings.Save()
            Me.Close()
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' The only place CanceledOut becomes True.
        CanceledOut = True
        Me.Close()

    End Sub

    Private Sub chkUseMultipleLinesforFindandReplace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseMultipleLinesforFindandReplace.CheckedChanged

        ' Load's assignment raises this only when the stored value differs from the designer
        ' value. When they match, the count box keeps its designer Enabled state.
        FindLinesNumericUpDown.Enabled = chkUseMultipleLinesforFindandReplace.Checked

    End Sub

    Private Sub chkItalicizeComments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkItalicizeComments.CheckedChanged

        ' Only toggles made after Activated count as a change, because Load's assignment happens
        ' while isLoading is True.
        If isLoading = True Then Exit Sub
        myColorChanged = True

    End Sub

    ''' <summary>
    ''' Unchecking the full header disables the title option and clears it, so no title is saved
    ''' without the full header. Load calls this directly so the rule holds even when no change
    ''' event fires.
    ''' </summary>
    Private Sub chkHTMLFullHeader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHTMLFullHeader.CheckedChanged

        If chkHTMLFullHeader.Checked Then
            chkHTMLAddTitle.Enabled = True
        Else
            chkHTMLAddTitle.Enabled = False
            chkHTMLAddTitle.Checked = False
        End If

    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click

        ' Pre-fills the dialog only with a path that exists. The box is replaced only when the
        ' dialog's resulting FileName exists. DisplayVersion runs afterwards in every case.
        Dim myOpenFileDialog As New OpenFileDialog

        With myOpenFileDialog
            If My.Computer.FileSystem.FileExists(txtKixtartLocation.Text) Then
                .FileName = txtKixtartLocation.Text
            Else
                .FileName = ""
            End If
            .Filter = "Executables (*.exe)|*.exe|All files (*.*)|*.*"
            .Title = "Select KiXtart Executable..."
            .ShowDialog()
            If My.Computer.FileSystem.FileExists(.FileName) Then txtKixtartLocation.Text = .FileName
        End With

        DisplayVersion()

    End Sub

    Private Sub DisplayVersion()

        ' If the Kixtart file exists, get the version number.
        Dim vi As FileVersionInfo

        ' Trimmed here, as in cmdSave_Click, so surrounding spaces in the box do not stop the file
        ' from being found.
        If My.Computer.FileSystem.FileExists(Trim(txtKixtartLocation.Text)) Then
            vi = FileVersionInfo.GetVersionInfo(Trim(txtKixtartLocation.Text))
            lblVersion.Text = Replace(vi.FileVersion, ", ", ".")
            If lblVersion.Text = "" Then
                MsgBox("Warning: Version information could not be retrieved from the file you selected.  Please make sure you selected a valid KiXtart executable.", vbOKOnly + vbExclamation, "Version Missing.")
            ElseIf Mid(lblVersion.Text, 1, 1) <> If(optVersion363.Checked, "3", "4") Then
                MsgBox("Warning: The version of Kixtart you selected is different from the compatibility you set in the Settings screen.  Please verify the correct version of KiXtart is selected or that the settings are correct.", vbOKOnly + vbExclamation, "Version Mismatch")
            End If
        End If
        ' Covers both an empty version and a missing file, as long as the label was empty when
        ' this ran.
        If lblVersion.Text = "" Then lblVersion.Text = "No version found or invalid file."

    End Sub

    Private Sub txtKixtartLocation_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKixtartLocation.TextChanged
        ' This clears the version number when the location is changed manually in case it's changed without browsing.
        lblVersion.Text = ""
    End Sub


    ''' <summary>
    ''' Indent choices can be edited only while auto-nesting is on. Load's assignment triggers this
    ''' only when the stored value differs from the designer's.
    ''' </summary>
    Private Sub chkAutoNest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoNest.CheckedChanged

        rbIndentUseTab.Enabled = chkAutoNest.Checked
        rbIndentUse2Spaces.Enabled = chkAutoNest.Checked
        rbIndentUse4Spaces.Enabled = chkAutoNest.Checked

    End Sub

#End Region

End Class
