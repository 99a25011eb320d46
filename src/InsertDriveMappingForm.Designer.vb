<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertDriveMappingForm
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
    Public WithEvents chkPersistentConnection As System.Windows.Forms.CheckBox
    Public WithEvents txtUserName As System.Windows.Forms.TextBox
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents chkConnectAsDifferentUser As System.Windows.Forms.CheckBox
    Public WithEvents lblUserName As System.Windows.Forms.Label
    Public WithEvents lblPassword As System.Windows.Forms.Label
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdBack As System.Windows.Forms.Button
    Public WithEvents cmdNext As System.Windows.Forms.Button
    Public WithEvents cmdFinish As System.Windows.Forms.Button
    Public WithEvents sFinish As System.Windows.Forms.Label
    Public WithEvents sStart As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents lblStart As System.Windows.Forms.Label
    Public WithEvents lblFinish As System.Windows.Forms.Label
    Public WithEvents lblStep1 As System.Windows.Forms.Label
    Public WithEvents lblStep3 As System.Windows.Forms.Label
    Public WithEvents lblStep2 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents sStep2 As System.Windows.Forms.Label
    Public WithEvents sStep1 As System.Windows.Forms.Label
    Public WithEvents sStep3 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents cboDriveLetter As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents fraSharedResource As System.Windows.Forms.Panel
    Public WithEvents txtSharedResource As System.Windows.Forms.TextBox
    Public WithEvents cmdBrowseForShare As System.Windows.Forms.Button
    Public WithEvents fraDrivetoMap As System.Windows.Forms.Panel
    Public WithEvents fraOtherOptions As System.Windows.Forms.Panel
    Public WithEvents sWhiteBackground As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.chkPersistentConnection = New System.Windows.Forms.CheckBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.chkConnectAsDifferentUser = New System.Windows.Forms.CheckBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdFinish = New System.Windows.Forms.Button()
        Me.sFinish = New System.Windows.Forms.Label()
        Me.sStart = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.lblStep2 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.sStep2 = New System.Windows.Forms.Label()
        Me.sStep1 = New System.Windows.Forms.Label()
        Me.sStep3 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Shape1 = New System.Windows.Forms.Label()
        Me.cboDriveLetter = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fraSharedResource = New System.Windows.Forms.Panel()
        Me.txtSharedResource = New System.Windows.Forms.TextBox()
        Me.cmdBrowseForShare = New System.Windows.Forms.Button()
        Me.fraDrivetoMap = New System.Windows.Forms.Panel()
        Me.fraOtherOptions = New System.Windows.Forms.Panel()
        Me.sWhiteBackground = New System.Windows.Forms.Label()
        Me.fraSharedResource.SuspendLayout()
        Me.fraDrivetoMap.SuspendLayout()
        Me.fraOtherOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkPersistentConnection
        '
        Me.chkPersistentConnection.BackColor = System.Drawing.Color.White
        Me.chkPersistentConnection.Checked = True
        Me.chkPersistentConnection.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPersistentConnection.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPersistentConnection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPersistentConnection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPersistentConnection.Location = New System.Drawing.Point(8, 32)
        Me.chkPersistentConnection.Name = "chkPersistentConnection"
        Me.chkPersistentConnection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPersistentConnection.Size = New System.Drawing.Size(297, 17)
        Me.chkPersistentConnection.TabIndex = 14
        Me.chkPersistentConnection.Text = "Make this connection persistent across logins."
        Me.chkPersistentConnection.UseVisualStyleBackColor = False
        '
        'txtUserName
        '
        Me.txtUserName.AcceptsReturn = True
        Me.txtUserName.BackColor = System.Drawing.SystemColors.Window
        Me.txtUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUserName.Enabled = False
        Me.txtUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUserName.Location = New System.Drawing.Point(96, 80)
        Me.txtUserName.MaxLength = 0
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUserName.Size = New System.Drawing.Size(137, 20)
        Me.txtUserName.TabIndex = 16
        '
        'txtPassword
        '
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Enabled = False
        Me.txtPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPassword.Location = New System.Drawing.Point(96, 104)
        Me.txtPassword.MaxLength = 0
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.Size = New System.Drawing.Size(137, 20)
        Me.txtPassword.TabIndex = 17
        '
        'chkConnectAsDifferentUser
        '
        Me.chkConnectAsDifferentUser.BackColor = System.Drawing.Color.White
        Me.chkConnectAsDifferentUser.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkConnectAsDifferentUser.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConnectAsDifferentUser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkConnectAsDifferentUser.Location = New System.Drawing.Point(8, 56)
        Me.chkConnectAsDifferentUser.Name = "chkConnectAsDifferentUser"
        Me.chkConnectAsDifferentUser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkConnectAsDifferentUser.Size = New System.Drawing.Size(297, 17)
        Me.chkConnectAsDifferentUser.TabIndex = 15
        Me.chkConnectAsDifferentUser.Text = "Connect as a different user:"
        Me.chkConnectAsDifferentUser.UseVisualStyleBackColor = False
        '
        'lblUserName
        '
        Me.lblUserName.BackColor = System.Drawing.Color.White
        Me.lblUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUserName.Enabled = False
        Me.lblUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUserName.Location = New System.Drawing.Point(32, 80)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUserName.Size = New System.Drawing.Size(65, 17)
        Me.lblUserName.TabIndex = 17
        Me.lblUserName.Text = "User Name:"
        '
        'lblPassword
        '
        Me.lblPassword.BackColor = System.Drawing.Color.White
        Me.lblPassword.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPassword.Enabled = False
        Me.lblPassword.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPassword.Location = New System.Drawing.Point(32, 104)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPassword.Size = New System.Drawing.Size(65, 17)
        Me.lblPassword.TabIndex = 16
        Me.lblPassword.Text = "Password:"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(176, 325)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 43
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Location = New System.Drawing.Point(272, 325)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.Size = New System.Drawing.Size(73, 25)
        Me.cmdBack.TabIndex = 42
        Me.cmdBack.Text = "< &Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Location = New System.Drawing.Point(344, 325)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(73, 25)
        Me.cmdNext.TabIndex = 41
        Me.cmdNext.Text = "&Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdFinish
        '
        Me.cmdFinish.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFinish.Location = New System.Drawing.Point(440, 325)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFinish.Size = New System.Drawing.Size(73, 25)
        Me.cmdFinish.TabIndex = 40
        Me.cmdFinish.Text = "&Finish"
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(8, 181)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 56
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.Lime
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(8, 21)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 52
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(176, 61)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 45
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(16, 189)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 57
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(16, 29)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 58
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(40, 21)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 51
        Me.lblStart.Text = "Start"
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(40, 181)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 50
        Me.lblFinish.Text = "Finish"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(48, 61)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(97, 17)
        Me.lblStep1.TabIndex = 49
        Me.lblStep1.Text = "Drive to Map"
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(48, 141)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(97, 17)
        Me.lblStep3.TabIndex = 48
        Me.lblStep3.Text = "Options"
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(48, 101)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(97, 17)
        Me.lblStep2.TabIndex = 47
        Me.lblStep2.Text = "Shared Resource"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(16, 37)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 144)
        Me.Line2.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(144, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(369, 57)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Mapping Dialog"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(0, 309)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 60
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(24, 101)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 54
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.Gray
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(24, 61)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 53
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(24, 141)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 55
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(32, 29)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 160)
        Me.Line3.TabIndex = 62
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(0, -3)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(145, 313)
        Me.Shape1.TabIndex = 63
        '
        'cboDriveLetter
        '
        Me.cboDriveLetter.BackColor = System.Drawing.SystemColors.Window
        Me.cboDriveLetter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDriveLetter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDriveLetter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDriveLetter.Items.AddRange(New Object() {"D:", "E:", "F:", "G:", "H:", "I:", "J:", "K:", "L:", "M:", "N:", "O:", "P:", "Q:", "R:", "S:", "T:", "U:", "V:", "W:", "X:", "Y:", "Z:"})
        Me.cboDriveLetter.Location = New System.Drawing.Point(136, 40)
        Me.cboDriveLetter.Name = "cboDriveLetter"
        Me.cboDriveLetter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDriveLetter.Size = New System.Drawing.Size(49, 22)
        Me.cboDriveLetter.TabIndex = 1
        Me.cboDriveLetter.Text = "H:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Shared resource:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Select Drive Letter:"
        '
        'fraSharedResource
        '
        Me.fraSharedResource.BackColor = System.Drawing.Color.White
        Me.fraSharedResource.Controls.Add(Me.txtSharedResource)
        Me.fraSharedResource.Controls.Add(Me.cmdBrowseForShare)
        Me.fraSharedResource.Controls.Add(Me.Label3)
        Me.fraSharedResource.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraSharedResource.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSharedResource.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSharedResource.Location = New System.Drawing.Point(168, 149)
        Me.fraSharedResource.Name = "fraSharedResource"
        Me.fraSharedResource.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSharedResource.Size = New System.Drawing.Size(334, 125)
        Me.fraSharedResource.TabIndex = 39
        Me.fraSharedResource.Text = "Frame1"
        Me.fraSharedResource.Visible = False
        '
        'txtSharedResource
        '
        Me.txtSharedResource.AcceptsReturn = True
        Me.txtSharedResource.BackColor = System.Drawing.SystemColors.Window
        Me.txtSharedResource.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSharedResource.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSharedResource.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSharedResource.Location = New System.Drawing.Point(120, 40)
        Me.txtSharedResource.MaxLength = 0
        Me.txtSharedResource.Name = "txtSharedResource"
        Me.txtSharedResource.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSharedResource.Size = New System.Drawing.Size(185, 20)
        Me.txtSharedResource.TabIndex = 5
        '
        'cmdBrowseForShare
        '
        Me.cmdBrowseForShare.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseForShare.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseForShare.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseForShare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseForShare.Location = New System.Drawing.Point(192, 64)
        Me.cmdBrowseForShare.Name = "cmdBrowseForShare"
        Me.cmdBrowseForShare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseForShare.Size = New System.Drawing.Size(113, 20)
        Me.cmdBrowseForShare.TabIndex = 4
        Me.cmdBrowseForShare.Text = "Browse for share"
        Me.cmdBrowseForShare.UseVisualStyleBackColor = True
        '
        'fraDrivetoMap
        '
        Me.fraDrivetoMap.BackColor = System.Drawing.Color.White
        Me.fraDrivetoMap.Controls.Add(Me.cboDriveLetter)
        Me.fraDrivetoMap.Controls.Add(Me.Label2)
        Me.fraDrivetoMap.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraDrivetoMap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDrivetoMap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDrivetoMap.Location = New System.Drawing.Point(160, 149)
        Me.fraDrivetoMap.Name = "fraDrivetoMap"
        Me.fraDrivetoMap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDrivetoMap.Size = New System.Drawing.Size(334, 125)
        Me.fraDrivetoMap.TabIndex = 38
        Me.fraDrivetoMap.Visible = False
        '
        'fraOtherOptions
        '
        Me.fraOtherOptions.BackColor = System.Drawing.Color.White
        Me.fraOtherOptions.Controls.Add(Me.chkPersistentConnection)
        Me.fraOtherOptions.Controls.Add(Me.txtUserName)
        Me.fraOtherOptions.Controls.Add(Me.txtPassword)
        Me.fraOtherOptions.Controls.Add(Me.chkConnectAsDifferentUser)
        Me.fraOtherOptions.Controls.Add(Me.lblUserName)
        Me.fraOtherOptions.Controls.Add(Me.lblPassword)
        Me.fraOtherOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraOtherOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOtherOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOtherOptions.Location = New System.Drawing.Point(168, 149)
        Me.fraOtherOptions.Name = "fraOtherOptions"
        Me.fraOtherOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOtherOptions.Size = New System.Drawing.Size(334, 125)
        Me.fraOtherOptions.TabIndex = 44
        Me.fraOtherOptions.Visible = False
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(144, -3)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(393, 313)
        Me.sWhiteBackground.TabIndex = 61
        '
        'InsertDriveMappingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdFinish)
        Me.Controls.Add(Me.sFinish)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.sStep2)
        Me.Controls.Add(Me.sStep1)
        Me.Controls.Add(Me.sStep3)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Shape1)
        Me.Controls.Add(Me.fraSharedResource)
        Me.Controls.Add(Me.fraDrivetoMap)
        Me.Controls.Add(Me.fraOtherOptions)
        Me.Controls.Add(Me.sWhiteBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InsertDriveMappingForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Drive Mapping Wizard"
        Me.fraSharedResource.ResumeLayout(False)
        Me.fraSharedResource.PerformLayout()
        Me.fraDrivetoMap.ResumeLayout(False)
        Me.fraOtherOptions.ResumeLayout(False)
        Me.fraOtherOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
