''' <summary>
''' Exercises InputForm's own event handlers on a shown form, with no calculation run. The unit
''' labels follow the unit radio buttons, the layout pictures follow the layout and number choice,
''' and Next and Back walk the tabs. The diameter calculate boxes stay opposite while the turns and
''' length boxes move together. Several handlers write shared HelicalCoilHex flags such as USUnits,
''' HorizontalLayout and S_LatentHeat, which the tests read back next to the controls.
''' </summary>
<Collection("Program")>
Public Class InputFormTests

    <Fact>
    Public Sub UnitSystemRelabelsTheForm()
        Ui.Run(Sub()
                   ' The shared flags are set before Show so that the form opens with SI and
                   ' degrees C labels.
                   HelicalCoilHex.SIUnits = True
                   HelicalCoilHex.USUnits = False
                   HelicalCoilHex.DegreesC = True
                   Dim input = Forms.InputForm
                   input.Show()
                   Dim labels = Function() {input.MassFlowUnitLabel.Text, input.InletTempUnitLabel.Text, input.ODUnitLabel.Text, input.HeatDutyUnitLabel.Text}
                   Assert.Equal({"kg/h", "'C", "mm", "kW"}, labels())
                   input.SIRadioButton.Checked = False
                   input.USRadioButton.Checked = True
                   ' Every unit label switches to its US counterpart: kg/h to lb/h, 'C to 'F, mm
                   ' to in, and kW to Btu/h.
                   Assert.Equal({"lb/h", "'F", "in", "Btu/h"}, labels())
                   Assert.True(HelicalCoilHex.USUnits)
                   input.USRadioButton.Checked = False
                   ' Switching back restores the SI labels, so the change works both ways.
                   input.SIRadioButton.Checked = True
                   Assert.Equal({"kg/h", "'C", "mm", "kW"}, labels())
               End Sub)
    End Sub

    <Fact>
    Public Sub LayoutShowsOnlyThePictureOfTheChosenLayoutAndNumber()
        Ui.Run(Sub()
                   Dim input = Forms.InputForm
                   input.Show()
                   ' Tab index 4 holds the layout choices and their pictures.
                   input.TabControl1.SelectedIndex = 4
                   Dim pictures = {input.s_Vert1_PictureBox, input.s_Vert2_PictureBox, input.s_Vert3_PictureBox, input.s_Vert4_PictureBox,
                                   input.s_Hoz1_PictureBox, input.s_Hoz2_PictureBox, input.s_Hoz3_PictureBox, input.s_Hoz4_PictureBox}
                   Dim shown = Function() pictures.Where(Function(p) p.Visible).ToArray()
                   input.Vert3RadioButton.Checked = True
                   Assert.Equal({input.s_Vert3_PictureBox}, shown())
                   ' A horizontal number picked while the vertical layout is chosen leaves the
                   ' vertical picture in place: a picture shows only when both its layout and its
                   ' number are chosen.
                   input.Hoz2RadioButton.Checked = True
                   Assert.Equal({input.s_Vert3_PictureBox}, shown())
                   input.HozLayoutRadioButton.Checked = True
                   ' Changing the layout hides every picture until a number of that layout is
                   ' picked, and disables the other layout's numbers.
                   Assert.Empty(shown())
                   Assert.False(input.Vert1RadioButton.Enabled)
                   input.Hoz4RadioButton.Checked = True
                   Assert.Equal({input.s_Hoz4_PictureBox}, shown())
                   Assert.True(HelicalCoilHex.HorizontalLayout)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextAndBackWalkTheTabs()
        Ui.Run(Sub()
                   Dim input = Forms.InputForm
                   input.Show()
                   Dim walked As New List(Of String)
                   ' Eight Next clicks from the first tab: the seventh reaches Results setup, the
                   ' last tab, so the eighth stays there and disables Next.
                   For i = 1 To 8
                       Ui.Click(input.NextButton)
                       walked.Add(input.TabControl1.SelectedTab.Text)
                   Next
                   Assert.Equal({"Process Info", "Physical Properties", "Geometry", "Layout", "Correlations (Shell)", "Correlations (Tube)", "Results setup", "Results setup"}, walked)
                   Assert.False(input.NextButton.Enabled)
                   ' Seven Back clicks go from tab 7 to tab 0, Project Info. One more click is
                   ' accepted, but it disables Back.
                   For i = 1 To 7
                       Ui.Click(input.BackButton)
                   Next
                   Assert.Equal("Project Info", input.TabControl1.SelectedTab.Text)
                   Assert.True(input.NextButton.Enabled)
                   Ui.Click(input.BackButton)
                   Assert.False(input.BackButton.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculateBoxesStayPaired()
        Ui.Run(Sub()
                   Dim input = Forms.InputForm
                   input.Show()
                   ' Tab index 3 is Geometry, where the calculate boxes are.
                   input.TabControl1.SelectedIndex = 3
                   ' The two diameter boxes stay opposite: clearing one checks the other, and only
                   ' the textbox of the value typed in is enabled.
                   input.CalculateTIDCheckBox.Checked = False
                   Assert.True(input.CalculateTODCheckBox.Checked)
                   Assert.True(input.IDTextBox.Enabled)
                   Assert.False(input.ODTextBox.Enabled)
                   input.CalculateTODCheckBox.Checked = False
                   Assert.True(input.CalculateTIDCheckBox.Checked)

                   ' The turns and length boxes move together: clearing one clears the other and
                   ' enables both textboxes.
                   input.CalculateNCheckBox.Checked = False
                   Assert.False(input.CalculateLCheckBox.Checked)
                   Assert.True(input.NumberofTurnsTextBox.Enabled And input.SpiralTotalTubeLengthTextBox.Enabled)
                   input.NumberofTurnsTextBox.Text = "12"
                   ' Checking one checks both, disables both textboxes and empties the typed turn
                   ' count, here 12.
                   input.CalculateLCheckBox.Checked = True
                   Assert.True(input.CalculateNCheckBox.Checked)
                   Assert.False(input.NumberofTurnsTextBox.Enabled Or input.SpiralTotalTubeLengthTextBox.Enabled)
                   Assert.Equal("", input.NumberofTurnsTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SymbolsTableListsTheSymbols()
        Ui.Run(Sub()
                   Forms.InputForm.Show()
                   ' Clicking this label opens SymbolsForm.
                   Ui.Click(Forms.InputForm.Label57)
                   ' The new-row placeholder is skipped, so the count covers real symbol rows
                   ' only.
                   Dim rows = Forms.SymbolsForm.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow)
                   Assert.Equal(16, rows.Count())
                   Assert.Contains(rows, Function(r) CStr(r.Cells(0).Value) = "DH" AndAlso CStr(r.Cells(1).Value) = "Average Diameter of Helix")
               End Sub)
    End Sub

    <Fact>
    Public Sub LatentHeatLeavesOnlyTheLastTwoCorrelations()
        Ui.Run(Sub()
                   Dim input = Forms.InputForm
                   input.Show()
                   ' Entering a latent heat sets the shared flag, enables its textbox and forces
                   ' the defined heat-transfer-coefficient choice.
                   input.S_EnterLatentHeatCheckBox.Checked = True
                   Assert.True(HelicalCoilHex.S_LatentHeat)
                   Assert.True(input.S_LatentHeatTextBox.Enabled)
                   Assert.Equal("Heat transfer coefficient is defined", input.ShellSideCorrelationListBox.Text)
                   Assert.True(input.EnterSHTCRadioButton.Checked)
                   input.S_EnterLatentHeatCheckBox.Checked = False
                   Assert.False(HelicalCoilHex.S_LatentHeat)
                   ' Clearing it leaves no correlation selected rather than restoring an earlier
                   ' choice.
                   Assert.Equal(-1, input.ShellSideCorrelationListBox.SelectedIndex)
               End Sub)
    End Sub

End Class
