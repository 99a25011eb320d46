''' <summary>
''' Walks the user through a six-page wizard (steps 0 to 5) that builds one KiXtart MESSAGEBOX call
''' as text, optionally assigned to a response variable. intStepNumber is the only navigation state.
''' Load, Next and Back change it, then run SetupStepsDisplay, SetupButtons and SetupFrames in that
''' order to redraw the page, enable the navigation buttons and apply the option constraints. Option
''' CheckedChanged handlers rerun SetupFrames so the button set and the default-button choice stay
''' consistent. Finish sums the checked options into a type number, composes TextToInsert, sets
''' DocumentChangedBoolean and closes the form, while Cancel sets CancelClicked and closes.
''' </summary>
Public Class InsertMessageBoxForm

    ''' <summary>
    ''' Current wizard page, from 0 (introduction) to 5 (ready to finish); nothing here clamps it,
    ''' so the range is kept only by SetupButtons disabling Back and Next at the ends.
    ''' </summary>
    Dim intStepNumber As Integer

    Private mCancelClicked As Boolean
    ''' <summary>
    ''' Set to True only by cmdCancel_Click; nothing in this form resets it to False.
    ''' </summary>
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal value As Boolean)
            mCancelClicked = value
        End Set
    End Property

    Private mTextToInsert As String
    ''' <summary>
    ''' Filled only by cmdFinish_Click, so after Cancel it keeps its previous value, which is
    ''' Nothing on a fresh form.
    ''' </summary>
    Public Property TextToInsert() As String
        Get
            Return mTextToInsert
        End Get
        Set(ByVal value As String)
            mTextToInsert = value
        End Set
    End Property

    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        ' No lower-bound check here, because SetupButtons disables Back while the step is 0.
        intStepNumber = intStepNumber - 1
        SetupStepsDisplay()
        SetupButtons()
        SetupFrames()
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        CancelClicked = True
        Me.Close()
    End Sub

    Private Sub cmdFinish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFinish.Click
        Dim MessageBoxNumber As Integer
        Dim strTextToInsert As String

        strTextToInsert = ""

        ' Blank fields get placeholder text written back into the boxes, so the generated call
        ' never has an empty message or title and never starts with a bare "=".
        If txtVariable.Text = "" Then
            txtVariable.Text = "$MessageResponse"
        End If

        If txtMessage.Text = "" Then
            txtMessage.Text = "This is where your message will go"
        End If

        If txtTitle.Text = "" Then
            txtTitle.Text = "Message Box Title"
        End If

        'Find out what number to use on MESSAGEBOX(strMessage, strTitle, iType, iTimeout)
        'Display option buttons

        MessageBoxNumber = 0

        'Step 1
        If optOKandCancel.Checked = True Then
            ' The type number is the sum of one button value, one icon value, one default-button
            ' value and 4096 for system modal; OK only and the first default button add nothing.
            ' Example: Abort, Retry and Ignore (2) plus Stop (16) plus third button default (512)
            ' gives 530.
            MessageBoxNumber = MessageBoxNumber + 1
        End If

        If optAbortRetryandIgnore.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 2
        End If

        If optYesNoandCancel.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 3
        End If

        If optYesandNo.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 4
        End If

        If optRetryandCancel.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 5
        End If

        'Step 2
        If optStop.Checked = True Then
            ' Icon values step by 16, so they never overlap the button values, which all stay
            ' below 16.
            MessageBoxNumber = MessageBoxNumber + 16
        End If

        If optQuestion.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 32
        End If

        If optExclamation.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 48
        End If

        If optInfo.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 64
        End If

        'Step3
        If optSecond.Checked = True Then
            ' Default-button values start at 256, above the largest icon value of 64; SetupFrames
            ' leaves optThird enabled only for the two three-button sets.
            MessageBoxNumber = MessageBoxNumber + 256
        End If

        If optThird.Checked = True Then
            MessageBoxNumber = MessageBoxNumber + 512
        End If

        If chkSystemModal.Checked = True Then
            ' A separate checkbox rather than an option, so 4096 can combine with any of the other
            ' choices.
            MessageBoxNumber = MessageBoxNumber + 4096
        End If

        If optAllowUserInput.Checked = True Then
            ' The assignment prefix is added only when a response is wanted, and it is trimmed so
            ' stray spaces do not end up around the variable name.
            strTextToInsert = Trim(txtVariable.Text) & "="
        End If

        ' Example output: $MessageResponse=MESSAGEBOX("Hello","Title",36,0). Val reads only the
        ' leading number, so a blank or non-numeric timeout becomes 0, which means no timeout.
        ' A KiXtart string cannot hold its own quote, so each one is joined in as CHR(34).
        TextToInsert = _
            strTextToInsert & "MESSAGEBOX(""" & _
            Replace(Trim(txtMessage.Text), """", """+CHR(34)+""") & """,""" & _
            Replace(Trim(txtTitle.Text), """", """+CHR(34)+""") & """," & _
            MessageBoxNumber & "," & _
            Val(Trim(txtTimeout.Text)) & ")"

        'insert message box into file position
        DocumentChangedBoolean = True


        ' Closing here leaves CancelClicked unchanged, so it stays False unless it was set
        ' earlier.
        Me.Close()

    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        ' No upper-bound check here, because SetupButtons disables Next once the step passes 4.
        intStepNumber = intStepNumber + 1
        SetupStepsDisplay()
        SetupButtons()
        SetupFrames()
    End Sub

    Private Sub frmInsertMessageBox_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Running all three setup routines at step 0 shows the introduction and applies the option
        ' constraints to the designer's initial selections.
        intStepNumber = 0
        SetupStepsDisplay()
        SetupButtons()
        SetupFrames()

    End Sub

    Private Sub SetupStepsDisplay()

        ' Each case sets the header, shows its own frame and hides the frames of both neighbouring
        ' steps, because a single Back or Next can arrive from either side. The current indicator
        ' turns bold and lime and the neighbours turn regular and gray.
        Select Case intStepNumber

            Case 0
                'INTRODUCTION MESSAGE (0)

                lblHeader.Text = "This wizard will help you create a message box to notify a user of a issue or ask for input."

                ' Hides the step 1 frame when Back returns to the introduction.
                fraUserInput.Visible = False

                'Make starting step bold
                lblStart.Font = New System.Drawing.Font(lblStart.Font, FontStyle.Bold)
                sStart.BackColor = Color.Lime 'Show green button

                'Make next step regular
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray 'Show gray button

            Case 1
                'Display page 2 to ask if user input is needed and what variable to store the value to.

                lblHeader.Text = "Do you want the user to respond to your message box or is it only to acknowledge an event or message?"

                'Unhide correct frame
                fraUserInput.Visible = True

                'Hide old frame
                fraButtonsToDisplayForMessagebox.Visible = False

                'Make starting step bold
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Bold)
                sStep1.BackColor = Color.Lime 'Show green button

                'Make previous step regular
                lblStart.Font = New System.Drawing.Font(lblStart.Font, FontStyle.Regular)
                sStart.BackColor = Color.Gray 'Show gray button


                'Make next step regular
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray 'Show gray button

            Case 2
                lblHeader.Text = "What buttons do you want to display?"
                fraButtonsToDisplayForMessagebox.Visible = True
                fraUserInput.Visible = False
                fraIcontoDisplay.Visible = False

                'Make current step bold
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Bold)
                sStep2.BackColor = Color.Lime 'Show green button

                'Make previous step regular
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray 'Show gray button

                'Make next step regular
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray 'Show gray button


            Case 3
                lblHeader.Text = "What icon do you want to display?"
                fraIcontoDisplay.Visible = True
                fraButtonsToDisplayForMessagebox.Visible = False
                fraOtherOptions.Visible = False

                'Make current step bold
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Bold)
                sStep3.BackColor = Color.Lime 'Show green button

                'Make previous step regular
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray 'Show gray button

                'Make next step regular
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, FontStyle.Regular)
                sStep4.BackColor = Color.Gray 'Show gray button


            Case 4
                lblHeader.Text = "Type the message you want displayed and select any other options"
                fraOtherOptions.Visible = True
                fraIcontoDisplay.Visible = False

                'Make current step bold
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, FontStyle.Bold)
                sStep4.BackColor = Color.Lime 'Show green button

                'Make previous step regular
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray 'Show gray button

                'Make next step regular
                lblFinish.Font = New System.Drawing.Font(lblFinish.Font, FontStyle.Regular)
                ' The Finish indicator goes back to red here rather than gray, which also resets
                ' it after Back from step 5.
                sFinish.BackColor = Color.Red 'Show red button


            Case 5
                lblHeader.Text = _
                    "The wizard is now ready to insert your message box.  Press finish to insert."
                fraOtherOptions.Visible = False

                'Make current step bold
                lblFinish.Font = New System.Drawing.Font(lblFinish.Font, FontStyle.Bold)
                sFinish.BackColor = Color.Lime 'Show green button

                'Make previous step regular
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, FontStyle.Regular)
                sStep4.BackColor = Color.Gray 'Show gray button

        End Select

    End Sub

    Private Sub SetupButtons()

        ' At step 0 Next is left in its existing state. Finish is enabled from step 1 on, so it
        ' can build the call before step 5 using whatever options are checked at that moment.
        If intStepNumber < 1 Then
            cmdBack.Enabled = False
            cmdFinish.Enabled = False
        End If

        If intStepNumber >= 1 Then
            cmdBack.Enabled = True
            cmdNext.Enabled = True
            cmdFinish.Enabled = True
        End If

        If intStepNumber > 4 Then
            ' Step 5 is the last page.
            cmdNext.Enabled = False
        End If

    End Sub

    Private Sub SetupFrames()
        'Enable/disable options based on pervious options being selected.

        'Step 1
        If optAllowUserInput.Checked = True Then
            lblAssignResponseVariable.Visible = True
            txtVariable.Visible = True
        Else
            lblAssignResponseVariable.Visible = False
            txtVariable.Visible = False
        End If

        ' Choosing no user input forces OK only with the first default button and disables the
        ' other button sets. Setting optOKOnly.Checked raises its CheckedChanged handler, which
        ' runs SetupFrames again before this call continues.
        If optNoUserInput.Checked = True Then

            optFirst.Checked = True

            optSecond.Enabled = False
            optThird.Enabled = False

            optOKandCancel.Enabled = False
            optYesandNo.Enabled = False
            optRetryandCancel.Enabled = False
            optAbortRetryandIgnore.Enabled = False
            optYesNoandCancel.Enabled = False

            optOKOnly.Checked = True
        Else
            optSecond.Enabled = True
            optThird.Enabled = True

            optOKandCancel.Enabled = True
            optYesandNo.Enabled = True
            optRetryandCancel.Enabled = True
            optAbortRetryandIgnore.Enabled = True
            optYesNoandCancel.Enabled = True
        End If

        'Step 2
        If optOKOnly.Checked = True Then
            ' A single button allows only the first default. The blocks below then widen or narrow
            ' this choice, so they must stay after it or their effect would be overwritten.
            optFirst.Checked = True
            optSecond.Enabled = False
            optThird.Enabled = False
        Else
            optSecond.Enabled = True
            optThird.Enabled = True
        End If

        If optOKandCancel.Checked = True Or optYesandNo.Checked = True Or optRetryandCancel.Checked = True Then
            ' Two-button sets add the second default back, while optThird is decided in the next
            ' block.
            optSecond.Enabled = True
        End If

        If optYesNoandCancel.Checked = True Or optAbortRetryandIgnore.Checked = True Then
            ' Only the three-button sets allow a third default. Otherwise a checked third choice
            ' reverts to the first, so Finish never adds 512 for fewer buttons. Example: Yes, No
            ' and Cancel with the third default, then a switch to Yes and No, checks the first
            ' default, and the number becomes 4 plus the icon value.
            optThird.Enabled = True
        Else
            optThird.Enabled = False
            If optThird.Checked = True Then optFirst.Checked = True
        End If

    End Sub

    Private Sub optAbortRetryandIgnore_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAbortRetryandIgnore.CheckedChanged
        ' Unchecking a radio button also raises CheckedChanged, so acting only when the button
        ' becomes checked runs SetupFrames once per switch instead of twice.
        If optAbortRetryandIgnore.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optAllowUserInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAllowUserInput.CheckedChanged
        If optAllowUserInput.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optNoUserInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNoUserInput.CheckedChanged
        If optNoUserInput.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optOKandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOKandCancel.CheckedChanged
        If optOKandCancel.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optOKOnly_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optOKOnly.CheckedChanged
        If optOKOnly.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optRetryandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRetryandCancel.CheckedChanged
        If optRetryandCancel.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optYesandNo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYesandNo.CheckedChanged
        If optYesandNo.Checked = True Then
            SetupFrames()
        End If
    End Sub

    Private Sub optYesNoandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYesNoandCancel.CheckedChanged
        ' Same pattern as the other option handlers, and this is one of the two sets for which
        ' SetupFrames enables the third default button.
        If optYesNoandCancel.Checked = True Then
            SetupFrames()
        End If
    End Sub
End Class
