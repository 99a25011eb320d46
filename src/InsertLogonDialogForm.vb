''' <summary>
''' Walks the user through a five-step wizard (steps 0 to 4) and, on Finish, builds the text of a
''' logon banner script that the caller reads from TextToInsert. The integer step counter is the
''' shared state. Back and Next change it by one and then call SetupStepsDisplay to show the
''' matching panel and highlight the step marker, followed by SetupButtons to enable the buttons
''' allowed at that step. Finish reads the border, colour and checkbox choices from every panel at
''' once, so controls on steps never visited still contribute their default state. Cancel sets
''' CancelClicked instead of producing text.
''' </summary>
Public Class InsertLogonDialogForm
    ''' <summary>
    ''' Current wizard step, 0 to 4; navigation, panel display and button states all depend on this
    ''' value.
    ''' </summary>
    Dim intStepNumber As Integer
    ''' <summary>
    ''' Set only by Cancel; Finish leaves it untouched.
    ''' </summary>
    Public Property CancelClicked As Boolean

    ' Text to insert in the active window
    Public Property TextToInsert As String


    ''' <summary>
    ''' Back is disabled at step 0 by SetupButtons, so this button cannot push the counter below 0.
    ''' </summary>
    Private Sub cmdBack_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdBack.Click
        ' Just move back to the previous step

        intStepNumber = intStepNumber - 1

        SetupStepsDisplay()
        SetupButtons()

    End Sub

    Private Sub cmdCancel_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdCancel.Click
        CancelClicked = True
        Close()
    End Sub

    ''' <summary>
    ''' Builds the script one line at a time, joined with CRLF, and hands it back through
    ''' TextToInsert before closing.
    ''' </summary>
    Private Sub cmdFinish_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdFinish.Click
        ' Insert the banner code into the active window

        Dim strOutput As String = ""
        Dim bannerBorderStyle As String = ""
        Dim colorValues As String = ""

        ' getting the border style
        If optEqual.Checked Then
            ' If no border style is checked, the border stays empty and each border line comes out
            ' as ? followed by an empty quoted string.
            bannerBorderStyle = "================================================================="
        End If

        If optStars.Checked Then
            bannerBorderStyle = "*****************************************************************"
        End If

        If optLine.Checked Then
            bannerBorderStyle = "-----------------------------------------------------------------"
        End If

        ' getting the color code
        If optBlue.Checked Then
            ' If more than one colour option were checked, the last test in this order would win.
            colorValues = "B"
        End If

        If optGreen.Checked Then
            colorValues = "G"
        End If

        If optCyan.Checked Then
            colorValues = "C"
        End If

        If optRed.Checked Then
            colorValues = "R"
        End If

        If optMagenta.Checked Then
            colorValues = "M"
        End If

        If optBrown.Checked Then
            colorValues = "Y"
        End If

        If optGray.Checked Then
            colorValues = "W"
        End If

        If optLight.Checked Then
            ' Light appends a plus sign to the letter, so Red with Light gives R+ and the script
            ' line becomes COLOR R+/n; with no colour checked it becomes COLOR /n.
            colorValues = colorValues & "+"
        End If

        ' The script starts by clearing the screen and printing a blank line.
        strOutput = strOutput & "CLS"
        ' Literal text is wrapped in quotes and joined to macros with +, so the date line below
        ' emits ? "Today is " + @DAY + ", " + @MONTH + " " + @MDAYNO + ".".
        strOutput = strOutput & vbCrLf & "?"

        ' getting Color values
        strOutput = strOutput + vbCrLf + "COLOR " + colorValues + "/n"

        ' Draw the Border
        strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + bannerBorderStyle + ControlChars.Quote)

        ' Draw the header text
        strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + txtHeaderTitle.Text + ControlChars.Quote)

        ' Show day and date
        strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "Today is " + ControlChars.Quote + " + @DAY + " + ControlChars.Quote + ", " + ControlChars.Quote + " + @MONTH + " + ControlChars.Quote + " " + ControlChars.Quote + " + @MDAYNO + " + ControlChars.Quote + "." + ControlChars.Quote)

        ' Draw the border before user information
        strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + bannerBorderStyle + ControlChars.Quote)

        If chkUserName.Checked = True Then

            ' Print user full name
            strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "Hello " + ControlChars.Quote + "  + @FULLNAME + " + ControlChars.Quote + "." + ControlChars.Quote)

        End If

        ' Without the domain box, the banner still states the user ID, so one logon line is
        ' written either way.
        If chkDomainName.Checked = True Then

            ' Print domain information
            strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "You are logged onto the " + ControlChars.Quote + " + @DOMAIN + " + ControlChars.Quote + " domain as " + ControlChars.Quote + " + @USERID + " + ControlChars.Quote + "." + ControlChars.Quote)
        Else

            ' Just print user ID
            strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "You are logged on as " + ControlChars.Quote + " + @USERID + " + ControlChars.Quote + "." + ControlChars.Quote)
        End If

        If chkPrivilegeLevel.Checked = True Then

            ' Print privilege level
            strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "Your access level in the domain is " + ControlChars.Quote + " + @PRIV + " + ControlChars.Quote + "." + ControlChars.Quote)

        End If


        ' calculate the days left before the password expires
        strOutput = strOutput + vbCrLf + ("$expire = (@MAXPWAGE - @PWAGE - 1)")

        ' $expire is written before this test, so the script computes it even when the password
        ' line is left out; for example, a maximum age of 42 and a current age of 10 give 31.
        If chkPasswordInfo.Checked = True Then

            ' Show the days left before password will expire
            strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + "Your password is " + ControlChars.Quote + " + @PWAGE + " + ControlChars.Quote + " days old and will expire in " + ControlChars.Quote + " + $expire + " + ControlChars.Quote + " days." + ControlChars.Quote)
        End If

        ' Draw the bottom border
        strOutput = strOutput + vbCrLf + ("? " + ControlChars.Quote + bannerBorderStyle + ControlChars.Quote)

        ' Resets the colour to w/n after the banner so later output doesn't keep the banner
        ' colour.
        strOutput = strOutput & vbCrLf & "COLOR w/n"
        strOutput = strOutput & vbCrLf & "?"

        ' Insert the text
        TextToInsert = strOutput
        ' Set only on Finish, not on Cancel.
        DocumentChangedBoolean = True


        Me.Close()


    End Sub


    ''' <summary>
    ''' Next is disabled at step 4, which keeps the counter within the cases that SetupStepsDisplay
    ''' handles.
    ''' </summary>
    Private Sub cmdNext_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdNext.Click
        ' Just move forward to the next step

        intStepNumber = intStepNumber + 1
        SetupStepsDisplay()
        SetupButtons()

    End Sub

    ''' <summary>
    ''' Resets to step 0 each time the form loads.
    ''' </summary>
    Private Sub frmInsertLogonDialog_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' Start at the first step

        intStepNumber = 0

        ' Set the option box so that the sample displays correctly
        optDark_CheckedChanged(optDark, New EventArgs())

        ' Display first, then buttons, the same order Back and Next use.
        SetupStepsDisplay()
        SetupButtons()

    End Sub

    ''' <summary>
    ''' Each case bolds the current step's label and turns its marker lime, and resets only the
    ''' neighbouring steps to regular and gray, which relies on the counter moving by one at a time;
    ''' a step outside 0 to 4 matches no case and changes nothing.
    ''' </summary>
    Private Sub SetupStepsDisplay()
        ' Change the text in the step boxes and display the appropriate controls

        Select Case intStepNumber
            Case 0 'Starting step
                lblHeader.Text = "This wizard helps you create a banner for displaying logon information after a user logs in."
                fraBannerDisplay.Visible = False

                lblStart.Font = New Font(lblStart.Font, FontStyle.Bold)
                sStart.BackColor = Color.Lime

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray

            Case 1 'Setup Banner header, Options
                lblHeader.Text = "Enter the header message and border style for the display"
                fraBannerDisplay.Visible = True
                ' Hides the colour panel in case the user came back from step 2.
                fraColors.Visible = False

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Bold)
                sStep1.BackColor = Color.Lime

                lblStart.Font = New Font(lblStart.Font, FontStyle.Regular)
                sStart.BackColor = Color.Gray

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

            Case 2 'Setup Colors
                lblHeader.Text = "What color do you want your message displayed in?"
                fraColors.Visible = True
                fraBannerDisplay.Visible = False
                fraOtherOptions.Visible = False

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Bold)
                sStep2.BackColor = Color.Lime

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray

            Case 3 'Setup other display information
                lblHeader.Text = "What other information do you want listed within the banner?"
                fraOtherOptions.Visible = True
                fraColors.Visible = False

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Bold)
                sStep3.BackColor = Color.Lime

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Regular)
                ' The finish marker is red while on step 3 and turns lime at step 4.
                sFinish.BackColor = Color.Red

            Case 4 'Show everything is ready
                lblHeader.Text = "The wizard is now ready to insert your logon banner.  Press finish to insert."
                fraOtherOptions.Visible = False

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Bold)
                sFinish.BackColor = Color.Lime

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray
        End Select
    End Sub

    ''' <summary>
    ''' Step 0 disables Back and Finish, steps 1 to 3 enable all three, and step 4 disables Next;
    ''' below step 1 Next is left as it was, and Finish is usable from step 1 onward, with defaults
    ''' for the later steps.
    ''' </summary>
    Private Sub SetupButtons()
        ' Set enabled status for command buttons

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

    ''' <summary>
    ''' Wired to both the Dark and Light options, so toggling either relabels three colour choices,
    ''' using their brighter names when Dark is not checked; the letters Finish writes stay the same
    ''' and only the plus suffix changes.
    ''' </summary>
    Private Sub optDark_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optDark.CheckedChanged, optLight.CheckedChanged
        If optDark.Checked Then
            optMagenta.Text = "Magenta"
            optBrown.Text = "Brown"
            optGray.Text = "Light Gray"

        Else
            optMagenta.Text = "Pink"
            optBrown.Text = "Yellow"
            optGray.Text = "White"
        End If
    End Sub
End Class
