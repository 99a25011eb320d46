''' <summary>
''' The editor's rich text box. It bridges where Mono's RichTextBox differs from Windows' and the
''' program reads the Windows behaviour:
''' - Find selects the text it finds on Windows, and the find, replace, quick-find and go-to code
'''   reads that selection; Mono's Find only returns the position, so this one selects the match.
''' - SelectionLength counts each line break once on Windows; Mono counts it twice, so the
'''   indent, outdent and comment commands took the line after a selection too.
''' - Setting SelectionStart keeps the current selection's length on Windows; Mono applies the
'''   length of the last selection made in code, even after the caret has moved, so a go-to
'''   selected text that the next key replaced.
''' - Windows types a Tab after KeyPress, which the editor's KeyPress handler can cancel; Mono
'''   types it while handling KeyDown, so KeyPress is asked then, under Mono only.
''' - SaveFile as plain text writes the text's own lines on Windows; with word wrap on, Mono
'''   writes each wrapped screen row as a line.
''' </summary>
Public Class ScriptEditorRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal options As RichTextBoxFinds) As Integer
        Return Find(str, start, -1, options)
    End Function

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal [end] As Integer, ByVal options As RichTextBoxFinds) As Integer
        Dim found As Integer = MyBase.Find(str, start, [end], options)
        If found <> -1 Then [Select](found, str.Length)
        Return found
    End Function

    Public Overrides Property SelectionLength() As Integer
        Get
            Return SelectedText.Length
        End Get
        Set(ByVal value As Integer)
            MyBase.SelectionLength = value
        End Set
    End Property

    Public Shadows Property SelectionStart() As Integer
        Get
            Return MyBase.SelectionStart
        End Get
        Set(ByVal value As Integer)
            [Select](value, SelectionLength)
        End Set
    End Property

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Tab AndAlso Not e.Handled AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim press As New KeyPressEventArgs(ControlChars.Tab)
            OnKeyPress(press)
            e.Handled = press.Handled
        End If
    End Sub

    Public Overloads Sub SaveFile(ByVal path As String, ByVal fileType As RichTextBoxStreamType)
        Dim wrap As Boolean = WordWrap
        WordWrap = wrap And fileType <> RichTextBoxStreamType.PlainText
        Try
            MyBase.SaveFile(path, fileType)
        Finally
            WordWrap = wrap
        End Try
    End Sub

End Class
