''' <summary>
''' Collects a new script's name, author, date, description and option choices, prefilling them from
''' My.Settings when the form loads. Confirming builds a semicolon-commented header block,
''' optionally followed by SETOPTION and BREAK lines, stores it in Header, copies the name into
''' ScriptName and closes the form. Cancelling closes without touching Header or ScriptName. The
''' caller can set RTBEnabled before showing the form to stop a cancel from being recorded in
''' CancelClicked, and reads the three result properties after the form closes.
''' </summary>
Public Class NewScriptWizardForm
    Private mRTBEnabled As Boolean
    Public Property RTBEnabled() As Boolean
        Get
            Return mRTBEnabled
        End Get
        Set(ByVal Enabled As Boolean)
            mRTBEnabled = Enabled
        End Set
    End Property
    ''' <summary>
    ''' Nothing in this form sets the flag back to False, so once a cancel sets it, it stays True
    ''' for the life of this instance.
    ''' </summary>
    Private mCancelClicked As Boolean
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal value As Boolean)
            mCancelClicked = value
        End Set
    End Property

    Private mHeader As String
    Private mScriptName As String

    Public Property Header() As String
        Get
            Return mHeader
        End Get
        Set(ByVal Value As String)
            mHeader = Value
        End Set
    End Property
    Public Property ScriptName() As String
        Get
            Return mScriptName
        End Get
        Set(ByVal Value As String)
            mScriptName = Value
        End Set
    End Property
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' When RTBEnabled is True, cancelling leaves CancelClicked as it was.
        If RTBEnabled = False Then
            CancelClicked = True
        End If
        Me.Close()
    End Sub
    Private Sub cmdEnterNewWizardInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnterNewWizardInfo.Click
        Dim strScriptDescription As String = ""
        Dim strScriptOptions As String = ""
        ' Each checked option appends its own line, such as $SO=SETOPTION("ASCII", "ON") followed
        ' by CRLF, where Chr(34) supplies the double quotes. With ASCII and Explicit checked, two
        ' lines result in checkbox order.
        If cbSOASCII.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "ASCII" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSOCaseSensitive.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "CaseSensitive" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSODisableDebugging.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "DisableDebugging" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSOExplicit.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "Explicit" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSOHideCursor.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "HideCursor" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSONoMacrosInStrings.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "NoMacrosInStrings" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSONoVarsInStrings.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "NoVarsInStrings" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        If cbSOWrapAtEOL.Checked = True Then
            strScriptOptions = strScriptOptions + "$SO=SETOPTION(" & Chr(34) & "WrapAtEOL" & Chr(34) & ", " & Chr(34) & "ON" & Chr(34) & ")" & vbCrLf
        End If
        ' Unchecked, the "$SO=" prefix is stripped, so only bare SETOPTION calls remain. This runs
        ' before BREAK ON is added, so that line never carries the prefix.
        If cbSOAssignVarSO.Checked = False Then
            strScriptOptions = Replace(strScriptOptions, "$SO=", "")
        End If
        If cbBreak.Checked = True Then
            strScriptOptions = strScriptOptions + "BREAK ON" & vbCrLf
        End If
        ' Each line break in the description becomes a new comment line. ";" plus 17 spaces is 18
        ' characters, the same width as ";  Description:   ", so continuation lines line up under
        ' the first line. Mono's TextBox ends typed lines with LF alone; Lines splits them there as on
        ' Windows, as in InsertScriptHeaderForm.
        strScriptDescription = Replace(Join(txtDescription.Lines, vbCrLf), vbCrLf, vbCrLf + ";                 ")
        ' Plain assignment starts a fresh header, so nothing from an earlier value is carried
        ' over.
        Header = ";*************************************************************************"
        Header = Header + vbCrLf + ";  Script Name:   " & txtScriptName.Text
        Header = Header + vbCrLf + ";  Author:        " & txtAuthor.Text
        Header = Header + vbCrLf + ";  Date:          " & txtDate.Text
        Header = Header + vbCrLf + ";  Description:   " & strScriptDescription
        ' The closing star line is followed by CRLF and a single space.
        Header = Header + vbCrLf + ";*************************************************************************" & vbCrLf & " "
        ' In Visual Basic, an empty string compares equal to Nothing. The Script Options block is
        ' therefore added only when at least one option or BREAK was chosen.
        If strScriptOptions <> Nothing Then
            Header = Header + vbCrLf + ";Script Options"
            ' The options text already ends in CRLF, so the extra vbCrLf leaves a blank line after
            ' the block.
            Header = Header + vbCrLf + strScriptOptions & vbCrLf
        End If
        ScriptName = txtScriptName.Text
        Me.Close()
    End Sub
    Private Sub frmNewScriptWizard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Today is converted to text by Visual Basic's implicit Date-to-String conversion, which
        ' follows the current culture's date format.
        txtDate.Text = Today
        ' When the setting is off, the author box keeps whatever text it already holds.
        If My.Settings.NewScriptUseAuthor = True Then
            txtAuthor.Text = My.Settings.NewScriptAuthorName
        End If
        cbSOASCII.Checked = My.Settings.NewScriptASCII
        cbSOCaseSensitive.Checked = My.Settings.NewScriptCaseSensitive
        cbSODisableDebugging.Checked = My.Settings.NewScriptDisableDebugging
        cbSOExplicit.Checked = My.Settings.NewScriptExplicit
        cbSOHideCursor.Checked = My.Settings.NewScriptHideCursor
        cbSONoMacrosInStrings.Checked = My.Settings.NewScriptNoMacrosInStrings
        cbSONoVarsInStrings.Checked = My.Settings.NewScriptNoVariablesInStrings
        cbSOWrapAtEOL.Checked = My.Settings.NewScriptWrapAtEOL
        cbBreak.Checked = My.Settings.NewScriptBreak
        cbSOAssignVarSO.Checked = My.Settings.NewScriptAssignVarSO
    End Sub
End Class
