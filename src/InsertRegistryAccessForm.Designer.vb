<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertRegistryAccessForm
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
	Friend WithEvents lblValue As System.Windows.Forms.Label
	Friend WithEvents txtValue As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents rbHKEYCU As System.Windows.Forms.RadioButton
	Friend WithEvents rbHKEYLM As System.Windows.Forms.RadioButton
	Friend WithEvents btnBackToOptions As System.Windows.Forms.Button
	Friend WithEvents rbHKEYU As System.Windows.Forms.RadioButton
	Friend WithEvents rbHKEYCC As System.Windows.Forms.RadioButton
	Friend WithEvents txtKeyName As System.Windows.Forms.TextBox
	Friend WithEvents rbHKEYCR As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_DWORD As System.Windows.Forms.RadioButton
	Friend WithEvents pKeyValue As System.Windows.Forms.Panel
	Friend WithEvents btnBrowseRegistry As System.Windows.Forms.Button
	Friend WithEvents pFunction As System.Windows.Forms.Panel
	Friend WithEvents rbCheckaValuesDataType As System.Windows.Forms.RadioButton
	Friend WithEvents rbCheckifKeyExists As System.Windows.Forms.RadioButton
	Friend WithEvents rbDeleteaKeyandSubkeys As System.Windows.Forms.RadioButton
	Friend WithEvents rbDeleteAKey As System.Windows.Forms.RadioButton
	Friend WithEvents rbAddaKey As System.Windows.Forms.RadioButton
	Friend WithEvents rbDeleteAValue As System.Windows.Forms.RadioButton
	Friend WithEvents rbWriteAValue As System.Windows.Forms.RadioButton
	Friend WithEvents rbReadaValue As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_BINARY As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_DWORD_LITTLE_ENDIAN As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_FULL_RESOURCE_LIST As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_RESOURCE_LIST As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_MULTI_SZ As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_LINK As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_DWORD_BIG_ENDIAN As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_EXPAND_SZ As System.Windows.Forms.RadioButton
	Friend WithEvents rbREG_SZ As System.Windows.Forms.RadioButton
	Friend WithEvents chkAddFeedback As System.Windows.Forms.CheckBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents txtReturnCode As System.Windows.Forms.TextBox
	Friend WithEvents rbREG_NONE As System.Windows.Forms.RadioButton
	Friend WithEvents pWriteOptions As System.Windows.Forms.Panel
	Friend WithEvents lblWriteaValue As System.Windows.Forms.Label
	Friend WithEvents btnChangeDataType As System.Windows.Forms.Button
	Friend WithEvents lblDataType As System.Windows.Forms.Label
	Friend WithEvents pOptions As System.Windows.Forms.Panel
	Friend WithEvents lblDataTypeLabel As System.Windows.Forms.Label
	Friend WithEvents txtValueToWrite As System.Windows.Forms.TextBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdBack As System.Windows.Forms.Button
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents lblStart As System.Windows.Forms.Label
	Public WithEvents lblFinish As System.Windows.Forms.Label
	Public WithEvents lblStep1 As System.Windows.Forms.Label
	Public WithEvents sStart As System.Windows.Forms.Label
	Public WithEvents cmdFinish As System.Windows.Forms.Button
	Public WithEvents sFinish As System.Windows.Forms.Label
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
	Public WithEvents sWhiteBackground As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbHKEYCU = New System.Windows.Forms.RadioButton()
        Me.rbHKEYLM = New System.Windows.Forms.RadioButton()
        Me.btnBackToOptions = New System.Windows.Forms.Button()
        Me.rbHKEYU = New System.Windows.Forms.RadioButton()
        Me.rbHKEYCC = New System.Windows.Forms.RadioButton()
        Me.txtKeyName = New System.Windows.Forms.TextBox()
        Me.rbHKEYCR = New System.Windows.Forms.RadioButton()
        Me.rbREG_DWORD = New System.Windows.Forms.RadioButton()
        Me.pKeyValue = New System.Windows.Forms.Panel()
        Me.btnBrowseRegistry = New System.Windows.Forms.Button()
        Me.pFunction = New System.Windows.Forms.Panel()
        Me.rbCheckaValuesDataType = New System.Windows.Forms.RadioButton()
        Me.rbCheckifKeyExists = New System.Windows.Forms.RadioButton()
        Me.rbDeleteaKeyandSubkeys = New System.Windows.Forms.RadioButton()
        Me.rbDeleteAKey = New System.Windows.Forms.RadioButton()
        Me.rbAddaKey = New System.Windows.Forms.RadioButton()
        Me.rbDeleteAValue = New System.Windows.Forms.RadioButton()
        Me.rbWriteAValue = New System.Windows.Forms.RadioButton()
        Me.rbReadaValue = New System.Windows.Forms.RadioButton()
        Me.rbREG_BINARY = New System.Windows.Forms.RadioButton()
        Me.rbREG_DWORD_LITTLE_ENDIAN = New System.Windows.Forms.RadioButton()
        Me.rbREG_FULL_RESOURCE_LIST = New System.Windows.Forms.RadioButton()
        Me.rbREG_RESOURCE_LIST = New System.Windows.Forms.RadioButton()
        Me.rbREG_MULTI_SZ = New System.Windows.Forms.RadioButton()
        Me.rbREG_LINK = New System.Windows.Forms.RadioButton()
        Me.rbREG_DWORD_BIG_ENDIAN = New System.Windows.Forms.RadioButton()
        Me.rbREG_EXPAND_SZ = New System.Windows.Forms.RadioButton()
        Me.rbREG_SZ = New System.Windows.Forms.RadioButton()
        Me.chkAddFeedback = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtReturnCode = New System.Windows.Forms.TextBox()
        Me.rbREG_NONE = New System.Windows.Forms.RadioButton()
        Me.pWriteOptions = New System.Windows.Forms.Panel()
        Me.lblWriteaValue = New System.Windows.Forms.Label()
        Me.btnChangeDataType = New System.Windows.Forms.Button()
        Me.lblDataType = New System.Windows.Forms.Label()
        Me.pOptions = New System.Windows.Forms.Panel()
        Me.lblDataTypeLabel = New System.Windows.Forms.Label()
        Me.txtValueToWrite = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.sStart = New System.Windows.Forms.Label()
        Me.cmdFinish = New System.Windows.Forms.Button()
        Me.sFinish = New System.Windows.Forms.Label()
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
        Me.sWhiteBackground = New System.Windows.Forms.Label()
        Me.pKeyValue.SuspendLayout()
        Me.pFunction.SuspendLayout()
        Me.pWriteOptions.SuspendLayout()
        Me.pOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(8, 120)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(88, 23)
        Me.lblValue.TabIndex = 10
        Me.lblValue.Text = "Value:"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(96, 120)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(120, 20)
        Me.txtValue.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Select Key:"
        '
        'rbHKEYCU
        '
        Me.rbHKEYCU.Location = New System.Drawing.Point(16, 32)
        Me.rbHKEYCU.Name = "rbHKEYCU"
        Me.rbHKEYCU.Size = New System.Drawing.Size(152, 24)
        Me.rbHKEYCU.TabIndex = 6
        Me.rbHKEYCU.Text = "HKEY_CURRENT_USER"
        '
        'rbHKEYLM
        '
        Me.rbHKEYLM.Location = New System.Drawing.Point(16, 56)
        Me.rbHKEYLM.Name = "rbHKEYLM"
        Me.rbHKEYLM.Size = New System.Drawing.Size(152, 24)
        Me.rbHKEYLM.TabIndex = 5
        Me.rbHKEYLM.Text = "HKEY_LOCAL_MACHINE"
        '
        'btnBackToOptions
        '
        Me.btnBackToOptions.Location = New System.Drawing.Point(192, 128)
        Me.btnBackToOptions.Name = "btnBackToOptions"
        Me.btnBackToOptions.Size = New System.Drawing.Size(112, 21)
        Me.btnBackToOptions.TabIndex = 11
        Me.btnBackToOptions.Text = "Back to Options"
        '
        'rbHKEYU
        '
        Me.rbHKEYU.Location = New System.Drawing.Point(168, 8)
        Me.rbHKEYU.Name = "rbHKEYU"
        Me.rbHKEYU.Size = New System.Drawing.Size(96, 24)
        Me.rbHKEYU.TabIndex = 4
        Me.rbHKEYU.Text = "HKEY_USERS"
        '
        'rbHKEYCC
        '
        Me.rbHKEYCC.Checked = True
        Me.rbHKEYCC.Location = New System.Drawing.Point(168, 32)
        Me.rbHKEYCC.Name = "rbHKEYCC"
        Me.rbHKEYCC.Size = New System.Drawing.Size(168, 24)
        Me.rbHKEYCC.TabIndex = 3
        Me.rbHKEYCC.TabStop = True
        Me.rbHKEYCC.Text = "HKEY_CURRENT_CONFIG"
        '
        'txtKeyName
        '
        Me.txtKeyName.Location = New System.Drawing.Point(8, 96)
        Me.txtKeyName.Name = "txtKeyName"
        Me.txtKeyName.Size = New System.Drawing.Size(312, 20)
        Me.txtKeyName.TabIndex = 2
        '
        'rbHKEYCR
        '
        Me.rbHKEYCR.Location = New System.Drawing.Point(16, 8)
        Me.rbHKEYCR.Name = "rbHKEYCR"
        Me.rbHKEYCR.Size = New System.Drawing.Size(152, 24)
        Me.rbHKEYCR.TabIndex = 1
        Me.rbHKEYCR.Text = "HKEY_CLASSES_ROOT"
        '
        'rbREG_DWORD
        '
        Me.rbREG_DWORD.Location = New System.Drawing.Point(16, 128)
        Me.rbREG_DWORD.Name = "rbREG_DWORD"
        Me.rbREG_DWORD.Size = New System.Drawing.Size(104, 16)
        Me.rbREG_DWORD.TabIndex = 10
        Me.rbREG_DWORD.Text = "REG_DWORD"
        '
        'pKeyValue
        '
        Me.pKeyValue.BackColor = System.Drawing.SystemColors.Window
        Me.pKeyValue.Controls.Add(Me.btnBrowseRegistry)
        Me.pKeyValue.Controls.Add(Me.lblValue)
        Me.pKeyValue.Controls.Add(Me.txtValue)
        Me.pKeyValue.Controls.Add(Me.Label2)
        Me.pKeyValue.Controls.Add(Me.rbHKEYCU)
        Me.pKeyValue.Controls.Add(Me.rbHKEYLM)
        Me.pKeyValue.Controls.Add(Me.rbHKEYU)
        Me.pKeyValue.Controls.Add(Me.rbHKEYCC)
        Me.pKeyValue.Controls.Add(Me.txtKeyName)
        Me.pKeyValue.Controls.Add(Me.rbHKEYCR)
        Me.pKeyValue.Location = New System.Drawing.Point(175, 147)
        Me.pKeyValue.Name = "pKeyValue"
        Me.pKeyValue.Size = New System.Drawing.Size(328, 144)
        Me.pKeyValue.TabIndex = 66
        '
        'btnBrowseRegistry
        '
        Me.btnBrowseRegistry.Location = New System.Drawing.Point(248, 120)
        Me.btnBrowseRegistry.Name = "btnBrowseRegistry"
        Me.btnBrowseRegistry.Size = New System.Drawing.Size(72, 24)
        Me.btnBrowseRegistry.TabIndex = 11
        Me.btnBrowseRegistry.Text = "Browse.."
        '
        'pFunction
        '
        Me.pFunction.BackColor = System.Drawing.SystemColors.Window
        Me.pFunction.Controls.Add(Me.rbCheckaValuesDataType)
        Me.pFunction.Controls.Add(Me.rbCheckifKeyExists)
        Me.pFunction.Controls.Add(Me.rbDeleteaKeyandSubkeys)
        Me.pFunction.Controls.Add(Me.rbDeleteAKey)
        Me.pFunction.Controls.Add(Me.rbAddaKey)
        Me.pFunction.Controls.Add(Me.rbDeleteAValue)
        Me.pFunction.Controls.Add(Me.rbWriteAValue)
        Me.pFunction.Controls.Add(Me.rbReadaValue)
        Me.pFunction.Location = New System.Drawing.Point(175, 155)
        Me.pFunction.Name = "pFunction"
        Me.pFunction.Size = New System.Drawing.Size(328, 136)
        Me.pFunction.TabIndex = 65
        '
        'rbCheckaValuesDataType
        '
        Me.rbCheckaValuesDataType.Location = New System.Drawing.Point(152, 8)
        Me.rbCheckaValuesDataType.Name = "rbCheckaValuesDataType"
        Me.rbCheckaValuesDataType.Size = New System.Drawing.Size(160, 24)
        Me.rbCheckaValuesDataType.TabIndex = 8
        Me.rbCheckaValuesDataType.Text = "Check a values data type"
        '
        'rbCheckifKeyExists
        '
        Me.rbCheckifKeyExists.Location = New System.Drawing.Point(16, 8)
        Me.rbCheckifKeyExists.Name = "rbCheckifKeyExists"
        Me.rbCheckifKeyExists.Size = New System.Drawing.Size(128, 24)
        Me.rbCheckifKeyExists.TabIndex = 7
        Me.rbCheckifKeyExists.Text = "Check if a key exists"
        '
        'rbDeleteaKeyandSubkeys
        '
        Me.rbDeleteaKeyandSubkeys.Location = New System.Drawing.Point(152, 104)
        Me.rbDeleteaKeyandSubkeys.Name = "rbDeleteaKeyandSubkeys"
        Me.rbDeleteaKeyandSubkeys.Size = New System.Drawing.Size(152, 24)
        Me.rbDeleteaKeyandSubkeys.TabIndex = 6
        Me.rbDeleteaKeyandSubkeys.Text = "Delete a key and subkeys"
        '
        'rbDeleteAKey
        '
        Me.rbDeleteAKey.Location = New System.Drawing.Point(152, 72)
        Me.rbDeleteAKey.Name = "rbDeleteAKey"
        Me.rbDeleteAKey.Size = New System.Drawing.Size(104, 24)
        Me.rbDeleteAKey.TabIndex = 5
        Me.rbDeleteAKey.Text = "Delete a key"
        '
        'rbAddaKey
        '
        Me.rbAddaKey.Location = New System.Drawing.Point(152, 40)
        Me.rbAddaKey.Name = "rbAddaKey"
        Me.rbAddaKey.Size = New System.Drawing.Size(104, 24)
        Me.rbAddaKey.TabIndex = 4
        Me.rbAddaKey.Text = "Add a key"
        '
        'rbDeleteAValue
        '
        Me.rbDeleteAValue.Location = New System.Drawing.Point(16, 104)
        Me.rbDeleteAValue.Name = "rbDeleteAValue"
        Me.rbDeleteAValue.Size = New System.Drawing.Size(104, 24)
        Me.rbDeleteAValue.TabIndex = 3
        Me.rbDeleteAValue.Text = "Delete a value"
        '
        'rbWriteAValue
        '
        Me.rbWriteAValue.Location = New System.Drawing.Point(16, 72)
        Me.rbWriteAValue.Name = "rbWriteAValue"
        Me.rbWriteAValue.Size = New System.Drawing.Size(104, 24)
        Me.rbWriteAValue.TabIndex = 2
        Me.rbWriteAValue.Text = "Write a value"
        '
        'rbReadaValue
        '
        Me.rbReadaValue.Checked = True
        Me.rbReadaValue.Location = New System.Drawing.Point(16, 40)
        Me.rbReadaValue.Name = "rbReadaValue"
        Me.rbReadaValue.Size = New System.Drawing.Size(104, 24)
        Me.rbReadaValue.TabIndex = 1
        Me.rbReadaValue.TabStop = True
        Me.rbReadaValue.Text = "Read a value"
        '
        'rbREG_BINARY
        '
        Me.rbREG_BINARY.Location = New System.Drawing.Point(16, 104)
        Me.rbREG_BINARY.Name = "rbREG_BINARY"
        Me.rbREG_BINARY.Size = New System.Drawing.Size(104, 16)
        Me.rbREG_BINARY.TabIndex = 9
        Me.rbREG_BINARY.Text = "REG_BINARY"
        '
        'rbREG_DWORD_LITTLE_ENDIAN
        '
        Me.rbREG_DWORD_LITTLE_ENDIAN.Location = New System.Drawing.Point(136, 8)
        Me.rbREG_DWORD_LITTLE_ENDIAN.Name = "rbREG_DWORD_LITTLE_ENDIAN"
        Me.rbREG_DWORD_LITTLE_ENDIAN.Size = New System.Drawing.Size(192, 16)
        Me.rbREG_DWORD_LITTLE_ENDIAN.TabIndex = 8
        Me.rbREG_DWORD_LITTLE_ENDIAN.Text = "REG_DWORD_LITTLE_ENDIAN"
        '
        'rbREG_FULL_RESOURCE_LIST
        '
        Me.rbREG_FULL_RESOURCE_LIST.Location = New System.Drawing.Point(136, 104)
        Me.rbREG_FULL_RESOURCE_LIST.Name = "rbREG_FULL_RESOURCE_LIST"
        Me.rbREG_FULL_RESOURCE_LIST.Size = New System.Drawing.Size(184, 16)
        Me.rbREG_FULL_RESOURCE_LIST.TabIndex = 7
        Me.rbREG_FULL_RESOURCE_LIST.Text = "REG_FULL_RESOURCE_LIST"
        '
        'rbREG_RESOURCE_LIST
        '
        Me.rbREG_RESOURCE_LIST.Location = New System.Drawing.Point(136, 80)
        Me.rbREG_RESOURCE_LIST.Name = "rbREG_RESOURCE_LIST"
        Me.rbREG_RESOURCE_LIST.Size = New System.Drawing.Size(168, 16)
        Me.rbREG_RESOURCE_LIST.TabIndex = 6
        Me.rbREG_RESOURCE_LIST.Text = "REG_RESOURCE_LIST"
        '
        'rbREG_MULTI_SZ
        '
        Me.rbREG_MULTI_SZ.Location = New System.Drawing.Point(16, 80)
        Me.rbREG_MULTI_SZ.Name = "rbREG_MULTI_SZ"
        Me.rbREG_MULTI_SZ.Size = New System.Drawing.Size(144, 16)
        Me.rbREG_MULTI_SZ.TabIndex = 5
        Me.rbREG_MULTI_SZ.Text = "REG_MULTI_SZ"
        '
        'rbREG_LINK
        '
        Me.rbREG_LINK.Location = New System.Drawing.Point(136, 56)
        Me.rbREG_LINK.Name = "rbREG_LINK"
        Me.rbREG_LINK.Size = New System.Drawing.Size(104, 16)
        Me.rbREG_LINK.TabIndex = 4
        Me.rbREG_LINK.Text = "REG_LINK"
        '
        'rbREG_DWORD_BIG_ENDIAN
        '
        Me.rbREG_DWORD_BIG_ENDIAN.Location = New System.Drawing.Point(136, 32)
        Me.rbREG_DWORD_BIG_ENDIAN.Name = "rbREG_DWORD_BIG_ENDIAN"
        Me.rbREG_DWORD_BIG_ENDIAN.Size = New System.Drawing.Size(184, 16)
        Me.rbREG_DWORD_BIG_ENDIAN.TabIndex = 3
        Me.rbREG_DWORD_BIG_ENDIAN.Text = "REG_DWORD_BIG_ENDIAN"
        '
        'rbREG_EXPAND_SZ
        '
        Me.rbREG_EXPAND_SZ.Location = New System.Drawing.Point(16, 56)
        Me.rbREG_EXPAND_SZ.Name = "rbREG_EXPAND_SZ"
        Me.rbREG_EXPAND_SZ.Size = New System.Drawing.Size(120, 16)
        Me.rbREG_EXPAND_SZ.TabIndex = 2
        Me.rbREG_EXPAND_SZ.Text = "REG_EXPAND_SZ"
        '
        'rbREG_SZ
        '
        Me.rbREG_SZ.Checked = True
        Me.rbREG_SZ.Location = New System.Drawing.Point(16, 32)
        Me.rbREG_SZ.Name = "rbREG_SZ"
        Me.rbREG_SZ.Size = New System.Drawing.Size(104, 16)
        Me.rbREG_SZ.TabIndex = 1
        Me.rbREG_SZ.TabStop = True
        Me.rbREG_SZ.Text = "REG_SZ"
        '
        'chkAddFeedback
        '
        Me.chkAddFeedback.Checked = True
        Me.chkAddFeedback.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAddFeedback.Location = New System.Drawing.Point(32, 32)
        Me.chkAddFeedback.Name = "chkAddFeedback"
        Me.chkAddFeedback.Size = New System.Drawing.Size(184, 24)
        Me.chkAddFeedback.TabIndex = 2
        Me.chkAddFeedback.Text = "Add feedback for return value"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Assign Return Value to:"
        '
        'txtReturnCode
        '
        Me.txtReturnCode.Location = New System.Drawing.Point(144, 8)
        Me.txtReturnCode.Name = "txtReturnCode"
        Me.txtReturnCode.Size = New System.Drawing.Size(168, 20)
        Me.txtReturnCode.TabIndex = 0
        Me.txtReturnCode.Text = "$ReturnCode"
        '
        'rbREG_NONE
        '
        Me.rbREG_NONE.Location = New System.Drawing.Point(16, 8)
        Me.rbREG_NONE.Name = "rbREG_NONE"
        Me.rbREG_NONE.Size = New System.Drawing.Size(104, 16)
        Me.rbREG_NONE.TabIndex = 0
        Me.rbREG_NONE.Text = "REG_NONE"
        '
        'pWriteOptions
        '
        Me.pWriteOptions.BackColor = System.Drawing.SystemColors.Window
        Me.pWriteOptions.Controls.Add(Me.btnBackToOptions)
        Me.pWriteOptions.Controls.Add(Me.rbREG_DWORD)
        Me.pWriteOptions.Controls.Add(Me.rbREG_BINARY)
        Me.pWriteOptions.Controls.Add(Me.rbREG_DWORD_LITTLE_ENDIAN)
        Me.pWriteOptions.Controls.Add(Me.rbREG_FULL_RESOURCE_LIST)
        Me.pWriteOptions.Controls.Add(Me.rbREG_RESOURCE_LIST)
        Me.pWriteOptions.Controls.Add(Me.rbREG_MULTI_SZ)
        Me.pWriteOptions.Controls.Add(Me.rbREG_LINK)
        Me.pWriteOptions.Controls.Add(Me.rbREG_DWORD_BIG_ENDIAN)
        Me.pWriteOptions.Controls.Add(Me.rbREG_EXPAND_SZ)
        Me.pWriteOptions.Controls.Add(Me.rbREG_SZ)
        Me.pWriteOptions.Controls.Add(Me.rbREG_NONE)
        Me.pWriteOptions.Location = New System.Drawing.Point(175, 147)
        Me.pWriteOptions.Name = "pWriteOptions"
        Me.pWriteOptions.Size = New System.Drawing.Size(328, 152)
        Me.pWriteOptions.TabIndex = 41
        '
        'lblWriteaValue
        '
        Me.lblWriteaValue.Location = New System.Drawing.Point(16, 64)
        Me.lblWriteaValue.Name = "lblWriteaValue"
        Me.lblWriteaValue.Size = New System.Drawing.Size(100, 16)
        Me.lblWriteaValue.TabIndex = 3
        Me.lblWriteaValue.Text = "Value to Write:"
        '
        'btnChangeDataType
        '
        Me.btnChangeDataType.Location = New System.Drawing.Point(216, 120)
        Me.btnChangeDataType.Name = "btnChangeDataType"
        Me.btnChangeDataType.Size = New System.Drawing.Size(96, 16)
        Me.btnChangeDataType.TabIndex = 7
        Me.btnChangeDataType.Text = "Change..."
        '
        'lblDataType
        '
        Me.lblDataType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataType.Location = New System.Drawing.Point(120, 104)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(192, 16)
        Me.lblDataType.TabIndex = 6
        Me.lblDataType.Text = "REG_SZ"
        '
        'pOptions
        '
        Me.pOptions.BackColor = System.Drawing.SystemColors.Window
        Me.pOptions.Controls.Add(Me.btnChangeDataType)
        Me.pOptions.Controls.Add(Me.lblDataType)
        Me.pOptions.Controls.Add(Me.lblDataTypeLabel)
        Me.pOptions.Controls.Add(Me.txtValueToWrite)
        Me.pOptions.Controls.Add(Me.lblWriteaValue)
        Me.pOptions.Controls.Add(Me.chkAddFeedback)
        Me.pOptions.Controls.Add(Me.Label3)
        Me.pOptions.Controls.Add(Me.txtReturnCode)
        Me.pOptions.Location = New System.Drawing.Point(175, 147)
        Me.pOptions.Name = "pOptions"
        Me.pOptions.Size = New System.Drawing.Size(328, 144)
        Me.pOptions.TabIndex = 67
        '
        'lblDataTypeLabel
        '
        Me.lblDataTypeLabel.Location = New System.Drawing.Point(24, 104)
        Me.lblDataTypeLabel.Name = "lblDataTypeLabel"
        Me.lblDataTypeLabel.Size = New System.Drawing.Size(80, 16)
        Me.lblDataTypeLabel.TabIndex = 5
        Me.lblDataTypeLabel.Text = "Data type:"
        '
        'txtValueToWrite
        '
        Me.txtValueToWrite.Location = New System.Drawing.Point(120, 64)
        Me.txtValueToWrite.Name = "txtValueToWrite"
        Me.txtValueToWrite.Size = New System.Drawing.Size(192, 20)
        Me.txtValueToWrite.TabIndex = 4
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(175, 323)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 45
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Location = New System.Drawing.Point(271, 323)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.Size = New System.Drawing.Size(73, 25)
        Me.cmdBack.TabIndex = 44
        Me.cmdBack.Text = "< &Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Location = New System.Drawing.Point(343, 323)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(73, 25)
        Me.cmdNext.TabIndex = 43
        Me.cmdNext.Text = "&Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(175, 59)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 46
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(15, 187)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 58
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(15, 27)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 59
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(39, 19)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 52
        Me.lblStart.Text = "Start"
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(39, 179)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 51
        Me.lblFinish.Text = "Finish"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(47, 59)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(97, 17)
        Me.lblStep1.TabIndex = 50
        Me.lblStep1.Text = "Function"
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.Lime
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(7, 19)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 53
        '
        'cmdFinish
        '
        Me.cmdFinish.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFinish.Location = New System.Drawing.Point(439, 323)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFinish.Size = New System.Drawing.Size(73, 25)
        Me.cmdFinish.TabIndex = 42
        Me.cmdFinish.Text = "&Finish"
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(7, 179)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 57
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(47, 139)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(97, 17)
        Me.lblStep3.TabIndex = 49
        Me.lblStep3.Text = "Options"
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(47, 99)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(97, 17)
        Me.lblStep2.TabIndex = 48
        Me.lblStep2.Text = "Key/Value"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(15, 35)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 144)
        Me.Line2.TabIndex = 60
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(143, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(360, 57)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Registry Access"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(-1, 307)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 61
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(23, 99)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 55
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.Gray
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(23, 59)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 54
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(23, 139)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 56
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(31, 27)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 160)
        Me.Line3.TabIndex = 63
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(-1, -5)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(145, 313)
        Me.Shape1.TabIndex = 64
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(143, -5)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(393, 313)
        Me.sWhiteBackground.TabIndex = 62
        '
        'InsertRegistryAccessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.pKeyValue)
        Me.Controls.Add(Me.pFunction)
        Me.Controls.Add(Me.pWriteOptions)
        Me.Controls.Add(Me.pOptions)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.cmdFinish)
        Me.Controls.Add(Me.sFinish)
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
        Me.Controls.Add(Me.sWhiteBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InsertRegistryAccessForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Registry Access Wizard"
        Me.pKeyValue.ResumeLayout(False)
        Me.pKeyValue.PerformLayout()
        Me.pFunction.ResumeLayout(False)
        Me.pWriteOptions.ResumeLayout(False)
        Me.pOptions.ResumeLayout(False)
        Me.pOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
