' A wizard dialog that builds one line of script calling a registry function (ADDKEY, WRITEVALUE,
' READVALUE and others) from the user's choices, with an optional If block that reports the
' outcome. A step counter, reset to 0 on load and moved by Next and Back, drives two routines.
' SetupStepsDisplay shows the panel for the current step and highlights its indicator, and
' SetupButtons enables the navigation buttons. Finish reads the chosen operation and fields,
' stores the script in TextToInsert, raises the shared DocumentChangedBoolean flag and closes the
' form. Callers read TextToInsert and CancelClicked once the dialog has closed.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Public Class InsertRegistryAccessForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current wizard step, from 0 (start) to 4 (finish). Back and Next change it by one, and
    ''' SetupButtons disables Back at 0 and Next at 4 to keep it in that range.
    ''' </summary>
    Dim intStepNumber As Integer
    Private mCancelClicked As Boolean
    Private mTextToInsert As String = ""
    ''' <summary>
    ''' Set in step 2 to True when the chosen operation needs only a key and no value name. It is
    ''' passed to the registry browser as KeyOnly.
    ''' </summary>
    Private bSelectKeyOnlyInBrowse As Boolean

    ''' <summary>
    ''' Only the Cancel button sets this to True. A Finish close leaves it at its default of False.
    ''' </summary>
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the generated script. It stays empty until Finish builds it, so a cancelled dialog
    ''' returns an empty string.
    ''' </summary>
    Public Property TextToInsert() As String
        Get
            Return mTextToInsert
        End Get
        Set(ByVal Value As String)
            mTextToInsert = Value
        End Set
    End Property

    ''
    'PURPOSE:       The back button is clicked, so reset the	display to the previous step
    '***********************************************************************************
    Private Sub cmdBack_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdBack.Click

        ' Back is disabled at step 0, so the counter cannot drop below zero here.
        intStepNumber = intStepNumber - 1
        SetupStepsDisplay()
        SetupButtons()
    End Sub

    ''
    'PURPOSE: The cancel button has been clicked. Note this and
    '*******  close the form
    '***********************************************************************************
    Private Sub cmdCancel_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdCancel.Click

        ' The flag is set before closing so the caller can tell this close apart from Finish.
        CancelClicked = True
        Me.Close()
    End Sub


    ''
    'PURPOSE:	Finish, add code
    '***************************************************************************************
    Private Sub cmdFinish_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdFinish.Click
        Dim strKey As String
        Dim strVal As String
        Dim strReturnValue As String
        Dim strInsertText As String

        strInsertText = ""
        ' A blank return-variable box falls back to $ReturnCode. For example, Add a Key with a
        ' blank box and key HKEY_CURRENT_USER\Software\X gives
        ' $ReturnCode=ADDKEY("HKEY_CURRENT_USER\Software\X").
        strReturnValue = Trim(txtReturnCode.Text)
        If strReturnValue = "" Then
            strReturnValue = "$ReturnCode"
        End If

        ' Key and value names are trimmed before being quoted into the call. Embedded double
        ' quotes are not escaped and go in as typed.
        strKey = Trim(txtKeyName.Text)
        strVal = Trim(txtValue.Text)

        ' Only the first checked operation button is used. If none is checked, strInsertText stays
        ' empty and an empty TextToInsert is still returned.
        If rbAddaKey.Checked Then
            'simply add the key....
            strInsertText = strInsertText & strReturnValue & "=ADDKEY(""" & strKey & """)"
            ' Each feedback block is three extra lines: an If test, a tab-indented print
            ' statement, and Endif.
            If chkAddFeedback.Checked = True Then
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & " = 0" & vbNewLine & ControlChars.Tab & "? ""Key Added...."" " & vbNewLine & "Endif"
            End If
        ElseIf rbWriteAValue.Checked Then
            'write value code

            strInsertText = strInsertText & strReturnValue & "=WRITEVALUE(""" & strKey & """,""" & strVal & """,""" & txtValueToWrite.Text & """,""" & lblDataType.Text & """)"
            ' The WRITEVALUE call above passes the value to write untrimmed, unlike key and value
            ' name. Its data type comes from lblDataType, which btnBackToOptions fills.
            If chkAddFeedback.Checked = True Then
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & " = 0" & vbNewLine & ControlChars.Tab & "? ""Value written to the registry""" & vbNewLine & "Endif"
            End If

        ElseIf rbReadaValue.Checked Then
            'add read code........

            strInsertText = strInsertText & strReturnValue & "=READVALUE(""" & strKey & """,""" & strVal & """)"
            If chkAddFeedback.Checked = True Then
                ' Reads test @ERROR, not the return variable, because the variable holds the data
                ' read rather than a status. The print joins a label and the variable with +.
                strInsertText = strInsertText & vbNewLine & "If @ERROR = 0" & vbNewLine & ControlChars.Tab & "? ""Result of registry read: ""+ " & strReturnValue & vbNewLine & "Endif"
            End If


        ElseIf rbDeleteAValue.Checked Then
            ' Delete a value
            strInsertText = strInsertText & strReturnValue & "=DELVALUE(""" & strKey & """,""" & strVal & """)"
            ' Delete operations, like add and write, treat a return value of 0 as success.
            If chkAddFeedback.Checked = True Then
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & " = 0" & vbNewLine & ControlChars.Tab & "? ""Value Deleted....""" & vbNewLine & "Endif"
            End If

        ElseIf rbDeleteAKey.Checked Then
            ' Delete a key
            strInsertText = strInsertText & strReturnValue & "=DELKEY(""" & strKey & """)"
            If chkAddFeedback.Checked = True Then
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & " = 0" & vbNewLine & ControlChars.Tab & "? ""Key Deleted....""" & vbNewLine & "Endif"
            End If

        ElseIf rbDeleteaKeyandSubkeys.Checked Then
            ' Delete Key and subkeys
            strInsertText = strInsertText & strReturnValue & "=DELTREE(""" & strKey & """)"
            If chkAddFeedback.Checked = True Then
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & " = 0" & vbNewLine & ControlChars.Tab & "? ""Key and Subkeys Deleted....""" & vbNewLine & "Endif"
            End If

        ElseIf rbCheckaValuesDataType.Checked Then
            ' Check a values data type
            strInsertText = strInsertText & strReturnValue & "=READTYPE(""" & strKey & """,""" & strVal & """)"
            If chkAddFeedback.Checked = True Then
                ' As with READVALUE, the variable holds the type name, so success is judged from
                ' @ERROR. The value name is also written into the printed message.
                strInsertText = strInsertText & vbNewLine & "If @ERROR = 0" & vbNewLine & ControlChars.Tab & "? ""Type of " & strVal & ": ""+ " & strReturnValue & vbNewLine & "Endif"
            End If

        ElseIf rbCheckifKeyExists.Checked Then
            ' Check if a key exists

            strInsertText = strInsertText & strReturnValue & "=KEYEXIST(""" & strKey & """)"
            If chkAddFeedback.Checked = True Then
                ' KEYEXIST's result is tested directly as the If condition, with no comparison to
                ' 0.
                strInsertText = strInsertText & vbNewLine & "If " & strReturnValue & vbNewLine & ControlChars.Tab & "? ""Key Exists....""" & vbNewLine & "Endif"
            End If

        End If

        Me.TextToInsert = strInsertText
        ' The shared change flag is set whenever Finish is pressed, even when the generated text
        ' is empty.
        DocumentChangedBoolean = True

        Me.Close()
    End Sub

    ''
    'PURPOSE: The next button was clicked. Increase the step number,Set up the display 
    '*******  and the buttons
    '***********************************************************************************
    Private Sub cmdNext_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdNext.Click

        ' Next is disabled from step 4 on, so the counter tops out at 4.
        intStepNumber = intStepNumber + 1
        SetupStepsDisplay()
        SetupButtons()

    End Sub

    ''
    'PURPOSE: The form is loaded, set the step number to the start
    '***********************************************************************************
    Private Sub frmInsertRegistryAccess_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ' Loading always starts the wizard on the start page, whatever state a reused form had.
        intStepNumber = 0
        SetupStepsDisplay()
        SetupButtons()
    End Sub

    ''
    'PURPOSE:	Set the text and components that are visible on the step
    '*******	based on the step number
    '*************************************************************************************
    Private Sub SetupStepsDisplay()

        ' Each step shows its own panel and hides the ones a neighbouring step may have left open.
        ' This is why both forward and backward moves work. The current step's label is made bold
        ' with a lime marker, and the adjacent steps are reset to regular and gray.
        Select Case intStepNumber


            Case 0 'Start Window
                lblHeader.Text = "This wizard helps you access the registry."
                ' The start page hides all four panels, so only the header text is visible.
                pFunction.Visible = False
                pOptions.Visible = False
                pWriteOptions.Visible = False
                pKeyValue.Visible = False

                lblStart.Font = New Font(lblStart.Font, FontStyle.Bold)
                sStart.BackColor = Drawing.Color.Lime
                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Drawing.Color.Gray


            Case 1

                'Select Function

                lblHeader.Text = "What would you like to do to the registry?"

                pFunction.Visible = True
                ' The key/value panel is hidden so that coming Back from step 2 leaves only the
                ' function panel visible.
                pKeyValue.Visible = False

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Bold)
                sStep1.BackColor = Drawing.Color.Lime
                lblStart.Font = New Font(lblStart.Font, FontStyle.Regular)
                sStart.BackColor = Drawing.Color.Gray
                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Drawing.Color.Gray

            Case 2
                'Select Key and Value

                Dim bValShow As Boolean = False
                Dim bDataTypeShow As Boolean = False

                If rbAddaKey.Checked Then
                    lblHeader.Text = "Which key do you want to add?"
                ElseIf rbWriteAValue.Checked Then
                    bValShow = True
                    bDataTypeShow = True
                    lblHeader.Text = "Which value do you want to write to?"
                ElseIf rbReadaValue.Checked Then
                    bValShow = True
                    lblHeader.Text = "Which value do you want to read from?"
                ElseIf rbDeleteAValue.Checked Then
                    bValShow = True
                    lblHeader.Text = "Which value do you want to delete?"
                ElseIf rbDeleteAKey.Checked Or rbDeleteaKeyandSubkeys.Checked Then
                    lblHeader.Text = "Which key(s) do you want to delete?"
                ElseIf rbCheckaValuesDataType.Checked Then
                    bValShow = True
                    lblHeader.Text = "Which value do you want to check?"
                ElseIf rbCheckifKeyExists.Checked Then
                    lblHeader.Text = "Which keys existence do you want to check?"
                End If

                lblDataTypeLabel.Visible = bDataTypeShow
                lblDataType.Visible = bDataTypeShow
                btnChangeDataType.Visible = bDataTypeShow
                lblValue.Visible = bValShow
                txtValue.Visible = bValShow
                ' Key-only operations tell the registry browser to return a key without a value.
                bSelectKeyOnlyInBrowse = Not bValShow

                pKeyValue.Visible = True
                pFunction.Visible = False
                pOptions.Visible = False
                ' pWriteOptions is hidden too, in case the data-type panel was left open from step
                ' 3.
                pWriteOptions.Visible = False


                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Bold)
                sStep2.BackColor = Drawing.Color.Lime
                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Drawing.Color.Gray
                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Drawing.Color.Gray

            Case 3
                'Choose Options

                lblHeader.Text = "Select other options for this connection."

                ' The value-to-write box appears only for the write operation. For other
                ' operations its text is ignored by Finish.
                If rbWriteAValue.Checked Then
                    lblWriteaValue.Visible = True
                    txtValueToWrite.Visible = True
                Else
                    lblWriteaValue.Visible = False
                    txtValueToWrite.Visible = False
                End If

                pOptions.Visible = True
                pKeyValue.Visible = False

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Bold)
                sStep3.BackColor = Drawing.Color.Lime
                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Drawing.Color.Gray
                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Regular)
                ' The Finish indicator turns red at step 3 to mark the last step before
                ' completion. Step 4 then turns it lime.
                sFinish.BackColor = Drawing.Color.Red

            Case 4
                'Finish....

                lblHeader.Text = "The wizard is now ready to insert your registry access code.  Press finish to insert."
                ' No panel is shown on the finish page. Only the header changes, and the entered
                ' values are kept for cmdFinish_Click.
                pOptions.Visible = False
                pWriteOptions.Visible = False

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Bold)
                sFinish.BackColor = Drawing.Color.Lime
                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Drawing.Color.Gray

        End Select

    End Sub

    ''
    'PURPOSE:	Set the buttons usable and unusable based on the step number
    '*************************************************************************************
    Private Sub SetupButtons()

        ' At step 0 Back and Finish are disabled, and Next keeps its current state. From step 1 on
        ' all three are enabled, so Finish can be pressed before a key is entered.
        If intStepNumber < 1 Then
            cmdBack.Enabled = False
            cmdFinish.Enabled = False
        End If
        If intStepNumber >= 1 Then
            cmdBack.Enabled = True
            cmdNext.Enabled = True
            cmdFinish.Enabled = True
        End If
        ' Step 4 is the last page, so Next is disabled there, while Back and Finish stay enabled.
        If intStepNumber > 3 Then
            cmdNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the name of the checked data-type button into lblDataType, which Finish puts into the
    ''' WRITEVALUE call. If none is checked, the label keeps its earlier text. It then swaps the
    ''' data-type panel back to the options panel.
    ''' </summary>
    Private Sub btnBackToOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToOptions.Click
        If rbREG_NONE.Checked Then lblDataType.Text = "REG_NONE"
        If rbREG_SZ.Checked Then lblDataType.Text = "REG_SZ"
        If rbREG_EXPAND_SZ.Checked Then lblDataType.Text = "REG_EXPAND_SZ"
        If rbREG_BINARY.Checked Then lblDataType.Text = "REG_BINARY"
        If rbREG_DWORD.Checked Then lblDataType.Text = "REG_DWORD"
        If rbREG_DWORD_LITTLE_ENDIAN.Checked Then lblDataType.Text = "REG_DWORD_LITTLE_ENDIAN"
        If rbREG_DWORD_BIG_ENDIAN.Checked Then lblDataType.Text = "REG_DWORD_BIG_ENDIAN"
        If rbREG_LINK.Checked Then lblDataType.Text = "REG_LINK"
        If rbREG_MULTI_SZ.Checked Then lblDataType.Text = "REG_MULTI_SZ"
        If rbREG_RESOURCE_LIST.Checked Then lblDataType.Text = "REG_RESOURCE_LIST"
        If rbREG_FULL_RESOURCE_LIST.Checked Then lblDataType.Text = "REG_FULL_RESOURCE_LIST"
        pWriteOptions.Visible = False
        pOptions.Visible = True

    End Sub

    ''' <summary>
    ''' Swaps the options panel for the data-type selection panel. btnBackToOptions reverses this
    ''' swap.
    ''' </summary>
    Private Sub btnChangeDataType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeDataType.Click
        pOptions.Visible = False
        pWriteOptions.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the registry browser modally, starting at the hive whose button is checked. If no hive
    ''' button is checked, StartKey is left unset. The key and value fields are overwritten only
    ''' when the browse was not cancelled, and the browser is disposed either way.
    ''' </summary>
    Private Sub btnBrowseRegistry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseRegistry.Click
        Dim fRegBrowse As RegistryBrowserForm
        fRegBrowse = New RegistryBrowserForm
        If rbHKEYCR.Checked Then fRegBrowse.StartKey = "HKCR"
        If rbHKEYCU.Checked Then fRegBrowse.StartKey = "HKCU"
        If rbHKEYLM.Checked Then fRegBrowse.StartKey = "HKLM"
        If rbHKEYU.Checked Then fRegBrowse.StartKey = "HKU"
        If rbHKEYCC.Checked Then fRegBrowse.StartKey = "HKCC"
        ' KeyOnly follows the operation chosen at step 2, so key-only operations browse for keys
        ' without value names.
        fRegBrowse.KeyOnly = bSelectKeyOnlyInBrowse
        fRegBrowse.ShowDialog(Me)
        If fRegBrowse.CancelClicked = False Then
            Me.txtKeyName.Text = fRegBrowse.RegistryKeyText
            Me.txtValue.Text = fRegBrowse.RegistryValueText
        End If
        fRegBrowse.Dispose()
        fRegBrowse = Nothing
    End Sub

    ''' <summary>
    ''' Each hive button replaces the whole key path with its root prefix, discarding any path typed
    ''' or browsed earlier. CheckedChanged also fires when a button is unchecked.
    ''' </summary>
    Private Sub rbHKEYCR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEYCR.CheckedChanged
        txtKeyName.Text = "HKEY_CLASSES_ROOT\"
    End Sub

    Private Sub rbHKEYCU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEYCU.CheckedChanged
        txtKeyName.Text = "HKEY_CURRENT_USER\"
    End Sub

    Private Sub rbHKEYLM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEYLM.CheckedChanged
        txtKeyName.Text = "HKEY_LOCAL_MACHINE\"
    End Sub

    Private Sub rbHKEYU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEYU.CheckedChanged
        txtKeyName.Text = "HKEY_USERS\"
    End Sub

    Private Sub rbHKEYCC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEYCC.CheckedChanged
        txtKeyName.Text = "HKEY_CURRENT_CONFIG\"
    End Sub
End Class
