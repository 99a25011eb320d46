''' <summary>
''' The editor's rich text box. On Windows, Find selects the text it finds, and the find, replace,
''' quick-find and go-to code reads that selection; Mono's Find only returns the position, so
''' this one selects the match as well.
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

End Class
