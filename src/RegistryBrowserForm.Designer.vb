<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistryBrowserForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistryBrowserForm))
        Me.rbHKEY_LOCAL_MACHINE = New System.Windows.Forms.RadioButton()
        Me.rbHKEY_USERS = New System.Windows.Forms.RadioButton()
        Me.rbHKEY_CURRENT_CONFIG = New System.Windows.Forms.RadioButton()
        Me.rbHKEY_CLASSES_ROOT = New System.Windows.Forms.RadioButton()
        Me.lblKeys = New System.Windows.Forms.Label()
        Me.tvRegistryKeys = New System.Windows.Forms.TreeView()
        Me.ILForTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbHKEY_CURRENT_USER = New System.Windows.Forms.RadioButton()
        Me.lblValues = New System.Windows.Forms.Label()
        Me.lvValues = New System.Windows.Forms.ListView()
        Me.btnSelectValue = New System.Windows.Forms.Button()
        Me.btnSelectKey = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rbHKEY_LOCAL_MACHINE
        '
        Me.rbHKEY_LOCAL_MACHINE.Location = New System.Drawing.Point(241, 12)
        Me.rbHKEY_LOCAL_MACHINE.Name = "rbHKEY_LOCAL_MACHINE"
        Me.rbHKEY_LOCAL_MACHINE.Size = New System.Drawing.Size(160, 16)
        Me.rbHKEY_LOCAL_MACHINE.TabIndex = 28
        Me.rbHKEY_LOCAL_MACHINE.Text = "HKEY_LOCAL_MACHINE"
        '
        'rbHKEY_USERS
        '
        Me.rbHKEY_USERS.Location = New System.Drawing.Point(241, 36)
        Me.rbHKEY_USERS.Name = "rbHKEY_USERS"
        Me.rbHKEY_USERS.Size = New System.Drawing.Size(136, 16)
        Me.rbHKEY_USERS.TabIndex = 27
        Me.rbHKEY_USERS.Text = "HKEY_USERS"
        '
        'rbHKEY_CURRENT_CONFIG
        '
        Me.rbHKEY_CURRENT_CONFIG.Checked = True
        Me.rbHKEY_CURRENT_CONFIG.Location = New System.Drawing.Point(417, 12)
        Me.rbHKEY_CURRENT_CONFIG.Name = "rbHKEY_CURRENT_CONFIG"
        Me.rbHKEY_CURRENT_CONFIG.Size = New System.Drawing.Size(168, 16)
        Me.rbHKEY_CURRENT_CONFIG.TabIndex = 26
        Me.rbHKEY_CURRENT_CONFIG.TabStop = True
        Me.rbHKEY_CURRENT_CONFIG.Text = "HKEY_CURRENT_CONFIG"
        '
        'rbHKEY_CLASSES_ROOT
        '
        Me.rbHKEY_CLASSES_ROOT.Location = New System.Drawing.Point(81, 12)
        Me.rbHKEY_CLASSES_ROOT.Name = "rbHKEY_CLASSES_ROOT"
        Me.rbHKEY_CLASSES_ROOT.Size = New System.Drawing.Size(152, 16)
        Me.rbHKEY_CLASSES_ROOT.TabIndex = 25
        Me.rbHKEY_CLASSES_ROOT.Text = "HKEY_CLASSES_ROOT"
        '
        'lblKeys
        '
        Me.lblKeys.Location = New System.Drawing.Point(9, 60)
        Me.lblKeys.Name = "lblKeys"
        Me.lblKeys.Size = New System.Drawing.Size(256, 16)
        Me.lblKeys.TabIndex = 24
        Me.lblKeys.Text = "Sub Keys"
        '
        'tvRegistryKeys
        '
        Me.tvRegistryKeys.ImageIndex = 0
        Me.tvRegistryKeys.ImageList = Me.ILForTreeView
        Me.tvRegistryKeys.Location = New System.Drawing.Point(9, 76)
        Me.tvRegistryKeys.Name = "tvRegistryKeys"
        Me.tvRegistryKeys.SelectedImageIndex = 0
        Me.tvRegistryKeys.Size = New System.Drawing.Size(288, 248)
        Me.tvRegistryKeys.TabIndex = 23
        '
        'ILForTreeView
        '
        Me.ILForTreeView.ImageStream = CType(resources.GetObject("ILForTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ILForTreeView.TransparentColor = System.Drawing.Color.Transparent
        Me.ILForTreeView.Images.SetKeyName(0, "")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Root:"
        '
        'rbHKEY_CURRENT_USER
        '
        Me.rbHKEY_CURRENT_USER.Location = New System.Drawing.Point(81, 36)
        Me.rbHKEY_CURRENT_USER.Name = "rbHKEY_CURRENT_USER"
        Me.rbHKEY_CURRENT_USER.Size = New System.Drawing.Size(152, 16)
        Me.rbHKEY_CURRENT_USER.TabIndex = 29
        Me.rbHKEY_CURRENT_USER.Text = "HKEY_CURRENT_USER"
        '
        'lblValues
        '
        Me.lblValues.Location = New System.Drawing.Point(305, 60)
        Me.lblValues.Name = "lblValues"
        Me.lblValues.Size = New System.Drawing.Size(280, 16)
        Me.lblValues.TabIndex = 22
        Me.lblValues.Text = "Values"
        '
        'lvValues
        '
        Me.lvValues.FullRowSelect = True
        Me.lvValues.Location = New System.Drawing.Point(305, 76)
        Me.lvValues.MultiSelect = False
        Me.lvValues.Name = "lvValues"
        Me.lvValues.Size = New System.Drawing.Size(280, 248)
        Me.lvValues.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvValues.TabIndex = 21
        Me.lvValues.UseCompatibleStateImageBehavior = False
        Me.lvValues.View = System.Windows.Forms.View.Details
        '
        'btnSelectValue
        '
        Me.btnSelectValue.Enabled = False
        Me.btnSelectValue.Location = New System.Drawing.Point(473, 332)
        Me.btnSelectValue.Name = "btnSelectValue"
        Me.btnSelectValue.Size = New System.Drawing.Size(112, 24)
        Me.btnSelectValue.TabIndex = 20
        Me.btnSelectValue.Text = "Select this value"
        '
        'btnSelectKey
        '
        Me.btnSelectKey.Enabled = False
        Me.btnSelectKey.Location = New System.Drawing.Point(185, 332)
        Me.btnSelectKey.Name = "btnSelectKey"
        Me.btnSelectKey.Size = New System.Drawing.Size(112, 24)
        Me.btnSelectKey.TabIndex = 19
        Me.btnSelectKey.Text = "Select this key"
        '
        'RegistryBrowserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 368)
        Me.Controls.Add(Me.rbHKEY_LOCAL_MACHINE)
        Me.Controls.Add(Me.rbHKEY_USERS)
        Me.Controls.Add(Me.rbHKEY_CURRENT_CONFIG)
        Me.Controls.Add(Me.rbHKEY_CLASSES_ROOT)
        Me.Controls.Add(Me.lblKeys)
        Me.Controls.Add(Me.tvRegistryKeys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbHKEY_CURRENT_USER)
        Me.Controls.Add(Me.lblValues)
        Me.Controls.Add(Me.lvValues)
        Me.Controls.Add(Me.btnSelectValue)
        Me.Controls.Add(Me.btnSelectKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegistryBrowserForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registry Browser"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbHKEY_LOCAL_MACHINE As System.Windows.Forms.RadioButton
    Friend WithEvents rbHKEY_USERS As System.Windows.Forms.RadioButton
    Friend WithEvents rbHKEY_CURRENT_CONFIG As System.Windows.Forms.RadioButton
    Friend WithEvents rbHKEY_CLASSES_ROOT As System.Windows.Forms.RadioButton
    Friend WithEvents lblKeys As System.Windows.Forms.Label
    Friend WithEvents tvRegistryKeys As System.Windows.Forms.TreeView
    Friend WithEvents ILForTreeView As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbHKEY_CURRENT_USER As System.Windows.Forms.RadioButton
    Friend WithEvents lblValues As System.Windows.Forms.Label
    Friend WithEvents lvValues As System.Windows.Forms.ListView
    Friend WithEvents btnSelectValue As System.Windows.Forms.Button
    Friend WithEvents btnSelectKey As System.Windows.Forms.Button

End Class
