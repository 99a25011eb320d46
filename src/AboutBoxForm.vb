Public NotInheritable Class AboutBoxForm

    Private Sub AboutBoxForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'show the program's name and version from the assembly information
        Me.Text = "About " & My.Application.Info.ProductName
        ProductNameLabel.Text = My.Application.Info.ProductName & " - KiXtart Script Editor"
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString

    End Sub

End Class
