Imports Microsoft.Win32

Public Class RegistryBrowserForm
    Private isLoading As Boolean

#Region "Public Properties"
    Private mCancelClicked As Boolean = True
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property
    Private mRegistryKeyText As String = String.Empty
    Public Property RegistryKeyText() As String
        Get
            Return mRegistryKeyText
        End Get
        Set(ByVal NewValue As String)
            mRegistryKeyText = NewValue
        End Set
    End Property

    Private mRegistryValueText As String = String.Empty
    Public Property RegistryValueText() As String
        Get
            Return mRegistryValueText
        End Get
        Set(ByVal NewValue As String)
            mRegistryValueText = NewValue
        End Set
    End Property

    Private mStartKey As String = String.Empty
    Public Property StartKey() As String
        Get
            Return mStartKey
        End Get
        Set(ByVal NewValue As String)
            mStartKey = NewValue
        End Set
    End Property

    Private mKeyOnly As Boolean
    Public Property KeyOnly() As Boolean
        Get
            Return mKeyOnly
        End Get
        Set(ByVal NewValue As Boolean)
            mKeyOnly = NewValue
        End Set
    End Property
#End Region

    Private Sub RegistryBrowserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call SetupColumnHeaders()

        ' This is read in Load, so KeyOnly must be set before the dialog is shown. Without it,
        ' only a value can be chosen and the key button stays hidden.
        If KeyOnly Then
            lblValues.Visible = False
            lvValues.Visible = False
            btnSelectValue.Visible = False
            tvRegistryKeys.Width = 575
            btnSelectKey.Left = 470
        Else
            btnSelectKey.Visible = False
        End If
    End Sub

    Private Sub RegistryBrowserForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This code looks complex but it accomplishes the following end task:
        ' Initialize the radio buttons on the form based on an initial key.
        ' Note that this approach does not require any button clicked events to
        ' initiate the process of selecting the buttons.  This also allows you
        ' to create a form of initialization that could have been heavily
        ' impacted by the click events of the radio buttons.
        ' This event also stops the IsLoading flag which makes the tree view and
        ' the list view functional for the rest of the Form Run.

        isLoading = False

        ' Note decreasing likelihood in the case-statement below.
        ' I tried to put the most commonly chance that a certain option would be used
        ' at the top of the list.

        Select Case StartKey
            ' Activated fires each time the dialog regains focus, but StartKey is cleared below
            ' after its hive is checked, so a hive chosen later stays. An unmatched StartKey
            ' leaves the current choice.
            Case "HKLM"
                rbHKEY_LOCAL_MACHINE.Checked = True

            Case "HKCR"
                rbHKEY_CLASSES_ROOT.Checked = True

            Case "HKCU"
                rbHKEY_CURRENT_USER.Checked = True

            Case "HKU"
                rbHKEY_USERS.Checked = True

            ' HKEY_CURRENT_CONFIG is already checked from the designer, so this assignment raises
            ' no CheckedChanged.
            Case "HKCC"
                rbHKEY_CURRENT_CONFIG.Checked = True

        End Select
        StartKey = String.Empty

    End Sub

    ''' <summary>
    ''' Adds a node for key and, beneath it, one for every readable subkey at any depth.
    ''' </summary>
    Private Sub GetSubKeys(ByVal key As RegistryKey, _
                           ByVal nodes As TreeNodeCollection)

        Try
            'Add root node
            Dim parentNode As TreeNode = nodes.Add(System.IO.Path.GetFileName(key.Name))
            For Each subKey As String In key.GetSubKeyNames
                Try
                    'Recursively call this same method
                    Using subRegistryKey As RegistryKey = key.OpenSubKey(subKey)
                        Me.GetSubKeys(subRegistryKey, parentNode.Nodes)
                    End Using
                Catch ex As System.Security.SecurityException
                End Try
            Next
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LoadSubkeys(ByVal myKey As RegistryKey)

        Dim RegistryItem As TreeNode

        Me.Cursor = Cursors.WaitCursor

        tvRegistryKeys.BeginUpdate()

        For Each RegistryItem In tvRegistryKeys.Nodes
            tvRegistryKeys.Nodes.RemoveAt(RegistryItem.Index)
        Next
        ' The values listed belong to a key of the old tree, so they go with it.
        lvValues.Items.Clear()
        btnSelectValue.Enabled = False

        lblKeys.Text = "Keys (Populating...please wait...)"
        ' Paints the "Populating" label now, because the recursive load below holds the UI thread
        ' until it finishes.
        Me.Refresh()

        Call GetSubKeys(myKey, tvRegistryKeys.Nodes)

        lblKeys.Text = "Keys"

        tvRegistryKeys.EndUpdate()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub tvRegistryKeys_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvRegistryKeys.AfterSelect
        Dim openKey As RegistryKey
        Dim nodeText As String
        Dim valueNames() As String
        Dim rowIndex As Integer = 0

        If isLoading Then
            Exit Sub
        End If

        nodeText = tvRegistryKeys.SelectedNode.FullPath

        Call lvValues.BeginUpdate()
        Call lvValues.Clear()
        ' Clear also removes the columns, so they are added again each time.
        Call SetupColumnHeaders()

        If InStr(nodeText, "HKEY_CLASSES_ROOT", CompareMethod.Text) Then
            openKey = Registry.ClassesRoot

        ElseIf InStr(nodeText, "HKEY_CURRENT_USER", CompareMethod.Text) Then
            openKey = Registry.CurrentUser

        ElseIf InStr(nodeText, "HKEY_LOCAL_MACHINE", CompareMethod.Text) Then
            openKey = Registry.LocalMachine

        ElseIf InStr(nodeText, "HKEY_USERS", CompareMethod.Text) Then
            openKey = Registry.Users

        Else
            ' Any path naming none of the four other hives is read from HKEY_CURRENT_CONFIG.
            openKey = Registry.CurrentConfig

        End If

        Try
            ' Everything after the first backslash is the path relative to the hive:
            ' "HKEY_CURRENT_USER\Software\X" opens "Software\X", and the hive's own node opens "".
            Using valuesKey As RegistryKey = openKey.OpenSubKey(Mid(nodeText, 1 + InStr(nodeText & "\", "\")))
                valueNames = valuesKey.GetValueNames()
                Array.Sort(valueNames)

                If valueNames.Length > 0 Then
                    Dim currName As String
                    Dim currValue As String

                    For Each currName In valueNames
                        ' GetValue needs the real name. The default value's name is the empty string,
                        ' which is only displayed as "(default)".
                        Dim valueName As String = currName

                        If currName = "" Then
                            currName = "(default)"
                        End If

                        lvValues.Items.Add(currName)

                        Try
                            ' GetValue returns an Object that is converted to String here. A DWORD of
                            ' 1 shows as "1", but binary and multi-string data cannot convert, so the
                            ' Catch shows "Error getting value".
                            currValue = valuesKey.GetValue(valueName)
                        Catch
                            currValue = "Error getting value"
                        End Try

                        lvValues.Items(rowIndex).SubItems.Add(currValue)

                        rowIndex += 1

                    Next
                Else

                    lvValues.Items.Add("No values found")

                End If
            End Using

        Catch ex As Exception
            lvValues.Items.Add("Error accessing key")

        End Try

        btnSelectValue.Enabled = False
        btnSelectKey.Enabled = True
        lvValues.EndUpdate()

    End Sub


#Region "Event Processing"

    ''' <summary>
    ''' CheckedChanged also fires on the button being unchecked, so switching hives runs two of
    ''' these loads.
    ''' </summary>
    Private Sub rbHKEY_CLASSES_ROOT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CLASSES_ROOT.CheckedChanged
        Call LoadSubkeys(Registry.ClassesRoot)
    End Sub

    Private Sub rbHKEY_CURRENT_USER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CURRENT_USER.CheckedChanged
        Call LoadSubkeys(Registry.CurrentUser)
    End Sub

    Private Sub rbHKEY_LOCAL_MACHINE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_LOCAL_MACHINE.CheckedChanged
        Call LoadSubkeys(Registry.LocalMachine)
    End Sub

    Private Sub rbHKEY_USERS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_USERS.CheckedChanged
        Call LoadSubkeys(Registry.Users)
    End Sub

    Private Sub rbHKEY_CURRENT_CONFIG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CURRENT_CONFIG.CheckedChanged
        Call LoadSubkeys(Registry.CurrentConfig)
    End Sub

    Private Sub btnSelectValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectValue.Click

        ' Placeholder rows are recognised only by their text.
        If Me.lvValues.SelectedItems(0).Text = "Error accessing key" Or Me.lvValues.SelectedItems(0).Text = "No values found" Then
            Exit Sub
        End If

        CancelClicked = False
        Me.mRegistryKeyText = Me.tvRegistryKeys.SelectedNode.FullPath
        ' This returns the display text, so the default value comes back as "(default)" rather
        ' than an empty name.
        Me.mRegistryValueText = Me.lvValues.SelectedItems(0).Text
        Me.Close()

    End Sub

    Private Sub btnSelectKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectKey.Click

        If Len(Me.tvRegistryKeys.SelectedNode.Text) = 0 Then
            Exit Sub
        End If

        CancelClicked = False
        Me.mRegistryKeyText = Me.tvRegistryKeys.SelectedNode.FullPath
        Me.Close()

    End Sub

#End Region

#Region "GUI Control"
    ''' <summary>
    ''' This also runs on deselect. Nothing selected, or a placeholder row, leaves the value button
    ''' disabled.
    ''' </summary>
    Private Sub lvValues_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvValues.SelectedIndexChanged
        btnSelectValue.Enabled = True
        btnSelectKey.Enabled = False
        If Me.lvValues.SelectedIndices.Count = 0 Then
            btnSelectValue.Enabled = False
        ElseIf Me.lvValues.SelectedItems(0).Text = "Error accessing key" Or Me.lvValues.SelectedItems(0).Text = "No values found" Then
            btnSelectValue.Enabled = False
        End If

    End Sub

#End Region

#Region "Existing Methods"
    Private Sub SetupColumnHeaders()
        Dim colWidth As Integer

        ' With the designer width of 280 this gives 258, so two columns of 129.
        colWidth = Me.lvValues.Width - 22

        Call Me.lvValues.Columns.Add("Name", CInt(colWidth * 0.5), HorizontalAlignment.Left)
        Call Me.lvValues.Columns.Add("Data (as string)", CInt(colWidth * 0.5), HorizontalAlignment.Left)

    End Sub
#End Region

End Class
