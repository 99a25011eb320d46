Namespace ColorRichTextBox
    Public Class ColorRichTextBoxObject
        Public ColorCode As Boolean
        Public Sub New(ByVal box As RichTextBox)
        End Sub
        Public Sub RecolorEntireText()
        End Sub
        Public Function InsertTextString(ByVal text As String) As String
            Return text
        End Function
    End Class
End Namespace
