' Mono's WinForms shares one X connection and the program keeps its state in module fields, so
' the test classes run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window the way My.MyApplication does (its default instance), with
''' what Windows always has and the settings that would open a modal dialog at start preset.
''' </summary>
Friend Module MainFormHost

    Friend Function StartMainForm() As Kixtarter.MainForm
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ".")
        With Kixtarter.My.MySettings.Default
            .GeneralShowTipsAtStartup = False
            .Version = Kixtarter.My.Application.Info.Version.Major & ".0" & Kixtarter.My.Application.Info.Version.Minor
            .TimesProgramRun = 0
            .DebugLastTempFileName = ""
            .NewScriptSkipWizard = True
        End With
        Dim form As Kixtarter.MainForm = Kixtarter.My.MyProject.Forms.MainForm
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Closes the window without the save prompt.</summary>
    Friend Sub CloseMainForm(ByVal form As Kixtarter.MainForm)
        Kixtarter.GeneralFunctionsModule.DocumentChangedBoolean = False
        form.Close()
        form.Dispose()
        Application.DoEvents()
    End Sub

    ''' <summary>Starts the window with a new script holding text, the wizard skipped.</summary>
    Friend Function StartWithScript(ByVal text As String) As Kixtarter.MainForm
        Dim form = StartMainForm()
        form.NewToolStripMenuItem.PerformClick()
        form.ScriptRichTextBox.Text = text
        Return form
    End Function

    ''' <summary>Calls a private member of the program, where no menu reaches it.</summary>
    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Answers the first open window that matches, once it is shown. It can reach a message box
    ''' raised over a dialog that is itself modal.
    ''' </summary>
    Friend Sub WhenFormOpens(ByVal match As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        WhenAnyFormMatches(Function(f) f.Visible AndAlso match(f), answer)
    End Sub

    Friend Sub WhenFormOpens(Of T As Form)(ByVal answer As Action(Of T))
        WhenFormOpens(Function(f) TypeOf f Is T, Sub(f) answer(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' Hands the next modal window (a dialog or a message box) to answer, once it is open.
    ''' </summary>
    Friend Sub WhenDialogOpens(ByVal answer As Action(Of Form))
        WhenAnyFormMatches(Function(f) f.Modal, answer)
    End Sub

    Private Sub WhenAnyFormMatches(ByVal match As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If match(f) Then
                                           timer.Stop()
                                           timer.Dispose()
                                           answer(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers Mono's file dialog: types a name into it and presses its OK button.</summary>
    Friend Sub AnswerFileDialog(ByVal f As Form, ByVal fileName As String)
        For Each c As Control In AllControls(f)
            Dim combo As ComboBox = TryCast(c, ComboBox)
            If combo IsNot Nothing AndAlso combo.DropDownStyle = ComboBoxStyle.DropDown Then combo.Text = fileName
        Next
        CType(f.AcceptButton, Button).PerformClick()
    End Sub

    Friend Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each child As Control In AllControls(c)
                Yield child
            Next
        Next
    End Function

End Module
