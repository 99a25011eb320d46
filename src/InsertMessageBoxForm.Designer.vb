<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class InsertMessageBoxForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InsertMessageBoxForm))
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.chkSystemModal = New System.Windows.Forms.CheckBox()
        Me.optSecond = New System.Windows.Forms.RadioButton()
        Me.optThird = New System.Windows.Forms.RadioButton()
        Me.optOKandCancel = New System.Windows.Forms.RadioButton()
        Me.optAbortRetryandIgnore = New System.Windows.Forms.RadioButton()
        Me.optYesNoandCancel = New System.Windows.Forms.RadioButton()
        Me.optFirst = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.optYesandNo = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.optRetryandCancel = New System.Windows.Forms.RadioButton()
        Me.optOKOnly = New System.Windows.Forms.RadioButton()
        Me.lblAssignResponseVariable = New System.Windows.Forms.Label()
        Me.cmdFinish = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.fraOtherOptions = New System.Windows.Forms.Panel()
        Me.sStep4 = New System.Windows.Forms.Label()
        Me.sFinish = New System.Windows.Forms.Label()
        Me.sStep3 = New System.Windows.Forms.Label()
        Me.sStep2 = New System.Windows.Forms.Label()
        Me.sStep1 = New System.Windows.Forms.Label()
        Me.sStart = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.lblStep4 = New System.Windows.Forms.Label()
        Me.lblStep2 = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Shape1 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.fraIcontoDisplay = New System.Windows.Forms.Panel()
        Me.optStop = New System.Windows.Forms.RadioButton()
        Me.optQuestion = New System.Windows.Forms.RadioButton()
        Me.optExclamation = New System.Windows.Forms.RadioButton()
        Me.optInfo = New System.Windows.Forms.RadioButton()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.fraUserInput = New System.Windows.Forms.Panel()
        Me.txtVariable = New System.Windows.Forms.TextBox()
        Me.optNoUserInput = New System.Windows.Forms.RadioButton()
        Me.optAllowUserInput = New System.Windows.Forms.RadioButton()
        Me.fraButtonsToDisplayForMessagebox = New System.Windows.Forms.Panel()
        Me.sWhiteBackground = New System.Windows.Forms.Label()
        Me.fraOtherOptions.SuspendLayout()
        Me.fraIcontoDisplay.SuspendLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraUserInput.SuspendLayout()
        Me.fraButtonsToDisplayForMessagebox.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTimeout
        '
        Me.txtTimeout.AcceptsReturn = True
        Me.txtTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimeout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeout.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimeout.Location = New System.Drawing.Point(144, 152)
        Me.txtTimeout.MaxLength = 0
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimeout.Size = New System.Drawing.Size(33, 20)
        Me.txtTimeout.TabIndex = 39
        Me.txtTimeout.Text = "0"
        '
        'txtTitle
        '
        Me.txtTitle.AcceptsReturn = True
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitle.Location = New System.Drawing.Point(48, 64)
        Me.txtTitle.MaxLength = 0
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitle.Size = New System.Drawing.Size(273, 20)
        Me.txtTitle.TabIndex = 37
        '
        'txtMessage
        '
        Me.txtMessage.AcceptsReturn = True
        Me.txtMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMessage.Location = New System.Drawing.Point(8, 8)
        Me.txtMessage.MaxLength = 0
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(313, 49)
        Me.txtMessage.TabIndex = 33
        '
        'chkSystemModal
        '
        Me.chkSystemModal.BackColor = System.Drawing.Color.White
        Me.chkSystemModal.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSystemModal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSystemModal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSystemModal.Location = New System.Drawing.Point(16, 128)
        Me.chkSystemModal.Name = "chkSystemModal"
        Me.chkSystemModal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSystemModal.Size = New System.Drawing.Size(273, 17)
        Me.chkSystemModal.TabIndex = 31
        Me.chkSystemModal.Text = "Pause all other applications until user responds"
        Me.chkSystemModal.UseVisualStyleBackColor = False
        '
        'optSecond
        '
        Me.optSecond.BackColor = System.Drawing.Color.White
        Me.optSecond.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSecond.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSecond.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSecond.Location = New System.Drawing.Point(80, 104)
        Me.optSecond.Name = "optSecond"
        Me.optSecond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSecond.Size = New System.Drawing.Size(73, 25)
        Me.optSecond.TabIndex = 30
        Me.optSecond.TabStop = True
        Me.optSecond.Text = "Second"
        Me.optSecond.UseVisualStyleBackColor = False
        '
        'optThird
        '
        Me.optThird.BackColor = System.Drawing.Color.White
        Me.optThird.Cursor = System.Windows.Forms.Cursors.Default
        Me.optThird.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optThird.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optThird.Location = New System.Drawing.Point(168, 104)
        Me.optThird.Name = "optThird"
        Me.optThird.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optThird.Size = New System.Drawing.Size(113, 25)
        Me.optThird.TabIndex = 29
        Me.optThird.TabStop = True
        Me.optThird.Text = "Third"
        Me.optThird.UseVisualStyleBackColor = False
        '
        'optOKandCancel
        '
        Me.optOKandCancel.BackColor = System.Drawing.Color.White
        Me.optOKandCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOKandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOKandCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOKandCancel.Location = New System.Drawing.Point(8, 56)
        Me.optOKandCancel.Name = "optOKandCancel"
        Me.optOKandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOKandCancel.Size = New System.Drawing.Size(233, 17)
        Me.optOKandCancel.TabIndex = 18
        Me.optOKandCancel.TabStop = True
        Me.optOKandCancel.Text = "OK and Cancel"
        Me.optOKandCancel.UseVisualStyleBackColor = False
        '
        'optAbortRetryandIgnore
        '
        Me.optAbortRetryandIgnore.BackColor = System.Drawing.Color.White
        Me.optAbortRetryandIgnore.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAbortRetryandIgnore.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAbortRetryandIgnore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAbortRetryandIgnore.Location = New System.Drawing.Point(8, 80)
        Me.optAbortRetryandIgnore.Name = "optAbortRetryandIgnore"
        Me.optAbortRetryandIgnore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAbortRetryandIgnore.Size = New System.Drawing.Size(233, 17)
        Me.optAbortRetryandIgnore.TabIndex = 17
        Me.optAbortRetryandIgnore.TabStop = True
        Me.optAbortRetryandIgnore.Text = "Abort, Retry, and Ignore"
        Me.optAbortRetryandIgnore.UseVisualStyleBackColor = False
        '
        'optYesNoandCancel
        '
        Me.optYesNoandCancel.BackColor = System.Drawing.Color.White
        Me.optYesNoandCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optYesNoandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optYesNoandCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optYesNoandCancel.Location = New System.Drawing.Point(8, 104)
        Me.optYesNoandCancel.Name = "optYesNoandCancel"
        Me.optYesNoandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optYesNoandCancel.Size = New System.Drawing.Size(233, 17)
        Me.optYesNoandCancel.TabIndex = 16
        Me.optYesNoandCancel.TabStop = True
        Me.optYesNoandCancel.Text = "Yes, No, and Cancel"
        Me.optYesNoandCancel.UseVisualStyleBackColor = False
        '
        'optFirst
        '
        Me.optFirst.BackColor = System.Drawing.Color.White
        Me.optFirst.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFirst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFirst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFirst.Location = New System.Drawing.Point(16, 104)
        Me.optFirst.Name = "optFirst"
        Me.optFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFirst.Size = New System.Drawing.Size(73, 25)
        Me.optFirst.TabIndex = 27
        Me.optFirst.TabStop = True
        Me.optFirst.Text = "First"
        Me.optFirst.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(184, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(137, 17)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "second.  (0 for no timeout)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(128, 17)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Close message box after"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Title:"
        '
        'optYesandNo
        '
        Me.optYesandNo.BackColor = System.Drawing.Color.White
        Me.optYesandNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optYesandNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optYesandNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optYesandNo.Location = New System.Drawing.Point(8, 128)
        Me.optYesandNo.Name = "optYesandNo"
        Me.optYesandNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optYesandNo.Size = New System.Drawing.Size(233, 17)
        Me.optYesandNo.TabIndex = 15
        Me.optYesandNo.TabStop = True
        Me.optYesandNo.Text = "Yes and No"
        Me.optYesandNo.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(137, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Default button"
        '
        'optRetryandCancel
        '
        Me.optRetryandCancel.BackColor = System.Drawing.Color.White
        Me.optRetryandCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRetryandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRetryandCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRetryandCancel.Location = New System.Drawing.Point(8, 152)
        Me.optRetryandCancel.Name = "optRetryandCancel"
        Me.optRetryandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRetryandCancel.Size = New System.Drawing.Size(129, 17)
        Me.optRetryandCancel.TabIndex = 14
        Me.optRetryandCancel.TabStop = True
        Me.optRetryandCancel.Text = "Retry and Cancel"
        Me.optRetryandCancel.UseVisualStyleBackColor = False
        '
        'optOKOnly
        '
        Me.optOKOnly.BackColor = System.Drawing.Color.White
        Me.optOKOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOKOnly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOKOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOKOnly.Location = New System.Drawing.Point(8, 32)
        Me.optOKOnly.Name = "optOKOnly"
        Me.optOKOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOKOnly.Size = New System.Drawing.Size(233, 17)
        Me.optOKOnly.TabIndex = 13
        Me.optOKOnly.TabStop = True
        Me.optOKOnly.Text = "OK only"
        Me.optOKOnly.UseVisualStyleBackColor = False
        '
        'lblAssignResponseVariable
        '
        Me.lblAssignResponseVariable.BackColor = System.Drawing.Color.White
        Me.lblAssignResponseVariable.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAssignResponseVariable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAssignResponseVariable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAssignResponseVariable.Location = New System.Drawing.Point(40, 104)
        Me.lblAssignResponseVariable.Name = "lblAssignResponseVariable"
        Me.lblAssignResponseVariable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAssignResponseVariable.Size = New System.Drawing.Size(241, 17)
        Me.lblAssignResponseVariable.TabIndex = 34
        Me.lblAssignResponseVariable.Text = "Assign the response to this variable:"
        '
        'cmdFinish
        '
        Me.cmdFinish.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFinish.Location = New System.Drawing.Point(424, 322)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFinish.Size = New System.Drawing.Size(73, 25)
        Me.cmdFinish.TabIndex = 58
        Me.cmdFinish.Text = "&Finish"
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNext.Location = New System.Drawing.Point(328, 322)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNext.Size = New System.Drawing.Size(73, 25)
        Me.cmdNext.TabIndex = 57
        Me.cmdNext.Text = "&Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBack.Location = New System.Drawing.Point(256, 322)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBack.Size = New System.Drawing.Size(73, 25)
        Me.cmdBack.TabIndex = 56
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
        Me.cmdCancel.Location = New System.Drawing.Point(160, 322)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 55
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'fraOtherOptions
        '
        Me.fraOtherOptions.BackColor = System.Drawing.Color.White
        Me.fraOtherOptions.Controls.Add(Me.txtTimeout)
        Me.fraOtherOptions.Controls.Add(Me.txtTitle)
        Me.fraOtherOptions.Controls.Add(Me.txtMessage)
        Me.fraOtherOptions.Controls.Add(Me.chkSystemModal)
        Me.fraOtherOptions.Controls.Add(Me.optSecond)
        Me.fraOtherOptions.Controls.Add(Me.optThird)
        Me.fraOtherOptions.Controls.Add(Me.optFirst)
        Me.fraOtherOptions.Controls.Add(Me.Label5)
        Me.fraOtherOptions.Controls.Add(Me.Label4)
        Me.fraOtherOptions.Controls.Add(Me.Label3)
        Me.fraOtherOptions.Controls.Add(Me.Label2)
        Me.fraOtherOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraOtherOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOtherOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOtherOptions.Location = New System.Drawing.Point(136, 122)
        Me.fraOtherOptions.Name = "fraOtherOptions"
        Me.fraOtherOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOtherOptions.Size = New System.Drawing.Size(334, 174)
        Me.fraOtherOptions.TabIndex = 70
        Me.fraOtherOptions.Visible = False
        '
        'sStep4
        '
        Me.sStep4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep4.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep4.Location = New System.Drawing.Point(24, 186)
        Me.sStep4.Name = "sStep4"
        Me.sStep4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep4.Size = New System.Drawing.Size(17, 17)
        Me.sStep4.TabIndex = 76
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(8, 226)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 75
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(24, 138)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 74
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(24, 98)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 73
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(24, 58)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 72
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(8, 18)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 71
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(0, 306)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 77
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(128, -6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(353, 57)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Message Box"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(16, 34)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 192)
        Me.Line2.TabIndex = 78
        '
        'lblStep4
        '
        Me.lblStep4.BackColor = System.Drawing.Color.Black
        Me.lblStep4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep4.ForeColor = System.Drawing.Color.White
        Me.lblStep4.Location = New System.Drawing.Point(48, 186)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep4.Size = New System.Drawing.Size(81, 17)
        Me.lblStep4.TabIndex = 64
        Me.lblStep4.Text = "Options"
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(48, 98)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(81, 17)
        Me.lblStep2.TabIndex = 63
        Me.lblStep2.Text = "Buttons"
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(48, 138)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(73, 17)
        Me.lblStep3.TabIndex = 62
        Me.lblStep3.Text = "Icon"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(48, 58)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(81, 17)
        Me.lblStep1.TabIndex = 61
        Me.lblStep1.Text = "User Input"
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(40, 226)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 60
        Me.lblFinish.Text = "Finish"
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(40, 18)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 59
        Me.lblStart.Text = "Start"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(32, 26)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 208)
        Me.Line3.TabIndex = 79
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(16, 26)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 80
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(16, 234)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 81
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(0, -6)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(129, 313)
        Me.Shape1.TabIndex = 82
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(160, 58)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 66
        '
        'fraIcontoDisplay
        '
        Me.fraIcontoDisplay.BackColor = System.Drawing.Color.White
        Me.fraIcontoDisplay.Controls.Add(Me.optStop)
        Me.fraIcontoDisplay.Controls.Add(Me.optQuestion)
        Me.fraIcontoDisplay.Controls.Add(Me.optExclamation)
        Me.fraIcontoDisplay.Controls.Add(Me.optInfo)
        Me.fraIcontoDisplay.Controls.Add(Me.Image4)
        Me.fraIcontoDisplay.Controls.Add(Me.Image3)
        Me.fraIcontoDisplay.Controls.Add(Me.Image2)
        Me.fraIcontoDisplay.Controls.Add(Me.Image1)
        Me.fraIcontoDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraIcontoDisplay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraIcontoDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraIcontoDisplay.Location = New System.Drawing.Point(136, 122)
        Me.fraIcontoDisplay.Name = "fraIcontoDisplay"
        Me.fraIcontoDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraIcontoDisplay.Size = New System.Drawing.Size(334, 174)
        Me.fraIcontoDisplay.TabIndex = 69
        Me.fraIcontoDisplay.Text = "Frame1"
        Me.fraIcontoDisplay.Visible = False
        '
        'optStop
        '
        Me.optStop.BackColor = System.Drawing.Color.White
        Me.optStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStop.Location = New System.Drawing.Point(8, 40)
        Me.optStop.Name = "optStop"
        Me.optStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStop.Size = New System.Drawing.Size(81, 25)
        Me.optStop.TabIndex = 24
        Me.optStop.TabStop = True
        Me.optStop.Text = "Stop symbol"
        Me.optStop.UseVisualStyleBackColor = False
        '
        'optQuestion
        '
        Me.optQuestion.BackColor = System.Drawing.Color.White
        Me.optQuestion.Cursor = System.Windows.Forms.Cursors.Default
        Me.optQuestion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optQuestion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuestion.Location = New System.Drawing.Point(8, 104)
        Me.optQuestion.Name = "optQuestion"
        Me.optQuestion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optQuestion.Size = New System.Drawing.Size(89, 25)
        Me.optQuestion.TabIndex = 23
        Me.optQuestion.TabStop = True
        Me.optQuestion.Text = "Question mark"
        Me.optQuestion.UseVisualStyleBackColor = False
        '
        'optExclamation
        '
        Me.optExclamation.BackColor = System.Drawing.Color.White
        Me.optExclamation.Cursor = System.Windows.Forms.Cursors.Default
        Me.optExclamation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExclamation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optExclamation.Location = New System.Drawing.Point(160, 40)
        Me.optExclamation.Name = "optExclamation"
        Me.optExclamation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optExclamation.Size = New System.Drawing.Size(105, 25)
        Me.optExclamation.TabIndex = 22
        Me.optExclamation.TabStop = True
        Me.optExclamation.Text = "Exclamation mark"
        Me.optExclamation.UseVisualStyleBackColor = False
        '
        'optInfo
        '
        Me.optInfo.BackColor = System.Drawing.Color.White
        Me.optInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInfo.Location = New System.Drawing.Point(160, 104)
        Me.optInfo.Name = "optInfo"
        Me.optInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInfo.Size = New System.Drawing.Size(113, 25)
        Me.optInfo.TabIndex = 21
        Me.optInfo.TabStop = True
        Me.optInfo.Text = "Information symbol"
        Me.optInfo.UseVisualStyleBackColor = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(280, 40)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 25
        Me.Image4.TabStop = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(104, 104)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 26
        Me.Image3.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(280, 104)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.TabIndex = 27
        Me.Image2.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(104, 40)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 28
        Me.Image1.TabStop = False
        '
        'fraUserInput
        '
        Me.fraUserInput.BackColor = System.Drawing.Color.White
        Me.fraUserInput.Controls.Add(Me.txtVariable)
        Me.fraUserInput.Controls.Add(Me.optNoUserInput)
        Me.fraUserInput.Controls.Add(Me.optAllowUserInput)
        Me.fraUserInput.Controls.Add(Me.lblAssignResponseVariable)
        Me.fraUserInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraUserInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraUserInput.Location = New System.Drawing.Point(136, 122)
        Me.fraUserInput.Name = "fraUserInput"
        Me.fraUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraUserInput.Size = New System.Drawing.Size(334, 174)
        Me.fraUserInput.TabIndex = 68
        Me.fraUserInput.Visible = False
        '
        'txtVariable
        '
        Me.txtVariable.AcceptsReturn = True
        Me.txtVariable.BackColor = System.Drawing.SystemColors.Window
        Me.txtVariable.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVariable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariable.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVariable.Location = New System.Drawing.Point(40, 120)
        Me.txtVariable.MaxLength = 0
        Me.txtVariable.Name = "txtVariable"
        Me.txtVariable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVariable.Size = New System.Drawing.Size(225, 20)
        Me.txtVariable.TabIndex = 35
        Me.txtVariable.Text = "$MessageResponse"
        '
        'optNoUserInput
        '
        Me.optNoUserInput.BackColor = System.Drawing.Color.White
        Me.optNoUserInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNoUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNoUserInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNoUserInput.Location = New System.Drawing.Point(16, 32)
        Me.optNoUserInput.Name = "optNoUserInput"
        Me.optNoUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNoUserInput.Size = New System.Drawing.Size(249, 25)
        Me.optNoUserInput.TabIndex = 32
        Me.optNoUserInput.TabStop = True
        Me.optNoUserInput.Text = "Display a message box with an O.K. button"
        Me.optNoUserInput.UseVisualStyleBackColor = False
        '
        'optAllowUserInput
        '
        Me.optAllowUserInput.BackColor = System.Drawing.Color.White
        Me.optAllowUserInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAllowUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAllowUserInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAllowUserInput.Location = New System.Drawing.Point(16, 72)
        Me.optAllowUserInput.Name = "optAllowUserInput"
        Me.optAllowUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAllowUserInput.Size = New System.Drawing.Size(249, 25)
        Me.optAllowUserInput.TabIndex = 25
        Me.optAllowUserInput.TabStop = True
        Me.optAllowUserInput.Text = "Allow user to respond to message box and keep track of reply"
        Me.optAllowUserInput.UseVisualStyleBackColor = False
        '
        'fraButtonsToDisplayForMessagebox
        '
        Me.fraButtonsToDisplayForMessagebox.BackColor = System.Drawing.Color.White
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optOKandCancel)
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optAbortRetryandIgnore)
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optYesNoandCancel)
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optYesandNo)
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optRetryandCancel)
        Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.optOKOnly)
        Me.fraButtonsToDisplayForMessagebox.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraButtonsToDisplayForMessagebox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraButtonsToDisplayForMessagebox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraButtonsToDisplayForMessagebox.Location = New System.Drawing.Point(136, 122)
        Me.fraButtonsToDisplayForMessagebox.Name = "fraButtonsToDisplayForMessagebox"
        Me.fraButtonsToDisplayForMessagebox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraButtonsToDisplayForMessagebox.Size = New System.Drawing.Size(334, 174)
        Me.fraButtonsToDisplayForMessagebox.TabIndex = 67
        Me.fraButtonsToDisplayForMessagebox.Visible = False
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(128, -6)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(414, 313)
        Me.sWhiteBackground.TabIndex = 83
        '
        'InsertMessageBoxForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdFinish)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.fraOtherOptions)
        Me.Controls.Add(Me.sStep4)
        Me.Controls.Add(Me.sFinish)
        Me.Controls.Add(Me.sStep3)
        Me.Controls.Add(Me.sStep2)
        Me.Controls.Add(Me.sStep1)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.lblStep4)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Shape1)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.fraIcontoDisplay)
        Me.Controls.Add(Me.fraUserInput)
        Me.Controls.Add(Me.fraButtonsToDisplayForMessagebox)
        Me.Controls.Add(Me.sWhiteBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InsertMessageBoxForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Message Box Wizard"
        Me.fraOtherOptions.ResumeLayout(False)
        Me.fraOtherOptions.PerformLayout()
        Me.fraIcontoDisplay.ResumeLayout(False)
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraUserInput.ResumeLayout(False)
        Me.fraUserInput.PerformLayout()
        Me.fraButtonsToDisplayForMessagebox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents txtTimeout As System.Windows.Forms.TextBox
    Public WithEvents txtTitle As System.Windows.Forms.TextBox
    Public WithEvents txtMessage As System.Windows.Forms.TextBox
    Public WithEvents chkSystemModal As System.Windows.Forms.CheckBox
    Public WithEvents optSecond As System.Windows.Forms.RadioButton
    Public WithEvents optThird As System.Windows.Forms.RadioButton
    Public WithEvents optOKandCancel As System.Windows.Forms.RadioButton
    Public WithEvents optAbortRetryandIgnore As System.Windows.Forms.RadioButton
    Public WithEvents optYesNoandCancel As System.Windows.Forms.RadioButton
    Public WithEvents optFirst As System.Windows.Forms.RadioButton
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents optYesandNo As System.Windows.Forms.RadioButton
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents optRetryandCancel As System.Windows.Forms.RadioButton
    Public WithEvents optOKOnly As System.Windows.Forms.RadioButton
    Public WithEvents lblAssignResponseVariable As System.Windows.Forms.Label
    Public WithEvents cmdFinish As System.Windows.Forms.Button
    Public WithEvents cmdNext As System.Windows.Forms.Button
    Public WithEvents cmdBack As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents fraOtherOptions As System.Windows.Forms.Panel
    Public WithEvents sStep4 As System.Windows.Forms.Label
    Public WithEvents sFinish As System.Windows.Forms.Label
    Public WithEvents sStep3 As System.Windows.Forms.Label
    Public WithEvents sStep2 As System.Windows.Forms.Label
    Public WithEvents sStep1 As System.Windows.Forms.Label
    Public WithEvents sStart As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents lblStep4 As System.Windows.Forms.Label
    Public WithEvents lblStep2 As System.Windows.Forms.Label
    Public WithEvents lblStep3 As System.Windows.Forms.Label
    Public WithEvents lblStep1 As System.Windows.Forms.Label
    Public WithEvents lblFinish As System.Windows.Forms.Label
    Public WithEvents lblStart As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents fraIcontoDisplay As System.Windows.Forms.Panel
    Public WithEvents optStop As System.Windows.Forms.RadioButton
    Public WithEvents optQuestion As System.Windows.Forms.RadioButton
    Public WithEvents optExclamation As System.Windows.Forms.RadioButton
    Public WithEvents optInfo As System.Windows.Forms.RadioButton
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents fraUserInput As System.Windows.Forms.Panel
    Public WithEvents txtVariable As System.Windows.Forms.TextBox
    Public WithEvents optNoUserInput As System.Windows.Forms.RadioButton
    Public WithEvents optAllowUserInput As System.Windows.Forms.RadioButton
    Public WithEvents fraButtonsToDisplayForMessagebox As System.Windows.Forms.Panel
    Public WithEvents sWhiteBackground As System.Windows.Forms.Label
End Class
