''' <summary>
''' Fills the about window from the application's product name and version when it loads, putting
''' "About " before the name in the title bar, and closes the window when butok is clicked.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "About " & My.Application.Info.ProductName
        lblproduct.Text = My.Application.Info.ProductName
        lblversion.Text = "Version " & My.Application.Info.Version.ToString

    End Sub

    Private Sub butok_Click(sender As Object, e As EventArgs) Handles butok.Click

        Me.Close()

    End Sub

End Class
