<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipOfTheDayForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdNextTip As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipOfTheDayForm))
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblTipText = New System.Windows.Forms.Label
		Me.Picture1 = New System.Windows.Forms.Panel
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.chkLoadTipsAtStartup = New System.Windows.Forms.CheckBox
		Me.cmdNextTip = New System.Windows.Forms.Button
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdOK = New System.Windows.Forms.Button
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.White
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(72, 29)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(177, 17)
		Me.Label1.TabIndex = 13
		Me.Label1.Text = "Did you know..."
		'
		'lblTipText
		'
		Me.lblTipText.BackColor = System.Drawing.Color.White
		Me.lblTipText.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTipText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTipText.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTipText.Location = New System.Drawing.Point(32, 61)
		Me.lblTipText.Name = "lblTipText"
		Me.lblTipText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTipText.Size = New System.Drawing.Size(217, 109)
		Me.lblTipText.TabIndex = 12
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.Color.White
		Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Location = New System.Drawing.Point(8, 8)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(32, 32)
		Me.Picture1.TabIndex = 3
		Me.Picture1.TabStop = True
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.White
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel1.Controls.Add(Me.Picture1)
		Me.Panel1.Location = New System.Drawing.Point(8, 5)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(256, 176)
		Me.Panel1.TabIndex = 14
		'
		'chkLoadTipsAtStartup
		'
		Me.chkLoadTipsAtStartup.BackColor = System.Drawing.SystemColors.Control
		Me.chkLoadTipsAtStartup.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkLoadTipsAtStartup.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.chkLoadTipsAtStartup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLoadTipsAtStartup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLoadTipsAtStartup.Location = New System.Drawing.Point(8, 193)
		Me.chkLoadTipsAtStartup.Name = "chkLoadTipsAtStartup"
		Me.chkLoadTipsAtStartup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkLoadTipsAtStartup.Size = New System.Drawing.Size(137, 21)
		Me.chkLoadTipsAtStartup.TabIndex = 11
		Me.chkLoadTipsAtStartup.Text = "&Show Tips at Startup"
		Me.ToolTip1.SetToolTip(Me.chkLoadTipsAtStartup, "Check to show this screen each time the program starts.")
		Me.chkLoadTipsAtStartup.UseVisualStyleBackColor = True
		'
		'cmdNextTip
		'
		Me.cmdNextTip.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNextTip.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNextTip.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdNextTip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNextTip.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNextTip.Location = New System.Drawing.Point(272, 37)
		Me.cmdNextTip.Name = "cmdNextTip"
		Me.cmdNextTip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNextTip.Size = New System.Drawing.Size(81, 25)
		Me.cmdNextTip.TabIndex = 10
		Me.cmdNextTip.Text = "&Next Tip"
		Me.ToolTip1.SetToolTip(Me.cmdNextTip, "View the next tip")
		Me.cmdNextTip.UseVisualStyleBackColor = True
		'
		'cmdOK
		'
		Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOK.Location = New System.Drawing.Point(272, 5)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOK.Size = New System.Drawing.Size(81, 25)
		Me.cmdOK.TabIndex = 9
		Me.cmdOK.Text = "OK"
		Me.ToolTip1.SetToolTip(Me.cmdOK, "Close this window")
		Me.cmdOK.UseVisualStyleBackColor = True
		'
		'TipOfTheDayForm
		'
		Me.AcceptButton = Me.cmdOK
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.cmdOK
		Me.ClientSize = New System.Drawing.Size(361, 219)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lblTipText)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.chkLoadTipsAtStartup)
		Me.Controls.Add(Me.cmdNextTip)
		Me.Controls.Add(Me.cmdOK)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TipOfTheDayForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Tip Of The Day"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblTipText As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Public WithEvents chkLoadTipsAtStartup As System.Windows.Forms.CheckBox
#End Region 
End Class
