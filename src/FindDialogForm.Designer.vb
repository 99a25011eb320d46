<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindDialogForm
    Inherits System.Windows.Forms.Form
    Public WithEvents fraOptions As System.Windows.Forms.GroupBox
    Public WithEvents chkMatchCase As System.Windows.Forms.CheckBox
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents chkWholeWord As System.Windows.Forms.CheckBox
    Friend WithEvents optDown As System.Windows.Forms.RadioButton
    Public WithEvents cmdFind As System.Windows.Forms.Button
    Public WithEvents lblReplace As System.Windows.Forms.Label
    Friend WithEvents fraDirection As System.Windows.Forms.GroupBox
    Friend WithEvents optUp As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents txtFindMulti As System.Windows.Forms.TextBox
    Public WithEvents txtReplaceMulti As System.Windows.Forms.TextBox
    Public WithEvents cmdReplaceAll As System.Windows.Forms.Button
    Public WithEvents cmdReplace As System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.fraOptions = New System.Windows.Forms.GroupBox()
        Me.chkMatchCase = New System.Windows.Forms.CheckBox()
        Me.chkWholeWord = New System.Windows.Forms.CheckBox()
        Me.optDown = New System.Windows.Forms.RadioButton()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.lblReplace = New System.Windows.Forms.Label()
        Me.fraDirection = New System.Windows.Forms.GroupBox()
        Me.optUp = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtFindMulti = New System.Windows.Forms.TextBox()
        Me.txtReplaceMulti = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdReplaceAll = New System.Windows.Forms.Button()
        Me.cmdReplace = New System.Windows.Forms.Button()
        Me.fraOptions.SuspendLayout()
        Me.fraDirection.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraOptions
        '
        Me.fraOptions.BackColor = System.Drawing.SystemColors.Control
        Me.fraOptions.Controls.Add(Me.chkMatchCase)
        Me.fraOptions.Controls.Add(Me.chkWholeWord)
        Me.fraOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOptions.Location = New System.Drawing.Point(92, 71)
        Me.fraOptions.Name = "fraOptions"
        Me.fraOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOptions.Size = New System.Drawing.Size(160, 64)
        Me.fraOptions.TabIndex = 20
        Me.fraOptions.TabStop = False
        Me.fraOptions.Text = "Options"
        '
        'chkMatchCase
        '
        Me.chkMatchCase.BackColor = System.Drawing.SystemColors.Control
        Me.chkMatchCase.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMatchCase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMatchCase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMatchCase.Location = New System.Drawing.Point(16, 16)
        Me.chkMatchCase.Name = "chkMatchCase"
        Me.chkMatchCase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMatchCase.Size = New System.Drawing.Size(89, 17)
        Me.chkMatchCase.TabIndex = 4
        Me.chkMatchCase.Text = "&Match Case"
        Me.ToolTip1.SetToolTip(Me.chkMatchCase, "Match case of words exactly")
        Me.chkMatchCase.UseVisualStyleBackColor = True
        '
        'chkWholeWord
        '
        Me.chkWholeWord.BackColor = System.Drawing.SystemColors.Control
        Me.chkWholeWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkWholeWord.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWholeWord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkWholeWord.Location = New System.Drawing.Point(16, 40)
        Me.chkWholeWord.Name = "chkWholeWord"
        Me.chkWholeWord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkWholeWord.Size = New System.Drawing.Size(136, 17)
        Me.chkWholeWord.TabIndex = 5
        Me.chkWholeWord.Text = "Find Whole Word &Only"
        Me.ToolTip1.SetToolTip(Me.chkWholeWord, "Find word by itself, not within another word")
        Me.chkWholeWord.UseVisualStyleBackColor = True
        '
        'optDown
        '
        Me.optDown.Checked = True
        Me.optDown.Location = New System.Drawing.Point(24, 40)
        Me.optDown.Name = "optDown"
        Me.optDown.Size = New System.Drawing.Size(80, 16)
        Me.optDown.TabIndex = 7
        Me.optDown.TabStop = True
        Me.optDown.Text = "&Down"
        '
        'cmdFind
        '
        Me.cmdFind.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFind.Location = New System.Drawing.Point(420, 7)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFind.Size = New System.Drawing.Size(80, 25)
        Me.cmdFind.TabIndex = 1
        Me.cmdFind.Text = "&Find"
        Me.ToolTip1.SetToolTip(Me.cmdFind, "Start Search")
        Me.cmdFind.UseVisualStyleBackColor = True
        '
        'lblReplace
        '
        Me.lblReplace.BackColor = System.Drawing.SystemColors.Control
        Me.lblReplace.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplace.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReplace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReplace.Location = New System.Drawing.Point(12, 39)
        Me.lblReplace.Name = "lblReplace"
        Me.lblReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReplace.Size = New System.Drawing.Size(73, 20)
        Me.lblReplace.TabIndex = 19
        Me.lblReplace.Text = "Replace &With:"
        Me.lblReplace.Visible = False
        '
        'fraDirection
        '
        Me.fraDirection.Controls.Add(Me.optDown)
        Me.fraDirection.Controls.Add(Me.optUp)
        Me.fraDirection.Location = New System.Drawing.Point(268, 71)
        Me.fraDirection.Name = "fraDirection"
        Me.fraDirection.Size = New System.Drawing.Size(136, 64)
        Me.fraDirection.TabIndex = 21
        Me.fraDirection.TabStop = False
        Me.fraDirection.Text = "Direction"
        '
        'optUp
        '
        Me.optUp.Location = New System.Drawing.Point(24, 16)
        Me.optUp.Name = "optUp"
        Me.optUp.Size = New System.Drawing.Size(64, 16)
        Me.optUp.TabIndex = 6
        Me.optUp.Text = "&Up"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Fi&nd What:"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(420, 39)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(80, 25)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close the Find Dialog")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtFindMulti
        '
        Me.txtFindMulti.BackColor = System.Drawing.SystemColors.Window
        Me.txtFindMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFindMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFindMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFindMulti.Location = New System.Drawing.Point(92, 9)
        Me.txtFindMulti.MaxLength = 0
        Me.txtFindMulti.Multiline = True
        Me.txtFindMulti.Name = "txtFindMulti"
        Me.txtFindMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFindMulti.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFindMulti.Size = New System.Drawing.Size(312, 20)
        Me.txtFindMulti.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtFindMulti, "Text to Find")
        Me.txtFindMulti.WordWrap = False
        '
        'txtReplaceMulti
        '
        Me.txtReplaceMulti.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReplaceMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReplaceMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceMulti.Location = New System.Drawing.Point(92, 39)
        Me.txtReplaceMulti.MaxLength = 0
        Me.txtReplaceMulti.Multiline = True
        Me.txtReplaceMulti.Name = "txtReplaceMulti"
        Me.txtReplaceMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReplaceMulti.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtReplaceMulti.Size = New System.Drawing.Size(312, 20)
        Me.txtReplaceMulti.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtReplaceMulti, "Text to Replace With")
        Me.txtReplaceMulti.Visible = False
        Me.txtReplaceMulti.WordWrap = False
        '
        'cmdReplaceAll
        '
        Me.cmdReplaceAll.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReplaceAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReplaceAll.Enabled = False
        Me.cmdReplaceAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReplaceAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReplaceAll.Location = New System.Drawing.Point(420, 111)
        Me.cmdReplaceAll.Name = "cmdReplaceAll"
        Me.cmdReplaceAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReplaceAll.Size = New System.Drawing.Size(80, 25)
        Me.cmdReplaceAll.TabIndex = 9
        Me.cmdReplaceAll.Text = "Replace &All"
        Me.ToolTip1.SetToolTip(Me.cmdReplaceAll, "Replace All Matching Text")
        Me.cmdReplaceAll.UseVisualStyleBackColor = True
        Me.cmdReplaceAll.Visible = False
        '
        'cmdReplace
        '
        Me.cmdReplace.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReplace.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReplace.Enabled = False
        Me.cmdReplace.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReplace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReplace.Location = New System.Drawing.Point(420, 79)
        Me.cmdReplace.Name = "cmdReplace"
        Me.cmdReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReplace.Size = New System.Drawing.Size(80, 25)
        Me.cmdReplace.TabIndex = 8
        Me.cmdReplace.Text = "&Replace..."
        Me.ToolTip1.SetToolTip(Me.cmdReplace, "Replace Text")
        Me.cmdReplace.UseVisualStyleBackColor = True
        '
        'FindDialogForm
        '
        Me.AcceptButton = Me.cmdFind
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(504, 138)
        Me.ControlBox = False
        Me.Controls.Add(Me.fraOptions)
        Me.Controls.Add(Me.cmdFind)
        Me.Controls.Add(Me.lblReplace)
        Me.Controls.Add(Me.fraDirection)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtFindMulti)
        Me.Controls.Add(Me.txtReplaceMulti)
        Me.Controls.Add(Me.cmdReplaceAll)
        Me.Controls.Add(Me.cmdReplace)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FindDialogForm"
        Me.Text = "Find..."
        Me.fraOptions.ResumeLayout(False)
        Me.fraDirection.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
