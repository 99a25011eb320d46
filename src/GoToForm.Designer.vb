<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GoToForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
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
    Public WithEvents txtLineNumber As System.Windows.Forms.TextBox
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents optLabel As System.Windows.Forms.RadioButton
    Public WithEvents optLine As System.Windows.Forms.RadioButton
    Public WithEvents cboLabelCombo As System.Windows.Forms.ComboBox
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdGo As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GoToForm))
        Me.txtLineNumber = New System.Windows.Forms.TextBox()
        Me.optLabel = New System.Windows.Forms.RadioButton()
        Me.optLine = New System.Windows.Forms.RadioButton()
        Me.cboLabelCombo = New System.Windows.Forms.ComboBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdGo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtLineNumber
        '
        Me.txtLineNumber.AcceptsReturn = True
        Me.txtLineNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtLineNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLineNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLineNumber.Location = New System.Drawing.Point(90, 6)
        Me.txtLineNumber.MaxLength = 0
        Me.txtLineNumber.Name = "txtLineNumber"
        Me.txtLineNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLineNumber.Size = New System.Drawing.Size(65, 20)
        Me.txtLineNumber.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txtLineNumber, "Enter the line number to jump to")
        '
        'optLabel
        '
        Me.optLabel.BackColor = System.Drawing.SystemColors.Control
        Me.optLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLabel.Location = New System.Drawing.Point(10, 30)
        Me.optLabel.Name = "optLabel"
        Me.optLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLabel.Size = New System.Drawing.Size(73, 17)
        Me.optLabel.TabIndex = 11
        Me.optLabel.TabStop = True
        Me.optLabel.Text = "Label"
        Me.ToolTip1.SetToolTip(Me.optLabel, "Go to a label")
        Me.optLabel.UseVisualStyleBackColor = True
        '
        'optLine
        '
        Me.optLine.BackColor = System.Drawing.SystemColors.Control
        Me.optLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLine.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLine.Location = New System.Drawing.Point(10, 6)
        Me.optLine.Name = "optLine"
        Me.optLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLine.Size = New System.Drawing.Size(73, 17)
        Me.optLine.TabIndex = 10
        Me.optLine.TabStop = True
        Me.optLine.Text = "Line"
        Me.ToolTip1.SetToolTip(Me.optLine, "Go to a line")
        Me.optLine.UseVisualStyleBackColor = True
        '
        'cboLabelCombo
        '
        Me.cboLabelCombo.BackColor = System.Drawing.SystemColors.Window
        Me.cboLabelCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLabelCombo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLabelCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLabelCombo.Location = New System.Drawing.Point(90, 30)
        Me.cboLabelCombo.Name = "cboLabelCombo"
        Me.cboLabelCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLabelCombo.Size = New System.Drawing.Size(169, 22)
        Me.cboLabelCombo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboLabelCombo, "Choose the label in your script to go to")
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(282, 30)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(57, 22)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close this window")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdGo
        '
        Me.cmdGo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGo.Location = New System.Drawing.Point(282, 6)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGo.Size = New System.Drawing.Size(57, 20)
        Me.cmdGo.TabIndex = 8
        Me.cmdGo.Text = "&Go"
        Me.ToolTip1.SetToolTip(Me.cmdGo, "Go to the specified place in your script")
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'GoToForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 59)
        Me.Controls.Add(Me.txtLineNumber)
        Me.Controls.Add(Me.optLabel)
        Me.Controls.Add(Me.optLine)
        Me.Controls.Add(Me.cboLabelCombo)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdGo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GoToForm"
        Me.Text = "Go To..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
