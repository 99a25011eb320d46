<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertTextFromFileForm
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
        Me.txtTextToInsert = New System.Windows.Forms.RichTextBox()
        Me.cmdColorInsertText = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdInsertAllText = New System.Windows.Forms.Button()
        Me.cmdInsertSelectedText = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtTextToInsert
        '
        Me.txtTextToInsert.DetectUrls = False
        Me.txtTextToInsert.HideSelection = False
        Me.txtTextToInsert.Location = New System.Drawing.Point(1, 3)
        Me.txtTextToInsert.Name = "txtTextToInsert"
        Me.txtTextToInsert.Size = New System.Drawing.Size(672, 392)
        Me.txtTextToInsert.TabIndex = 10
        Me.txtTextToInsert.Text = ""
        '
        'cmdColorInsertText
        '
        Me.cmdColorInsertText.BackColor = System.Drawing.SystemColors.Control
        Me.cmdColorInsertText.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdColorInsertText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdColorInsertText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdColorInsertText.Location = New System.Drawing.Point(273, 403)
        Me.cmdColorInsertText.Name = "cmdColorInsertText"
        Me.cmdColorInsertText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdColorInsertText.Size = New System.Drawing.Size(113, 25)
        Me.cmdColorInsertText.TabIndex = 9
        Me.cmdColorInsertText.Text = "&Color TheText"
        Me.cmdColorInsertText.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(17, 403)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(73, 25)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdInsertAllText
        '
        Me.cmdInsertAllText.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInsertAllText.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInsertAllText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInsertAllText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInsertAllText.Location = New System.Drawing.Point(401, 403)
        Me.cmdInsertAllText.Name = "cmdInsertAllText"
        Me.cmdInsertAllText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInsertAllText.Size = New System.Drawing.Size(121, 25)
        Me.cmdInsertAllText.TabIndex = 7
        Me.cmdInsertAllText.Text = "Insert &All Text"
        Me.cmdInsertAllText.UseVisualStyleBackColor = True
        '
        'cmdInsertSelectedText
        '
        Me.cmdInsertSelectedText.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInsertSelectedText.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInsertSelectedText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInsertSelectedText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInsertSelectedText.Location = New System.Drawing.Point(537, 403)
        Me.cmdInsertSelectedText.Name = "cmdInsertSelectedText"
        Me.cmdInsertSelectedText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInsertSelectedText.Size = New System.Drawing.Size(121, 25)
        Me.cmdInsertSelectedText.TabIndex = 6
        Me.cmdInsertSelectedText.Text = "Insert &Selected Text"
        Me.cmdInsertSelectedText.UseVisualStyleBackColor = True
        '
        'InsertTextFromFileForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtTextToInsert)
        Me.Controls.Add(Me.cmdColorInsertText)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdInsertAllText)
        Me.Controls.Add(Me.cmdInsertSelectedText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InsertTextFromFileForm2"
        Me.Text = "Insert Text From File"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTextToInsert As System.Windows.Forms.RichTextBox
    Public WithEvents cmdColorInsertText As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdInsertAllText As System.Windows.Forms.Button
    Public WithEvents cmdInsertSelectedText As System.Windows.Forms.Button
End Class
