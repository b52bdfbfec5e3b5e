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
        ' SI's handler does not run when its button stays unchecked, so the group is set here too.
        TemperatureGroupBox.Enabled = SIRadioButton.Checked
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
            ' The input form's unit buttons do not check each other off, and their handlers run on
            ' either change, so the old one is cleared first and the new one checked last.
            If SIUnits Then
                InputForm.USRadioButton.Checked = False
                InputForm.SIRadioButton.Checked = True
            Else
                InputForm.SIRadioButton.Checked = False
                InputForm.USRadioButton.Checked = True
            End If
            InputForm.SetFormUnits()
        End If
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
