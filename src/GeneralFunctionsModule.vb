Imports System.ComponentModel
Imports System.Globalization

Module GeneralFunctionsModule

    Friend ConvertMacrosBoolean As Boolean
    Friend ConvertCommandsAndFunctionsBoolean As Boolean = True
    Friend AutoNestBoolean As Boolean
    Friend RestoreToDefaultsBoolean As Boolean
    Friend DocumentChangedBoolean As Boolean
    Friend RecoloringBoolean As Boolean
    Friend IsProcessingTextBoolean As Boolean
    Friend IsDragDropBoolean As Boolean
    Friend HandleKeypressBoolean As Boolean
    Friend IsReplaceBoolean As Boolean

    Friend ItalicizeCommentsBoolean As Boolean = True

    Friend CompatibilityVersionInteger As Integer

    Friend IndentCharacterString As String = vbTab
    Friend SaveFileDialogFilenameString As String = ""
    Friend CurrentFileString As String = ""
    Friend InsertTextString As String = ""
    Friend myDebugInfo As String = ""
    Friend PassedCommandString As String = ""

    Friend gCommentsColor As Color
    ''' <summary>
    ''' GoToForm accepts text after a colon as a label only when it has exactly this color.
    ''' </summary>
    Friend gCommandsColor As Color
    Friend gFunctionsColor As Color
    Friend gMacrosColor As Color
    Friend gVariablesColor As Color
    Friend gStringsColor As Color
    Friend gOperatorsColor As Color

    Friend myCurrentCulture As CultureInfo = CultureInfo.CurrentCulture
    Friend myDTFI As DateTimeFormatInfo = myCurrentCulture.DateTimeFormat
    Friend NormalRichTextFont As Font

    ''' <summary>
    ''' The colors are copied out of the settings, so this must run again after the settings change
    ''' for the globals to follow.
    ''' </summary>
    Friend Sub SetupColorCoding()
        gCommentsColor = My.Settings.ColorComments
        gCommandsColor = My.Settings.ColorCommands
        gFunctionsColor = My.Settings.ColorFunctions
        gMacrosColor = My.Settings.ColorMacros
        gVariablesColor = My.Settings.ColorVariables
        gStringsColor = My.Settings.ColorStrings
        gOperatorsColor = My.Settings.ColorOperators
        ItalicizeCommentsBoolean = My.Settings.FormattingItalicizeComments
    End Sub

    ''' <summary>
    ''' Splits strScriptCommand where Windows would: the program is the text before the first quote,
    ''' the arguments are the script path after the following " " (quoted again, as the callers
    ''' leave off its closing quote when no switches follow) and the switches after it. Starts the
    ''' program without the shell and blocks the calling thread until it exits. Returns
    ''' CRLF-separated status lines that end with the "Finished" line, whether the process ran or
    ''' the start failed with a Win32Exception.
    ''' </summary>
    Friend Function RunCommandInConsole(ByVal strScriptCommand As String) As String
        Dim debugConsole As New Process()
        Dim newDebugInfo As String = ""

        Try
            'Run strScriptCommand as a process and wait for it to finish
            Dim commandParts() As String = Split(strScriptCommand, Chr(34), 4)
            debugConsole.StartInfo.FileName = commandParts(0)
            debugConsole.StartInfo.Arguments = Chr(34) & commandParts(2) & Chr(34) & If(commandParts.Length > 3, commandParts(3), "")
            debugConsole.StartInfo.UseShellExecute = False
            debugConsole.EnableRaisingEvents = True
            debugConsole.Start()

            debugConsole.WaitForExit()

            If debugConsole.ExitCode = -1 Then
                newDebugInfo &= "- Debugging was stopped by the user." & vbCrLf
            ElseIf debugConsole.ExitCode = 0 Then
                newDebugInfo &= "- KiXtart exited normally." & vbCrLf
            Else
                newDebugInfo &= "- KiXtart exited with a error." & vbCrLf
            End If

        Catch myERR As Win32Exception
            Const ERROR_FILE_NOT_FOUND As Integer = 2
            Const ERROR_ACCESS_DENIED As Integer = 5

            If myERR.NativeErrorCode = ERROR_FILE_NOT_FOUND Then
                newDebugInfo &= "- I could not find KiXtart in the location specified!" & vbCrLf
            ElseIf myERR.NativeErrorCode = ERROR_ACCESS_DENIED Then
                newDebugInfo &= "- I do not have permission to run KiXtart on this system!" & vbCrLf
            Else
                newDebugInfo &= "- I encountered a unknown error trying to execute KiXtart." & vbCrLf
            End If
        End Try

        newDebugInfo &= "- Finished executing KiXtart." & vbCrLf

        'clean up
        debugConsole.Close()

        Return newDebugInfo
    End Function

    ''' <summary>
    ''' LockWindow(True) suspends redrawing of the whole desktop. Every call must be paired with
    ''' LockWindow(False), which passes a null handle to release the lock.
    ''' </summary>
    Friend Sub LockWindow(ByVal bLock As Boolean)
        ' looks like I can temporarily remove the burden from the CPU by locking the window
        ' Locking the window will prevent it from being redrawn as often.
        If bLock = True Then
            ' find the handle to lock 
            Dim myHandle As Integer = UnsafeNativeMethods.GetDesktopWindow()
            'lock the window
            UnsafeNativeMethods.LockWindowUpdate(myHandle)
        Else
            'unlock the window
            UnsafeNativeMethods.LockWindowUpdate(Nothing)
        End If
    End Sub

End Module
