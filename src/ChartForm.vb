''' <summary>
''' Plots the tube-side and shell-side temperatures as two straight lines on an MDI child form, with
''' inlet and outlet values at fixed x positions 10 and 90. A click first checks the flow flags and
''' the four temperature boxes on InputForm, and each problem is written to the top of the main
''' form's log. The temperatures and the hot/cold side names live in variables declared outside this
''' class, which the plot reads back. The result decides line names, colours and the picture shown.
''' A possible crossing of the two lines is logged as a warning, and old warnings are removed once
''' no crossing is found.
''' </summary>
Public Class ChartForm

    ''' <summary>
    ''' Sets the MDI parent and hides both arrangement pictures until a plot picks one. On Error
    ''' Resume Next makes any failure in these steps pass silently.
    ''' </summary>
    Private Sub ChartForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        Me.MdiParent = SoftwareMainForm
        CoCurrentPictureBox.Visible = False
        CounterCurrPictureBox.Visible = False

    End Sub


    ''' <summary>
    ''' Draws one straight line per stream from x=10 to x=90. Any exception, such as temperature
    ''' text that is not a number, ends the plot with an entry in the log.
    ''' </summary>
    Private Sub PlotButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlotButton.Click


        Try


            'Defining arrangment type in case of any problems
            Dim ArrangmentType As String = "" 'No arrangment type is defined

            ' Both pictures are hidden first, so that if neither flag is set, no picture from an
            ' earlier plot stays visible before the method exits.
            CoCurrentPictureBox.Visible = False
            CounterCurrPictureBox.Visible = False


            If CoCurrentFlow = True Then

                ArrangmentType = "Co-Current Flow"
                CoCurrentPictureBox.Visible = True
                CounterCurrPictureBox.Visible = False

            End If

            ' If both flags are True, this check runs second and wins, so the arrangement becomes
            ' counter current and only its picture shows.
            If CounterCurrentFlow = True Then

                ArrangmentType = "Counter Current Flow"
                CoCurrentPictureBox.Visible = False
                CounterCurrPictureBox.Visible = True

            End If

            'Check if flow arrangment has not been defined
            If CounterCurrentFlow = False And CoCurrentFlow = False Then
                SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - Please define flow arrangment before plotting a temperature profile")
                Exit Sub
            End If

            ' In VB a string compared with Nothing is treated as empty, so an empty box is caught
            ' here. A box holding only spaces passes and fails later, at conversion.
            If InputForm.T_T1TempTextBox.Text = Nothing Then

                SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - Tube Side inlet Temperature must be identified before plotting a temperature profile")
                Exit Sub

            End If

            If InputForm.T_T2TempTextBox.Text = Nothing Then

                SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - Tube Side exit Temperature must be identified before plotting a temperature profile")
                Exit Sub

            End If

            If InputForm.S_T1TempTextBox.Text = Nothing Then

                SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - Shell side inlet Temperature must be identified before plotting a temperature profile")
                Exit Sub

            End If

            If InputForm.S_T2TempTextBox.Text = Nothing Then

                SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - Shell side exit Temperature must be identified before plotting a temperature profile")
                Exit Sub

            End If

            ' Text that is not a number makes a conversion to Double throw here or at the Max/Min
            ' calls, and the plot stops with a log entry.
            S_T1 = InputForm.S_T1TempTextBox.Text
            S_T2 = InputForm.S_T2TempTextBox.Text
            T_T1 = InputForm.T_T1TempTextBox.Text
            T_T2 = InputForm.T_T2TempTextBox.Text

            'Detect hot and cold sides
            Detect_Hot_Cold_Sides(S_T1, S_T2, T_T1, T_T2, Hot_Side, Cold_Side)

            'Determine the minimum and maximum temperature values
            'Here, assume that LMTD temperature profile take the same general shape of hot and cold sides curves


            Chart1.Series.Clear()
            ' Clearing series and titles means each click replaces the earlier plot instead of
            ' adding to it. Titles(0) is then the title just added.
            Chart1.Titles.Clear()
            Chart1.Titles.Add(ArrangmentType)
            Chart1.Titles(0).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
            Chart1.Titles(0).ForeColor = Color.Purple

            Dim seriesShell As New System.Windows.Forms.DataVisualization.Charting.Series
            Dim seriesTube As New System.Windows.Forms.DataVisualization.Charting.Series

            seriesShell.Name = "Cold Side Profile"
            seriesTube.Name = "Hot Side Profile"
            ' The names swap when the shell side is the hot one.
            If Hot_Side = "Shell Side" Then
                seriesShell.Name = "Hot Side Profile"
                seriesTube.Name = "Cold Side Profile"
            End If

            ' The axes are replaced before their limits are set, as a new axis drops them.
            Chart1.ChartAreas("ChartArea1").AxisY = New System.Windows.Forms.DataVisualization.Charting.Axis
            Chart1.ChartAreas("ChartArea1").AxisY2 = New System.Windows.Forms.DataVisualization.Charting.Axis

            ' Both Y axes span the lowest to highest of the four temperatures. For example, 150,
            ' 90, 30 and 80 give a range of 30 to 150. With margins turned off below, the highest
            ' and lowest end points sit on the plot edges.
            Chart1.ChartAreas(0).AxisY.Maximum = Max(T_T1, T_T2, S_T1, S_T2)
            Chart1.ChartAreas(0).AxisY.Minimum = Min(T_T1, T_T2, S_T1, S_T2)

            Chart1.ChartAreas(0).AxisY2.Maximum = Max(T_T1, T_T2, S_T1, S_T2)
            Chart1.ChartAreas(0).AxisY2.Minimum = Min(T_T1, T_T2, S_T1, S_T2)
            ' X runs from 0 to 100 while points sit only at 10 and 90, which leaves room at each
            ' end for the value labels.
            Chart1.ChartAreas(0).AxisX.Minimum = 0
            Chart1.ChartAreas(0).AxisX.Maximum = 100

            seriesShell.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
            seriesTube.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line

            Chart1.ChartAreas("ChartArea1").AxisY.IsMarginVisible = False

            Chart1.ChartAreas("ChartArea1").AxisY2.IsMarginVisible = False

            Chart1.ChartAreas(0).AxisX.Title = "Temperature Profile (" + TemperatureUnit + ")"

            ' X labels are hidden because x holds only the two fixed positions 10 and 90, not
            ' measured values.
            Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.Enabled = False

            Chart1.ChartAreas("ChartArea1").AxisY.LabelStyle.Enabled = True

            Chart1.ChartAreas("ChartArea1").AxisY2.Enabled = DataVisualization.Charting.AxisEnabled.True

            Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.Enabled = True

            ' Adding seriesTube first makes Series(0) the tube-side line and Series(1) the shell-side
            ' line. Which one is hot is shown by their names and by the colours set further down.
            Chart1.Series.Add(seriesTube)

            Chart1.Series.Add(seriesShell)

            ' Point labels show each end temperature on the line itself, which is why the x labels
            ' can go.
            Chart1.Series(0).IsValueShownAsLabel = True
            Chart1.Series(0).BorderWidth = 3

            Chart1.Series(1).IsValueShownAsLabel = True
            Chart1.Series(1).BorderWidth = 3

            'In Chart Y-Axis represents temperature and X-Axis represents thermal length or hot oil temperature

            If ArrangmentType = "Counter Current Flow" Then

                ' In counter current, the shell line runs from S_T2 at the left to S_T1 at the
                ' right, so its inlet faces the tube outlet. With tube 150 to 90 and shell inlet
                ' 30 and outlet 80, the shell is drawn from (10, 80) to (90, 30).
                Chart1.Series(0).Points.AddXY(10, T_T1)
                Chart1.Series(0).Points.AddXY(90, T_T2)
                Chart1.Series(1).Points.AddXY(10, S_T2)
                Chart1.Series(1).Points.AddXY(90, S_T1)

            End If

            If ArrangmentType = "Co-Current Flow" Then

                ' In co-current, both inlets are drawn at x=10 and both outlets at x=90.
                Chart1.Series(0).Points.AddXY(10, T_T1)
                Chart1.Series(0).Points.AddXY(90, T_T2)
                Chart1.Series(1).Points.AddXY(10, S_T1)
                Chart1.Series(1).Points.AddXY(90, S_T2)

            End If


            Chart1.Legends(0).Enabled = True

            Chart1.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False

            Chart1.ChartAreas(0).AxisY2.MinorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisY2.MajorGrid.Enabled = False

            Chart1.ChartAreas(0).AxisY.MinorGrid.Enabled = False
            Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False

            'Condition: Hot oil is on the shell and Cold oil is on the tube

            If Hot_Side = "Shell Side" And Cold_Side = "Tube Side" Then

                ' Series(1) is the shell line, so red marks the shell as hot here. If the side
                ' names match neither pair, neither block runs and both lines keep the chart's
                ' default colours.
                Chart1.Series(1).Color = Color.Red
                Chart1.Series(0).Color = Color.Blue

                Chart1.Series(1).SmartLabelStyle.Enabled = True
                Chart1.Series(1).SmartLabelStyle.AllowOutsidePlotArea = DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
                Chart1.Series(1).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                Chart1.Series(1).SmartLabelStyle.MovingDirection = DataVisualization.Charting.LabelAlignmentStyles.Bottom
                Chart1.Series(1).LabelBackColor = Color.Red
                Chart1.Series(1).LabelForeColor = Color.White
                Chart1.Series(1).LabelBorderWidth = 1
                Chart1.Series(1).LabelBorderColor = Color.Black

                Chart1.Series(0).SmartLabelStyle.Enabled = True
                Chart1.Series(0).SmartLabelStyle.AllowOutsidePlotArea = DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
                Chart1.Series(0).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                Chart1.Series(0).SmartLabelStyle.MovingDirection = DataVisualization.Charting.LabelAlignmentStyles.Bottom
                Chart1.Series(0).LabelBackColor = Color.Blue
                Chart1.Series(0).LabelForeColor = Color.White
                Chart1.Series(0).LabelBorderWidth = 1
                Chart1.Series(0).LabelBorderColor = Color.Black

            End If

            'Condition: Cold oil is on the shell and Hot oil is on the tube

            If Cold_Side = "Shell Side" And Hot_Side = "Tube Side" Then


                ' Mirror of the shell-hot block: the tube line, Series(0), takes red and its
                ' labels.
                Chart1.Series(0).Color = Color.Red
                Chart1.Series(1).Color = Color.Blue

                Chart1.Series(1).SmartLabelStyle.Enabled = True
                Chart1.Series(1).SmartLabelStyle.AllowOutsidePlotArea = DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
                Chart1.Series(1).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                Chart1.Series(1).SmartLabelStyle.MovingDirection = DataVisualization.Charting.LabelAlignmentStyles.Bottom
                Chart1.Series(1).LabelBackColor = Color.Blue
                Chart1.Series(1).LabelForeColor = Color.White
                Chart1.Series(1).LabelBorderWidth = 1
                Chart1.Series(1).LabelBorderColor = Color.Black

                Chart1.Series(0).SmartLabelStyle.Enabled = True
                Chart1.Series(0).SmartLabelStyle.AllowOutsidePlotArea = DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
                Chart1.Series(0).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                Chart1.Series(0).SmartLabelStyle.MovingDirection = DataVisualization.Charting.LabelAlignmentStyles.Bottom
                Chart1.Series(0).LabelBackColor = Color.Red
                Chart1.Series(0).LabelForeColor = Color.White
                Chart1.Series(0).LabelBorderWidth = 1
                Chart1.Series(0).LabelBorderColor = Color.Black


            End If

            'CHECK IF THERE IS A POSSIBILITY TEMPERATURE CROSS

            Dim Intersection_Point As String = Nothing

            ' By this point ArrangmentType is always one of the two texts, because of the earlier
            ' exit, so exactly one of the checks below sets this flag.
            Dim Temperature_Cross As Boolean = False

            If ArrangmentType = "Co-Current Flow" Then

                ' The segments passed match the co-current lines as plotted: shell from (10, S_T1)
                ' to (90, S_T2) and tube from (10, T_T1) to (90, T_T2). Intersection_Point is
                ' passed so the call can supply the text appended to the warning.
                Temperature_Cross = SegmentsIntersect(10, S_T1, 90, S_T2, 10, T_T1, 90, T_T2, Intersection_Point)

            End If

            If ArrangmentType = "Counter Current Flow" Then

                ' The shell ends are swapped, the same way as the counter-current plot, so the
                ' check tests the lines actually drawn.
                Temperature_Cross = SegmentsIntersect(10, S_T2, 90, S_T1, 10, T_T1, 90, T_T2, Intersection_Point)

            End If

            If Temperature_Cross = True Then
                ' Earlier warnings are not removed on this branch, so repeated plots that cross
                ' add one warning each.
                SoftwareMainForm.LogListBox.Items.Insert(0, "WARNING: Possible Temperature cross detected. Lines will intersect at " + Intersection_Point)
            Else

                'VERIFY IF LISTBOX CONTAIN A TEMPERATURE CROSS NOTE, IF SO REMOVE THE NOTE

                Dim ListBoxItems As Integer = SoftwareMainForm.LogListBox.Items.Count

                If ListBoxItems > 0 Then

                    Dim TemperatureCrossNote = "WARNING: Possible Temperature cross detected. Lines will intersect at "

                    ' The loop walks backwards so that removing an entry does not shift the
                    ' entries still to be checked.
                    For counter = ListBoxItems - 1 To 0 Step -1

                        If SoftwareMainForm.LogListBox.Items(counter).ToString().Contains(TemperatureCrossNote) Then

                            SoftwareMainForm.LogListBox.Items.Remove(SoftwareMainForm.LogListBox.Items(counter).ToString())

                        End If

                    Next

                End If

            End If

        Catch ex As Exception
            ' Conversion errors and errors from Max or Min end up here. The message is shown at
            ' the top of the log, and any chart changes made before the failure remain.
            SoftwareMainForm.LogListBox.Items.Insert(0, "INPUT ERROR - " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' ParamArray gathers the four temperatures into one array, and LINQ returns the largest. The
    ''' guard throws on an empty call, though every caller here passes four values.
    ''' </summary>
    Private Function Max(ByVal ParamArray items As Double()) As Double

        If items.Length = 0 Then Throw New ArgumentException("need at least 1 number")
        Return items.Max()

    End Function

    ''' <summary>
    ''' Same as Max, but returns the smallest value, which sets the lower limit of both Y axes.
    ''' </summary>
    Private Function Min(ByVal ParamArray items As Double()) As Double

        If items.Length = 0 Then Throw New ArgumentException("need at least 1 number")
        Return items.Min()

    End Function

    ''' <summary>
    ''' On Error Resume Next lets any error raised while closing pass without a message.
    ''' </summary>
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        On Error Resume Next
        Me.Close()

    End Sub

End Class
