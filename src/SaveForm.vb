''' <summary>
''' Saves the input form's state as path\name.hchex, and remembers the file so the AutoSave
''' button can save it again.
''' </summary>
Public Class SaveForm

    Private Sub SaveForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub

    Private Sub BrowseButton_Click(sender As Object, e As EventArgs) Handles BrowseButton.Click
        On Error Resume Next
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then PathTextBox.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' An empty path saves to the Saved_Cases folder under the startup path, the one LoadForm
    ''' lists.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            If filenameTextBox.Text = "" Then
                MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Dim folder As String = PathTextBox.Text
            If folder = "" Then folder = Application.StartupPath & "\Saved_Cases"
            FSerializor.FormSerialisor.Serialise(InputForm, folder & "\" & filenameTextBox.Text & ".hchex")
            AutoSave = True
            AutoSaveLocation = folder
            AutoSaveFileName = filenameTextBox.Text
            SoftwareMainForm.LogListBox.Items.Insert(0, "FILE SAVED - " & folder & "\" & filenameTextBox.Text & ".hchex")
            ' Hidden rather than closed, so the path box keeps its value for the next save.
            Me.Hide()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Save")
        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
