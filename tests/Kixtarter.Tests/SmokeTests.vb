Public Class SmokeTests
    <Fact>
    Public Sub UnsafeNativeMethodsAnswerLineMessages()
        Using box As New RichTextBox()
            box.Text = "a" & vbLf & "bc" & vbLf & "d"
            Dim h = box.Handle
            Assert.Equal(3, Kixtarter.UnsafeNativeMethods.SendMessageLong(h, Kixtarter.GeneralFunctionsModule.GetLineCountConstant, 0, 0))
            Assert.Equal(2, Kixtarter.UnsafeNativeMethods.SendMessageLong(h, Kixtarter.GeneralFunctionsModule.LineIndexConstant, 1, 0))
            Assert.Equal(-1, Kixtarter.UnsafeNativeMethods.SendMessageLong(h, Kixtarter.GeneralFunctionsModule.LineIndexConstant, 5, 0))
            Assert.Equal(1, Kixtarter.UnsafeNativeMethods.SendMessageLong(h, Kixtarter.GeneralFunctionsModule.LineFromCharacterConstant, 3, 0))
        End Using
    End Sub
End Class
