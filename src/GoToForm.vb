Option Compare Text
Option Strict Off
Option Explicit On

Public Class GoToForm

    ''' <summary>
    ''' Set only by the Cancel button, so closing through Go leaves it False.
    ''' </summary>
    Private mCancelClicked As Boolean
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property

    Private Sub cboLabelCombo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboLabelCombo.Enter
        optLabel.Checked = True
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        'A simple cancel click sub... very simple
        CancelClicked = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The dialog closes even when GotoSelectedText rejected the line number.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
        'Jump to the place in the file
        GotoSelectedText()

        'Close the window down
        Me.Close()
    End Sub

    Private Sub frmGoTo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Lock the window so that it can't redraw
        'also show the mouse pointer as a wait cursor
        IsProcessingTextBoolean = True
        LockWindow(True)
        Me.Cursor = Cursors.WaitCursor

        'Add the items to the combo box
        cboLabelCombo.Items.Clear()

        ' FindLabels moves the selection, so the user's selection is saved here and restored
        ' before unlocking.
        Dim oldstart As Integer = MainForm.ScriptRichTextBox.SelectionStart, _
            oldlen As Integer = MainForm.ScriptRichTextBox.SelectionLength

        'a quicker way to find at runtime
        MainForm.ScriptRichTextBox.SelectionStart = 0
        While FindLabels()
            MainForm.ScriptRichTextBox.SelectionStart = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
        End While

        'Check to see if the combo box should be sorted or not
        cboLabelCombo.Sorted = My.Settings.GeneralAlphabatizeLables

        'Select the first item in the combo box
        If cboLabelCombo.Items.Count > 0 Then
            ' With no labels the Label option is disabled, which leaves only the line path.
            cboLabelCombo.Enabled = True
            cboLabelCombo.SelectedIndex = 0
            optLabel.Enabled = True
        Else
            cboLabelCombo.Enabled = False
            optLabel.Enabled = False
        End If

        'set maximum line number
        ToolTip1.SetToolTip(txtLineNumber, "Enter the line number to jump to (from 1 to " & UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) & ")")

        'restore the selected text
        MainForm.ScriptRichTextBox.SelectionStart = oldstart
        MainForm.ScriptRichTextBox.SelectionLength = oldlen

        'Unlock the window and redraw it.
        LockWindow(False)
        Me.Cursor = Cursors.Default
        IsProcessingTextBoolean = False
    End Sub

    Private Sub txtLineNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLineNumber.Enter
        optLine.Checked = True
    End Sub

    ''' <summary>
    ''' Returns True whenever a colon is found at or after SelectionStart, even if what follows is
    ''' not a label, and leaves that text selected so the caller can step past it. The text counts
    ''' as a label only if it has the gCommandsColor color.
    ''' </summary>
    Private Function FindLabels() As Boolean
        'Find the next colon
        Dim found As Integer = MainForm.ScriptRichTextBox.Find(":", MainForm.ScriptRichTextBox.SelectionStart, -1, Windows.Forms.RichTextBoxFinds.None)

        'if ':' is found
        If found <> -1 Then

            'find the end of the line... all labels must be defined after a colon
            Dim nextspace As Integer = InStr(found + 1, MainForm.ScriptRichTextBox.Text, vbLf)

            'if this is the last line...
            If nextspace = 0 Then
                'find next space
                nextspace = InStr(found + 1, MainForm.ScriptRichTextBox.Text, " ")
                'if no space found either...
                If nextspace = 0 Then
                    'the label runs to the last character in the file
                    nextspace = Len(MainForm.ScriptRichTextBox.Text) + 1
                End If
            End If

            'select the label text
            MainForm.ScriptRichTextBox.SelectionStart = found + 1
            ' found is zero-based but InStr is one-based, hence minus two: for ":abc" followed by
            ' a line feed at offset 4, nextspace is 5 and the length is 5 - 0 - 2 = 3, which
            ' selects "abc".
            MainForm.ScriptRichTextBox.SelectionLength = nextspace - found - 2

            'if what we have here is a label then
            If MainForm.ScriptRichTextBox.SelectionColor.Equals(gCommandsColor) Then
                'add it to the combo box
                cboLabelCombo.Items.Add(MainForm.ScriptRichTextBox.SelectedText)
            End If

            Return True
        Else
            Return False
        End If
    End Function

    Private Sub GotoSelectedText()
        If optLine.Checked = True Then
            ' Val gives 0 for text that does not start with a number, so such input fails the
            ' range check and shows the message.
            Dim linenum As Double = Val(Trim(txtLineNumber.Text))

            'make sure that linenum is numeric, if it is... then that's the line number to goto
            If IsNumeric(linenum) Then
                If linenum >= 1 AndAlso linenum <= UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) Then
                    MainForm.ScriptRichTextBox.SelectionStart = UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_LINEINDEX, Val(Trim(txtLineNumber.Text)) - 1, 0)
                Else
                    MsgBox("The line number must be a numeric number between 1 and " & UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0), MsgBoxStyle.OkOnly, "Invalid Line Number")
                    Exit Sub
                End If
            End If
        Else
            'goto the label
            MainForm.ScriptRichTextBox.SelectionStart = 0
            Dim found As Integer = MainForm.ScriptRichTextBox.Find(":" & cboLabelCombo.Text, MainForm.ScriptRichTextBox.SelectionStart, Len(MainForm.ScriptRichTextBox.Text), RichTextBoxFinds.WholeWord)

            If found <> -1 Then
                ' Find selects the match, so this checks the color of the first ":label"
                ' occurrence. If it is not command-colored, the cursor stays at the start.
                If MainForm.ScriptRichTextBox.SelectionColor.Equals(gCommandsColor) Then
                    MainForm.ScriptRichTextBox.SelectionStart = found
                    MainForm.ScriptRichTextBox.SelectionLength = Len(cboLabelCombo.Text) + 1
                End If
            End If
        End If
    End Sub

End Class
