''' <summary>
''' Shows the product name, version, copyright and description from the assembly information.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        ProductNameLabel.Text = My.Application.Info.ProductName
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString
        CopyrightLabel.Text = My.Application.Info.Copyright
        DescriptionTextBox.Text = My.Application.Info.Description
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
