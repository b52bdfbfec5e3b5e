''' <summary>
''' Checks the fluid and geometry database windows, which keep each record as a text file named
''' after its ID under UserDB in the application folder, and the InputForm and material-list buttons
''' that fill them or fill InputForm. Records are checked line by line: the ID, then the SI and US
''' button states, then the values. Each test adds, finds and deletes its own record, leaving no
''' file behind when it passes.
''' </summary>
<Collection("Program")>
Public Class DatabaseTests

    <Fact>
    Public Sub FluidsDatabaseAddsOverwritesFindsAndDeletesRecords()
        Dim record = Path.Combine(Application.StartupPath, "UserDB", "Fluids", "test fluid.fluid")
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.FluidsUserDBButton)
                   Dim db = Forms.FluidsDBForm
                   Ui.Click(db.AddButton)
                   ' Add with an empty ID only asks for a file name.
                   Assert.Equal("Please enter a file name under ID", Messages.Single())

                   db.USRadioButton1.Checked = True
                   db.IDtxtFields.Text = "test fluid"
                   db.NametxtFields.Text = "Glycol water"
                   db.InletTemptxtFields.Text = "50"
                   Ui.Click(db.AddButton)
                   ' US was chosen, so the SI line is False and the US line True; the record's
                   ' last line holds the temperature unit 'F.
                   Assert.Equal({"test fluid", "False", "True", "50"}, File.ReadAllLines(record).Take(4))
                   Assert.Equal("'F", File.ReadAllLines(record).Last())
                   Assert.Equal("", db.IDtxtFields.Text)

                   db.IDtxtFields.Text = "test fluid"
                   db.NametxtFields.Text = "Glycol water 40%"
                   Ui.Click(db.AddButton)
                   ' Reusing an ID asks before overwriting; with no reply queued the overwrite
                   ' goes ahead, as the new name found below shows.
                   Assert.Equal("This File identifier exist, do you want to overwrite it?", Messages.Last())

                   Ui.Click(db.ClearButton)
                   db.SIRadioButton2.Checked = True
                   ' Search ignores case: TEST FLUID finds test fluid.fluid.
                   db.TextBox1.Text = "TEST FLUID"
                   Ui.Click(db.SearchButton)
                   Assert.Equal("test fluid.fluid", db.ListBox2.SelectedItem)
                   Assert.Equal("Glycol water 40%", db.NametxtFields.Text)
                   ' Loading the record restores its US units, overriding the SI choice made
                   ' before the search, and relabels the fields.
                   Assert.True(db.USRadioButton1.Checked)
                   Assert.Equal("lb/h", db.massflowrateunitLabel.Text)

                   Ui.Click(db.DeleteButton)
                   Assert.False(File.Exists(record))
                   Assert.Empty(db.ListBox2.Items.Cast(Of String).Where(Function(i) i = "test fluid.fluid"))

                   ' An ID that cannot be a file name is reported and kept.
                   db.IDtxtFields.Text = "glycol 30/70"
                   Ui.Click(db.AddButton)
                   Assert.StartsWith("An error has occurred: ", Messages.Last())
                   Assert.Equal("glycol 30/70", db.IDtxtFields.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GeometryDatabaseCalculatesItsFieldsAndKeepsRecords()
        Dim record = Path.Combine(Application.StartupPath, "UserDB", "Geo", "test coil.geo")
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.SoftwareDbButton)
                   Dim db = Forms.GeometryUDForm
                   db.SIRadioButton2.Checked = True
                   db.ODTextBox.Text = "25"
                   db.ThicknessTextBox.Text = "2"
                   ' CheckedChanged fires only on a change, so each box is cleared and set again
                   ' to force the calculation even if it was already checked.
                   db.CalculateTIDCheckBox.Checked = False
                   db.CalculateTIDCheckBox.Checked = True
                   ' Inner diameter is 25 - 2 x 2 = 21, written with four decimals.
                   Assert.Equal("21.0000", db.IDTextBox.Text)
                   db.TubeSpiralPitchCalculateCheckBox.Checked = False
                   db.TubeSpiralPitchCalculateCheckBox.Checked = True
                   ' 37.5 equals 1.5 times the 25 outer diameter.
                   Assert.Equal("37.5000", db.PitchTextBox.Text)
                   ' A diameter that is not a number gives no inner diameter.
                   db.ODTextBox.Text = "25 mm"
                   db.CalculateTIDCheckBox.Checked = False
                   db.CalculateTIDCheckBox.Checked = True
                   Assert.Equal("", db.IDTextBox.Text)
                   db.ODTextBox.Text = "25"
                   db.CalculateTIDCheckBox.Checked = False
                   db.CalculateTIDCheckBox.Checked = True

                   db.IDtxtFields.Text = "test coil"
                   Ui.Click(db.AddButton)
                   ' SI was chosen here, so the flags read True then False, followed by OD,
                   ' thickness, ID and pitch.
                   Assert.Equal({"test coil", "True", "False", "25", "2", "21.0000", "37.5000"}, File.ReadAllLines(record).Take(7))
                   Ui.Click(db.ClearButton)
                   db.TextBox1.Text = "test coil"
                   Ui.Click(db.SearchButton)
                   Assert.Equal("21.0000", db.IDTextBox.Text)
                   Assert.Equal("mm", db.ODUnitLabel.Text)
                   Ui.Click(db.DeleteButton)
                   Assert.False(File.Exists(record))

                   db.IDtxtFields.Text = "coil 1/2"
                   Ui.Click(db.AddButton)
                   Assert.StartsWith("An error has occurred: ", Messages.Last())
                   Assert.Equal("coil 1/2", db.IDtxtFields.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub InputFormSendsItsFluidAndGeometryToTheDatabases()
        Ui.Run(Sub()
                   HelicalCoilHex.SIUnits = False
                   HelicalCoilHex.USUnits = True
                   Dim input = Forms.InputForm
                   ' With US units set before InputForm opens, the fluid sent from it keeps US
                   ' units in the database window.
                   input.Show()
                   input.TubeSideNameTextBox.Text = "Hot water"
                   input.TubeCpTextBox.Text = "1.0"
                   input.ShellSideNameTextBox.Text = "Glycol water"
                   input.ODTextBox.Text = "1.5"
                   Ui.Click(input.T_AddToUDButton)
                   Assert.Equal("Hot water", Forms.FluidsDBForm.NametxtFields.Text)
                   Assert.Equal("1.0", Forms.FluidsDBForm.SpecificHeattxtFields.Text)
                   Assert.True(Forms.FluidsDBForm.USRadioButton1.Checked)
                   ' The shell button fills the same fields, replacing the tube fluid's name.
                   Ui.Click(input.S_AddToUDButton)
                   Assert.Equal("Glycol water", Forms.FluidsDBForm.NametxtFields.Text)
                   Ui.Click(input.AddToTubeUserButton)
                   Assert.Equal("1.5", Forms.GeometryUDForm.ODTextBox.Text)
                   ' The geometry form shows the diameter in inches, following the US units.
                   Assert.Equal("in", Forms.GeometryUDForm.ODUnitLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MaterialPickFillsTheInputFormInItsUnits()
        Ui.Run(Sub()
                   HelicalCoilHex.SIUnits = True
                   HelicalCoilHex.USUnits = False
                   Forms.InputForm.Show()
                   Ui.Click(Forms.SoftwareMainForm.ThermalConductivityButton)
                   ' Picking entry 4 fills the tube material and its conductivity in the input
                   ' form's current SI units.
                   Forms.ThermalCondutivitiesDBForm.ListBox1.SelectedIndex = 4
                   Assert.StartsWith("Carbon Steel", Forms.InputForm.TubesMaterialTextBox.Text)
                   Assert.Equal("45", Forms.InputForm.TubeMaterialKTextBox.Text)
                   Forms.InputForm.USRadioButton.Checked = True
                   ' Index 6 comes first because setting the same index again raises no
                   ' SelectedIndexChanged; returning to 4 refills k in US units, 45 x 0.5778 = 26
                   ' for W/m K to Btu/(h ft F).
                   Forms.ThermalCondutivitiesDBForm.ListBox1.SelectedIndex = 6
                   Forms.ThermalCondutivitiesDBForm.ListBox1.SelectedIndex = 4
                   Assert.Equal("26", Forms.InputForm.TubeMaterialKTextBox.Text)
               End Sub)
    End Sub

End Class
