''' <summary>
''' Shows the physical properties read from an XML file by Myxml_import.
''' </summary>
Public Class xml_importer

    ''' <summary>
    ''' Makes the window a child of SoftwareMainForm, so it opens inside the main window.
    ''' </summary>
    Private Sub xml_importer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub

    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "XML File (*.xml)|*.xml|All Files (*.*)|*.*"
        ' Myxml_import runs only when the dialog returns OK; a cancelled dialog changes nothing.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Myxml_import(OpenFileDialog1.FileName)
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
