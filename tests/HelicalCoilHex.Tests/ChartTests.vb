''' <summary>
''' Checks the chart window's temperature profiles and its log messages for missing input and for a
''' temperature cross. Temperatures fills the four inlet and outlet boxes on InputForm, and Log
''' reads the main window's log list, whose first entry is checked after each plot.
''' </summary>
<Collection("Program")>
Public Class ChartTests

    Private Shared Sub Temperatures(shellIn As String, shellOut As String, tubeIn As String, tubeOut As String)
        Forms.InputForm.S_T1TempTextBox.Text = shellIn
        Forms.InputForm.S_T2TempTextBox.Text = shellOut
        Forms.InputForm.T_T1TempTextBox.Text = tubeIn
        Forms.InputForm.T_T2TempTextBox.Text = tubeOut
    End Sub

    Private Shared Function Log() As String()
        Return Forms.SoftwareMainForm.LogListBox.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub ChartWarnsOfATemperatureCrossAndDropsTheWarningOnceGone()
        Ui.Run(Sub()
                   Forms.InputForm.Show()
                   Ui.Click(Forms.InputForm.ChartButton)
                   Dim plot = Forms.ChartForm.PlotButton
                   Temperatures("100", "60", "20", "80")
                   Ui.Click(plot)
                   ' No flow arrangement is chosen yet, so plotting gives an input error.
                   Assert.StartsWith("INPUT ERROR - Please define flow arrangment", Log()(0))

                   Forms.InputForm.CoCurrentFlowRadioButton.Checked = True
                   Ui.Click(plot)
                   Assert.Equal("Co-Current Flow", Forms.ChartForm.Chart1.Titles(0).Text)
                   Assert.Equal({100.0, 60.0}, Forms.ChartForm.Chart1.Series(1).Points.Select(Function(p) p.YValues(0)))
                   ' Co-current, hot 100 to 60 and cold 20 to 80 meet where 100 - 40t = 20 + 60t,
                   ' at t = 0.8 and 68 degrees, hence the warning.
                   Assert.Equal("WARNING: Possible Temperature cross detected. Lines will intersect at Point (74, 68)", Log()(0))

                   Forms.InputForm.CounterCurrentFlowRadioButton.Checked = True
                   Ui.Click(plot)
                   ' Counter-current lists the hot side's points outlet first, 60 then 100, and no
                   ' warning is left in the log.
                   Assert.Equal({60.0, 100.0}, Forms.ChartForm.Chart1.Series(1).Points.Select(Function(p) p.YValues(0)))
                   Assert.Equal(Drawing.Color.Red, Forms.ChartForm.Chart1.Series(1).Color)
                   Assert.Equal("Hot Side Profile", Forms.ChartForm.Chart1.Series(1).Name)
                   Assert.DoesNotContain(Log(), Function(m) m.StartsWith("WARNING"))

                   Temperatures("100", "60", "", "80")
                   Ui.Click(plot)
                   ' An empty tube inlet box is reported by name.
                   Assert.StartsWith("INPUT ERROR - Tube Side inlet Temperature", Log()(0))
               End Sub)
    End Sub

End Class
