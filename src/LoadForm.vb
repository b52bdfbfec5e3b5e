' Lists the project files ending in .hchex from the Saved_Cases folder under the application's
' startup path, shown as a child window of SoftwareMainForm, and lets the user delete one. Two
' radio buttons switch which controls can be used: the first enables the list, LoadButton and
' DeleteProjectButton, and the second enables only Button1. Both load buttons only show a demo
' message and close the form. The list is filled on Load and refilled after each delete by the
' same folder scan.
Imports System.IO
Imports FSerializor
Public Class LoadForm
    ''' <summary>
    ''' Nothing happens when this button is unchecked; the Loadfile2 handler sets the opposite
    ''' control state.
    ''' </summary>
    Private Sub Loadfile1RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Loadfile1RadioButton.CheckedChanged
        Try
            If Loadfile1RadioButton.Checked = True Then
                Button1.Enabled = False
                LoadButton.Enabled = True
                DeleteProjectButton.Enabled = True
                projectsListBox.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click
        Try
            MsgBox("This feature is disablled in DEMO MODE", MsgBoxStyle.Information, "DEMO VERSION LIMITATION")
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteProjectButton_Click(sender As Object, e As EventArgs) Handles DeleteProjectButton.Click
        Try
            ' A SelectedIndex of -1 means nothing is selected, so the delete stops before building
            ' a path.
            If (projectsListBox.SelectedIndex = -1) Then
                MsgBox("Please select a project to delete", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            Dim filename As String
            filename = projectsListBox.SelectedItem
            ' Any answer other than Yes cancels, and the file is left in place.
            If MsgBox("Are you sure you want to delete the selected project?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) <> vbYes Then
                Exit Sub
            Else
                ' The list holds bare file names, so the full path is rebuilt from the default
                ' save folder; any failure here is shown and the list is left as it was.
                File.Delete(Application.StartupPath & "\Saved_Cases\" & filename)
                ' The list is rebuilt from the folder, not edited item by item, so it shows what
                ' is on disk after the delete.
                projectsListBox.Items.Clear()
                Dim di As New IO.DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
                Dim aryFi As IO.FileInfo()
                Dim fi As IO.FileInfo

                aryFi = di.GetFiles("*.hchex")
                For Each fi In aryFi
                    projectsListBox.Items.Add(fi.Name)
                Next
            End If
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Loadfile2RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles Loadfile2RadioButton.CheckedChanged
        Try
            If Loadfile2RadioButton.Checked = True Then
                Button1.Enabled = True
                LoadButton.Enabled = False
                DeleteProjectButton.Enabled = False
                projectsListBox.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            MsgBox("This feature is disablled in DEMO MODE", MsgBoxStyle.Information, "DEMO VERSION LIMITATION")
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the folder is missing or unreadable, the error is skipped and the list may be left
        ' empty.
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm

        projectsListBox.Items.Clear()

        Dim di As New IO.DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
        Dim aryFi As IO.FileInfo()
        Dim fi As IO.FileInfo

        ' Only bare file names are listed, which the delete handler relies on when it rebuilds the
        ' full path.
        aryFi = di.GetFiles("*.hchex")
        For Each fi In aryFi
            projectsListBox.Items.Add(fi.Name)
        Next

    End Sub
End Class
