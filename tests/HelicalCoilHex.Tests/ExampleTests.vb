''' <summary>
''' Drives the program through its bundled examples inside Ui.Run, and checks the forms that each
''' step fills. Picking an example fills InputForm, and the result button then fills ResultsForm,
''' DrawingSummary and, in one test, ChartForm. Each test starts from Ui.StartExample with an
''' example name and reads the opened forms through Forms, so later steps depend on earlier ones
''' having opened those forms. Errors are checked through the single or last entry in Messages
''' rather than through exceptions. Two tests move or delete a shipped file to force an error.
''' </summary>
<Collection("Program")>
Public Class ExampleTests

    <Fact>
    Public Sub Example1FillsTheInputFormAndItsResults()
        Ui.Run(Sub()
                   Ui.StartExample("Example 1 - SI UNITS")
                   Dim input = Forms.InputForm
                   Assert.True(input.Visible)
                   Assert.Equal("60", input.T_T1TempTextBox.Text)
                   Assert.True(HelicalCoilHex.SIUnits)
                   Assert.True(HelicalCoilHex.DegreesC)
                   Assert.Equal("kg/h", input.MassFlowUnitLabel.Text)
                   ' The label joins the two numbers with a newline: Re has four decimals and Pr
                   ' three, so a change to either format breaks this exact string.
                   Assert.Equal("Re = 833.5291" & vbNewLine & "Pr = 14.126", input.S_Re_PrLabel.Text)

                   Ui.Click(input.ResultButton)
                   Dim grid = Forms.ResultsForm.DataGridView1
                   ' Finds a row by the text of its first cell; First throws when nothing matches,
                   ' so a renamed row label fails here rather than at a colour check.
                   Dim row = Function(label As String) grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = label)
                   ' The description header is checked by index, so any row added above it moves
                   ' it and fails this line.
                   Assert.Equal("Description", grid.Rows(10).Cells(0).Value)
                   Assert.Equal(Color.Brown, grid.Rows(10).DefaultCellStyle.BackColor)
                   ' The tube side cools the hot water, so it is the hot side.
                   Assert.Equal(Color.LightPink, row("Tube Side").DefaultCellStyle.BackColor)
                   Assert.Equal(Color.LightSkyBlue, row("Shell Side").DefaultCellStyle.BackColor)
                   ' Same Re value as the input form's label, so the grid and the label agree on
                   ' the calculation.
                   Assert.Equal("833.5291", row("Reynolds number Re = rho x v x Dh / mu").Cells(1).Value)

                   Dim summary = Forms.DrawingSummary
                   Assert.True(summary.Visible)
                   ' For this example only the first vertical picture is visible on the summary;
                   ' the second stays hidden.
                   Assert.True(summary.s_Vert1_PictureBox.Visible)
                   Assert.False(summary.s_Vert2_PictureBox.Visible)
                   ' Row 0 of the summary grid holds the OD, 38.1000, the same value the copy test
                   ' expects on the clipboard.
                   Assert.Equal("38.1000", summary.DataGridView1.Rows(0).Cells(1).Value)

                   ' An input that is not a number stops the results with a message.
                   input.ShellMassFlowTextBox.Text = "7400 kg/h"
                   Ui.Click(input.ResultButton)
                   ' Single means exactly one message, so a second error raised after the first
                   ' also fails the test.
                   Assert.StartsWith("An error has occurred: ", Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutAnExampleOrItsFileSaysSo()
        ' The second example's data file, moved away below so that loading it fails.
        Dim example = Path.Combine(Application.StartupPath, "ex2", "ex2.hchex")
        Ui.Run(Sub()
                   ' Index -1 clears the choice, so Start has no example to load and only warns.
                   Forms.Main.ExampleSelectComboBox.SelectedIndex = -1
                   Ui.Click(Forms.Main.StartButton)
                   Assert.Equal("Please Select and example", Messages.Single())

                   ' Moving the file back sits in Finally, so it returns even if StartExample
                   ' throws and stays in place for the other tests.
                   File.Move(example, example & ".moved")
                   Try
                       Ui.StartExample("Example 2 - ENGLISH UNITS")
                   Finally
                       File.Move(example & ".moved", example)
                   End Try
                   ' Last, not Single, because the earlier missing-selection message is still in
                   ' Messages.
                   Assert.StartsWith("An error has occurred: ", Messages.Last())
                   ' A failed load leaves the input form hidden.
                   Assert.False(Forms.InputForm.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Example5ListsBothCasesAndLoadsThePickedOne()
        Ui.Run(Sub()
                   Ui.StartExample("Example 5 - MULTICASE SI UNITS")
                   Dim sims = Forms.SimsForm
                   ' Equal on sequences compares position by position, so the case order is
                   ' checked too.
                   Assert.Equal({"With core tube", "No core tube"}, sims.CasesListBox.Items.Cast(Of String))
                   ' Setting Text selects the matching item, and the input form's fields below are
                   ' then refilled from that case.
                   sims.CasesListBox.Text = "No core tube"
                   Assert.Equal("0", Forms.InputForm.DKTextBox.Text)
                   Assert.Equal("No core tube", Forms.InputForm.CaseIDTextBox.Text)
                   Assert.StartsWith("Re = 3814.0988", Forms.InputForm.S_Re_PrLabel.Text)

                   Ui.Click(Forms.InputForm.ResultButton)
                   Dim results = Forms.ResultsForm
                   Assert.True(results.CaseIDComboBox.Visible)
                   results.CaseIDComboBox.Text = "No core tube"
                   ' Single needs exactly one row whose second cell holds the case name, the Case
                   ' ID row.
                   Dim picked = results.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "No core tube")
                   Assert.Equal("Case ID", picked.Cells(0).Value)
                   Assert.True(picked.Cells(1).Selected)
                   ' Besides the selected cell, the picked case's row is coloured Bisque.
                   Assert.Equal(Color.Bisque, picked.DefaultCellStyle.BackColor)

                   ' A case whose file is gone is reported, not announced as loaded.
                   File.Delete(Path.Combine(Application.StartupPath, "Sims", "With core tube"))
                   ' Picks the case whose file was just deleted; the message label must then not
                   ' name it.
                   sims.CasesListBox.Text = "With core tube"
                   Assert.StartsWith("An error has occurred: ", Messages.Single())
                   Assert.DoesNotContain("With core tube", sims.msgLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChartPlotsExample1WithoutATemperatureCross()
        Ui.Run(Sub()
                   Ui.StartExample("Example 1 - SI UNITS")
                   Ui.Click(Forms.InputForm.ChartButton)
                   Ui.Click(Forms.ChartForm.PlotButton)
                   Dim chart = Forms.ChartForm.Chart1
                   Assert.Equal("Counter Current Flow", chart.Titles(0).Text)
                   ' Each series has two points. The first series stays above the second at both
                   ' ends (60 against 20, 35 against 10), so the curves never cross.
                   Assert.Equal({60.0, 35.0}, chart.Series(0).Points.Select(Function(p) p.YValues(0)))
                   Assert.Equal({20.0, 10.0}, chart.Series(1).Points.Select(Function(p) p.YValues(0)))
                   ' No log line starting with WARNING shows that plotting reported no temperature
                   ' cross.
                   Assert.DoesNotContain(Forms.SoftwareMainForm.LogListBox.Items.Cast(Of String), Function(m) m.StartsWith("WARNING"))
               End Sub)
    End Sub

End Class
