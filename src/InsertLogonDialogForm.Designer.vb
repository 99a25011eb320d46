<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertLogonDialogForm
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
        Me.fraColors = New System.Windows.Forms.Panel()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.optDark = New System.Windows.Forms.RadioButton()
        Me.optLight = New System.Windows.Forms.RadioButton()
        Me.optMagenta = New System.Windows.Forms.RadioButton()
        Me.optBrown = New System.Windows.Forms.RadioButton()
        Me.optGray = New System.Windows.Forms.RadioButton()
        Me.optBlue = New System.Windows.Forms.RadioButton()
        Me.optRed = New System.Windows.Forms.RadioButton()
        Me.optGreen = New System.Windows.Forms.RadioButton()
        Me.optCyan = New System.Windows.Forms.RadioButton()
        Me.txtHeaderTitle = New System.Windows.Forms.TextBox()
        Me.optEqual = New System.Windows.Forms.RadioButton()
        Me.sStart = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.lblStep2 = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.optLine = New System.Windows.Forms.RadioButton()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Shape1 = New System.Windows.Forms.Label()
        Me.sWhiteBackground = New System.Windows.Forms.Label()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.chkDomainName = New System.Windows.Forms.CheckBox()
        Me.chkPasswordInfo = New System.Windows.Forms.CheckBox()
        Me.optStars = New System.Windows.Forms.RadioButton()
        Me.cmdFinish = New System.Windows.Forms.Button()
        Me.sFinish = New System.Windows.Forms.Label()
        Me.sStep3 = New System.Windows.Forms.Label()
        Me.sStep2 = New System.Windows.Forms.Label()
        Me.chkUserName = New System.Windows.Forms.CheckBox()
        Me.sStep1 = New System.Windows.Forms.Label()
        Me.fraBannerDisplay = New System.Windows.Forms.Panel()
        Me.chkPrivilegeLevel = New System.Windows.Forms.CheckBox()
        Me.fraOtherOptions = New System.Windows.Forms.Panel()
        Me.fraColors.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.fraBannerDisplay.SuspendLayout()
        Me.fraOtherOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraColors
        '
        Me.fraColors.BackColor = System.Drawing.Color.White
        Me.fraColors.Controls.Add(Me.Frame1)
        Me.fraColors.Controls.Add(Me.optMagenta)
        Me.fraColors.Controls.Add(Me.optBrown)
        Me.fraColors.Controls.Add(Me.optGray)
        Me.fraColors.Controls.Add(Me.optBlue)
        Me.fraColors.Controls.Add(Me.optRed)
        Me.fraColors.Controls.Add(Me.optGreen)
        Me.fraColors.Controls.Add(Me.optCyan)
        Me.fraColors.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraColors.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraColors.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraColors.Location = New System.Drawing.Point(167, 149)
        Me.fraColors.Name = "fraColors"
        Me.fraColors.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraColors.Size = New System.Drawing.Size(334, 125)
        Me.fraColors.TabIndex = 56
        Me.fraColors.Text = "Frame1"
        Me.fraColors.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.optDark)
        Me.Frame1.Controls.Add(Me.optLight)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(97, 97)
        Me.Frame1.TabIndex = 29
        '
        'optDark
        '
        Me.optDark.BackColor = System.Drawing.Color.White
        Me.optDark.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDark.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDark.Location = New System.Drawing.Point(0, 64)
        Me.optDark.Name = "optDark"
        Me.optDark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDark.Size = New System.Drawing.Size(81, 25)
        Me.optDark.TabIndex = 31
        Me.optDark.TabStop = True
        Me.optDark.Text = "Dark Colors"
        Me.optDark.UseVisualStyleBackColor = False
        '
        'optLight
        '
        Me.optLight.BackColor = System.Drawing.Color.White
        Me.optLight.Checked = True
        Me.optLight.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLight.Location = New System.Drawing.Point(0, 24)
        Me.optLight.Name = "optLight"
        Me.optLight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLight.Size = New System.Drawing.Size(81, 25)
        Me.optLight.TabIndex = 30
        Me.optLight.TabStop = True
        Me.optLight.Text = "Light Colors"
        Me.optLight.UseVisualStyleBackColor = False
        '
        'optMagenta
        '
        Me.optMagenta.BackColor = System.Drawing.Color.White
        Me.optMagenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMagenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMagenta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMagenta.Location = New System.Drawing.Point(224, 48)
        Me.optMagenta.Name = "optMagenta"
        Me.optMagenta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMagenta.Size = New System.Drawing.Size(89, 25)
        Me.optMagenta.TabIndex = 22
        Me.optMagenta.Text = "Magenta"
        Me.optMagenta.UseVisualStyleBackColor = False
        '
        'optBrown
        '
        Me.optBrown.BackColor = System.Drawing.Color.White
        Me.optBrown.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBrown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBrown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBrown.Location = New System.Drawing.Point(224, 24)
        Me.optBrown.Name = "optBrown"
        Me.optBrown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBrown.Size = New System.Drawing.Size(89, 25)
        Me.optBrown.TabIndex = 21
        Me.optBrown.Text = "Brown"
        Me.optBrown.UseVisualStyleBackColor = False
        '
        'optGray
        '
        Me.optGray.BackColor = System.Drawing.Color.White
        Me.optGray.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGray.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGray.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGray.Location = New System.Drawing.Point(224, 72)
        Me.optGray.Name = "optGray"
        Me.optGray.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGray.Size = New System.Drawing.Size(89, 25)
        Me.optGray.TabIndex = 20
        Me.optGray.Text = "Gray"
        Me.optGray.UseVisualStyleBackColor = False
        '
        'optBlue
        '
        Me.optBlue.BackColor = System.Drawing.Color.White
        Me.optBlue.Checked = True
        Me.optBlue.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBlue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBlue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBlue.Location = New System.Drawing.Point(128, 24)
        Me.optBlue.Name = "optBlue"
        Me.optBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBlue.Size = New System.Drawing.Size(81, 25)
        Me.optBlue.TabIndex = 15
        Me.optBlue.TabStop = True
        Me.optBlue.Text = "Blue"
        Me.optBlue.UseVisualStyleBackColor = False
        '
        'optRed
        '
        Me.optRed.BackColor = System.Drawing.Color.White
        Me.optRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRed.Location = New System.Drawing.Point(128, 96)
        Me.optRed.Name = "optRed"
        Me.optRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRed.Size = New System.Drawing.Size(89, 25)
        Me.optRed.TabIndex = 14
        Me.optRed.Text = "Red"
        Me.optRed.UseVisualStyleBackColor = False
        '
        'optGreen
        '
        Me.optGreen.BackColor = System.Drawing.Color.White
        Me.optGreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGreen.Location = New System.Drawing.Point(128, 48)
        Me.optGreen.Name = "optGreen"
        Me.optGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGreen.Size = New System.Drawing.Size(57, 25)
        Me.optGreen.TabIndex = 13
        Me.optGreen.Text = "Green"
        Me.optGreen.UseVisualStyleBackColor = False
        '
        'optCyan
        '
        Me.optCyan.BackColor = System.Drawing.Color.White
        Me.optCyan.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCyan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCyan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCyan.Location = New System.Drawing.Point(128, 72)
        Me.optCyan.Name = "optCyan"
        Me.optCyan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCyan.Size = New System.Drawing.Size(65, 25)
        Me.optCyan.TabIndex = 12
        Me.optCyan.Text = "Cyan"
        Me.optCyan.UseVisualStyleBackColor = False
        '
        'txtHeaderTitle
        '
        Me.txtHeaderTitle.AcceptsReturn = True
        Me.txtHeaderTitle.BackColor = System.Drawing.Color.White
        Me.txtHeaderTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeaderTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeaderTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeaderTitle.Location = New System.Drawing.Point(16, 16)
        Me.txtHeaderTitle.MaxLength = 0
        Me.txtHeaderTitle.Multiline = True
        Me.txtHeaderTitle.Name = "txtHeaderTitle"
        Me.txtHeaderTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeaderTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeaderTitle.Size = New System.Drawing.Size(297, 43)
        Me.txtHeaderTitle.TabIndex = 19
        Me.txtHeaderTitle.Text = "Welcome to the (your company name) network."
        '
        'optEqual
        '
        Me.optEqual.BackColor = System.Drawing.Color.White
        Me.optEqual.Checked = True
        Me.optEqual.Cursor = System.Windows.Forms.Cursors.Default
        Me.optEqual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEqual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optEqual.Location = New System.Drawing.Point(24, 80)
        Me.optEqual.Name = "optEqual"
        Me.optEqual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEqual.Size = New System.Drawing.Size(81, 17)
        Me.optEqual.TabIndex = 26
        Me.optEqual.TabStop = True
        Me.optEqual.Text = "======="
        Me.optEqual.UseVisualStyleBackColor = False
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(7, 21)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 59
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(-1, 309)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 64
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(175, 61)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 55
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(143, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(329, 57)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Logon Dialog"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(15, 37)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 144)
        Me.Line2.TabIndex = 65
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(47, 101)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(97, 17)
        Me.lblStep2.TabIndex = 53
        Me.lblStep2.Text = "Colors"
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(47, 141)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(97, 17)
        Me.lblStep3.TabIndex = 52
        Me.lblStep3.Text = "Options"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(47, 61)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(97, 17)
        Me.lblStep1.TabIndex = 51
        Me.lblStep1.Text = "Banner Display"
        '
        'optLine
        '
        Me.optLine.BackColor = System.Drawing.Color.White
        Me.optLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLine.Location = New System.Drawing.Point(224, 80)
        Me.optLine.Name = "optLine"
        Me.optLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLine.Size = New System.Drawing.Size(81, 17)
        Me.optLine.TabIndex = 28
        Me.optLine.TabStop = True
        Me.optLine.Text = "--------------"
        Me.optLine.UseVisualStyleBackColor = False
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(39, 181)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 50
        Me.lblFinish.Text = "Finish"
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(39, 21)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 49
        Me.lblStart.Text = "Start"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(31, 29)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 160)
        Me.Line3.TabIndex = 66
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(15, 29)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 67
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(15, 189)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 68
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(-1, -3)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(145, 313)
        Me.Shape1.TabIndex = 69
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(143, -3)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(393, 313)
        Me.sWhiteBackground.TabIndex = 70
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Location = New System.Drawing.Point(343, 325)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(73, 25)
        Me.cmdNext.TabIndex = 47
        Me.cmdNext.Text = "&Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Location = New System.Drawing.Point(271, 325)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.Size = New System.Drawing.Size(73, 25)
        Me.cmdBack.TabIndex = 46
        Me.cmdBack.Text = "< &Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(175, 325)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 45
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'chkDomainName
        '
        Me.chkDomainName.BackColor = System.Drawing.Color.White
        Me.chkDomainName.Checked = True
        Me.chkDomainName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDomainName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDomainName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDomainName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDomainName.Location = New System.Drawing.Point(8, 48)
        Me.chkDomainName.Name = "chkDomainName"
        Me.chkDomainName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDomainName.Size = New System.Drawing.Size(209, 17)
        Me.chkDomainName.TabIndex = 23
        Me.chkDomainName.Text = "Display Domain name"
        Me.chkDomainName.UseVisualStyleBackColor = False
        '
        'chkPasswordInfo
        '
        Me.chkPasswordInfo.BackColor = System.Drawing.Color.White
        Me.chkPasswordInfo.Checked = True
        Me.chkPasswordInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPasswordInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPasswordInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPasswordInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPasswordInfo.Location = New System.Drawing.Point(8, 96)
        Me.chkPasswordInfo.Name = "chkPasswordInfo"
        Me.chkPasswordInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPasswordInfo.Size = New System.Drawing.Size(320, 17)
        Me.chkPasswordInfo.TabIndex = 17
        Me.chkPasswordInfo.Text = "Display password age and when it will need to be changed"
        Me.chkPasswordInfo.UseVisualStyleBackColor = False
        '
        'optStars
        '
        Me.optStars.BackColor = System.Drawing.Color.White
        Me.optStars.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStars.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStars.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStars.Location = New System.Drawing.Point(120, 80)
        Me.optStars.Name = "optStars"
        Me.optStars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStars.Size = New System.Drawing.Size(81, 17)
        Me.optStars.TabIndex = 27
        Me.optStars.TabStop = True
        Me.optStars.Text = "**********"
        Me.optStars.UseVisualStyleBackColor = False
        '
        'cmdFinish
        '
        Me.cmdFinish.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFinish.Location = New System.Drawing.Point(439, 325)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFinish.Size = New System.Drawing.Size(73, 25)
        Me.cmdFinish.TabIndex = 48
        Me.cmdFinish.Text = "&Finish"
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(7, 181)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 63
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(23, 141)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 62
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(23, 101)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 61
        '
        'chkUserName
        '
        Me.chkUserName.BackColor = System.Drawing.Color.White
        Me.chkUserName.Checked = True
        Me.chkUserName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUserName.Location = New System.Drawing.Point(8, 24)
        Me.chkUserName.Name = "chkUserName"
        Me.chkUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUserName.Size = New System.Drawing.Size(145, 17)
        Me.chkUserName.TabIndex = 24
        Me.chkUserName.Text = "Display User name"
        Me.chkUserName.UseVisualStyleBackColor = False
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(23, 61)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 60
        '
        'fraBannerDisplay
        '
        Me.fraBannerDisplay.BackColor = System.Drawing.Color.White
        Me.fraBannerDisplay.Controls.Add(Me.optLine)
        Me.fraBannerDisplay.Controls.Add(Me.optStars)
        Me.fraBannerDisplay.Controls.Add(Me.optEqual)
        Me.fraBannerDisplay.Controls.Add(Me.txtHeaderTitle)
        Me.fraBannerDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraBannerDisplay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBannerDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBannerDisplay.Location = New System.Drawing.Point(159, 149)
        Me.fraBannerDisplay.Name = "fraBannerDisplay"
        Me.fraBannerDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBannerDisplay.Size = New System.Drawing.Size(334, 125)
        Me.fraBannerDisplay.TabIndex = 58
        Me.fraBannerDisplay.Visible = False
        '
        'chkPrivilegeLevel
        '
        Me.chkPrivilegeLevel.BackColor = System.Drawing.Color.White
        Me.chkPrivilegeLevel.Checked = True
        Me.chkPrivilegeLevel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrivilegeLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrivilegeLevel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrivilegeLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrivilegeLevel.Location = New System.Drawing.Point(8, 72)
        Me.chkPrivilegeLevel.Name = "chkPrivilegeLevel"
        Me.chkPrivilegeLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrivilegeLevel.Size = New System.Drawing.Size(297, 17)
        Me.chkPrivilegeLevel.TabIndex = 25
        Me.chkPrivilegeLevel.Text = "Display privilege level in domain"
        Me.chkPrivilegeLevel.UseVisualStyleBackColor = False
        '
        'fraOtherOptions
        '
        Me.fraOtherOptions.BackColor = System.Drawing.Color.White
        Me.fraOtherOptions.Controls.Add(Me.chkPrivilegeLevel)
        Me.fraOtherOptions.Controls.Add(Me.chkUserName)
        Me.fraOtherOptions.Controls.Add(Me.chkDomainName)
        Me.fraOtherOptions.Controls.Add(Me.chkPasswordInfo)
        Me.fraOtherOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraOtherOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOtherOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOtherOptions.Location = New System.Drawing.Point(167, 149)
        Me.fraOtherOptions.Name = "fraOtherOptions"
        Me.fraOtherOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOtherOptions.Size = New System.Drawing.Size(334, 125)
        Me.fraOtherOptions.TabIndex = 57
        Me.fraOtherOptions.Visible = False
        '
        'InsertLogonDialogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.sFinish)
        Me.Controls.Add(Me.sStep3)
        Me.Controls.Add(Me.sStep2)
        Me.Controls.Add(Me.sStep1)
        Me.Controls.Add(Me.fraColors)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.fraBannerDisplay)
        Me.Controls.Add(Me.fraOtherOptions)
        Me.Controls.Add(Me.sWhiteBackground)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdFinish)
        Me.Controls.Add(Me.Shape1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InsertLogonDialogForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Logon Dialog Wizard"
        Me.fraColors.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.fraBannerDisplay.ResumeLayout(False)
        Me.fraBannerDisplay.PerformLayout()
        Me.fraOtherOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraColors As Panel
    Public WithEvents Frame1 As Panel
    Public WithEvents optDark As RadioButton
    Public WithEvents optLight As RadioButton
    Public WithEvents optMagenta As RadioButton
    Public WithEvents optBrown As RadioButton
    Public WithEvents optGray As RadioButton
    Public WithEvents optBlue As RadioButton
    Public WithEvents optRed As RadioButton
    Public WithEvents optGreen As RadioButton
    Public WithEvents optCyan As RadioButton
    Public WithEvents txtHeaderTitle As TextBox
    Public WithEvents optEqual As RadioButton
    Public WithEvents sStart As Label
    Public WithEvents Line1 As Label
    Public WithEvents lblHeader As Label
    Public WithEvents Label1 As Label
    Public WithEvents Line2 As Label
    Public WithEvents lblStep2 As Label
    Public WithEvents lblStep3 As Label
    Public WithEvents lblStep1 As Label
    Public WithEvents optLine As RadioButton
    Public WithEvents lblFinish As Label
    Public WithEvents lblStart As Label
    Public WithEvents Line3 As Label
    Public WithEvents Line4 As Label
    Public WithEvents Line5 As Label
    Public WithEvents Shape1 As Label
    Public WithEvents sWhiteBackground As Label
    Public WithEvents cmdNext As Button
    Public WithEvents cmdBack As Button
    Public WithEvents cmdCancel As Button
    Public WithEvents chkDomainName As CheckBox
    Public WithEvents chkPasswordInfo As CheckBox
    Public WithEvents optStars As RadioButton
    Public WithEvents cmdFinish As Button
    Public WithEvents sFinish As Label
    Public WithEvents sStep3 As Label
    Public WithEvents sStep2 As Label
    Public WithEvents chkUserName As CheckBox
    Public WithEvents sStep1 As Label
    Public WithEvents fraBannerDisplay As Panel
    Public WithEvents chkPrivilegeLevel As CheckBox
    Public WithEvents fraOtherOptions As Panel
End Class
