''' <summary>
''' A dialog that builds a semicolon-commented banner from the script name, author, date and
''' description fields. On load it fills in today's date and, when the setting allows, the saved
''' author name. The enter button puts the banner into Header and closes the form. Cancel sets
''' CancelClicked and closes without touching Header, so the caller should check CancelClicked
''' before reading Header.
''' </summary>
Public Class InsertScriptHeaderForm
    Inherits System.Windows.Forms.Form

    Private mCancelClicked As Boolean

    Private mHeader As String

    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property

    Public Property Header() As String
        Get
            Header = mHeader
        End Get
        Set(ByVal Value As String)
            mHeader = Value
        End Set
    End Property

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        CancelClicked = True
        Me.Close()
    End Sub

    Private Sub cmdEnterNewWizardInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEnterNewWizardInfo.Click
        Dim strDescriptionFixed As String
        ' Mono's TextBox ends typed lines with LF alone; Lines splits them there as on Windows.
        strDescriptionFixed = Join(txtDescription.Lines, vbCrLf)
        ' Each line break in the description gets a semicolon and padding after it, so
        ' continuation lines stay commented and indented toward the description text. For example,
        ' "a" and "b" on two lines become "a", CRLF, then ";" plus spaces and "b".
        strDescriptionFixed = Replace(strDescriptionFixed, vbCrLf, vbCrLf & ";                 ")

        ' The trailing CRLF, space, CRLF leaves a near-blank line between the banner and whatever
        ' follows it.
        Header = ";*************************************************************************" _
            & vbCrLf & ";  Script Name:   " & txtScriptName.Text _
            & vbCrLf & ";  Author:        " & txtAuthor.Text _
            & vbCrLf & ";  Date:          " & txtDate.Text _
            & vbCrLf & ";  Description:   " & strDescriptionFixed _
            & vbCrLf & ";*************************************************************************" _
            & vbCrLf & " " & vbCrLf
        Me.Close()
    End Sub

    Private Sub frmInsertScriptHeaderWizard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' CStr formats the date with the current culture's date format.
        txtDate.Text = CStr(Today)

        ' The author box is filled only when this setting is True. Otherwise it keeps its designer
        ' value.
        If My.Settings.NewScriptUseAuthor = True Then
            txtAuthor.Text = My.Settings.NewScriptAuthorName
        End If

    End Sub
End Class
