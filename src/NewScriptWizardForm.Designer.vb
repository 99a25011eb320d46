<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewScriptWizardForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Friend WithEvents cbSONoMacrosInStrings As System.Windows.Forms.CheckBox
    Friend WithEvents cbBreak As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOAssignVarSO As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOWrapAtEOL As System.Windows.Forms.CheckBox
    Friend WithEvents cbSONoVarsInStrings As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOHideCursor As System.Windows.Forms.CheckBox
    Friend WithEvents gbHeader As System.Windows.Forms.GroupBox
    Public WithEvents txtAuthor As System.Windows.Forms.TextBox
    Public WithEvents txtDate As System.Windows.Forms.TextBox
    Public WithEvents txtDescription As System.Windows.Forms.TextBox
    Public WithEvents txtScriptName As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbSOExplicit As System.Windows.Forms.CheckBox
    Friend WithEvents cbSODisableDebugging As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOCaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents cbSOASCII As System.Windows.Forms.CheckBox
    Friend WithEvents gbScriptOptions As System.Windows.Forms.GroupBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdEnterNewWizardInfo As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cbSONoMacrosInStrings = New System.Windows.Forms.CheckBox()
        Me.cbBreak = New System.Windows.Forms.CheckBox()
        Me.cbSOAssignVarSO = New System.Windows.Forms.CheckBox()
        Me.cbSOWrapAtEOL = New System.Windows.Forms.CheckBox()
        Me.cbSONoVarsInStrings = New System.Windows.Forms.CheckBox()
        Me.cbSOHideCursor = New System.Windows.Forms.CheckBox()
        Me.gbHeader = New System.Windows.Forms.GroupBox()
        Me.txtAuthor = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtScriptName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbSOExplicit = New System.Windows.Forms.CheckBox()
        Me.cbSODisableDebugging = New System.Windows.Forms.CheckBox()
        Me.cbSOCaseSensitive = New System.Windows.Forms.CheckBox()
        Me.cbSOASCII = New System.Windows.Forms.CheckBox()
        Me.gbScriptOptions = New System.Windows.Forms.GroupBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdEnterNewWizardInfo = New System.Windows.Forms.Button()
        Me.gbHeader.SuspendLayout()
        Me.gbScriptOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbSONoMacrosInStrings
        '
        Me.cbSONoMacrosInStrings.Location = New System.Drawing.Point(16, 96)
        Me.cbSONoMacrosInStrings.Name = "cbSONoMacrosInStrings"
        Me.cbSONoMacrosInStrings.Size = New System.Drawing.Size(136, 16)
        Me.cbSONoMacrosInStrings.TabIndex = 9
        Me.cbSONoMacrosInStrings.Text = "No Macros in Strings"
        '
        'cbBreak
        '
        Me.cbBreak.Location = New System.Drawing.Point(16, 144)
        Me.cbBreak.Name = "cbBreak"
        Me.cbBreak.Size = New System.Drawing.Size(160, 16)
        Me.cbBreak.TabIndex = 8
        Me.cbBreak.Text = "Break On"
        '
        'cbSOAssignVarSO
        '
        Me.cbSOAssignVarSO.Checked = True
        Me.cbSOAssignVarSO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSOAssignVarSO.Location = New System.Drawing.Point(16, 160)
        Me.cbSOAssignVarSO.Name = "cbSOAssignVarSO"
        Me.cbSOAssignVarSO.Size = New System.Drawing.Size(160, 16)
        Me.cbSOAssignVarSO.TabIndex = 7
        Me.cbSOAssignVarSO.Text = "Assign results to var $SO"
        '
        'cbSOWrapAtEOL
        '
        Me.cbSOWrapAtEOL.Location = New System.Drawing.Point(16, 128)
        Me.cbSOWrapAtEOL.Name = "cbSOWrapAtEOL"
        Me.cbSOWrapAtEOL.Size = New System.Drawing.Size(160, 16)
        Me.cbSOWrapAtEOL.TabIndex = 6
        Me.cbSOWrapAtEOL.Text = "Wrap Console at end of line"
        '
        'cbSONoVarsInStrings
        '
        Me.cbSONoVarsInStrings.Location = New System.Drawing.Point(16, 112)
        Me.cbSONoVarsInStrings.Name = "cbSONoVarsInStrings"
        Me.cbSONoVarsInStrings.Size = New System.Drawing.Size(136, 16)
        Me.cbSONoVarsInStrings.TabIndex = 5
        Me.cbSONoVarsInStrings.Text = "No Variables in Strings"
        '
        'cbSOHideCursor
        '
        Me.cbSOHideCursor.Location = New System.Drawing.Point(16, 80)
        Me.cbSOHideCursor.Name = "cbSOHideCursor"
        Me.cbSOHideCursor.Size = New System.Drawing.Size(136, 16)
        Me.cbSOHideCursor.TabIndex = 4
        Me.cbSOHideCursor.Text = "Hide Cursor"
        '
        'gbHeader
        '
        Me.gbHeader.Controls.Add(Me.txtAuthor)
        Me.gbHeader.Controls.Add(Me.txtDate)
        Me.gbHeader.Controls.Add(Me.txtDescription)
        Me.gbHeader.Controls.Add(Me.txtScriptName)
        Me.gbHeader.Controls.Add(Me.Label4)
        Me.gbHeader.Controls.Add(Me.Label3)
        Me.gbHeader.Controls.Add(Me.Label2)
        Me.gbHeader.Controls.Add(Me.Label1)
        Me.gbHeader.Location = New System.Drawing.Point(9, 8)
        Me.gbHeader.Name = "gbHeader"
        Me.gbHeader.Size = New System.Drawing.Size(400, 184)
        Me.gbHeader.TabIndex = 16
        Me.gbHeader.TabStop = False
        Me.gbHeader.Text = "Header (inserted as comments at beginning of script)"
        '
        'txtAuthor
        '
        Me.txtAuthor.AcceptsReturn = True
        Me.txtAuthor.BackColor = System.Drawing.SystemColors.Window
        Me.txtAuthor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAuthor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAuthor.Location = New System.Drawing.Point(120, 48)
        Me.txtAuthor.MaxLength = 0
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAuthor.Size = New System.Drawing.Size(272, 20)
        Me.txtAuthor.TabIndex = 1
        '
        'txtDate
        '
        Me.txtDate.AcceptsReturn = True
        Me.txtDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDate.Location = New System.Drawing.Point(120, 72)
        Me.txtDate.MaxLength = 0
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDate.Size = New System.Drawing.Size(272, 20)
        Me.txtDate.TabIndex = 2
        '
        'txtDescription
        '
        Me.txtDescription.AcceptsReturn = True
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescription.Location = New System.Drawing.Point(120, 96)
        Me.txtDescription.MaxLength = 0
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescription.Size = New System.Drawing.Size(272, 64)
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.WordWrap = False
        '
        'txtScriptName
        '
        Me.txtScriptName.AcceptsReturn = True
        Me.txtScriptName.BackColor = System.Drawing.SystemColors.Window
        Me.txtScriptName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtScriptName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScriptName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtScriptName.Location = New System.Drawing.Point(120, 24)
        Me.txtScriptName.MaxLength = 0
        Me.txtScriptName.Name = "txtScriptName"
        Me.txtScriptName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtScriptName.Size = New System.Drawing.Size(272, 20)
        Me.txtScriptName.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Date Created:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Description:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Script Name:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Author:"
        '
        'cbSOExplicit
        '
        Me.cbSOExplicit.Checked = True
        Me.cbSOExplicit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSOExplicit.Location = New System.Drawing.Point(16, 64)
        Me.cbSOExplicit.Name = "cbSOExplicit"
        Me.cbSOExplicit.Size = New System.Drawing.Size(136, 16)
        Me.cbSOExplicit.TabIndex = 3
        Me.cbSOExplicit.Text = "Explicit"
        '
        'cbSODisableDebugging
        '
        Me.cbSODisableDebugging.Location = New System.Drawing.Point(16, 48)
        Me.cbSODisableDebugging.Name = "cbSODisableDebugging"
        Me.cbSODisableDebugging.Size = New System.Drawing.Size(136, 16)
        Me.cbSODisableDebugging.TabIndex = 2
        Me.cbSODisableDebugging.Text = "Disable Debugging"
        '
        'cbSOCaseSensitive
        '
        Me.cbSOCaseSensitive.Location = New System.Drawing.Point(16, 32)
        Me.cbSOCaseSensitive.Name = "cbSOCaseSensitive"
        Me.cbSOCaseSensitive.Size = New System.Drawing.Size(136, 16)
        Me.cbSOCaseSensitive.TabIndex = 1
        Me.cbSOCaseSensitive.Text = "Case Sensitivity"
        '
        'cbSOASCII
        '
        Me.cbSOASCII.Location = New System.Drawing.Point(16, 16)
        Me.cbSOASCII.Name = "cbSOASCII"
        Me.cbSOASCII.Size = New System.Drawing.Size(136, 16)
        Me.cbSOASCII.TabIndex = 0
        Me.cbSOASCII.Text = "ASCII"
        '
        'gbScriptOptions
        '
        Me.gbScriptOptions.Controls.Add(Me.cbSONoMacrosInStrings)
        Me.gbScriptOptions.Controls.Add(Me.cbBreak)
        Me.gbScriptOptions.Controls.Add(Me.cbSOAssignVarSO)
        Me.gbScriptOptions.Controls.Add(Me.cbSOWrapAtEOL)
        Me.gbScriptOptions.Controls.Add(Me.cbSONoVarsInStrings)
        Me.gbScriptOptions.Controls.Add(Me.cbSOHideCursor)
        Me.gbScriptOptions.Controls.Add(Me.cbSOExplicit)
        Me.gbScriptOptions.Controls.Add(Me.cbSODisableDebugging)
        Me.gbScriptOptions.Controls.Add(Me.cbSOCaseSensitive)
        Me.gbScriptOptions.Controls.Add(Me.cbSOASCII)
        Me.gbScriptOptions.Location = New System.Drawing.Point(417, 8)
        Me.gbScriptOptions.Name = "gbScriptOptions"
        Me.gbScriptOptions.Size = New System.Drawing.Size(184, 184)
        Me.gbScriptOptions.TabIndex = 15
        Me.gbScriptOptions.TabStop = False
        Me.gbScriptOptions.Text = "Script Options"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(425, 200)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 14
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdEnterNewWizardInfo
        '
        Me.cmdEnterNewWizardInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnterNewWizardInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEnterNewWizardInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnterNewWizardInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEnterNewWizardInfo.Location = New System.Drawing.Point(513, 200)
        Me.cmdEnterNewWizardInfo.Name = "cmdEnterNewWizardInfo"
        Me.cmdEnterNewWizardInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEnterNewWizardInfo.Size = New System.Drawing.Size(81, 25)
        Me.cmdEnterNewWizardInfo.TabIndex = 13
        Me.cmdEnterNewWizardInfo.Text = "&Enter Info"
        Me.cmdEnterNewWizardInfo.UseVisualStyleBackColor = True
        '
        'NewScriptWizardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 232)
        Me.ControlBox = False
        Me.Controls.Add(Me.gbHeader)
        Me.Controls.Add(Me.gbScriptOptions)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdEnterNewWizardInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewScriptWizardForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Script Wizard"
        Me.gbHeader.ResumeLayout(False)
        Me.gbHeader.PerformLayout()
        Me.gbScriptOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
