Imports System.Text
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Main settings to control display and parsing of the RichTextBox

    'Variables used for printing

    ''' <summary>
    ''' This blanks all 16 stored slots, and PopulateMRUList then blanks
    ''' MostRecentlyUsedFilePathsStringArray too.
    ''' </summary>
    Private Sub ClearOutMRU()
        My.Settings.MRU0 = ""
        My.Settings.MRU1 = ""
        My.Settings.MRU2 = ""
        My.Settings.MRU3 = ""
        My.Settings.MRU4 = ""
        My.Settings.MRU5 = ""
        My.Settings.MRU6 = ""
        My.Settings.MRU7 = ""
        My.Settings.MRU8 = ""
        My.Settings.MRU9 = ""
        My.Settings.MRU10 = ""
        My.Settings.MRU11 = ""
        My.Settings.MRU12 = ""
        My.Settings.MRU13 = ""
        My.Settings.MRU14 = ""
        My.Settings.MRU15 = ""

        Call PopulateMRUList()
    End Sub

    Private Sub AddtoMRUs(ByRef strFilePath As String)
        Dim lngILoop As Integer
        Dim lngJLoop As Integer
        Dim AlreadyInList As Boolean

        'Move other items down, or move old item to the top, depending on whether the item is in the list already.
        AlreadyInList = False
        ' The loop bound comes from the menu's item count, but the array is indexed directly. The
        ' array must therefore hold at least as many entries as the menu has items.
        For lngILoop = 0 To RecentFilesToolStripMenuItem.DropDownItems.Count - 1
            ' Entries match on file name alone. The same name in another folder counts as the same
            ' entry, so the old path is removed and the new path goes to slot 0.
            If My.Computer.FileSystem.GetName(strFilePath) = My.Computer.FileSystem.GetName(MostRecentlyUsedFilePathsStringArray(lngILoop)) Then
                AlreadyInList = True 'If the file is already listed, change AlreadyInList to True so the replacement logic doesn't kick in below
                ' A match at index 16 counts as not found, so the full shift below runs instead.
                If lngILoop = 16 Then
                    AlreadyInList = False
                End If
                ' Copies run from the highest slot down so each entry moves before it is
                ' overwritten. Example: with A,B,C,D and C matched at index 2, the list becomes
                ' A,B,B,D, then A,A,B,D, and then slot 0 takes the new path to give C,A,B,D. Slots
                ' after the match keep their places.
                If lngILoop > 14 Then MostRecentlyUsedFilePathsStringArray(15) = MostRecentlyUsedFilePathsStringArray(14)
                If lngILoop > 13 Then MostRecentlyUsedFilePathsStringArray(14) = MostRecentlyUsedFilePathsStringArray(13)
                If lngILoop > 12 Then MostRecentlyUsedFilePathsStringArray(13) = MostRecentlyUsedFilePathsStringArray(12)
                If lngILoop > 11 Then MostRecentlyUsedFilePathsStringArray(12) = MostRecentlyUsedFilePathsStringArray(11)
                If lngILoop > 10 Then MostRecentlyUsedFilePathsStringArray(11) = MostRecentlyUsedFilePathsStringArray(10)
                If lngILoop > 9 Then MostRecentlyUsedFilePathsStringArray(10) = MostRecentlyUsedFilePathsStringArray(9)
                If lngILoop > 8 Then MostRecentlyUsedFilePathsStringArray(9) = MostRecentlyUsedFilePathsStringArray(8)
                If lngILoop > 7 Then MostRecentlyUsedFilePathsStringArray(8) = MostRecentlyUsedFilePathsStringArray(7)
                If lngILoop > 6 Then MostRecentlyUsedFilePathsStringArray(7) = MostRecentlyUsedFilePathsStringArray(6)
                If lngILoop > 5 Then MostRecentlyUsedFilePathsStringArray(6) = MostRecentlyUsedFilePathsStringArray(5)
                If lngILoop > 4 Then MostRecentlyUsedFilePathsStringArray(5) = MostRecentlyUsedFilePathsStringArray(4)
                If lngILoop > 3 Then MostRecentlyUsedFilePathsStringArray(4) = MostRecentlyUsedFilePathsStringArray(3)
                If lngILoop > 2 Then MostRecentlyUsedFilePathsStringArray(3) = MostRecentlyUsedFilePathsStringArray(2)
                If lngILoop > 1 Then MostRecentlyUsedFilePathsStringArray(2) = MostRecentlyUsedFilePathsStringArray(1)
                If lngILoop > 0 Then MostRecentlyUsedFilePathsStringArray(1) = MostRecentlyUsedFilePathsStringArray(0)
                Exit For
            End If
        Next

        ' For a new file, every entry moves down one slot and whatever was in slot 15 is dropped.
        If AlreadyInList = False Then
            MostRecentlyUsedFilePathsStringArray(15) = MostRecentlyUsedFilePathsStringArray(14)
            MostRecentlyUsedFilePathsStringArray(14) = MostRecentlyUsedFilePathsStringArray(13)
            MostRecentlyUsedFilePathsStringArray(13) = MostRecentlyUsedFilePathsStringArray(12)
            MostRecentlyUsedFilePathsStringArray(12) = MostRecentlyUsedFilePathsStringArray(11)
            MostRecentlyUsedFilePathsStringArray(11) = MostRecentlyUsedFilePathsStringArray(10)
            MostRecentlyUsedFilePathsStringArray(10) = MostRecentlyUsedFilePathsStringArray(9)
            MostRecentlyUsedFilePathsStringArray(9) = MostRecentlyUsedFilePathsStringArray(8)
            MostRecentlyUsedFilePathsStringArray(8) = MostRecentlyUsedFilePathsStringArray(7)
            MostRecentlyUsedFilePathsStringArray(7) = MostRecentlyUsedFilePathsStringArray(6)
            MostRecentlyUsedFilePathsStringArray(6) = MostRecentlyUsedFilePathsStringArray(5)
            MostRecentlyUsedFilePathsStringArray(5) = MostRecentlyUsedFilePathsStringArray(4)
            MostRecentlyUsedFilePathsStringArray(4) = MostRecentlyUsedFilePathsStringArray(3)
            MostRecentlyUsedFilePathsStringArray(3) = MostRecentlyUsedFilePathsStringArray(2)
            MostRecentlyUsedFilePathsStringArray(2) = MostRecentlyUsedFilePathsStringArray(1)
            MostRecentlyUsedFilePathsStringArray(1) = MostRecentlyUsedFilePathsStringArray(0)
        End If

        'Fill in the most recent used item, which comes in as our passed string.
        MostRecentlyUsedFilePathsStringArray(0) = strFilePath

        'Make sure there are no null values in our array
        For lngJLoop = 0 To 15
            ' Empty slots must become "" because the .ToString calls below would throw on Nothing.
            If MostRecentlyUsedFilePathsStringArray(lngJLoop) Is Nothing Then
                MostRecentlyUsedFilePathsStringArray(lngJLoop) = ""
            End If
        Next

        ' The settings hold exactly 16 slots, MRU0 to MRU15, so the array must have at least 16
        ' entries for these reads.
        My.Settings.MRU0 = MostRecentlyUsedFilePathsStringArray(0).ToString
        My.Settings.MRU1 = MostRecentlyUsedFilePathsStringArray(1).ToString
        My.Settings.MRU2 = MostRecentlyUsedFilePathsStringArray(2).ToString
        My.Settings.MRU3 = MostRecentlyUsedFilePathsStringArray(3).ToString
        My.Settings.MRU4 = MostRecentlyUsedFilePathsStringArray(4).ToString
        My.Settings.MRU5 = MostRecentlyUsedFilePathsStringArray(5).ToString
        My.Settings.MRU6 = MostRecentlyUsedFilePathsStringArray(6).ToString
        My.Settings.MRU7 = MostRecentlyUsedFilePathsStringArray(7).ToString
        My.Settings.MRU8 = MostRecentlyUsedFilePathsStringArray(8).ToString
        My.Settings.MRU9 = MostRecentlyUsedFilePathsStringArray(9).ToString
        My.Settings.MRU10 = MostRecentlyUsedFilePathsStringArray(10).ToString
        My.Settings.MRU11 = MostRecentlyUsedFilePathsStringArray(11).ToString
        My.Settings.MRU12 = MostRecentlyUsedFilePathsStringArray(12).ToString
        My.Settings.MRU13 = MostRecentlyUsedFilePathsStringArray(13).ToString
        My.Settings.MRU14 = MostRecentlyUsedFilePathsStringArray(14).ToString
        My.Settings.MRU15 = MostRecentlyUsedFilePathsStringArray(15).ToString

        'Repopulate the MRU list with the updated file
        PopulateMRUList()
    End Sub

    Private Sub PopulateFavorites()
        Dim strFilePaths() As String
        Dim FileArray() As String
        Dim ItemCounter As Integer
        Dim MissingFileCount As Integer
        Dim strFavoritesDirectory As String
        Dim ToolStripItemOne As ToolStripButton
        Dim ToolStripItemTwo As ToolStripButton

        'Get the favorites directory from the settings page
        'Check the value of the favorites directory (and populate it to the current application directory if necessary)
        strFavoritesDirectory = My.Settings.PathsFavorites
        If My.Computer.FileSystem.DirectoryExists(strFavoritesDirectory) = False Then
            strFavoritesDirectory = Application.StartupPath
        End If

        'Clear out the favorites menu
        FavoritesToolStripMenuItem.DropDownItems.Clear()

        ToolStripItemOne = New ToolStripButton
        ToolStripItemTwo = New ToolStripButton
        ToolStripItemTwo.Text = "-"

        'Change the name of favorites based on how long it is (To prevent menus from being to large and covering the screen)
        If Len(strFavoritesDirectory) > 40 Then
            ' Paths over 40 characters show the first 18 characters, "..." and the last 18. Mid(s,
            ' Len - 17, 18) starts 17 characters before the end, so it takes exactly the last 18.
            ' A 60-character path therefore shows as 39 characters before "  (Change)".
            ToolStripItemOne.Text = Trim(Mid(strFavoritesDirectory, 1, 18) & "..." & Mid(strFavoritesDirectory, Len(strFavoritesDirectory) - 17, 18)) & "  " & "(Change)"
        Else
            ToolStripItemOne.Text = strFavoritesDirectory & "  " & "(Change)"
        End If

        FavoritesToolStripMenuItem.DropDownItems.Add(ToolStripItemOne)
        ' Item 0 is this directory entry. The count test at the end relies on it and the separator
        ' taking the first two places.
        AddHandler FavoritesToolStripMenuItem.DropDownItems.Item(0).Click, AddressOf FavoritesMenuClick

        'Add the separator after the directory information
        FavoritesToolStripMenuItem.DropDownItems.Add(ToolStripItemTwo.Text)

        'Get a listing of all KiXtart files within the favorites directory
        Erase strFilePaths
        ' GetFiles returns an empty array, not Nothing, when no file matches. The ReDim to UBound
        ' -1 then makes a zero-length array and no entries are added. A three-letter extension
        ' pattern also matches longer extensions that begin with those letters.
        FileArray = Directory.GetFiles(strFavoritesDirectory, "*.kix")
        'Concactenate all files associated with search parameters
        If Not FileArray Is Nothing Then
            ' After Erase, strFilePaths is Nothing, so the first result set takes the Else branch.
            ' The Preserve branch appends after existing entries: 3 existing (UBound 2) plus 2 new
            ' (UBound 1) resize to UBound 4, with the copy starting at index 3.
            If Not strFilePaths Is Nothing Then
                ReDim Preserve strFilePaths(UBound(strFilePaths) + UBound(FileArray) + 1)
                FileArray.CopyTo(strFilePaths, UBound(strFilePaths) - UBound(FileArray))
            Else
                ReDim Preserve strFilePaths(UBound(FileArray))
                Array.Copy(FileArray, strFilePaths, UBound(FileArray) + 1)
            End If
        End If

        'Populate the array with the files that were found within the favorites directory
        MissingFileCount = 0
        If Not strFilePaths Is Nothing Then
            ' The sort is by full path; with a single directory this is name order.
            Array.Sort(strFilePaths)
            ReDim FavoritesFilePathStringArray(UBound(strFilePaths))
            Array.Copy(strFilePaths, FavoritesFilePathStringArray, UBound(strFilePaths) + 1)

            For ItemCounter = 0 To UBound(FavoritesFilePathStringArray)
                'Add favorites and their paths
                If My.Computer.FileSystem.FileExists(FavoritesFilePathStringArray(ItemCounter)) = True Then
                    Dim newtoolstripbutton As ToolStripButton = New ToolStripButton
                    ' Files that vanished since the listing are skipped without using up a number.
                    ' With indexes 0 and 2 present and 1 missing, the menu shows 1 and 2.
                    newtoolstripbutton.Text = ItemCounter - MissingFileCount + 1 & " - " & My.Computer.FileSystem.GetName(FavoritesFilePathStringArray(ItemCounter))
                    FavoritesToolStripMenuItem.DropDownItems.Add(newtoolstripbutton)

                    AddHandler newtoolstripbutton.Click, AddressOf FavoritesMenuClick
                Else
                    MissingFileCount = MissingFileCount + 1   'This variable gets the total number of files that have been removed sense the favorites menu was loaded (to adjust the favorite number shown in the menu.
                End If
            Next

        End If

        'If there are no files found include a 'no files found message'
        If FavoritesToolStripMenuItem.DropDownItems.Count < 3 Then
            FavoritesToolStripMenuItem.DropDownItems.Add("No scripts found in this directory.")
            ' ReDim (1) gives two slots. Slot 0 holds the sentinel that FavoritesMenuClick checks
            ' before indexing.
            ReDim FavoritesFilePathStringArray(1)
            FavoritesFilePathStringArray(0) = "NoFilesFound"
        End If
    End Sub

    Private Sub FavoritesMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim intFavoriteToLoad As Integer

        'Check if the menu item clicked was "Click here to change favorites location"
        intFavoriteToLoad = CInt(Val(sender.ToString)) - 1
        If intFavoriteToLoad < 0 Then
            Dim fd As New FolderBrowserDialog
            fd.Description = "Select the directory to look for script files:"
            fd.SelectedPath = My.Settings.PathsFavorites

            If fd.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                My.Settings.PathsFavorites = fd.SelectedPath
                Call PopulateFavorites()
            End If
            fd = Nothing
            Exit Sub
        End If

        If FavoritesFilePathStringArray(0) = "NoFilesFound" Then Exit Sub

        'Open the file only if it is found, otherwise display a error message to the user
        If My.Computer.FileSystem.FileExists(FavoritesFilePathStringArray(intFavoriteToLoad)) = True Then
            ' OpenFile reads PassedCommandString instead of showing its dialog, then clears it.
            PassedCommandString = FavoritesFilePathStringArray(intFavoriteToLoad)
            Call OpenFile("Existing")
        Else
            MsgBox("This file has been moved, deleted, or you currently do not have access to it.", MsgBoxStyle.OkOnly, "File Not Found.")
            Call PopulateFavorites()
        End If
    End Sub

    Private Sub CheckForPassedFile()
        'Load the file passed into the application (if any)
        If My.Application.CommandLineArgs.Count > 0 Then
            ' Only the first argument is used. A path that doesn't exist is ignored without a
            ' message.
            If My.Computer.FileSystem.FileExists(My.Application.CommandLineArgs.Item(0)) = True Then
                PassedCommandString = My.Application.CommandLineArgs.Item(0)
                OpenFile("Existing")
            End If
        End If
    End Sub

    Private Sub ExportAsHTML(ByVal strStringToExport As String, ByVal intMode As Integer)
        'Mode = 0 then export, mode = 1 copy to clipboard
        Dim fsSaveFile As FileStream
        Dim swSaveFile As StreamWriter
        Dim fd As New SaveFileDialog
        Dim myOptions As StringBuilder = New StringBuilder

        ' These two options go to both modes. The +G, +H, +T and +CR options are added only when
        ' saving to a file. Example: with both font settings and the full header on, the string is
        ' "-FF-FS+G+H".
        If My.Settings.HTMLExportDefaultFontName = True Then myOptions.Append("-FF")
        If My.Settings.HTMLExportDefaultFontSize = True Then myOptions.Append("-FS")

        Try
            ' Any intMode other than 0 takes the clipboard branch.
            If intMode = 0 Then
                With fd
                    ' This sets the shared CurrentFileString, which FileSaved then treats as a
                    ' file that has never been saved.
                    If CurrentFileString = "" Then CurrentFileString = "Untitled"
                    .FileName = CurrentFileString & ".html"
                    .Title = "Save as Web Page..."
                    .Filter = "Web Page (*.htm; *.html)|*.htm;*.html|All files (*.*)|*.*"

                    'Save the file and return whether the save was successful
                    If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        'Exit function if the user didn't give us a path name
                        If Len(.FileName) = 0 Then
                            Exit Sub
                        End If

                        'Setup additional options based on user settings
                        myOptions.Append("+G")
                        If My.Settings.HTMLExportFullHeader = True Then myOptions.Append("+H")
                        If My.Settings.HTMLExportAddTitle = True Then myOptions.Append("+T='KiXtart Script: " & Path.GetFileNameWithoutExtension(.FileName) & " Converted to HTML'")
                        If My.Settings.HTMLExportAddCR = True Then myOptions.Append("+CR")

                        Me.Refresh()
                        Me.Cursor = Cursors.WaitCursor
                        ScriptRichTextBox.Enabled = False
                        Me.Refresh()
                        strStringToExport = RichTextFormattoHTMLModule.ConvertRTFtoHTML(strStringToExport, myOptions.ToString)
                        ScriptRichTextBox.Enabled = True
                        Me.Cursor = Cursors.Default

                        'Overwrite HTML file (if it exists)
                        If My.Computer.FileSystem.FileExists(.FileName) = True Then My.Computer.FileSystem.DeleteFile(.FileName)

                        'Save the file
                        fsSaveFile = New FileStream(.FileName, FileMode.Create)
                        ' A StreamWriter on a stream writes UTF-8 without a byte order mark by
                        ' default.
                        swSaveFile = New StreamWriter(fsSaveFile)
                        swSaveFile.Write(strStringToExport)
                        swSaveFile.Close()

                        If My.Settings.HTMLExportExecuteAfterExport = True Then
                            If My.Computer.FileSystem.FileExists(.FileName) Then
                                ' Process.Start on a document path opens it with the program
                                ' associated with its extension.
                                System.Diagnostics.Process.Start(.FileName)
                            End If
                        End If
                    End If
                End With

            Else
                Me.Cursor = Cursors.WaitCursor
                ScriptRichTextBox.Enabled = False
                Me.Refresh()
                strStringToExport = RichTextFormattoHTMLModule.ConvertRTFtoHTML(strStringToExport, myOptions.ToString)
                ScriptRichTextBox.Enabled = True
                Me.Cursor = Cursors.Default

                'Copy to Clipboard Mode
                Clipboard.SetDataObject(strStringToExport, True)

            End If

        Catch ex As Exception
            MsgBox("An exception was thrown by the ExportHTML routine.  Details: " & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error!")

        Finally
            fd = Nothing
        End Try

    End Sub

    Private Sub TimerForStatusBar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerForStatusBar.Tick
        If IsProcessingTextBoolean = True Then Exit Sub

        ' Status items 1 to 4 are addressed by position, so reordering the strip's items moves
        ' these texts.
        StatusStriponFormMain.Items(4).Text = Now.ToShortDateString

        'keep the line numbers in step with the scrolled text
        updateLineNumberLabel()

        'Ceck if Caps Lock is on:
        If UnsafeNativeMethods.GetKeyState(Keys.CapsLock) = 1 Then
            ' Only an exact return of 1 shows CAPS; any other value clears the label. The NUM
            ' check below follows the same rule.
            StatusStriponFormMain.Items(1).Text = "CAPS"
        Else
            StatusStriponFormMain.Items(1).Text = ""
        End If

        'Check if Num Lock is on:
        If UnsafeNativeMethods.GetKeyState(Keys.NumLock) = 1 Then
            StatusStriponFormMain.Items(2).Text = "NUM"
        Else
            StatusStriponFormMain.Items(2).Text = ""
        End If

        'Check if Overwrite is on
        If UnsafeNativeMethods.GetKeyState(Keys.Insert) = 0 Then
            StatusStriponFormMain.Items(3).Text = ""
        Else
            ' The overwrite test is reversed: any nonzero return shows OVR.
            StatusStriponFormMain.Items(3).Text = "OVR"
        End If
    End Sub
    Private Sub ShowAboutDialog()
        Dim aboutForm As New AboutBoxForm

        aboutForm.ShowDialog(Me)

        aboutForm = Nothing

    End Sub
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim lngLine As Integer
        Dim xPos As Single
        Dim yPos As Single
        Dim strLine As String
        Dim numLines As Single = 0
        Dim vertPosition As Single = 0

        lngLine = 0

        'Calculate the starting position based on the margin settings selected by the user
        xPos = ev.MarginBounds.Left
        yPos = ev.MarginBounds.Top
        strLine = Nothing

        'Calculate the number of lines per page
        numLines = ev.MarginBounds.Height / NormalRichTextFont.GetHeight(ev.Graphics)

        ' Mono's libgdiplus draws text on a printer page in points while the page is laid out in
        ' hundredths of an inch, so each line would land 100/72 too far and too large and the last
        ' lines of a page would fall off the paper; Windows draws it in the page's unit. Mono hands
        ' each page the same Graphics, so the scale is set anew rather than multiplied.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ev.Graphics.ResetTransform()
            ev.Graphics.ScaleTransform(0.72F, 0.72F)
        End If

        'Loop through and print each and every line until the end of the page
        While lngLine < numLines
            ' Each page continues reading StreamToPrint where the previous page stopped. The
            ' reader must be at the start of the text when printing begins and must stay open
            ' across pages.
            strLine = StreamToPrint.ReadLine()
            If strLine Is Nothing Then
                Exit While
            End If
            ' numLines is a Single, so a fractional quotient allows one more line. For example,
            ' 900 / 16 = 56.25 lets lngLine run from 0 to 56, which is 57 lines.
            vertPosition = yPos + (lngLine * NormalRichTextFont.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(strLine, NormalRichTextFont, Brushes.Black, xPos, vertPosition, New StringFormat)
            lngLine += 1
        End While

        'Set the HasMorePages event to allow the printing to continue with the next page.
        If (Not strLine Is Nothing) Then
            'HasMorePages tells the printing module whether another
            ' page should be printed.
            ev.HasMorePages = True
        Else
            ' strLine is also Nothing here when no line fits at all (numLines of zero), which ends
            ' the job without reading further.
            ev.HasMorePages = False
        End If

    End Sub

    Private Sub CheckVersion()
        Dim strLastVersion As String

        strLastVersion = My.Settings.Version
        If strLastVersion = "" Then
            ' An empty stored version is treated as a first run. The current version is stored and
            ' the update message is skipped.
            My.Settings.Version = myVersionNumber
            MsgBox("This is either the first time you are running Kixtarter or you have uninstalled and reinstalled a different version.  Please check out the help file for information on this program by going to Help -> Contents and then verify the program settings by going to Tools -> Options", MsgBoxStyle.OkOnly, "Welcome to Kixtarter!")
            Exit Sub
        End If

        ' Versions compare as strings, so "3.1" and "3.10" count as different. The message shows
        ' the stored text as it is, but passes the current one through Val and FormatNumber with
        ' two decimals, so "3.1" shows as "3.10".
        If myVersionNumber <> strLastVersion Then
            MsgBox("You have updated Kixtarter since the last time you ran it.  Please check the help file for changes (click Help -> Contents... then click on Revision History).  You were running " & strLastVersion & " and are now running " & FormatNumber(Val(myVersionNumber), 2) & ".", MsgBoxStyle.OkOnly, "Updated Version")
            My.Settings.Version = myVersionNumber
        End If

    End Sub

    Private Shared Function KixtartFound() As String
        'Returns the location of the KiXtart file if found.
        'If the file is not found it brings up a prompt to search the hard drive.
        Dim strKiXtartLoc As String

        'Check stored settings
        strKiXtartLoc = My.Settings.DebugKiXtartLocation

        'Check if we can find KiXtart.exe on our own
        If My.Computer.FileSystem.FileExists(strKiXtartLoc) Then
            KixtartFound = strKiXtartLoc 'Direct Hit
        Else
            'We can't find it on our own, ask user to locate it, then retry
            Dim frmTemp As New OptionsForm

            MsgBox("The location of the KiXtart executable has not been specified or can not be found." & vbLf & "Kixtarter will attempt to locate it.  Please confirm the location on the next dialog box.", MsgBoxStyle.Information, "KiXtart not found.")

            frmTemp.CalledFromDebug = True
            frmTemp.ShowDialog()

            strKiXtartLoc = My.Settings.DebugKiXtartLocation

            If frmTemp.CanceledOut Then
                ' Callers must compare with this exact text. Any other return is the stored
                ' setting, read again after the dialog closes.
                KixtartFound = "Cancelled!"
            Else
                KixtartFound = strKiXtartLoc
            End If

            frmTemp = Nothing
        End If
    End Function

    Private Function FileSaved() As Boolean
        'Saves the current file if it has been modified by the user
        'Returns true if file has been saved and we can continue with the save process.  Returns
        'False if the user clicks 'Cancel' while saving or choses no to saving a new file
        'that has not previously been saved.

        If My.Settings.DebugAutoSaveOnDebug = True Then
            ' Both "" and "Untitled" mean the text has no file on disk; ExportAsHTML can set the
            ' name to "Untitled".
            If CurrentFileString = "" Or CurrentFileString = "Untitled" Then
                If MsgBox("This is a new file that has not been saved.  It must be saved before being passed to KiXtart.  Would you like to save it now?", MsgBoxStyle.YesNo, "Save Changes?") = MsgBoxResult.Yes Then
                    SaveAsToolStripMenuItem_Click(Me, New System.EventArgs)
                    FileSaved = True
                Else
                    FileSaved = False
                End If
            Else
                SaveToolStripMenuItem_Click(SaveToolStripMenuItem, New System.EventArgs)
                FileSaved = True
                myDebugInfo = myDebugInfo & "- Script file auto save is on" & vbNewLine
            End If
        Else
            ' Without auto-save, an unchanged document counts as saved and no prompt is shown.
            If DocumentChangedBoolean = True Then
                If MsgBox("It is recommended that you save your script before passing it to KiXtart. Would you like to save changes?", MsgBoxStyle.YesNo, "Save Changes?") = MsgBoxResult.Yes Then
                    SaveToolStripMenuItem_Click(Me, New System.EventArgs)
                    FileSaved = True
                Else
                    FileSaved = False
                End If
            Else
                FileSaved = True
            End If
        End If
    End Function

    Private Shared Function IsControlKey(ByVal KeyCode As Integer) As Boolean
        'Checks to see if the character entered is a printable character or not based on
        'key codes
        Select Case KeyCode
            ' Only these codes return True; every other code counts as printable.
            Case Keys.ShiftKey, Keys.ControlKey, Keys.PageUp, Keys.PageDown, Keys.End, Keys.Home, Keys.Left, Keys.Right
                IsControlKey = True
            Case Else
                IsControlKey = False
        End Select
    End Function

    Private Sub HighlightTheCurrentLineinRTB(ByVal lngStartingLine As Integer, ByVal lngEndingLine As Integer)
        'This routine is used for debugging only
        ScriptRichTextBox.SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, lngStartingLine, 0)
        ' A result of -1 for the ending line moves the end back one line, so the selection length
        ' is taken from that line's value instead.
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, lngEndingLine, 0) = -1 Then
            lngEndingLine = lngEndingLine - 1
        End If
        ScriptRichTextBox.SelectionLength = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, lngEndingLine, 0) - ScriptRichTextBox.SelectionStart

    End Sub

    Private Sub UpdateCursorInformation()
        'Updates the cursor location on the status bar

        CurrentLineNumberInteger = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart) + 1

        ' GetLineFromCharIndex is zero-based, so CurrentLineNumberInteger is one more and is
        ' decreased again for EM_LINEINDEX. The column is the caret offset minus that message's
        ' result, plus one: an offset of 25 with a result of 20 gives Col 6.
        LineColumnToolStripLabel.Text = "Ln " & CurrentLineNumberInteger & ", Col " & ScriptRichTextBox.SelectionStart + 1 - UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, CurrentLineNumberInteger - 1, 0)

        'Update tooltip on the "Go To" toolstrip
        GoToLineNumberToolStripTextBox.ToolTipText = "Enter the line number to jump to (from 1 to " & UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) & ")"
    End Sub

    ''' <summary>
    ''' "New" always adds to the recent list. "Existing" adds only when GeneralAddFavoritesToMRU is
    ''' on, and any other value never adds.
    ''' </summary>
    Private Sub OpenFile(ByVal strSaveToMRUList As String)
        If LastOpenedFileExtensionString = "" Then
            LastOpenedFileExtensionString = ".kix"
        End If
        If LastOpenedFilePathString = "" Then
            LastOpenedFilePathString = Application.StartupPath

        End If

        'Check to see if we have a file on the command line set to be opened.  Open that
        'file instead of asking here if one is found.
        If PassedCommandString <> "" Then
            'Close the current file
            If CloseFile() = False Then Exit Sub

            ' The command-line path skips the dialog. Clearing PassedCommandString makes the next
            ' open show the dialog again.
            SaveFileDialogFilenameString = PassedCommandString
            CurrentFileString = SaveFileDialogFilenameString
            PassedCommandString = ""

        Else
            'We don't have a file on the command line, open the file with an open file dialog prompt instead:

            Dim odBrowseForFile As New OpenFileDialog
            With odBrowseForFile
                .Title = "Open Script..."
                .Filter = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"

                'Return a false if the user cancels out
                If .ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                ' CloseFile runs only after a file is picked, so cancelling the dialog leaves the
                ' current document open.
                If CloseFile() = False Then Exit Sub 'Close the current file

                'Exit the function if no file selected
                If Len(.FileName) = 0 Then Exit Sub

                CurrentFileString = .FileName
                SaveFileDialogFilenameString = .FileName

                'Updating the last path and type open from information
                LastOpenedFilePathString = My.Computer.FileSystem.GetParentPath(.FileName)
                LastOpenedFileExtensionString = My.Computer.FileSystem.GetFileInfo(.FileName).Extension

            End With
            odBrowseForFile = Nothing
        End If

        ' A read-only file only triggers a warning; loading continues.
        If (GetAttr(CurrentFileString) And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
            MsgBox("Warning:  The file " & CurrentFileString & " is either marked as read only or you do not have permission to modify it.  You may not be able to save changes to this file.", MsgBoxStyle.OkOnly, "Read Only")
        End If

        If strSaveToMRUList = "New" Or (strSaveToMRUList = "Existing" And My.Settings.GeneralAddFavoritesToMRU = True) Then
            ' The recent list is updated before the file is loaded.
            AddtoMRUs(CurrentFileString)
        End If

        ' Cursor Progress
        Me.Cursor = Cursors.WaitCursor

        ' Hide RTB while loading data to prevent bad screen draws.
        ScriptRichTextBox.Visible = False

        ' Load The File Into The RichTextBox.
        ScriptRichTextBox.LoadFile(CurrentFileString, RichTextBoxStreamType.PlainText)

        EnableTextBox(CurrentFileString)

        ' Re-Show The RichTextBox.
        ScriptRichTextBox.Visible = True

        'Setup the editor (call the activate event as this will update the buttons on the status bar with the appropriate information
        MainForm_Activated(Me, New System.EventArgs)

        'Set the clipboard information
        Call SetupCutCopyPaste()

        UpdateCursorInformation()
        Me.Cursor = Cursors.Default
        ScriptRichTextBox.Focus()
    End Sub
End Class
