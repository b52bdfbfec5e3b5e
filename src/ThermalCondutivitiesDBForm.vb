''' <summary>
''' Shows materials as rows in four list boxes inside the main MDI window; picking one selects the
''' same row in every list and, if the input form is visible, copies its name and conductivity
''' there.
''' </summary>
Public Class ThermalCondutivitiesDBForm
    Private Sub ThermalCondutivitiesDBForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' With On Error Resume Next, a failing step, such as an index past the end of a shorter
        ' list, is skipped and the rest still run.
        On Error Resume Next
        ' An index of -1 means nothing is selected, so there is no row to mirror.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ListBox2.SetSelected(ListBox1.SelectedIndex, True)
        ListBox3.SetSelected(ListBox1.SelectedIndex, True)
        ListBox4.SetSelected(ListBox1.SelectedIndex, True)
        If InputForm.Visible = True Then
            InputForm.TubesMaterialTextBox.Text = ListBox1.Text
            ' ListBox4 holds the SI value and ListBox3 the other unit system.
            If SIUnits Then
                InputForm.TubeMaterialKTextBox.Text = ListBox4.Text
            Else
                InputForm.TubeMaterialKTextBox.Text = ListBox3.Text
            End If
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
