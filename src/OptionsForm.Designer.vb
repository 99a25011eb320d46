<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsForm))
        Me.myImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MRUNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.FindLinesNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.chkAddFavoritesToMRU = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkAlphabetizeLabels = New System.Windows.Forms.CheckBox()
        Me.chkUseMultipleLinesforFindandReplace = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ConvertSpacesToNonBreakingCheckBox = New System.Windows.Forms.CheckBox()
        Me.chkHTMLExecuteAfterExport = New System.Windows.Forms.CheckBox()
        Me.chkHTMLAddCR = New System.Windows.Forms.CheckBox()
        Me.chkHTMLUseDefaultFontSize = New System.Windows.Forms.CheckBox()
        Me.chkHTMLUseDefaultFont = New System.Windows.Forms.CheckBox()
        Me.chkHTMLAddTitle = New System.Windows.Forms.CheckBox()
        Me.chkHTMLFullHeader = New System.Windows.Forms.CheckBox()
        Me.gbKiXtartLocation = New System.Windows.Forms.GroupBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.txtKixtartLocation = New System.Windows.Forms.TextBox()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkClearDebugWindow = New System.Windows.Forms.CheckBox()
        Me.chkUseTemporaryFiles = New System.Windows.Forms.CheckBox()
        Me.fWhenCreatingANewScript = New System.Windows.Forms.GroupBox()
        Me.fAutoSaveOptions = New System.Windows.Forms.GroupBox()
        Me.chkAutosaveWhenOpeningAnotherFile = New System.Windows.Forms.CheckBox()
        Me.chkAutomaticallySaveChangesOnExit = New System.Windows.Forms.CheckBox()
        Me.chkAutomaticallySaveChangesWhenDebugging = New System.Windows.Forms.CheckBox()
        Me.txtDefaultName = New System.Windows.Forms.TextBox()
        Me.chkSkipWizard = New System.Windows.Forms.CheckBox()
        Me.chkUseFollowingAuthor = New System.Windows.Forms.CheckBox()
        Me.gbDefaultOptions = New System.Windows.Forms.GroupBox()
        Me.cbSONoMacrosInStrings = New System.Windows.Forms.CheckBox()
        Me.cbSONoVarsInStrings = New System.Windows.Forms.CheckBox()
        Me.cbBreak = New System.Windows.Forms.CheckBox()
        Me.cbSOAssignVarSO = New System.Windows.Forms.CheckBox()
        Me.cbSOWrapAtEOL = New System.Windows.Forms.CheckBox()
        Me.cbSOHideCursor = New System.Windows.Forms.CheckBox()
        Me.cbSODisableDebugging = New System.Windows.Forms.CheckBox()
        Me.cbSOCaseSensitive = New System.Windows.Forms.CheckBox()
        Me.cbSOASCII = New System.Windows.Forms.CheckBox()
        Me.cbSOExplicit = New System.Windows.Forms.CheckBox()
        Me.rbIndentUse4Spaces = New System.Windows.Forms.RadioButton()
        Me.rbIndentUse2Spaces = New System.Windows.Forms.RadioButton()
        Me.rbIndentUseTab = New System.Windows.Forms.RadioButton()
        Me.chkAutoNest = New System.Windows.Forms.CheckBox()
        Me.chkAutoConvertCommandsandFunctionsCase = New System.Windows.Forms.CheckBox()
        Me.chkAutoConvertMacrosToUppercase = New System.Windows.Forms.CheckBox()
        Me.gbColorsandFonts = New System.Windows.Forms.GroupBox()
        Me.txtOperatorsColorBox = New System.Windows.Forms.Label()
        Me.txtOperatorsColor = New System.Windows.Forms.TextBox()
        Me.lblCurrentFont = New System.Windows.Forms.Label()
        Me.txtStringsColorBox = New System.Windows.Forms.Label()
        Me.txtVariablesColorBox = New System.Windows.Forms.Label()
        Me.txtMacrosColorBox = New System.Windows.Forms.Label()
        Me.txtFunctionsColorBox = New System.Windows.Forms.Label()
        Me.txtCommandsColorBox = New System.Windows.Forms.Label()
        Me.txtCommentsColorBox = New System.Windows.Forms.Label()
        Me.txtStringsColor = New System.Windows.Forms.TextBox()
        Me.txtMacrosColor = New System.Windows.Forms.TextBox()
        Me.txtVariablesColor = New System.Windows.Forms.TextBox()
        Me.txtFunctionsColor = New System.Windows.Forms.TextBox()
        Me.txtCommandsColor = New System.Windows.Forms.TextBox()
        Me.txtCommentsColor = New System.Windows.Forms.TextBox()
        Me.chkItalicizeComments = New System.Windows.Forms.CheckBox()
        Me.cmdUseDefaultColors = New System.Windows.Forms.Button()
        Me.btnChangeFont = New System.Windows.Forms.Button()
        Me.cmdResetSettingsToDefaults = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.OptionsScreenToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.OptionsTabControl = New System.Windows.Forms.TabControl()
        Me.GeneralTabPage = New System.Windows.Forms.TabPage()
        Me.ScriptAutomationTabPage = New System.Windows.Forms.TabPage()
        Me.FormattingTabPage = New System.Windows.Forms.TabPage()
        Me.DebuggingTabPage = New System.Windows.Forms.TabPage()
        Me.HTMLExportTabPage = New System.Windows.Forms.TabPage()
        Me.gbColorCoding = New System.Windows.Forms.GroupBox()
        Me.optVersion423 = New System.Windows.Forms.RadioButton()
        Me.optVersion363 = New System.Windows.Forms.RadioButton()
        Me.optVersion466 = New System.Windows.Forms.RadioButton()
        CType(Me.MRUNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FindLinesNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKiXtartLocation.SuspendLayout()
        Me.fWhenCreatingANewScript.SuspendLayout()
        Me.fAutoSaveOptions.SuspendLayout()
        Me.gbDefaultOptions.SuspendLayout()
        Me.gbColorsandFonts.SuspendLayout()
        Me.OptionsTabControl.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.ScriptAutomationTabPage.SuspendLayout()
        Me.FormattingTabPage.SuspendLayout()
        Me.DebuggingTabPage.SuspendLayout()
        Me.HTMLExportTabPage.SuspendLayout()
        Me.gbColorCoding.SuspendLayout()
        Me.SuspendLayout()
        '
        'myImageList
        '
        Me.myImageList.ImageStream = CType(resources.GetObject("myImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.myImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.myImageList.Images.SetKeyName(0, "")
        Me.myImageList.Images.SetKeyName(1, "")
        Me.myImageList.Images.SetKeyName(2, "")
        '
        'MRUNumericUpDown
        '
        Me.MRUNumericUpDown.Location = New System.Drawing.Point(426, 8)
        Me.MRUNumericUpDown.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.MRUNumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.MRUNumericUpDown.Name = "MRUNumericUpDown"
        Me.MRUNumericUpDown.Size = New System.Drawing.Size(41, 20)
        Me.MRUNumericUpDown.TabIndex = 68
        Me.MRUNumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'FindLinesNumericUpDown
        '
        Me.FindLinesNumericUpDown.Location = New System.Drawing.Point(126, 25)
        Me.FindLinesNumericUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.FindLinesNumericUpDown.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.FindLinesNumericUpDown.Name = "FindLinesNumericUpDown"
        Me.FindLinesNumericUpDown.Size = New System.Drawing.Size(28, 20)
        Me.FindLinesNumericUpDown.TabIndex = 67
        Me.FindLinesNumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'chkAddFavoritesToMRU
        '
        Me.chkAddFavoritesToMRU.BackColor = System.Drawing.Color.Transparent
        Me.chkAddFavoritesToMRU.Location = New System.Drawing.Point(259, 55)
        Me.chkAddFavoritesToMRU.Name = "chkAddFavoritesToMRU"
        Me.chkAddFavoritesToMRU.Size = New System.Drawing.Size(302, 17)
        Me.chkAddFavoritesToMRU.TabIndex = 66
        Me.chkAddFavoritesToMRU.Text = "Add opened ""Favorites"" to the Most Recently Used list"
        Me.chkAddFavoritesToMRU.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(256, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 16)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Most Recently Used File List Size:"
        Me.OptionsScreenToolTips.SetToolTip(Me.Label5, "Maximum number of files listed in the MRU list")
        '
        'chkAlphabetizeLabels
        '
        Me.chkAlphabetizeLabels.BackColor = System.Drawing.Color.Transparent
        Me.chkAlphabetizeLabels.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAlphabetizeLabels.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlphabetizeLabels.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAlphabetizeLabels.Location = New System.Drawing.Point(12, 55)
        Me.chkAlphabetizeLabels.Name = "chkAlphabetizeLabels"
        Me.chkAlphabetizeLabels.Size = New System.Drawing.Size(217, 17)
        Me.chkAlphabetizeLabels.TabIndex = 61
        Me.chkAlphabetizeLabels.Text = "Alphabetize labels in Go To dialog box"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkAlphabetizeLabels, "Alphabetize labels in the goto dialog instead off adding as found.")
        Me.chkAlphabetizeLabels.UseVisualStyleBackColor = False
        '
        'chkUseMultipleLinesforFindandReplace
        '
        Me.chkUseMultipleLinesforFindandReplace.BackColor = System.Drawing.Color.Transparent
        Me.chkUseMultipleLinesforFindandReplace.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseMultipleLinesforFindandReplace.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseMultipleLinesforFindandReplace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseMultipleLinesforFindandReplace.Location = New System.Drawing.Point(12, 9)
        Me.chkUseMultipleLinesforFindandReplace.Name = "chkUseMultipleLinesforFindandReplace"
        Me.chkUseMultipleLinesforFindandReplace.Size = New System.Drawing.Size(209, 18)
        Me.chkUseMultipleLinesforFindandReplace.TabIndex = 57
        Me.chkUseMultipleLinesforFindandReplace.Text = "Use multiple lines for find and replace"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkUseMultipleLinesforFindandReplace, "Use multiple lines for fine/replace.")
        Me.chkUseMultipleLinesforFindandReplace.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(160, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "lines high"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Make entry boxes "
        '
        'ConvertSpacesToNonBreakingCheckBox
        '
        Me.ConvertSpacesToNonBreakingCheckBox.AutoSize = True
        Me.ConvertSpacesToNonBreakingCheckBox.Location = New System.Drawing.Point(7, 152)
        Me.ConvertSpacesToNonBreakingCheckBox.Name = "ConvertSpacesToNonBreakingCheckBox"
        Me.ConvertSpacesToNonBreakingCheckBox.Size = New System.Drawing.Size(309, 17)
        Me.ConvertSpacesToNonBreakingCheckBox.TabIndex = 66
        Me.ConvertSpacesToNonBreakingCheckBox.Text = "Force conversion of spaces to nonbreaking spaces (&&nbsp;)"
        Me.ConvertSpacesToNonBreakingCheckBox.UseVisualStyleBackColor = True
        '
        'chkHTMLExecuteAfterExport
        '
        Me.chkHTMLExecuteAfterExport.Location = New System.Drawing.Point(6, 126)
        Me.chkHTMLExecuteAfterExport.Name = "chkHTMLExecuteAfterExport"
        Me.chkHTMLExecuteAfterExport.Size = New System.Drawing.Size(360, 24)
        Me.chkHTMLExecuteAfterExport.TabIndex = 65
        Me.chkHTMLExecuteAfterExport.Text = "Open the HTML file once exported"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLExecuteAfterExport, "Auto launch the default web browser once export is complete.")
        '
        'chkHTMLAddCR
        '
        Me.chkHTMLAddCR.BackColor = System.Drawing.Color.Transparent
        Me.chkHTMLAddCR.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHTMLAddCR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHTMLAddCR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHTMLAddCR.Location = New System.Drawing.Point(6, 102)
        Me.chkHTMLAddCR.Name = "chkHTMLAddCR"
        Me.chkHTMLAddCR.Size = New System.Drawing.Size(360, 24)
        Me.chkHTMLAddCR.TabIndex = 64
        Me.chkHTMLAddCR.Text = "Add carriage return after each new line (HTML easier to read)"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLAddCR, "Makes HTML easier to read but takes up extra space.")
        Me.chkHTMLAddCR.UseVisualStyleBackColor = False
        '
        'chkHTMLUseDefaultFontSize
        '
        Me.chkHTMLUseDefaultFontSize.BackColor = System.Drawing.Color.Transparent
        Me.chkHTMLUseDefaultFontSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHTMLUseDefaultFontSize.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHTMLUseDefaultFontSize.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHTMLUseDefaultFontSize.Location = New System.Drawing.Point(6, 78)
        Me.chkHTMLUseDefaultFontSize.Name = "chkHTMLUseDefaultFontSize"
        Me.chkHTMLUseDefaultFontSize.Size = New System.Drawing.Size(304, 24)
        Me.chkHTMLUseDefaultFontSize.TabIndex = 63
        Me.chkHTMLUseDefaultFontSize.Text = "Use default font size (smaller HTML files)"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLUseDefaultFontSize, "Ignores the font size.")
        Me.chkHTMLUseDefaultFontSize.UseVisualStyleBackColor = False
        '
        'chkHTMLUseDefaultFont
        '
        Me.chkHTMLUseDefaultFont.BackColor = System.Drawing.Color.Transparent
        Me.chkHTMLUseDefaultFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHTMLUseDefaultFont.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHTMLUseDefaultFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHTMLUseDefaultFont.Location = New System.Drawing.Point(6, 54)
        Me.chkHTMLUseDefaultFont.Name = "chkHTMLUseDefaultFont"
        Me.chkHTMLUseDefaultFont.Size = New System.Drawing.Size(304, 24)
        Me.chkHTMLUseDefaultFont.TabIndex = 62
        Me.chkHTMLUseDefaultFont.Text = "Use default font family (smaller HTML files)"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLUseDefaultFont, "Ignores the font.")
        Me.chkHTMLUseDefaultFont.UseVisualStyleBackColor = False
        '
        'chkHTMLAddTitle
        '
        Me.chkHTMLAddTitle.BackColor = System.Drawing.Color.Transparent
        Me.chkHTMLAddTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHTMLAddTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHTMLAddTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHTMLAddTitle.Location = New System.Drawing.Point(6, 30)
        Me.chkHTMLAddTitle.Name = "chkHTMLAddTitle"
        Me.chkHTMLAddTitle.Size = New System.Drawing.Size(304, 24)
        Me.chkHTMLAddTitle.TabIndex = 61
        Me.chkHTMLAddTitle.Text = "Add Title header to HTML file (will use file name)"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLAddTitle, "Adds a HTML Title tag to the generated file.")
        Me.chkHTMLAddTitle.UseVisualStyleBackColor = False
        '
        'chkHTMLFullHeader
        '
        Me.chkHTMLFullHeader.BackColor = System.Drawing.Color.Transparent
        Me.chkHTMLFullHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHTMLFullHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHTMLFullHeader.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHTMLFullHeader.Location = New System.Drawing.Point(6, 6)
        Me.chkHTMLFullHeader.Name = "chkHTMLFullHeader"
        Me.chkHTMLFullHeader.Size = New System.Drawing.Size(304, 24)
        Me.chkHTMLFullHeader.TabIndex = 57
        Me.chkHTMLFullHeader.Text = "Generate full HTML header information"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkHTMLFullHeader, "Allows the generated HTML to function as a stand along web page.")
        Me.chkHTMLFullHeader.UseVisualStyleBackColor = False
        '
        'gbKiXtartLocation
        '
        Me.gbKiXtartLocation.Controls.Add(Me.lblVersion)
        Me.gbKiXtartLocation.Controls.Add(Me.txtKixtartLocation)
        Me.gbKiXtartLocation.Controls.Add(Me.cmdBrowse)
        Me.gbKiXtartLocation.Controls.Add(Me.Label3)
        Me.gbKiXtartLocation.Location = New System.Drawing.Point(-1, 80)
        Me.gbKiXtartLocation.Name = "gbKiXtartLocation"
        Me.gbKiXtartLocation.Size = New System.Drawing.Size(617, 154)
        Me.gbKiXtartLocation.TabIndex = 42
        Me.gbKiXtartLocation.TabStop = False
        Me.gbKiXtartLocation.Text = "KiXtart Location"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Location = New System.Drawing.Point(144, 48)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(128, 17)
        Me.lblVersion.TabIndex = 9
        Me.lblVersion.Text = "(None)"
        '
        'txtKixtartLocation
        '
        Me.txtKixtartLocation.AcceptsReturn = True
        Me.txtKixtartLocation.BackColor = System.Drawing.SystemColors.Window
        Me.txtKixtartLocation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKixtartLocation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKixtartLocation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKixtartLocation.Location = New System.Drawing.Point(16, 24)
        Me.txtKixtartLocation.MaxLength = 0
        Me.txtKixtartLocation.Name = "txtKixtartLocation"
        Me.txtKixtartLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKixtartLocation.Size = New System.Drawing.Size(337, 20)
        Me.txtKixtartLocation.TabIndex = 7
        '
        'cmdBrowse
        '
        Me.cmdBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowse.Location = New System.Drawing.Point(360, 24)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowse.Size = New System.Drawing.Size(57, 24)
        Me.cmdBrowse.TabIndex = 6
        Me.cmdBrowse.Text = "&Browse"
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Selected Kixtart version:"
        '
        'chkClearDebugWindow
        '
        Me.chkClearDebugWindow.BackColor = System.Drawing.Color.Transparent
        Me.chkClearDebugWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkClearDebugWindow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClearDebugWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkClearDebugWindow.Location = New System.Drawing.Point(6, 30)
        Me.chkClearDebugWindow.Name = "chkClearDebugWindow"
        Me.chkClearDebugWindow.Size = New System.Drawing.Size(216, 17)
        Me.chkClearDebugWindow.TabIndex = 40
        Me.chkClearDebugWindow.Text = "Clear debug information on each run"
        Me.chkClearDebugWindow.UseVisualStyleBackColor = False
        '
        'chkUseTemporaryFiles
        '
        Me.chkUseTemporaryFiles.BackColor = System.Drawing.Color.Transparent
        Me.chkUseTemporaryFiles.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseTemporaryFiles.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseTemporaryFiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseTemporaryFiles.Location = New System.Drawing.Point(6, 6)
        Me.chkUseTemporaryFiles.Name = "chkUseTemporaryFiles"
        Me.chkUseTemporaryFiles.Size = New System.Drawing.Size(184, 17)
        Me.chkUseTemporaryFiles.TabIndex = 38
        Me.chkUseTemporaryFiles.Text = "Use temporary files for KiXtart"
        Me.chkUseTemporaryFiles.UseVisualStyleBackColor = False
        '
        'fWhenCreatingANewScript
        '
        Me.fWhenCreatingANewScript.BackColor = System.Drawing.Color.Transparent
        Me.fWhenCreatingANewScript.Controls.Add(Me.fAutoSaveOptions)
        Me.fWhenCreatingANewScript.Controls.Add(Me.txtDefaultName)
        Me.fWhenCreatingANewScript.Controls.Add(Me.chkSkipWizard)
        Me.fWhenCreatingANewScript.Controls.Add(Me.chkUseFollowingAuthor)
        Me.fWhenCreatingANewScript.Controls.Add(Me.gbDefaultOptions)
        Me.fWhenCreatingANewScript.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fWhenCreatingANewScript.Location = New System.Drawing.Point(-1, 6)
        Me.fWhenCreatingANewScript.Name = "fWhenCreatingANewScript"
        Me.fWhenCreatingANewScript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fWhenCreatingANewScript.Size = New System.Drawing.Size(633, 227)
        Me.fWhenCreatingANewScript.TabIndex = 37
        Me.fWhenCreatingANewScript.TabStop = False
        Me.fWhenCreatingANewScript.Text = "When creating a new script"
        Me.OptionsScreenToolTips.SetToolTip(Me.fWhenCreatingANewScript, "These options affect how the program acts when creating a new script file.")
        '
        'fAutoSaveOptions
        '
        Me.fAutoSaveOptions.BackColor = System.Drawing.Color.Transparent
        Me.fAutoSaveOptions.Controls.Add(Me.chkAutosaveWhenOpeningAnotherFile)
        Me.fAutoSaveOptions.Controls.Add(Me.chkAutomaticallySaveChangesOnExit)
        Me.fAutoSaveOptions.Controls.Add(Me.chkAutomaticallySaveChangesWhenDebugging)
        Me.fAutoSaveOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fAutoSaveOptions.Location = New System.Drawing.Point(-1, 133)
        Me.fAutoSaveOptions.Name = "fAutoSaveOptions"
        Me.fAutoSaveOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fAutoSaveOptions.Size = New System.Drawing.Size(625, 88)
        Me.fAutoSaveOptions.TabIndex = 36
        Me.fAutoSaveOptions.TabStop = False
        Me.fAutoSaveOptions.Text = "Automatically save changes"
        Me.OptionsScreenToolTips.SetToolTip(Me.fAutoSaveOptions, "Choose these options to automatically save your script files")
        '
        'chkAutosaveWhenOpeningAnotherFile
        '
        Me.chkAutosaveWhenOpeningAnotherFile.BackColor = System.Drawing.Color.Transparent
        Me.chkAutosaveWhenOpeningAnotherFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutosaveWhenOpeningAnotherFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutosaveWhenOpeningAnotherFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutosaveWhenOpeningAnotherFile.Location = New System.Drawing.Point(136, 21)
        Me.chkAutosaveWhenOpeningAnotherFile.Name = "chkAutosaveWhenOpeningAnotherFile"
        Me.chkAutosaveWhenOpeningAnotherFile.Size = New System.Drawing.Size(160, 17)
        Me.chkAutosaveWhenOpeningAnotherFile.TabIndex = 13
        Me.chkAutosaveWhenOpeningAnotherFile.Text = "When opening another file."
        Me.chkAutosaveWhenOpeningAnotherFile.UseVisualStyleBackColor = False
        '
        'chkAutomaticallySaveChangesOnExit
        '
        Me.chkAutomaticallySaveChangesOnExit.BackColor = System.Drawing.Color.Transparent
        Me.chkAutomaticallySaveChangesOnExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutomaticallySaveChangesOnExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutomaticallySaveChangesOnExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutomaticallySaveChangesOnExit.Location = New System.Drawing.Point(297, 21)
        Me.chkAutomaticallySaveChangesOnExit.Name = "chkAutomaticallySaveChangesOnExit"
        Me.chkAutomaticallySaveChangesOnExit.Size = New System.Drawing.Size(153, 17)
        Me.chkAutomaticallySaveChangesOnExit.TabIndex = 14
        Me.chkAutomaticallySaveChangesOnExit.Text = "When exiting the program."
        Me.chkAutomaticallySaveChangesOnExit.UseVisualStyleBackColor = False
        '
        'chkAutomaticallySaveChangesWhenDebugging
        '
        Me.chkAutomaticallySaveChangesWhenDebugging.BackColor = System.Drawing.Color.Transparent
        Me.chkAutomaticallySaveChangesWhenDebugging.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutomaticallySaveChangesWhenDebugging.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutomaticallySaveChangesWhenDebugging.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutomaticallySaveChangesWhenDebugging.Location = New System.Drawing.Point(12, 21)
        Me.chkAutomaticallySaveChangesWhenDebugging.Name = "chkAutomaticallySaveChangesWhenDebugging"
        Me.chkAutomaticallySaveChangesWhenDebugging.Size = New System.Drawing.Size(116, 17)
        Me.chkAutomaticallySaveChangesWhenDebugging.TabIndex = 12
        Me.chkAutomaticallySaveChangesWhenDebugging.Text = "Before debugging."
        Me.chkAutomaticallySaveChangesWhenDebugging.UseVisualStyleBackColor = False
        '
        'txtDefaultName
        '
        Me.txtDefaultName.AcceptsReturn = True
        Me.txtDefaultName.BackColor = System.Drawing.Color.White
        Me.txtDefaultName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDefaultName.Enabled = False
        Me.txtDefaultName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefaultName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDefaultName.Location = New System.Drawing.Point(219, 32)
        Me.txtDefaultName.MaxLength = 0
        Me.txtDefaultName.Name = "txtDefaultName"
        Me.txtDefaultName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDefaultName.Size = New System.Drawing.Size(177, 20)
        Me.txtDefaultName.TabIndex = 11
        Me.txtDefaultName.Text = "(None)"
        Me.OptionsScreenToolTips.SetToolTip(Me.txtDefaultName, "Enter the authors name to use.")
        '
        'chkSkipWizard
        '
        Me.chkSkipWizard.BackColor = System.Drawing.Color.Transparent
        Me.chkSkipWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSkipWizard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSkipWizard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSkipWizard.Location = New System.Drawing.Point(12, 16)
        Me.chkSkipWizard.Name = "chkSkipWizard"
        Me.chkSkipWizard.Size = New System.Drawing.Size(424, 20)
        Me.chkSkipWizard.TabIndex = 9
        Me.chkSkipWizard.Text = "When starting a new script skip the wizard and start with a blank document."
        Me.chkSkipWizard.UseVisualStyleBackColor = False
        '
        'chkUseFollowingAuthor
        '
        Me.chkUseFollowingAuthor.BackColor = System.Drawing.Color.Transparent
        Me.chkUseFollowingAuthor.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseFollowingAuthor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseFollowingAuthor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseFollowingAuthor.Location = New System.Drawing.Point(12, 35)
        Me.chkUseFollowingAuthor.Name = "chkUseFollowingAuthor"
        Me.chkUseFollowingAuthor.Size = New System.Drawing.Size(200, 17)
        Me.chkUseFollowingAuthor.TabIndex = 10
        Me.chkUseFollowingAuthor.Text = "Use this author for the script wizard:"
        Me.chkUseFollowingAuthor.UseVisualStyleBackColor = False
        '
        'gbDefaultOptions
        '
        Me.gbDefaultOptions.Controls.Add(Me.cbSONoMacrosInStrings)
        Me.gbDefaultOptions.Controls.Add(Me.cbSONoVarsInStrings)
        Me.gbDefaultOptions.Controls.Add(Me.cbBreak)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOAssignVarSO)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOWrapAtEOL)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOHideCursor)
        Me.gbDefaultOptions.Controls.Add(Me.cbSODisableDebugging)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOCaseSensitive)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOASCII)
        Me.gbDefaultOptions.Controls.Add(Me.cbSOExplicit)
        Me.gbDefaultOptions.Location = New System.Drawing.Point(-1, 56)
        Me.gbDefaultOptions.Name = "gbDefaultOptions"
        Me.gbDefaultOptions.Size = New System.Drawing.Size(625, 165)
        Me.gbDefaultOptions.TabIndex = 46
        Me.gbDefaultOptions.TabStop = False
        Me.gbDefaultOptions.Text = "KiXtart Script Wizard Default Options"
        '
        'cbSONoMacrosInStrings
        '
        Me.cbSONoMacrosInStrings.Location = New System.Drawing.Point(224, 16)
        Me.cbSONoMacrosInStrings.Name = "cbSONoMacrosInStrings"
        Me.cbSONoMacrosInStrings.Size = New System.Drawing.Size(120, 22)
        Me.cbSONoMacrosInStrings.TabIndex = 54
        Me.cbSONoMacrosInStrings.Text = "NoMacrosInStrings"
        '
        'cbSONoVarsInStrings
        '
        Me.cbSONoVarsInStrings.Location = New System.Drawing.Point(224, 34)
        Me.cbSONoVarsInStrings.Name = "cbSONoVarsInStrings"
        Me.cbSONoVarsInStrings.Size = New System.Drawing.Size(120, 22)
        Me.cbSONoVarsInStrings.TabIndex = 50
        Me.cbSONoVarsInStrings.Text = "NoVarsInStrings"
        '
        'cbBreak
        '
        Me.cbBreak.Location = New System.Drawing.Point(136, 52)
        Me.cbBreak.Name = "cbBreak"
        Me.cbBreak.Size = New System.Drawing.Size(72, 22)
        Me.cbBreak.TabIndex = 53
        Me.cbBreak.Text = "Break On"
        '
        'cbSOAssignVarSO
        '
        Me.cbSOAssignVarSO.Location = New System.Drawing.Point(360, 16)
        Me.cbSOAssignVarSO.Name = "cbSOAssignVarSO"
        Me.cbSOAssignVarSO.Size = New System.Drawing.Size(180, 22)
        Me.cbSOAssignVarSO.TabIndex = 52
        Me.cbSOAssignVarSO.Text = "Assign results to variable $SO"
        '
        'cbSOWrapAtEOL
        '
        Me.cbSOWrapAtEOL.Location = New System.Drawing.Point(224, 52)
        Me.cbSOWrapAtEOL.Name = "cbSOWrapAtEOL"
        Me.cbSOWrapAtEOL.Size = New System.Drawing.Size(120, 22)
        Me.cbSOWrapAtEOL.TabIndex = 51
        Me.cbSOWrapAtEOL.Text = "WrapAtEOL"
        '
        'cbSOHideCursor
        '
        Me.cbSOHideCursor.Location = New System.Drawing.Point(136, 34)
        Me.cbSOHideCursor.Name = "cbSOHideCursor"
        Me.cbSOHideCursor.Size = New System.Drawing.Size(88, 22)
        Me.cbSOHideCursor.TabIndex = 49
        Me.cbSOHideCursor.Text = "HideCursor"
        '
        'cbSODisableDebugging
        '
        Me.cbSODisableDebugging.Location = New System.Drawing.Point(12, 52)
        Me.cbSODisableDebugging.Name = "cbSODisableDebugging"
        Me.cbSODisableDebugging.Size = New System.Drawing.Size(120, 22)
        Me.cbSODisableDebugging.TabIndex = 48
        Me.cbSODisableDebugging.Text = "DisableDebugging"
        '
        'cbSOCaseSensitive
        '
        Me.cbSOCaseSensitive.Location = New System.Drawing.Point(12, 34)
        Me.cbSOCaseSensitive.Name = "cbSOCaseSensitive"
        Me.cbSOCaseSensitive.Size = New System.Drawing.Size(104, 22)
        Me.cbSOCaseSensitive.TabIndex = 47
        Me.cbSOCaseSensitive.Text = "CaseSensitivity"
        '
        'cbSOASCII
        '
        Me.cbSOASCII.Location = New System.Drawing.Point(12, 16)
        Me.cbSOASCII.Name = "cbSOASCII"
        Me.cbSOASCII.Size = New System.Drawing.Size(88, 22)
        Me.cbSOASCII.TabIndex = 46
        Me.cbSOASCII.Text = "ASCII"
        '
        'cbSOExplicit
        '
        Me.cbSOExplicit.Location = New System.Drawing.Point(136, 16)
        Me.cbSOExplicit.Name = "cbSOExplicit"
        Me.cbSOExplicit.Size = New System.Drawing.Size(72, 22)
        Me.cbSOExplicit.TabIndex = 41
        Me.cbSOExplicit.Text = "Explicit"
        '
        'rbIndentUse4Spaces
        '
        Me.rbIndentUse4Spaces.Enabled = False
        Me.rbIndentUse4Spaces.Location = New System.Drawing.Point(230, 56)
        Me.rbIndentUse4Spaces.Name = "rbIndentUse4Spaces"
        Me.rbIndentUse4Spaces.Size = New System.Drawing.Size(96, 24)
        Me.rbIndentUse4Spaces.TabIndex = 50
        Me.rbIndentUse4Spaces.Text = "Use 4 Spaces"
        '
        'rbIndentUse2Spaces
        '
        Me.rbIndentUse2Spaces.Enabled = False
        Me.rbIndentUse2Spaces.Location = New System.Drawing.Point(126, 56)
        Me.rbIndentUse2Spaces.Name = "rbIndentUse2Spaces"
        Me.rbIndentUse2Spaces.Size = New System.Drawing.Size(96, 24)
        Me.rbIndentUse2Spaces.TabIndex = 49
        Me.rbIndentUse2Spaces.Text = "Use 2 Spaces"
        '
        'rbIndentUseTab
        '
        Me.rbIndentUseTab.Checked = True
        Me.rbIndentUseTab.Enabled = False
        Me.rbIndentUseTab.Location = New System.Drawing.Point(46, 56)
        Me.rbIndentUseTab.Name = "rbIndentUseTab"
        Me.rbIndentUseTab.Size = New System.Drawing.Size(72, 24)
        Me.rbIndentUseTab.TabIndex = 48
        Me.rbIndentUseTab.TabStop = True
        Me.rbIndentUseTab.Text = "Use TAB"
        '
        'chkAutoNest
        '
        Me.chkAutoNest.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoNest.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoNest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoNest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutoNest.Location = New System.Drawing.Point(6, 40)
        Me.chkAutoNest.Name = "chkAutoNest"
        Me.chkAutoNest.Size = New System.Drawing.Size(368, 17)
        Me.chkAutoNest.TabIndex = 47
        Me.chkAutoNest.Text = "Indent when previous line is indented or on nested commands"
        Me.chkAutoNest.UseVisualStyleBackColor = False
        '
        'chkAutoConvertCommandsandFunctionsCase
        '
        Me.chkAutoConvertCommandsandFunctionsCase.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoConvertCommandsandFunctionsCase.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoConvertCommandsandFunctionsCase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoConvertCommandsandFunctionsCase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutoConvertCommandsandFunctionsCase.Location = New System.Drawing.Point(6, 23)
        Me.chkAutoConvertCommandsandFunctionsCase.Name = "chkAutoConvertCommandsandFunctionsCase"
        Me.chkAutoConvertCommandsandFunctionsCase.Size = New System.Drawing.Size(368, 17)
        Me.chkAutoConvertCommandsandFunctionsCase.TabIndex = 46
        Me.chkAutoConvertCommandsandFunctionsCase.Text = "Convert case of commands and functions to MixedCase."
        Me.chkAutoConvertCommandsandFunctionsCase.UseVisualStyleBackColor = False
        '
        'chkAutoConvertMacrosToUppercase
        '
        Me.chkAutoConvertMacrosToUppercase.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoConvertMacrosToUppercase.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoConvertMacrosToUppercase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoConvertMacrosToUppercase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutoConvertMacrosToUppercase.Location = New System.Drawing.Point(6, 6)
        Me.chkAutoConvertMacrosToUppercase.Name = "chkAutoConvertMacrosToUppercase"
        Me.chkAutoConvertMacrosToUppercase.Size = New System.Drawing.Size(368, 17)
        Me.chkAutoConvertMacrosToUppercase.TabIndex = 45
        Me.chkAutoConvertMacrosToUppercase.Text = "Convert case of macros to upper case."
        Me.chkAutoConvertMacrosToUppercase.UseVisualStyleBackColor = False
        '
        'gbColorsandFonts
        '
        Me.gbColorsandFonts.Controls.Add(Me.txtOperatorsColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtOperatorsColor)
        Me.gbColorsandFonts.Controls.Add(Me.lblCurrentFont)
        Me.gbColorsandFonts.Controls.Add(Me.txtStringsColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtVariablesColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtMacrosColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtFunctionsColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtCommandsColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtCommentsColorBox)
        Me.gbColorsandFonts.Controls.Add(Me.txtStringsColor)
        Me.gbColorsandFonts.Controls.Add(Me.txtMacrosColor)
        Me.gbColorsandFonts.Controls.Add(Me.txtVariablesColor)
        Me.gbColorsandFonts.Controls.Add(Me.txtFunctionsColor)
        Me.gbColorsandFonts.Controls.Add(Me.txtCommandsColor)
        Me.gbColorsandFonts.Controls.Add(Me.txtCommentsColor)
        Me.gbColorsandFonts.Controls.Add(Me.chkItalicizeComments)
        Me.gbColorsandFonts.Controls.Add(Me.cmdUseDefaultColors)
        Me.gbColorsandFonts.Controls.Add(Me.btnChangeFont)
        Me.gbColorsandFonts.Location = New System.Drawing.Point(-1, 86)
        Me.gbColorsandFonts.Name = "gbColorsandFonts"
        Me.gbColorsandFonts.Size = New System.Drawing.Size(618, 176)
        Me.gbColorsandFonts.TabIndex = 46
        Me.gbColorsandFonts.TabStop = False
        Me.gbColorsandFonts.Text = "Colors and Fonts"
        Me.OptionsScreenToolTips.SetToolTip(Me.gbColorsandFonts, "Click a color to change it")
        '
        'txtOperatorsColorBox
        '
        Me.txtOperatorsColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtOperatorsColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperatorsColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtOperatorsColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperatorsColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOperatorsColorBox.Location = New System.Drawing.Point(283, 16)
        Me.txtOperatorsColorBox.Name = "txtOperatorsColorBox"
        Me.txtOperatorsColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtOperatorsColorBox.TabIndex = 84
        '
        'txtOperatorsColor
        '
        Me.txtOperatorsColor.AcceptsReturn = True
        Me.txtOperatorsColor.BackColor = System.Drawing.Color.White
        Me.txtOperatorsColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOperatorsColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperatorsColor.ForeColor = System.Drawing.Color.Black
        Me.txtOperatorsColor.Location = New System.Drawing.Point(321, 16)
        Me.txtOperatorsColor.MaxLength = 0
        Me.txtOperatorsColor.Name = "txtOperatorsColor"
        Me.txtOperatorsColor.ReadOnly = True
        Me.txtOperatorsColor.Size = New System.Drawing.Size(88, 20)
        Me.txtOperatorsColor.TabIndex = 83
        Me.txtOperatorsColor.TabStop = False
        Me.txtOperatorsColor.Text = "Operators"
        '
        'lblCurrentFont
        '
        Me.lblCurrentFont.BackColor = System.Drawing.Color.White
        Me.lblCurrentFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentFont.Location = New System.Drawing.Point(425, 16)
        Me.lblCurrentFont.Name = "lblCurrentFont"
        Me.lblCurrentFont.Size = New System.Drawing.Size(147, 20)
        Me.lblCurrentFont.TabIndex = 81
        Me.lblCurrentFont.Text = "Label3"
        Me.lblCurrentFont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OptionsScreenToolTips.SetToolTip(Me.lblCurrentFont, "Sample of the current font")
        '
        'txtStringsColorBox
        '
        Me.txtStringsColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtStringsColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtStringsColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtStringsColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStringsColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtStringsColorBox.Location = New System.Drawing.Point(146, 64)
        Me.txtStringsColorBox.Name = "txtStringsColorBox"
        Me.txtStringsColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtStringsColorBox.TabIndex = 78
        '
        'txtVariablesColorBox
        '
        Me.txtVariablesColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtVariablesColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVariablesColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtVariablesColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariablesColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtVariablesColorBox.Location = New System.Drawing.Point(146, 40)
        Me.txtVariablesColorBox.Name = "txtVariablesColorBox"
        Me.txtVariablesColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtVariablesColorBox.TabIndex = 76
        '
        'txtMacrosColorBox
        '
        Me.txtMacrosColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtMacrosColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMacrosColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtMacrosColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacrosColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMacrosColorBox.Location = New System.Drawing.Point(146, 16)
        Me.txtMacrosColorBox.Name = "txtMacrosColorBox"
        Me.txtMacrosColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtMacrosColorBox.TabIndex = 77
        '
        'txtFunctionsColorBox
        '
        Me.txtFunctionsColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtFunctionsColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtFunctionsColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtFunctionsColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunctionsColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtFunctionsColorBox.Location = New System.Drawing.Point(9, 64)
        Me.txtFunctionsColorBox.Name = "txtFunctionsColorBox"
        Me.txtFunctionsColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtFunctionsColorBox.TabIndex = 72
        '
        'txtCommandsColorBox
        '
        Me.txtCommandsColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtCommandsColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCommandsColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtCommandsColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommandsColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCommandsColorBox.Location = New System.Drawing.Point(9, 40)
        Me.txtCommandsColorBox.Name = "txtCommandsColorBox"
        Me.txtCommandsColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtCommandsColorBox.TabIndex = 71
        '
        'txtCommentsColorBox
        '
        Me.txtCommentsColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.txtCommentsColorBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCommentsColorBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtCommentsColorBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommentsColorBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCommentsColorBox.Location = New System.Drawing.Point(9, 16)
        Me.txtCommentsColorBox.Name = "txtCommentsColorBox"
        Me.txtCommentsColorBox.Size = New System.Drawing.Size(34, 17)
        Me.txtCommentsColorBox.TabIndex = 73
        '
        'txtStringsColor
        '
        Me.txtStringsColor.AcceptsReturn = True
        Me.txtStringsColor.BackColor = System.Drawing.Color.White
        Me.txtStringsColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStringsColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStringsColor.ForeColor = System.Drawing.Color.Purple
        Me.txtStringsColor.Location = New System.Drawing.Point(184, 64)
        Me.txtStringsColor.MaxLength = 0
        Me.txtStringsColor.Name = "txtStringsColor"
        Me.txtStringsColor.ReadOnly = True
        Me.txtStringsColor.Size = New System.Drawing.Size(88, 20)
        Me.txtStringsColor.TabIndex = 79
        Me.txtStringsColor.TabStop = False
        Me.txtStringsColor.Text = """Strings"""
        '
        'txtMacrosColor
        '
        Me.txtMacrosColor.AcceptsReturn = True
        Me.txtMacrosColor.BackColor = System.Drawing.Color.White
        Me.txtMacrosColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMacrosColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacrosColor.ForeColor = System.Drawing.Color.Cyan
        Me.txtMacrosColor.Location = New System.Drawing.Point(184, 16)
        Me.txtMacrosColor.MaxLength = 0
        Me.txtMacrosColor.Name = "txtMacrosColor"
        Me.txtMacrosColor.ReadOnly = True
        Me.txtMacrosColor.Size = New System.Drawing.Size(88, 20)
        Me.txtMacrosColor.TabIndex = 75
        Me.txtMacrosColor.TabStop = False
        Me.txtMacrosColor.Text = "@Macros"
        '
        'txtVariablesColor
        '
        Me.txtVariablesColor.AcceptsReturn = True
        Me.txtVariablesColor.BackColor = System.Drawing.Color.White
        Me.txtVariablesColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVariablesColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariablesColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtVariablesColor.Location = New System.Drawing.Point(184, 40)
        Me.txtVariablesColor.MaxLength = 0
        Me.txtVariablesColor.Name = "txtVariablesColor"
        Me.txtVariablesColor.ReadOnly = True
        Me.txtVariablesColor.Size = New System.Drawing.Size(88, 20)
        Me.txtVariablesColor.TabIndex = 74
        Me.txtVariablesColor.TabStop = False
        Me.txtVariablesColor.Text = "$Variables"
        '
        'txtFunctionsColor
        '
        Me.txtFunctionsColor.AcceptsReturn = True
        Me.txtFunctionsColor.BackColor = System.Drawing.Color.White
        Me.txtFunctionsColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFunctionsColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunctionsColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFunctionsColor.Location = New System.Drawing.Point(47, 64)
        Me.txtFunctionsColor.MaxLength = 0
        Me.txtFunctionsColor.Name = "txtFunctionsColor"
        Me.txtFunctionsColor.ReadOnly = True
        Me.txtFunctionsColor.Size = New System.Drawing.Size(88, 20)
        Me.txtFunctionsColor.TabIndex = 70
        Me.txtFunctionsColor.TabStop = False
        Me.txtFunctionsColor.Text = "Functions"
        '
        'txtCommandsColor
        '
        Me.txtCommandsColor.AcceptsReturn = True
        Me.txtCommandsColor.BackColor = System.Drawing.Color.White
        Me.txtCommandsColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCommandsColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommandsColor.ForeColor = System.Drawing.Color.Blue
        Me.txtCommandsColor.Location = New System.Drawing.Point(47, 40)
        Me.txtCommandsColor.MaxLength = 0
        Me.txtCommandsColor.Name = "txtCommandsColor"
        Me.txtCommandsColor.ReadOnly = True
        Me.txtCommandsColor.Size = New System.Drawing.Size(88, 20)
        Me.txtCommandsColor.TabIndex = 69
        Me.txtCommandsColor.TabStop = False
        Me.txtCommandsColor.Text = "Commands"
        '
        'txtCommentsColor
        '
        Me.txtCommentsColor.AcceptsReturn = True
        Me.txtCommentsColor.BackColor = System.Drawing.Color.White
        Me.txtCommentsColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCommentsColor.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommentsColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCommentsColor.Location = New System.Drawing.Point(47, 16)
        Me.txtCommentsColor.MaxLength = 0
        Me.txtCommentsColor.Name = "txtCommentsColor"
        Me.txtCommentsColor.ReadOnly = True
        Me.txtCommentsColor.Size = New System.Drawing.Size(88, 20)
        Me.txtCommentsColor.TabIndex = 68
        Me.txtCommentsColor.TabStop = False
        Me.txtCommentsColor.Text = "'Comments"
        '
        'chkItalicizeComments
        '
        Me.chkItalicizeComments.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkItalicizeComments.Location = New System.Drawing.Point(289, 40)
        Me.chkItalicizeComments.Name = "chkItalicizeComments"
        Me.chkItalicizeComments.Size = New System.Drawing.Size(120, 24)
        Me.chkItalicizeComments.TabIndex = 67
        Me.chkItalicizeComments.Text = "Italicize Comments"
        Me.OptionsScreenToolTips.SetToolTip(Me.chkItalicizeComments, "Italicize comments")
        '
        'cmdUseDefaultColors
        '
        Me.cmdUseDefaultColors.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUseDefaultColors.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUseDefaultColors.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUseDefaultColors.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUseDefaultColors.Location = New System.Drawing.Point(289, 64)
        Me.cmdUseDefaultColors.Name = "cmdUseDefaultColors"
        Me.cmdUseDefaultColors.Size = New System.Drawing.Size(112, 24)
        Me.cmdUseDefaultColors.TabIndex = 66
        Me.cmdUseDefaultColors.Text = "&Use Default Colors"
        Me.OptionsScreenToolTips.SetToolTip(Me.cmdUseDefaultColors, "Click this button to use the default color settings.")
        Me.cmdUseDefaultColors.UseVisualStyleBackColor = True
        '
        'btnChangeFont
        '
        Me.btnChangeFont.Location = New System.Drawing.Point(490, 43)
        Me.btnChangeFont.Name = "btnChangeFont"
        Me.btnChangeFont.Size = New System.Drawing.Size(82, 21)
        Me.btnChangeFont.TabIndex = 67
        Me.btnChangeFont.Text = "Change &Font"
        Me.OptionsScreenToolTips.SetToolTip(Me.btnChangeFont, "Change the font used by the editor")
        '
        'cmdResetSettingsToDefaults
        '
        Me.cmdResetSettingsToDefaults.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetSettingsToDefaults.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetSettingsToDefaults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResetSettingsToDefaults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdResetSettingsToDefaults.Location = New System.Drawing.Point(9, 229)
        Me.cmdResetSettingsToDefaults.Name = "cmdResetSettingsToDefaults"
        Me.cmdResetSettingsToDefaults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetSettingsToDefaults.Size = New System.Drawing.Size(104, 25)
        Me.cmdResetSettingsToDefaults.TabIndex = 40
        Me.cmdResetSettingsToDefaults.Text = "&Reset to Defaults"
        Me.OptionsScreenToolTips.SetToolTip(Me.cmdResetSettingsToDefaults, "This option will delete all of the Kixtarter registry settings letting it start f" &
        "rom its default settings.")
        Me.cmdResetSettingsToDefaults.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(405, 229)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(88, 25)
        Me.cmdCancel.TabIndex = 42
        Me.cmdCancel.Text = "&Cancel"
        Me.OptionsScreenToolTips.SetToolTip(Me.cmdCancel, "Click here to exit this screen without making any changes.")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(499, 229)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(88, 25)
        Me.cmdSave.TabIndex = 41
        Me.cmdSave.Text = "&Save"
        Me.OptionsScreenToolTips.SetToolTip(Me.cmdSave, "Click here to save your settings.")
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'OptionsTabControl
        '
        Me.OptionsTabControl.Controls.Add(Me.GeneralTabPage)
        Me.OptionsTabControl.Controls.Add(Me.ScriptAutomationTabPage)
        Me.OptionsTabControl.Controls.Add(Me.FormattingTabPage)
        Me.OptionsTabControl.Controls.Add(Me.DebuggingTabPage)
        Me.OptionsTabControl.Controls.Add(Me.HTMLExportTabPage)
        Me.OptionsTabControl.Location = New System.Drawing.Point(9, 12)
        Me.OptionsTabControl.Name = "OptionsTabControl"
        Me.OptionsTabControl.SelectedIndex = 0
        Me.OptionsTabControl.Size = New System.Drawing.Size(585, 211)
        Me.OptionsTabControl.TabIndex = 62
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.gbColorCoding)
        Me.GeneralTabPage.Controls.Add(Me.chkAddFavoritesToMRU)
        Me.GeneralTabPage.Controls.Add(Me.MRUNumericUpDown)
        Me.GeneralTabPage.Controls.Add(Me.chkAlphabetizeLabels)
        Me.GeneralTabPage.Controls.Add(Me.FindLinesNumericUpDown)
        Me.GeneralTabPage.Controls.Add(Me.Label5)
        Me.GeneralTabPage.Controls.Add(Me.Label1)
        Me.GeneralTabPage.Controls.Add(Me.Label2)
        Me.GeneralTabPage.Controls.Add(Me.chkUseMultipleLinesforFindandReplace)
        Me.GeneralTabPage.Location = New System.Drawing.Point(4, 22)
        Me.GeneralTabPage.Name = "GeneralTabPage"
        Me.GeneralTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralTabPage.Size = New System.Drawing.Size(577, 185)
        Me.GeneralTabPage.TabIndex = 0
        Me.GeneralTabPage.Text = "General"
        Me.GeneralTabPage.UseVisualStyleBackColor = True
        '
        'ScriptAutomationTabPage
        '
        Me.ScriptAutomationTabPage.Controls.Add(Me.fWhenCreatingANewScript)
        Me.ScriptAutomationTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ScriptAutomationTabPage.Name = "ScriptAutomationTabPage"
        Me.ScriptAutomationTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ScriptAutomationTabPage.Size = New System.Drawing.Size(577, 185)
        Me.ScriptAutomationTabPage.TabIndex = 1
        Me.ScriptAutomationTabPage.Text = "Script Automation"
        Me.ScriptAutomationTabPage.UseVisualStyleBackColor = True
        '
        'FormattingTabPage
        '
        Me.FormattingTabPage.Controls.Add(Me.gbColorsandFonts)
        Me.FormattingTabPage.Controls.Add(Me.rbIndentUse4Spaces)
        Me.FormattingTabPage.Controls.Add(Me.chkAutoConvertMacrosToUppercase)
        Me.FormattingTabPage.Controls.Add(Me.rbIndentUse2Spaces)
        Me.FormattingTabPage.Controls.Add(Me.chkAutoConvertCommandsandFunctionsCase)
        Me.FormattingTabPage.Controls.Add(Me.rbIndentUseTab)
        Me.FormattingTabPage.Controls.Add(Me.chkAutoNest)
        Me.FormattingTabPage.Location = New System.Drawing.Point(4, 22)
        Me.FormattingTabPage.Name = "FormattingTabPage"
        Me.FormattingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.FormattingTabPage.Size = New System.Drawing.Size(577, 185)
        Me.FormattingTabPage.TabIndex = 2
        Me.FormattingTabPage.Text = "Formatting"
        Me.FormattingTabPage.UseVisualStyleBackColor = True
        '
        'DebuggingTabPage
        '
        Me.DebuggingTabPage.Controls.Add(Me.gbKiXtartLocation)
        Me.DebuggingTabPage.Controls.Add(Me.chkUseTemporaryFiles)
        Me.DebuggingTabPage.Controls.Add(Me.chkClearDebugWindow)
        Me.DebuggingTabPage.Location = New System.Drawing.Point(4, 22)
        Me.DebuggingTabPage.Name = "DebuggingTabPage"
        Me.DebuggingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DebuggingTabPage.Size = New System.Drawing.Size(577, 185)
        Me.DebuggingTabPage.TabIndex = 3
        Me.DebuggingTabPage.Text = "Debugging"
        Me.DebuggingTabPage.UseVisualStyleBackColor = True
        '
        'HTMLExportTabPage
        '
        Me.HTMLExportTabPage.Controls.Add(Me.ConvertSpacesToNonBreakingCheckBox)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLFullHeader)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLExecuteAfterExport)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLAddTitle)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLAddCR)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLUseDefaultFont)
        Me.HTMLExportTabPage.Controls.Add(Me.chkHTMLUseDefaultFontSize)
        Me.HTMLExportTabPage.Location = New System.Drawing.Point(4, 22)
        Me.HTMLExportTabPage.Name = "HTMLExportTabPage"
        Me.HTMLExportTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.HTMLExportTabPage.Size = New System.Drawing.Size(577, 185)
        Me.HTMLExportTabPage.TabIndex = 4
        Me.HTMLExportTabPage.Text = "HTML Export"
        Me.HTMLExportTabPage.UseVisualStyleBackColor = True
        '
        'gbColorCoding
        '
        Me.gbColorCoding.Controls.Add(Me.optVersion466)
        Me.gbColorCoding.Controls.Add(Me.optVersion363)
        Me.gbColorCoding.Controls.Add(Me.optVersion423)
        Me.gbColorCoding.Location = New System.Drawing.Point(0, 87)
        Me.gbColorCoding.Name = "gbColorCoding"
        Me.gbColorCoding.Size = New System.Drawing.Size(588, 114)
        Me.gbColorCoding.TabIndex = 54
        Me.gbColorCoding.TabStop = False
        Me.gbColorCoding.Text = "Use Color Coding Specific To..."
        '
        'optVersion423
        '
        Me.optVersion423.BackColor = System.Drawing.Color.Transparent
        Me.optVersion423.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVersion423.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVersion423.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVersion423.Location = New System.Drawing.Point(152, 24)
        Me.optVersion423.Name = "optVersion423"
        Me.optVersion423.Size = New System.Drawing.Size(97, 18)
        Me.optVersion423.TabIndex = 35
        Me.optVersion423.Text = "Version &4.23"
        Me.optVersion423.UseVisualStyleBackColor = False
        '
        'optVersion363
        '
        Me.optVersion363.BackColor = System.Drawing.Color.Transparent
        Me.optVersion363.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVersion363.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVersion363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVersion363.Location = New System.Drawing.Point(24, 24)
        Me.optVersion363.Name = "optVersion363"
        Me.optVersion363.Size = New System.Drawing.Size(97, 18)
        Me.optVersion363.TabIndex = 36
        Me.optVersion363.Text = "Version &3.63"
        Me.optVersion363.UseVisualStyleBackColor = False
        '
        'optVersion466
        '
        Me.optVersion466.BackColor = System.Drawing.Color.Transparent
        Me.optVersion466.Checked = True
        Me.optVersion466.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVersion466.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVersion466.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVersion466.Location = New System.Drawing.Point(280, 24)
        Me.optVersion466.Name = "optVersion466"
        Me.optVersion466.Size = New System.Drawing.Size(97, 18)
        Me.optVersion466.TabIndex = 37
        Me.optVersion466.TabStop = True
        Me.optVersion466.Text = "Version 4.&66"
        Me.optVersion466.UseVisualStyleBackColor = False
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 259)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdResetSettingsToDefaults)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.OptionsTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        CType(Me.MRUNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FindLinesNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKiXtartLocation.ResumeLayout(False)
        Me.gbKiXtartLocation.PerformLayout()
        Me.fWhenCreatingANewScript.ResumeLayout(False)
        Me.fWhenCreatingANewScript.PerformLayout()
        Me.fAutoSaveOptions.ResumeLayout(False)
        Me.gbDefaultOptions.ResumeLayout(False)
        Me.gbColorsandFonts.ResumeLayout(False)
        Me.gbColorsandFonts.PerformLayout()
        Me.OptionsTabControl.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.ScriptAutomationTabPage.ResumeLayout(False)
        Me.FormattingTabPage.ResumeLayout(False)
        Me.DebuggingTabPage.ResumeLayout(False)
        Me.HTMLExportTabPage.ResumeLayout(False)
        Me.HTMLExportTabPage.PerformLayout()
        Me.gbColorCoding.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents myImageList As System.Windows.Forms.ImageList
    Friend WithEvents chkAddFavoritesToMRU As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents OptionsScreenToolTips As System.Windows.Forms.ToolTip
    Public WithEvents chkAlphabetizeLabels As System.Windows.Forms.CheckBox
    Public WithEvents chkUseMultipleLinesforFindandReplace As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkHTMLExecuteAfterExport As System.Windows.Forms.CheckBox
    Public WithEvents chkHTMLAddCR As System.Windows.Forms.CheckBox
    Public WithEvents chkHTMLUseDefaultFontSize As System.Windows.Forms.CheckBox
    Public WithEvents chkHTMLUseDefaultFont As System.Windows.Forms.CheckBox
    Public WithEvents chkHTMLAddTitle As System.Windows.Forms.CheckBox
    Public WithEvents chkHTMLFullHeader As System.Windows.Forms.CheckBox
    Friend WithEvents gbKiXtartLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Public WithEvents txtKixtartLocation As System.Windows.Forms.TextBox
    Public WithEvents cmdBrowse As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents chkClearDebugWindow As System.Windows.Forms.CheckBox
    Public WithEvents chkUseTemporaryFiles As System.Windows.Forms.CheckBox
    Public WithEvents fWhenCreatingANewScript As System.Windows.Forms.GroupBox
    Public WithEvents fAutoSaveOptions As System.Windows.Forms.GroupBox
    Public WithEvents chkAutosaveWhenOpeningAnotherFile As System.Windows.Forms.CheckBox
    Public WithEvents chkAutomaticallySaveChangesOnExit As System.Windows.Forms.CheckBox
    Public WithEvents chkAutomaticallySaveChangesWhenDebugging As System.Windows.Forms.CheckBox
    Public WithEvents txtDefaultName As System.Windows.Forms.TextBox
    Public WithEvents chkSkipWizard As System.Windows.Forms.CheckBox
    Public WithEvents chkUseFollowingAuthor As System.Windows.Forms.CheckBox
    Friend WithEvents gbDefaultOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cbSONoMacrosInStrings As System.Windows.Forms.CheckBox
    Friend WithEvents cbSONoVarsInStrings As System.Windows.Forms.CheckBox
    Friend WithEvents cbBreak As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOAssignVarSO As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOWrapAtEOL As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOHideCursor As System.Windows.Forms.CheckBox
    Friend WithEvents cbSODisableDebugging As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOCaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOASCII As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOExplicit As System.Windows.Forms.CheckBox
    Friend WithEvents rbIndentUse4Spaces As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndentUse2Spaces As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndentUseTab As System.Windows.Forms.RadioButton
    Public WithEvents chkAutoNest As System.Windows.Forms.CheckBox
    Public WithEvents chkAutoConvertCommandsandFunctionsCase As System.Windows.Forms.CheckBox
    Public WithEvents chkAutoConvertMacrosToUppercase As System.Windows.Forms.CheckBox
    Friend WithEvents gbColorsandFonts As System.Windows.Forms.GroupBox
    Public WithEvents txtOperatorsColorBox As System.Windows.Forms.Label
    Public WithEvents txtOperatorsColor As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrentFont As System.Windows.Forms.Label
    Public WithEvents txtStringsColorBox As System.Windows.Forms.Label
    Public WithEvents txtVariablesColorBox As System.Windows.Forms.Label
    Public WithEvents txtMacrosColorBox As System.Windows.Forms.Label
    Public WithEvents txtFunctionsColorBox As System.Windows.Forms.Label
    Public WithEvents txtCommandsColorBox As System.Windows.Forms.Label
    Public WithEvents txtCommentsColorBox As System.Windows.Forms.Label
    Public WithEvents txtStringsColor As System.Windows.Forms.TextBox
    Public WithEvents txtMacrosColor As System.Windows.Forms.TextBox
    Public WithEvents txtVariablesColor As System.Windows.Forms.TextBox
    Public WithEvents txtFunctionsColor As System.Windows.Forms.TextBox
    Public WithEvents txtCommandsColor As System.Windows.Forms.TextBox
    Public WithEvents txtCommentsColor As System.Windows.Forms.TextBox
    Friend WithEvents chkItalicizeComments As System.Windows.Forms.CheckBox
    Public WithEvents cmdUseDefaultColors As System.Windows.Forms.Button
    Friend WithEvents btnChangeFont As System.Windows.Forms.Button
    Public WithEvents cmdResetSettingsToDefaults As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents MRUNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FindLinesNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConvertSpacesToNonBreakingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsTabControl As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ScriptAutomationTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FormattingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DebuggingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents HTMLExportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents gbColorCoding As System.Windows.Forms.GroupBox
    Public WithEvents optVersion466 As System.Windows.Forms.RadioButton
    Public WithEvents optVersion363 As System.Windows.Forms.RadioButton
    Public WithEvents optVersion423 As System.Windows.Forms.RadioButton
End Class
