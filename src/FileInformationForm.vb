' Shows a read-only summary of one file's name, folder, timestamps and hidden and read-only flags.
' The caller sets FileToCheck before the form loads, and the Load handler then reads the file once
' to fill the labels and check boxes.
Imports System.IO

Public Class FileInformationForm

    Private mFileToCheck As String
    Private myFileInfo As FileInfo

    ''' <summary>
    ''' This must be set before the form is shown, because Load reads it only once.
    ''' </summary>
    Public Property FileToCheck As String
        Get
            Return mFileToCheck
        End Get
        Set(value As String)
            mFileToCheck = value
        End Set
    End Property

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub FileInformationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(mFileToCheck) Then
            myFileInfo = New FileInfo(mFileToCheck)
            FileNameLabel.Text = myFileInfo.Name
            LocationLabel.Text = myFileInfo.DirectoryName
            ' Times are read in UTC and converted to local time before being formatted with
            ' myDTFI.
            CreatedLabel.Text = myFileInfo.CreationTimeUtc.ToLocalTime.ToString(myDTFI)
            ModifiedLabel.Text = myFileInfo.LastWriteTimeUtc.ToLocalTime.ToString(myDTFI)
            AccessedLabel.Text = myFileInfo.LastAccessTimeUtc.ToLocalTime.ToString(myDTFI)
            ' The And mask tests only this flag, so other attributes set on the file do not affect
            ' the result.
            If (myFileInfo.Attributes And FileAttributes.Hidden) = FileAttributes.Hidden Then HiddenCheckBox.Checked = True Else HiddenCheckBox.Checked = False
            If (myFileInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then ReadOnlyCheckbox.Checked = True Else ReadOnlyCheckbox.Checked = False
        Else
            ' When the file does not exist, the other labels and check boxes keep their designer
            ' values.
            FileNameLabel.Text = "File needs to be saved before displaying properties..."
        End If
    End Sub
End Class
