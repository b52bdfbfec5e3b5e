''' <summary>
''' Tests that drive the program's units window and unit converter the way a user would. Each body
''' runs on the program's thread through Ui.Run, sets controls, presses buttons with Ui.Click and
''' then checks flags, labels and result text. Both tests belong to the "Program" collection, so
''' they share one running program and do not run in parallel. Message boxes are answered
''' automatically, and their texts are collected in Messages.
''' </summary>
<Collection("Program")>
Public Class UnitsTests

    <Fact>
    Public Sub UnitsWindowSwitchesTheOpenInputForm()
        Ui.Run(Sub()
                   ' SI is set before InputForm is shown, so the first check expects kg/h whatever
                   ' units an earlier test left behind.
                   HelicalCoilHex.SIUnits = True
                   HelicalCoilHex.USUnits = False
                   Forms.InputForm.Show()
                   Assert.Equal("kg/h", Forms.InputForm.MassFlowUnitLabel.Text)

                   Ui.Click(Forms.SoftwareMainForm.UnitsButton)
                   Forms.UnitsofMeasurement.USRadioButton.Checked = True
                   ' Apply has to update the InputForm that is already open, not just the global
                   ' unit flags.
                   Ui.Click(Forms.UnitsofMeasurement.ApplyButton)
                   Assert.True(HelicalCoilHex.USUnits)
                   Assert.True(Forms.InputForm.USRadioButton.Checked)
                   Assert.False(Forms.InputForm.SIRadioButton.Checked)
                   Assert.Equal("lb/h", Forms.InputForm.MassFlowUnitLabel.Text)
                   Assert.Equal("'F", Forms.InputForm.InletTempUnitLabel.Text)

                   ' Opened under US units, the window offers 'C/'K only once SI is picked.
                   Ui.Click(Forms.SoftwareMainForm.UnitsButton)
                   Assert.False(Forms.UnitsofMeasurement.TemperatureGroupBox.Enabled)
                   Forms.UnitsofMeasurement.SIRadioButton.Checked = True
                   Assert.True(Forms.UnitsofMeasurement.TemperatureGroupBox.Enabled)
                   ' Choosing Kelvin leaves DegreesC false after Apply, and the inlet temperature
                   ' label then reads 'K.
                   Forms.UnitsofMeasurement.DegreesKRadioButton.Checked = True
                   Ui.Click(Forms.UnitsofMeasurement.ApplyButton)
                   Assert.False(HelicalCoilHex.DegreesC)
                   Assert.True(Forms.InputForm.SIRadioButton.Checked)
                   Assert.Equal("kg/h", Forms.InputForm.MassFlowUnitLabel.Text)
                   Assert.Equal("'K", Forms.InputForm.InletTempUnitLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnitConverterConvertsEitherWayAndRefusesText()
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.UnitConverterButton)
                   Dim converter = Forms.UnitConverter
                   converter.QuantityComboBox.Text = "Temperature"
                   converter.ValueTextBox.Text = "100"
                   Ui.Click(converter.ConvertButton)
                   ' 100 × 9/5 + 32 = 212, shown with four decimals.
                   Assert.Equal("212.0000", converter.ResultTextBox.Text)

                   converter.QuantityComboBox.Text = "Length"
                   Assert.Equal("m", converter.FromUnitLabel.Text)
                   Assert.Equal("ft", converter.ToUnitLabel.Text)
                   converter.ValueTextBox.Text = "2"
                   Ui.Click(converter.ConvertButton)
                   ' 2 m ÷ 0.3048 m per ft = 6.5617 ft.
                   Assert.Equal("6.5617", converter.ResultTextBox.Text)

                   converter.UStoSIRadioButton.Checked = True
                   Assert.Equal("ft", converter.FromUnitLabel.Text)
                   converter.ValueTextBox.Text = "10"
                   Ui.Click(converter.ConvertButton)
                   ' The direction is now reversed: 10 ft × 0.3048 = 3.0480 m.
                   Assert.Equal("3.0480", converter.ResultTextBox.Text)

                   converter.ValueTextBox.Text = "ten"
                   Ui.Click(converter.ConvertButton)
                   ' Run clears Messages before the body, so Single also proves that only this one
                   ' message box was shown.
                   Assert.Equal("Please enter a numeric value", Messages.Single())
               End Sub)
    End Sub

End Class
