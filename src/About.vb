''' <summary>
''' Fills the About form's labels with the assembly's product name and full version when the form
''' loads.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles Me.Load
        NameLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
