''' <summary>
''' Runs a five-step wizard (start, drive letter, shared resource, options, finish) that builds a
''' network drive mapping command and exposes it through TextToInsert. intStepNumber holds the
''' current step, and Back, Next and Load all change it and then call SetupStepsDisplay and
''' SetupButtons in that order, so panels and buttons stay in step. ShareNameOK is checked on
''' entering step 3 and again on Finish, and it sends the wizard back to step 2 if the share name
''' fails. Callers read CancelClicked and TextToInsert once the form has closed.
''' </summary>
Public Class InsertDriveMappingForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current wizard step, from 0 (start) to 4 (ready to finish); only Load, Back, Next and
    ''' ShareNameOK change it.
    ''' </summary>
    Private intStepNumber As Integer
    Private mCancelClicked As Boolean
    ''' <summary>
    ''' Stays Nothing unless Finish passes validation, so a closed form with no text means nothing
    ''' was built.
    ''' </summary>
    Private mTextToInsert As String

#Region "Properties"

    Public Property CancelClicked() As Boolean
        Get
            CancelClicked = mCancelClicked
        End Get
        Set(ByVal value As Boolean)
            mCancelClicked = value
        End Set
    End Property

    Public Property TextToInsert() As String
        Get
            TextToInsert = mTextToInsert
        End Get
        Set(ByVal value As String)
            mTextToInsert = value
        End Set
    End Property

#End Region


    Private Sub chkConnectAsDifferentUser_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkConnectAsDifferentUser.CheckStateChanged
        ' Credential fields are usable only while the box is checked. Unchecking also clears them,
        ' so checking again starts with empty fields.
        If chkConnectAsDifferentUser.Checked = True Then
            lblUserName.Enabled = True
            lblPassword.Enabled = True
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        Else
            lblUserName.Enabled = False
            lblPassword.Enabled = False
            txtUserName.Enabled = False
            txtPassword.Enabled = False
            txtUserName.Text = ""
            txtPassword.Text = ""
        End If

    End Sub

    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        ' SetupButtons disables Back at step 0, so this never goes below 0.
        intStepNumber = intStepNumber - 1
        SetupStepsDisplay()
        SetupButtons()
    End Sub

    Private Sub cmdBrowseForShare_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseForShare.Click
        Dim myFolderDialog As New FolderBrowserDialog

        myFolderDialog.Description = "Select the network resource that you will map the drive to:"
        ' The dialog opens at the saved favourites path; the text box changes only when the user
        ' picks OK.
        myFolderDialog.SelectedPath = My.Settings.PathsFavorites
        If myFolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtSharedResource.Text = myFolderDialog.SelectedPath
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Set before Close so the caller can tell cancel apart from a normal close.
        Me.CancelClicked = True
        Me.Close()
    End Sub

    Private Sub cmdFinish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFinish.Click
        Dim strConstructedText As String

        ' ShareNameOK also moves the wizard back to step 2 on failure, so Finish leaves the form
        ' open with nothing built.
        If ShareNameOK() = False Then Exit Sub

        'build the insertion text
        strConstructedText = "USE "
        strConstructedText = strConstructedText & Trim(cboDriveLetter.Text) & " "
        ' The share is wrapped in quotes so paths with spaces stay one argument. For example,
        ' drive Z: with \\ServerName\SharedFolder and Persistent checked gives USE Z:
        ' "\\ServerName\SharedFolder" /PERSISTENT.
        strConstructedText = strConstructedText & """" & Trim(txtSharedResource.Text) & """"
        If chkConnectAsDifferentUser.Checked = True Then
            ' Credentials are added only while the box is checked, even though unchecking already
            ' clears the fields.
            strConstructedText = strConstructedText & " /USER:" & Trim(txtUserName.Text) & " /PASSWORD:" & Trim(txtPassword.Text)
        End If
        If chkPersistentConnection.Checked = True Then
            strConstructedText = strConstructedText & " /PERSISTENT"
        End If

        TextToInsert = strConstructedText
        DocumentChangedBoolean = True
        Me.Close()
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        ' SetupButtons disables Next above step 3, so this stops at 4.
        intStepNumber = intStepNumber + 1
        SetupStepsDisplay()
        SetupButtons()
    End Sub

    Private Sub frmInsertDriveMapping_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        intStepNumber = 0
        SetupStepsDisplay()
        SetupButtons()

    End Sub

    Private Sub SetupStepsDisplay()
        ' Each case hides only the panels of its neighbouring steps, because Back and Next move
        ' one step at a time. Jumping more than one step could leave an earlier panel visible.
        Select Case intStepNumber
            Case 0 'starting instruction
                lblHeader.Text = "This wizard helps you create the code for mapping a network drive."

                fraDrivetoMap.Visible = False

                lblStart.Font = New Font(lblStart.Font, FontStyle.Bold)
                sStart.BackColor = Color.Lime


                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray

            Case 1 'step 1 instruction
                lblHeader.Text = "Enter the drive letter to map"

                fraDrivetoMap.Visible = True
                fraSharedResource.Visible = False

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Bold)
                sStep1.BackColor = Color.Lime

                lblStart.Font = New Font(lblStart.Font, FontStyle.Regular)
                sStart.BackColor = Color.Gray
                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

            Case 2 'step 2 instruction
                lblHeader.Text = "Enter the universal naming convention name of the shared resource or click browse to browse the network."

                fraSharedResource.Visible = True
                fraDrivetoMap.Visible = False
                fraOtherOptions.Visible = False

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Bold)
                sStep2.BackColor = Color.Lime

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray
                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray

            Case 3 'step3 instruction
                ' If the share name fails here, ShareNameOK has already redrawn step 2 and set the
                ' step to 2, so the step 3 display is skipped.
                If ShareNameOK() = False Then Exit Sub
                lblHeader.Text = "Select other options for this connection."

                fraOtherOptions.Visible = True
                fraSharedResource.Visible = False

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Bold)
                sStep3.BackColor = Color.Lime

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Regular)
                ' The Finish marker shows red while on step 3 and turns lime only at step 4.
                sFinish.BackColor = Color.Red

            Case 4
                lblHeader.Text = "The wizard is now ready to insert your drive mapping code.  Press finish to insert."
                fraOtherOptions.Visible = False

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Bold)
                sFinish.BackColor = Color.Lime

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray

        End Select
    End Sub

    Private Sub SetupButtons()
        ' Step 0: Back and Finish are off, and Next keeps whatever state the designer gave it.
        ' Steps 1 to 3 enable all three buttons, and step 4 turns Next off again.
        If intStepNumber < 1 Then
            cmdBack.Enabled = False
            cmdFinish.Enabled = False
        End If
        If intStepNumber >= 1 Then
            cmdBack.Enabled = True
            cmdNext.Enabled = True
            cmdFinish.Enabled = True
        End If
        If intStepNumber > 3 Then
            cmdNext.Enabled = False
        End If
    End Sub

    Private Function ShareNameOK() As Boolean
        'simple rules, name begins with "\\"
        If Mid(Trim(txtSharedResource.Text), 1, 2) <> "\\" Then
            MsgBox("The share name does not appear to be correct.  Mapped drives must start with the server name followed by the share, for example \\ServerName\SharedFolder.  Please verify your entry.")
            ' Returns the wizard to the shared resource step so the user can correct the entry.
            ' Callers must not redraw a later step after a False result.
            intStepNumber = 2
            SetupStepsDisplay()
            Return False
        End If

        Return True
    End Function

End Class
