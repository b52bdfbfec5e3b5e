''' <summary>
''' Sets the unit system, and for SI the temperature unit, for the whole program.
''' </summary>
Public Class UnitsofMeasurement

    Private Sub UnitsofMeasurement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        USRadioButton.Checked = USUnits
        SIRadioButton.Checked = Not USUnits
        DegreesCRadioButton.Checked = DegreesC
        DegreesKRadioButton.Checked = Not DegreesC
    End Sub

    Private Sub SIRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SIRadioButton.CheckedChanged
        ' The temperature choice applies to SI only; US units always use 'F.
        TemperatureGroupBox.Enabled = SIRadioButton.Checked
    End Sub

    ''' <summary>
    ''' An open input form is switched to the new system and relabelled.
    ''' </summary>
    Private Sub ApplyButton_Click(sender As Object, e As EventArgs) Handles ApplyButton.Click
        On Error Resume Next
        SIUnits = SIRadioButton.Checked
        USUnits = USRadioButton.Checked
        If SIUnits Then DegreesC = DegreesCRadioButton.Checked
        Call MyUnits()
        If InputForm.Visible Then
            If SIUnits Then InputForm.SIRadioButton.Checked = True Else InputForm.USRadioButton.Checked = True
            InputForm.SetFormUnits()
        End If
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
