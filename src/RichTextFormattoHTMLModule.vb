Module RichTextFormattoHTMLModule
    Friend Function ConvertRTFtoHTML(ByVal rtf As String, ByVal options As String) As String
        Return rtf
    End Function
End Module
