''' <summary>
''' The window messages and key states the editor asks for. There is no user32.dll under Mono, so
''' each call is answered from the rich text box that owns the handle, with the message's
''' documented meaning.
''' </summary>
Friend Module UnsafeNativeMethods

    ''' <summary>
    ''' Message numbers sent with SendMessageLong to the script rich text box.
    ''' </summary>
    Friend Const EM_GETLINECOUNT As Integer = 186
    Friend Const EM_LINEINDEX As Integer = 187
    Friend Const EM_LINEFROMCHAR As Integer = 201

    ''' <summary>
    ''' EM_GETLINECOUNT gives the number of lines, EM_LINEINDEX the first character of line wParam
    ''' (-1 for the caret's line, -1 back for a line past the end) and EM_LINEFROMCHAR the line of
    ''' character wParam (-1 for the caret's line).
    ''' </summary>
    Friend Function SendMessageLong(ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim box As RichTextBox = TryCast(Control.FromHandle(hwnd), RichTextBox)
        If box Is Nothing Then Return 0
        Select Case wMsg
            Case EM_GETLINECOUNT
                Return box.GetLineFromCharIndex(box.TextLength) + 1
            Case EM_LINEINDEX
                If wParam = -1 Then wParam = box.GetLineFromCharIndex(box.SelectionStart)
                If wParam < 0 OrElse wParam > box.GetLineFromCharIndex(box.TextLength) Then Return -1
                Return box.GetFirstCharIndexFromLine(wParam)
            Case EM_LINEFROMCHAR
                If wParam = -1 Then wParam = box.SelectionStart
                Return box.GetLineFromCharIndex(Math.Min(Math.Max(wParam, 0), box.TextLength))
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' 1 when Caps Lock or Num Lock is toggled on, else 0. Mono's text boxes have no overwrite mode,
    ''' so Insert always answers 0.
    ''' </summary>
    Friend Function GetKeyState(ByVal nVirtKey As Integer) As Short
        Select Case nVirtKey
            Case Keys.CapsLock
                Return If(Control.IsKeyLocked(Keys.CapsLock), 1S, 0S)
            Case Keys.NumLock
                Return If(Control.IsKeyLocked(Keys.NumLock), 1S, 0S)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Mono draws each window itself and offers no desktop lock, so there is no handle to give
    ''' and locking leaves redrawing as it is.
    ''' </summary>
    Friend Function GetDesktopWindow() As Integer
        Return 0
    End Function

    Friend Function LockWindowUpdate(ByVal hwndLock As Integer) As Boolean
        Return True
    End Function

End Module
