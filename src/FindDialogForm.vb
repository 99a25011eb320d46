Option Strict Off
Option Explicit On

''' <summary>
''' Find/replace dialog for MainForm.ScriptRichTextBox. Button captions double as state: "&amp;Find"
''' vs "&amp;Find Next", and "&amp;Replace..." (panel hidden) vs "&amp;Replace" (panel shown).
''' </summary>
Public Class FindDialogForm
    '-----------------------------------------------------------------------------------------
    Friend strLastFind As String
    ''' <summary>
    ''' Set through FindNext; the next Activated consumes it once to repeat the search.
    ''' </summary>
    Private mFindNext As Boolean
    '-----------------------------------------------------------------------------------------
    '=========================================================
    Private Sub cmdFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFind.Click
        Dim sFindOptions As Integer
        Dim sStartPos As Integer
        Dim sEndPos As Integer
        Dim sResults As Integer
        'Remember last find (for replace option)
        strLastFind = txtFindMulti.Text
        'What options setup correctly
        sFindOptions = ReturnFindOptions()
        'Check Find direction and set start and end properly
        If optUp.Checked Then
            'Search toward beginning of document
            sStartPos = 0
            ' Up searches from 0 to the selection start, e.g. selection at 10 gives the range
            ' 0..10, so the current match is not found again.
            sEndPos = MainForm.ScriptRichTextBox.SelectionStart
        Else
            'Search toward end of document
            sStartPos = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
            ' Find rejects a negative start, so keep it at 0 or above.
            If sStartPos < 0 Then
                sStartPos = 0
            End If
            ' An end of -1 makes Find search to the end of the text.
            sEndPos = (-1)
        End If
        ' On the first search a miss leaves the Replace buttons as they were; after "Find Next" a
        ' miss disables them and resets the caption.
        If cmdFind.Text = "&Find" Then
            sResults = MainForm.ScriptRichTextBox.Find(txtFindMulti.Text, sStartPos, sEndPos, CType(sFindOptions, System.Windows.Forms.RichTextBoxFinds))
            If sResults = (-1) Then
                MsgBox("Search text (" & txtFindMulti.Text & ") was not found!", MsgBoxStyle.Exclamation, Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                cmdFind.Text = "&Find"
                MainForm.FindToolStripMenuItem.Enabled = False
            Else
                cmdReplace.Enabled = True
                cmdReplaceAll.Enabled = True
                cmdFind.Text = "&Find Next"
                MainForm.FindToolStripMenuItem.Enabled = True
            End If
        Else
            sResults = MainForm.ScriptRichTextBox.Find(txtFindMulti.Text, sStartPos, sEndPos, CType(sFindOptions, System.Windows.Forms.RichTextBoxFinds))
            If sResults = (-1) Then
                MsgBox("Search text (" & txtFindMulti.Text & ") was not found!", MsgBoxStyle.Exclamation, Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                cmdFind.Text = "&Find"
                cmdReplace.Enabled = False
                cmdReplaceAll.Enabled = False
                MainForm.FindToolStripMenuItem.Enabled = False
            Else
                MainForm.FindToolStripMenuItem.Enabled = True
            End If
        End If
    End Sub


    Private Sub cmdReplace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReplace.Click
        Dim sStartPos As Integer
        Dim sFindOptions As Integer
        Dim sResults As Integer
        Dim sEndPos As Integer

        ' Makes Activated lay the dialog out with the replace panel shown.
        IsReplaceBoolean = True
        'Remember last find (for replace option)
        strLastFind = txtFindMulti.Text
        ' The first click only opens the replace panel and resizes the form; nothing is replaced
        ' until the next click.
        If cmdReplace.Text = "&Replace..." Then
            cmdReplace.Text = "&Replace"
            lblReplace.Visible = True
            txtReplaceMulti.Visible = True
            cmdReplaceAll.Visible = True
            ' Moves the frames 15 pixels below the replace box and sizes the form 40 pixels below
            ' the frames.
            fraOptions.Top = txtReplaceMulti.Height + txtReplaceMulti.Top + 15
            fraDirection.Top = fraOptions.Top
            Me.Height = fraOptions.Top + fraOptions.Height + 40
            txtFindMulti_TextChanged(txtFindMulti, New System.EventArgs())
            Exit Sub
        Else
            'What options setup correctly
            sFindOptions = ReturnFindOptions()
            'What start position
            If optUp.Checked Then
                'Search toward beginning of document
                sStartPos = 0
                sEndPos = MainForm.ScriptRichTextBox.SelectionStart
            Else
                'Search toward end of document
                sStartPos = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
                If sStartPos < 0 Then
                    sStartPos = 0
                End If
                sEndPos = (-1)
            End If
            'Replace selected text if there is some
            With MainForm.ScriptRichTextBox
                ' The selection must equal the find text, ignoring case unless Match Case is set.
                If StrComp(.SelectedText, txtFindMulti.Text, If(chkMatchCase.Checked, CompareMethod.Binary, CompareMethod.Text)) = 0 Then
                    'Replace the selected text
                    InsertTextString = txtReplaceMulti.Text
                    IsProcessingTextBoolean = True
                    .SelectedText = ""
                    IsProcessingTextBoolean = False
                    ' Only the find text is compared; the inserted text goes through
                    ' mColorRTB.InsertTextString rather than txtReplaceMulti.Text directly.
                    MainForm.ScriptRichTextBox.SelectedText = MainForm.mColorRTB.InsertTextString(InsertTextString)
                    DocumentChangedBoolean = True
                    MainForm.UpdateCaption()
                    'Find next matching word
                    If Not optUp.Checked Then
                        sStartPos = .SelectionStart + .SelectionLength
                    End If
                    ' This search runs up to the replaced text, which starts at sEndPos as the match
                    ' did, or on to the end of the text with the same options, and it selects the next
                    ' match for the next click.
                    sResults = .Find(txtFindMulti.Text, sStartPos, sEndPos, CType(sFindOptions, System.Windows.Forms.RichTextBoxFinds))
                Else
                    ' The selection is not a match, so this click only selects the next match;
                    ' nothing is replaced yet.
                    sResults = .Find(txtFindMulti.Text, sStartPos, sEndPos, CType(sFindOptions, System.Windows.Forms.RichTextBoxFinds))
                    If sResults = (-1) Then
                        MsgBox("The search text (" & txtFindMulti.Text & ") was not found!  No replacements were made.", MsgBoxStyle.Information, Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                        cmdFind.Text = "&Find"
                        cmdReplace.Enabled = False
                        cmdReplaceAll.Enabled = False
                    End If
                End If
            End With
        End If
        txtFindMulti_TextChanged(txtFindMulti, New System.EventArgs())
    End Sub
    Private Sub cmdReplaceAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReplaceAll.Click
        Dim sCount As Integer
        Dim sStartPos As Integer
        Dim sFindOptions As Integer
        Dim sEndPos As Integer
        sCount = 0
        IsReplaceBoolean = True
        'Remember last find (for replace option)
        strLastFind = txtFindMulti.Text
        'What options setup correctly
        sFindOptions = ReturnFindOptions()
        'Setup search direction
        If optUp.Checked Then
            'Search toward beginning of document
            sStartPos = 0
            sEndPos = MainForm.ScriptRichTextBox.SelectionStart
        Else
            'Search toward end of document
            sStartPos = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
            If sStartPos < 0 Then
                sStartPos = 0
            End If
            sEndPos = (-1)
        End If
        'Replace all matching words
        With MainForm.ScriptRichTextBox
            ' Each successful Find selects the match, which the following lines replace; the loop
            ' ends when Find returns -1.
            Do While .Find(txtFindMulti.Text, sStartPos, sEndPos, CType(sFindOptions, System.Windows.Forms.RichTextBoxFinds)) <> (-1)
                'Replace the selected text
                DocumentChangedBoolean = True
                MainForm.UpdateCaption()
                sCount = sCount + 1
                InsertTextString = txtReplaceMulti.Text
                IsProcessingTextBoolean = True
                .SelectedText = ""
                IsProcessingTextBoolean = False
                MainForm.ScriptRichTextBox.SelectedText = MainForm.mColorRTB.InsertTextString(InsertTextString)
                If optUp.Checked Then
                    'Search toward beginning of document
                    If MainForm.ScriptRichTextBox.SelectionStart - Len(InsertTextString) >= 0 Then
                        MainForm.ScriptRichTextBox.SelectionStart = MainForm.ScriptRichTextBox.SelectionStart - Len(InsertTextString)
                    End If
                    sStartPos = 0
                    sEndPos = MainForm.ScriptRichTextBox.SelectionStart
                    ' Nothing is left before text replaced at the start of the script.
                    If sEndPos < 1 Then
                        Exit Do
                    End If
                Else
                    'Search toward end of document
                    sStartPos = .SelectionStart
                    ' Find rejects a start beyond the text length.
                    If sStartPos > Len(.Text) Then
                        sStartPos = Len(.Text)
                    End If
                    sEndPos = (-1)
                End If
            Loop
            If sCount > 0 Then
                MsgBox("The script file has been searched. " & vbCrLf & sCount & " replacements have been made.", MsgBoxStyle.OkOnly, "Replace All Finished")
            Else
                MsgBox("The search text (" & txtFindMulti.Text & ") was not found!  No replacements were made.", MsgBoxStyle.Information, Reflection.Assembly.GetExecutingAssembly.GetName.Name)
            End If
            ' Replace All always returns the dialog to its initial Find state, whatever the count.
            cmdFind.Text = "&Find"
            cmdReplace.Enabled = False
            cmdReplaceAll.Enabled = False
            MainForm.FindToolStripMenuItem.Enabled = False
        End With
        txtFindMulti_TextChanged(txtFindMulti, New System.EventArgs())
    End Sub
    ''' <summary>
    ''' Hides rather than closes, so the form and its fields persist. Clearing strLastFind lets the
    ''' next activation take the editor's selection.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        txtReplaceMulti.Visible = False
        lblReplace.Visible = False
        cmdReplace.Text = "&Replace..."
        Me.Hide()
        strLastFind = ""
    End Sub

    ''' <summary>
    ''' With empty find text, Replace stays enabled only while its caption is "&amp;Replace...", so
    ''' the panel can still be opened.
    ''' </summary>
    Private Sub txtFindMulti_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFindMulti.TextChanged
        If Len(txtFindMulti.Text) > 0 Then
            cmdFind.Enabled = True
            cmdReplaceAll.Enabled = True
            cmdReplace.Enabled = True
        Else
            cmdFind.Enabled = False
            If cmdReplace.Text = "&Replace..." Then
                cmdReplace.Enabled = True
            Else
                cmdReplace.Enabled = False
            End If
            cmdReplaceAll.Enabled = False
        End If
    End Sub
    '=========================================================
    Private Sub frmFindDialog_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        Dim maxLines As Integer

        ' A pending Find Next repeats the search and skips the relayout below.
        If mFindNext Then
            mFindNext = False
            cmdFind_Click(Me, New System.EventArgs())
            cmdFind.Focus()
            Exit Sub
        End If

        'Set the Find What text to highlighted text
        If MainForm.ScriptRichTextBox.SelectionLength > 0 Then
            ' A remembered search wins over the current selection. This only applies when
            ' something is selected.
            If strLastFind = "" Then
                txtFindMulti.Text = MainForm.ScriptRichTextBox.SelectedText
            Else
                txtFindMulti.Text = strLastFind
            End If
        End If

        ' One line more than the setting, e.g. a setting of 3 gives 4 lines and a box height of 68
        ' (17 per line).
        maxLines = My.Settings.GeneralFindLinesToDisplay + 1

        'Set multiline options
        If My.Settings.GeneralFindMultipleLines Then
            txtFindMulti.Multiline = True
            txtReplaceMulti.Multiline = True
            txtFindMulti.AcceptsReturn = True
            txtReplaceMulti.AcceptsReturn = True
            txtFindMulti.Height = (17 * maxLines)
            lblReplace.Top = txtFindMulti.Top + txtFindMulti.Height + 15
            txtReplaceMulti.Top = lblReplace.Top
            txtReplaceMulti.Height = txtFindMulti.Height
        Else
            txtFindMulti.Multiline = False
            txtReplaceMulti.Multiline = False
            txtFindMulti.AcceptsReturn = False
            txtReplaceMulti.AcceptsReturn = False
            ' Restores the designer's single-line height and puts the replace row back near its
            ' designer position.
            txtFindMulti.Height = 20
            lblReplace.Top = 40
            txtReplaceMulti.Top = lblReplace.Top
            txtReplaceMulti.Height = txtFindMulti.Height
        End If

        'Locate options at the bottom after the textboxes
        'this ensures the fraOptions location is correct regardless of font, size
        If IsReplaceBoolean Then
            ' The frames go 15 pixels below whichever text box is the lowest one showing.
            fraOptions.Top = txtReplaceMulti.Height + txtReplaceMulti.Top + 15
            cmdReplace.Text = "&Replace"
            lblReplace.Visible = True
            txtReplaceMulti.Visible = True
            cmdReplaceAll.Visible = True
        Else
            fraOptions.Top = txtFindMulti.Height + txtFindMulti.Top + 15
            cmdReplace.Text = "&Replace..."
            lblReplace.Visible = False
            txtReplaceMulti.Visible = False
            cmdReplaceAll.Visible = False
        End If

        'Set the form size to account for the multiline textboxes
        fraDirection.Top = fraOptions.Top   'align the Direction controls with the Options controls
        Me.Height = fraOptions.Top + fraOptions.Height + 40	'number values "+ x" will vary depending on Windows setting

        txtFindMulti_TextChanged(txtFindMulti, New System.EventArgs())
    End Sub

    Private Sub txtFindMulti_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFindMulti.GotFocus
        ' Enter runs the action for whichever box has focus.
        Me.AcceptButton = cmdFind
    End Sub

    Private Sub txtReplaceMulti_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtReplaceMulti.GotFocus
        Me.AcceptButton = cmdReplace
    End Sub
    ''' <summary>
    ''' Builds RichTextBoxFinds flags. The bits are distinct, so adding equals Or.
    ''' </summary>
    Private Function ReturnFindOptions() As Integer
        ReturnFindOptions = RichTextBoxFinds.None
        If chkMatchCase.Checked = True Then
            ReturnFindOptions = ReturnFindOptions + RichTextBoxFinds.MatchCase
        End If
        If chkWholeWord.Checked = True Then
            ReturnFindOptions = ReturnFindOptions + RichTextBoxFinds.WholeWord
        End If
        ' Reverse is added only for Up; no flag means a forward search.
        If optUp.Checked = True Then
            ReturnFindOptions = ReturnFindOptions + RichTextBoxFinds.Reverse
        End If
    End Function
    ''' <summary>
    ''' Set to True before activating the dialog to repeat the last search instead of resetting the
    ''' layout.
    ''' </summary>
    Public Property FindNext() As Boolean
        Get
            FindNext = mFindNext
        End Get
        Set(ByVal Value As Boolean)
            mFindNext = Value
        End Set
    End Property
End Class
