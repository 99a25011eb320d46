Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a Color or Font setting that still holds its default value as an empty
        ''' string, which reads back as no colour and no font. Assigning each one before the save
        ''' makes Mono write it out as it does any changed value.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each name As String In New String() {"ColorComments", "ColorCommands", "ColorFunctions", "ColorMacros", "ColorVariables", "ColorStrings", "ColorOperators", "GeneralFont"}
                Me(name) = Me(name)
            Next
        End Sub

    End Class

End Namespace
