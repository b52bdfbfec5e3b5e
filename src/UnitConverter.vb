''' <summary>
''' Converts a value between the SI and US units that MyUnitsModule names, either way.
''' </summary>
Public Class UnitConverter

    ' Quantity, SI unit, US unit, and the factor that turns the SI value into the US value.
    ' Temperature is an offset scale and is converted by its own formula.
    Private Quantities As Object(,) = {
        {"Length", "m", "ft", 3.280839895},
        {"Thickness", "mm", "in", 1 / 25.4},
        {"Mass flow", "kg/h", "lb/h", 2.20462262},
        {"Temperature", "'C", "'F", 1.8},
        {"Pressure", "Pa", "psi", 0.000145037738},
        {"Density", "kg/m3", "lb/ft3", 0.0624279606},
        {"Viscosity", "kg/m.s", "lb/ft.h", 2419.08833},
        {"Fouling factor", "m2'K/W", "h.ft2'F/Btu", 5.67826334},
        {"Thermal conductivity", "W/m'K", "Btu/h.ft'F", 0.577789317},
        {"Cp", "J/kg'K", "Btu/lb'F", 0.000238845897},
        {"Heat transfer coefficient", "W/m2'K", "Btu/h.ft2'F", 0.176110184},
        {"Velocity", "m/s", "ft/s", 3.280839895},
        {"Enthalpy", "kJ/kg", "Btu/lb", 0.429922614},
        {"Duty", "kW", "Btu/h", 3412.14163},
        {"Area", "m2", "ft2", 10.7639104},
        {"Volume flow", "m3/h", "ft3/h", 35.3146667}}

    ''' <summary>
    ''' Names are added in table order, so a combo index is also a row of Quantities; setting index
    ''' 0 raises ShowUnits, which fills both unit labels.
    ''' </summary>
    Private Sub UnitConverter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        QuantityComboBox.Items.Clear()
        For i As Integer = 0 To Quantities.GetUpperBound(0)
            QuantityComboBox.Items.Add(Quantities(i, 0))
        Next
        QuantityComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Column 1 holds the SI unit and column 2 the US unit, and the direction button picks which is
    ''' "from". The old result is cleared so it never sits beside changed units.
    ''' </summary>
    Private Sub ShowUnits(sender As Object, e As EventArgs) Handles QuantityComboBox.SelectedIndexChanged, SItoUSRadioButton.CheckedChanged
        Dim i As Integer = QuantityComboBox.SelectedIndex
        ' An index of -1 means nothing is selected, so the labels are left as they are.
        If i < 0 Then Exit Sub
        FromUnitLabel.Text = Quantities(i, If(SItoUSRadioButton.Checked, 1, 2))
        ToUnitLabel.Text = Quantities(i, If(SItoUSRadioButton.Checked, 2, 1))
        ResultTextBox.Clear()
    End Sub

    Private Sub ConvertButton_Click(sender As Object, e As EventArgs) Handles ConvertButton.Click
        If Not IsNumeric(ValueTextBox.Text) Then
            MsgBox("Please enter a numeric value", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim i As Integer = QuantityComboBox.SelectedIndex
        Dim value As Double = CDbl(ValueTextBox.Text)
        ' Only temperature is shifted. For example, 100 'C becomes 100 * 1.8 + 32 = 212 'F, and
        ' back gives (212 - 32) / 1.8 = 100.
        Dim offset As Double = If(Quantities(i, 0) = "Temperature", 32, 0)
        Dim result As Double
        If SItoUSRadioButton.Checked Then
            result = value * Quantities(i, 3) + offset
        Else
            ' The reverse direction divides by the same factor. For example, 1 in becomes 1 / (1 /
            ' 25.4) = 25.4 mm.
            result = (value - offset) / Quantities(i, 3)
        End If
        ResultTextBox.Text = FormatMyNumber(result)
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
