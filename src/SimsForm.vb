''' <summary>
''' Keeps simulation case files in the Sims folder under the application's startup path and lets the
''' user load one into InputForm. Refreshing fills the list with the folder's file names, picking an
''' entry deserialises the file of that name into InputForm, and closing with Yes empties the
''' folder. On load the form becomes an MDI child of SoftwareMainForm and clears the folder when the
''' list starts empty.
''' </summary>
Public Class SimsForm

    Private Sub SimsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        msgLabel.Text = ""
        msgLabel.Visible = False
        ' An empty list at load means no cases are listed, so leftover files in the folder are
        ' deleted to keep the folder and the list matching.
        If CasesListBox.Items.Count = 0 Then
            DeleteFilesInsideFolder(Application.StartupPath & "\Sims\")
        End If
    End Sub

    Private Sub CasesListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CasesListBox.SelectedIndexChanged
        ' A case file that cannot be loaded is reported instead of announced as loaded.
        On Error GoTo LoadError
        If CasesListBox.Items.Count > 0 Then
            ' The list holds bare file names, so the selected text joined to the folder path names
            ' the case file; a failure here jumps to LoadError before the success message is
            ' shown.
            FSerializor.FormSerialisor.Deserialise(InputForm, Application.StartupPath & "\Sims\" & CasesListBox.Text)
            msgLabel.Visible = True
            msgLabel.Text = CasesListBox.Text & " inputs have been loaded successfully to input screen"
            ' Only these two case names set fixed Re and Pr values on InputForm; any other case
            ' leaves those labels as they were.
            If CasesListBox.Text = "With core tube" Then
                InputForm.S_Re_PrLabel.Text = "Re = " & 833.5291 & vbCrLf & "Pr = " & 14.126
                InputForm.T_Re_PrLabel.Text = "Re = " & 33041.933 & vbCrLf & "Pr = " & 5.379
                Exit Sub
            End If
            If CasesListBox.Text = "No core tube" Then
                InputForm.S_Re_PrLabel.Text = "Re = " & 3814.0988 & vbCrLf & "Pr = " & 14.126
                InputForm.T_Re_PrLabel.Text = "Re = " & 33041.933 & vbCrLf & "Pr = " & 5.379
                Exit Sub
            End If
        End If
        Exit Sub
LoadError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        ' Only Yes deletes the cases and closes the window.
        If MsgBox("Do you want to close this window and delete all cases in the list box?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Cases List") = MsgBoxResult.Yes Then
            DeleteFilesInsideFolder(Application.StartupPath & "\Sims\")
            Close()
        End If
    End Sub

    Private Sub RefreshShellUserNuPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshShellUserNuPictureBox.Click
        On Error Resume Next
        Dim folder As New IO.DirectoryInfo(Application.StartupPath & "\Sims\")
        Dim fileList As IO.FileInfo()
        Dim file As IO.FileInfo
        fileList = folder.GetFiles("*")
        ' Clearing first keeps repeated refreshes from listing a file twice.
        CasesListBox.Items.Clear()
        For Each file In fileList
            CasesListBox.Items.Add(file.Name)
        Next
    End Sub
End Class
