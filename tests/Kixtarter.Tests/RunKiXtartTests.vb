Imports Kixtarter

''' <summary>
''' Debug > Run Script (job 24) and Debug > Pre-tokenize (job 25) through MainForm's own handlers,
''' with the Kix32.exe stand-in (stubs/Kix32, copied next to this assembly) as the interpreter.
''' </summary>
<Collection("Program globals")>
Public Class RunKiXtartTests

    ''' <summary>
    ''' The interpreter is expected in the test output directory, next to this assembly.
    ''' </summary>
    Private Shared ReadOnly Kix As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Kix32.exe")

    ''' <summary>
    ''' The settings and module globals set here are process-wide. Each test resets them before
    ''' building the form, and this is why the class is in the "Program globals" collection, which
    ''' keeps these tests from running in parallel with the others in it.
    ''' </summary>
    Private Shared Function NewForm(ByVal scriptPath As String) As MainForm
        Assert.True(IO.File.Exists(Kix), Kix & " is built with the solution")
        With Kixtarter.My.MySettings.Default
            .DebugKiXtartLocation = Kix
            .DebugClearInfo = True
            .DebugAutoSaveOnDebug = False
            .DebugUseTempFiles = True
        End With
        GeneralFunctionsModule.CurrentFileString = scriptPath
        ' An unchanged document with a path makes the form use that file directly, with no temp
        ' file.
        GeneralFunctionsModule.DocumentChangedBoolean = False
        Return New MainForm()
    End Function

    Private Shared Function SavedScript() As String
        ' GetTempFileName creates an empty file, which is then filled with a two-line script. Each
        ' caller deletes it afterwards.
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, "? ""Hello""" & vbCrLf & "? ""World""" & vbCrLf)
        Return file
    End Function

    ''' <summary>
    ''' runmode 0 runs normally and 1 runs in debug mode, which adds -d. The return value is the log
    ''' the run left in myDebugInfo.
    ''' </summary>
    Private Shared Function RunScript(ByVal form As MainForm, ByVal runmode As Short) As String
        CallPrivate(form, "RunScript", runmode)
        Return GeneralFunctionsModule.myDebugInfo
    End Function

    Private Shared Function Pretokenize(ByVal form As MainForm) As String
        ' The click handler is called directly, with the form as sender.
        CallPrivate(form, "PretokenizeScriptToolStripMenuItem_Click", form, EventArgs.Empty)
        Return GeneralFunctionsModule.myDebugInfo
    End Function

    <Fact>
    Public Sub RunScriptNormallyRunsTheSavedScript()
        Dim script As String = SavedScript()
        Using form As MainForm = NewForm(script)
            Dim log As String = RunScript(form, 0)
            ' In the logged command, the executable and the script path are separated by a closing
            ' quote, a space and an opening quote.
            Assert.Contains("- Command to pass is " & Kix & """ """ & script & vbCrLf, log)
            Assert.Contains("- Starting Debug at ", log)
            Assert.Contains("- KiXtart exited normally.", log)
            Assert.Contains("- Ended Debug at ", log)
        End Using
        IO.File.Delete(script)
    End Sub

    <Fact>
    Public Sub RunInDebugModePassesTheCheckedSwitches()
        Dim script As String = SavedScript()
        Using form As MainForm = NewForm(script)
            ' These two checked items add -f and -i, and debug mode appends -d after them.
            form.RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = True
            form.InvisibleModeiToolStripMenuItem.Checked = True
            Dim log As String = RunScript(form, 1)
            Assert.Contains(script & """ -f -i -d" & vbCrLf, log)
            Assert.Contains("- KiXtart exited normally.", log)
        End Using
        IO.File.Delete(script)
    End Sub

    <Fact>
    Public Sub ChangedUnsavedScriptRunsFromATempFileThatIsDeleted()
        ' An empty path with DocumentChanged set forces a temp file. DebugLastTempFileName is read
        ' after the run to confirm the file was deleted.
        Using form As MainForm = NewForm("")
            form.ScriptRichTextBox.Text = "? ""Unsaved"""
            GeneralFunctionsModule.DocumentChangedBoolean = True
            Dim log As String = RunScript(form, 0)
            Dim tempFile As String = Kixtarter.My.MySettings.Default.DebugLastTempFileName
            Assert.Contains("- Using a temporary file instead of script file", log)
            Assert.Contains(Kix & """ """ & tempFile & vbCrLf, log)
            Assert.Contains("- KiXtart exited normally.", log)
            Assert.Contains("- Cleaning up temp file.", log)
            Assert.False(IO.File.Exists(tempFile))
        End Using
    End Sub

    <Fact>
    Public Sub MissingScriptLogsTheError()
        ' A path that does not exist makes the interpreter fail, and the log must say so.
        Using form As MainForm = NewForm(Path.Combine(Path.GetTempPath(), "no-such-script.kix"))
            Dim log As String = RunScript(form, 0)
            Assert.Contains("- KiXtart exited with a error.", log)
            Assert.DoesNotContain("exited normally", log)
        End Using
    End Sub

    <Fact>
    Public Sub PretokenizePassesTheTSwitch()
        Dim script As String = SavedScript()
        Using form As MainForm = NewForm(script)
            ' With the password prompt off, the command gets only -t.
            form.PromptForAPassworduToolStripMenuItem.Checked = False
            Dim log As String = Pretokenize(form)
            Assert.Contains("- Command to pass is " & Kix & """ """ & script & """ -t" & vbCrLf, log)
            Assert.Contains("- KiXtart exited normally.", log)
            Assert.Contains("- Ended pre-tokenize at ", log)
        End Using
        IO.File.Delete(script)
    End Sub

    <Fact>
    Public Sub PretokenizeWithPasswordAsksForItAndMasksItInTheLog()
        Dim script As String = SavedScript()
        Using form As MainForm = NewForm(script)
            form.PromptForAPassworduToolStripMenuItem.Checked = True
            ' The password box is answered as it opens, and the log must show it only as -u:****.
            WhenDialogOpens(Sub(box) AnswerInputBox(box, "s3cret"))
            Dim log As String = Pretokenize(form)
            Assert.Contains("- Script will be protected with a password...", log)
            Assert.Contains(script & """ -u:**** -t" & vbCrLf, log)
            Assert.DoesNotContain("s3cret", log)
            Assert.Contains("- KiXtart exited normally.", log)
        End Using
        IO.File.Delete(script)
    End Sub

    ''' <summary>Types the text into the input box and presses its OK button.</summary>
    Private Shared Sub AnswerInputBox(ByVal box As Form, ByVal text As String)
        ' Every TextBox gets the text. The OK button is found by its caption with any &
        ' accelerator marker removed.
        For Each c As Control In AllControls(box)
            If TypeOf c Is TextBox Then c.Text = text
        Next
        AllControls(box).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
    End Sub

End Class
