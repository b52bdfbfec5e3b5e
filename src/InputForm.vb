' Keeps the input form's controls consistent with the user's choices and turns the entered data
' into the results display. The layout radio buttons set the shared VerticalLayout and
' HorizontalLayout flags and enable one group of four options. Each option shows exactly one of
' eight preview pictures, and only while its layout is active. The "calculate" and "ignore" check
' boxes disable, and mostly clear, the text box whose value will be computed instead, and the flow
' radio buttons set CoCurrentFlow and CounterCurrentFlow. The result button runs
' SetGlobalVaribles, then Detect_Hot_Cold_Sides, then shows ResultsForm and DrawingSummary, fills
' and styles the results grid, and fills the drawing summary grid last.
Partial Public Class InputForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selecting vertical layout hides all eight pictures, so no old preview stays on screen. A
    ''' picture comes back only when a Vert option's Checked value changes afterwards. An option
    ''' that was already checked before the switch does not raise the event again, so no picture
    ''' shows until another option is picked.
    ''' </summary>
    Private Sub VerticalLayoutRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalLayoutRadioButton.CheckedChanged
        Try

            ' Both branches run because CheckedChanged is raised when the button is checked and
            ' again when it is unchecked.
            If VerticalLayoutRadioButton.Checked = True Then


                VerticalLayout = True
                HorizontalLayout = False

                Vert1RadioButton.Enabled = True
                Vert2RadioButton.Enabled = True
                Vert3RadioButton.Enabled = True
                Vert4RadioButton.Enabled = True

                s_Vert1_PictureBox.Visible = False
                s_Vert2_PictureBox.Visible = False
                s_Vert3_PictureBox.Visible = False
                s_Vert4_PictureBox.Visible = False

                s_Hoz1_PictureBox.Visible = False
                s_Hoz2_PictureBox.Visible = False
                s_Hoz3_PictureBox.Visible = False
                s_Hoz4_PictureBox.Visible = False

                ' Enabling VerGroupBox while disabling HozGroupBox means only the controls for the
                ' chosen layout can be used.
                VerGroupBox.Enabled = True
                HozGroupBox.Enabled = False

            Else

                ' Clearing a layout only resets this handler's own flag and option buttons.
                ' HorizontalLayout and the group boxes are set by
                ' HozLayoutRadioButton_CheckedChanged when that button becomes checked.
                VerticalLayout = False
                Vert1RadioButton.Enabled = False
                Vert2RadioButton.Enabled = False
                Vert3RadioButton.Enabled = False
                Vert4RadioButton.Enabled = False

            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors the vertical handler with the roles swapped. Selecting horizontal layout sets
    ''' HorizontalLayout, enables the four Hoz options and their group box, and hides every preview
    ''' picture.
    ''' </summary>
    Private Sub HozLayoutRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HozLayoutRadioButton.CheckedChanged
        Try
            If HozLayoutRadioButton.Checked = True Then
                VerticalLayout = False
                HorizontalLayout = True

                Hoz1RadioButton.Enabled = True
                Hoz2RadioButton.Enabled = True
                Hoz3RadioButton.Enabled = True
                Hoz4RadioButton.Enabled = True

                s_Vert1_PictureBox.Visible = False
                s_Vert2_PictureBox.Visible = False
                s_Vert3_PictureBox.Visible = False
                s_Vert4_PictureBox.Visible = False

                s_Hoz1_PictureBox.Visible = False
                s_Hoz2_PictureBox.Visible = False
                s_Hoz3_PictureBox.Visible = False
                s_Hoz4_PictureBox.Visible = False

                HozGroupBox.Enabled = True
                VerGroupBox.Enabled = False

            Else
                ' Only HorizontalLayout and the Hoz options are reset here. VerticalLayout is set
                ' by the vertical handler.
                HorizontalLayout = False
                Hoz1RadioButton.Enabled = False
                Hoz2RadioButton.Enabled = False
                Hoz3RadioButton.Enabled = False
                Hoz4RadioButton.Enabled = False

            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' This pattern is repeated for all eight options: one picture visible, the other seven hidden.
    ''' The layout check stops an option from showing its picture while the other layout is
    ''' selected. Unchecking an option leaves the pictures as they are.
    ''' </summary>
    Private Sub Vert1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vert1RadioButton.CheckedChanged
        ' With On Error Resume Next, a line that fails is skipped and the next one runs, so the
        ' remaining pictures still get their Visible value.
        On Error Resume Next

        ' For example, with vertical layout chosen and Vert1 checked, only s_Vert1_PictureBox ends
        ' up visible. If HozLayoutRadioButton is selected instead, nothing changes.
        If Vert1RadioButton.Checked = True And VerticalLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = True
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub

    Private Sub Vert2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vert2RadioButton.CheckedChanged
        On Error Resume Next

        If Vert2RadioButton.Checked = True And VerticalLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = True
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub


    Private Sub Vert3RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vert3RadioButton.CheckedChanged
        On Error Resume Next

        If Vert3RadioButton.Checked = True And VerticalLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = True
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub


    Private Sub Vert4RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vert4RadioButton.CheckedChanged
        On Error Resume Next

        If Vert4RadioButton.Checked = True And VerticalLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = True

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Horizontal counterpart of Vert1. The picture shows only while HozLayoutRadioButton is
    ''' checked, and all four vertical pictures are hidden.
    ''' </summary>
    Private Sub Hoz1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hoz1RadioButton.CheckedChanged
        On Error Resume Next

        If Hoz1RadioButton.Checked = True And HozLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = True
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False

        End If
    End Sub

    Private Sub Hoz2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hoz2RadioButton.CheckedChanged
        On Error Resume Next

        If Hoz2RadioButton.Checked = True And HozLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = True
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub

    Private Sub Hoz3RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hoz3RadioButton.CheckedChanged
        On Error Resume Next
        If Hoz3RadioButton.Checked = True And HozLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = True
            s_Hoz4_PictureBox.Visible = False
        End If
    End Sub


    Private Sub Hoz4RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hoz4RadioButton.CheckedChanged
        On Error Resume Next

        If Hoz4RadioButton.Checked = True And HozLayoutRadioButton.Checked = True Then
            s_Vert1_PictureBox.Visible = False
            s_Vert2_PictureBox.Visible = False
            s_Vert3_PictureBox.Visible = False
            s_Vert4_PictureBox.Visible = False

            s_Hoz1_PictureBox.Visible = False
            s_Hoz2_PictureBox.Visible = False
            s_Hoz3_PictureBox.Visible = False
            s_Hoz4_PictureBox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' When the pitch is to be calculated, its text box and unit label are disabled. Unlike the
    ''' mass flow and temperature boxes, the pitch text is not cleared, so a value typed earlier
    ''' stays in the box.
    ''' </summary>
    Private Sub TubeSpiralPitchCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeSpiralPitchCalculateCheckBox.CheckedChanged
        On Error Resume Next

        If TubeSpiralPitchCalculateCheckBox.Checked = True Then
            PitchTextBox.Enabled = False
            PitchUnitLabel.Enabled = False
        Else
            PitchTextBox.Enabled = True
            PitchUnitLabel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking the box disables the shell mass flow entry and clears it, so no typed value is left
    ''' next to a quantity that will be calculated. Unchecking it re-enables an empty box.
    ''' </summary>
    Private Sub S_MassFlowCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_MassFlowCalculateCheckBox.CheckedChanged
        On Error Resume Next

        If S_MassFlowCalculateCheckBox.Checked = True Then
            ShellMassFlowTextBox.Enabled = False
            ShellMassFlowTextBox.Clear()
        Else
            ShellMassFlowTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the shell inlet temperature entry: disabled and cleared while it is to be
    ''' calculated.
    ''' </summary>
    Private Sub S_T1CalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_T1CalculateCheckBox.CheckedChanged
        On Error Resume Next
        If S_T1CalculateCheckBox.Checked = True Then
            S_T1TempTextBox.Enabled = False
            S_T1TempTextBox.Clear()
        Else
            S_T1TempTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the shell outlet temperature entry.
    ''' </summary>
    Private Sub S_T2CalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_T2CalculateCheckBox.CheckedChanged
        On Error Resume Next
        If S_T2CalculateCheckBox.Checked = True Then
            S_T2TempTextBox.Enabled = False
            S_T2TempTextBox.Clear()
        Else
            S_T2TempTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tube side counterpart of the shell mass flow rule: disabled and cleared while calculated.
    ''' </summary>
    Private Sub T_MassFlowCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_MassFlowCalculateCheckBox.CheckedChanged
        On Error Resume Next
        If T_MassFlowCalculateCheckBox.Checked = True Then
            TubeMassFlowTextBox.Enabled = False
            TubeMassFlowTextBox.Clear()
        Else
            TubeMassFlowTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the tube inlet temperature entry.
    ''' </summary>
    Private Sub T_T1CalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_T1CalculateCheckBox.CheckedChanged
        On Error Resume Next
        If T_T1CalculateCheckBox.Checked = True Then
            T_T1TempTextBox.Enabled = False
            T_T1TempTextBox.Clear()
        Else
            T_T1TempTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the tube outlet temperature entry.
    ''' </summary>
    Private Sub T_T2CalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_T2CalculateCheckBox.CheckedChanged
        On Error Resume Next
        If T_T2CalculateCheckBox.Checked = True Then
            T_T2TempTextBox.Enabled = False
            T_T2TempTextBox.Clear()
        Else
            T_T2TempTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This handler acts only when its button becomes checked. The disabling is done by
    ''' CalcDutyRadioButton_CheckedChanged, and the reverse is also true. The box is cleared every
    ''' time this choice is made, so any earlier duty value is lost.
    ''' </summary>
    Private Sub EnterHeatDutyRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterHeatDutyRadioButton.CheckedChanged
        On Error Resume Next

        If EnterHeatDutyRadioButton.Checked = True Then
            HeatDutyTextBox.Visible = True
            HeatDutyTextBox.Enabled = True
            HeatDutyTextBox.Clear()
            HeatDutyUnitLabel.Enabled = True

        End If
    End Sub


    ''' <summary>
    ''' Choosing a calculated duty disables the text box and its unit label. The box is neither
    ''' hidden nor cleared, so its last value stays on screen, greyed out.
    ''' </summary>
    Private Sub CalcDutyRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcDutyRadioButton.CheckedChanged
        On Error Resume Next

        If CalcDutyRadioButton.Checked = True Then
            HeatDutyTextBox.Enabled = False
            HeatDutyUnitLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ignoring the shell wall viscosity disables its entry and clears it. Unchecking re-enables an
    ''' empty box.
    ''' </summary>
    Private Sub S_IgnoreViscwCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_IgnoreViscwCheckBox.CheckedChanged
        On Error Resume Next
        If S_IgnoreViscwCheckBox.Checked = True Then
            S_ViscwTextBox.Enabled = False
            S_ViscwTextBox.Clear()
        Else
            S_ViscwTextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Tube side counterpart of the shell wall viscosity rule.
    ''' </summary>
    Private Sub T_IgnoreViscwCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_IgnoreViscwCheckBox.CheckedChanged
        On Error Resume Next

        If T_IgnoreViscwCheckBox.Checked = True Then
            T_ViscwTextBox.Enabled = False
            T_ViscwTextBox.Clear()
        Else
            T_ViscwTextBox.Enabled = True
        End If
    End Sub

    Private Sub S_PrCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_PrCalculateCheckBox.CheckedChanged
        On Error Resume Next

    End Sub

    Private Sub T_PrCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_PrCalculateCheckBox.CheckedChanged
        On Error Resume Next

    End Sub

    ''' <summary>
    ''' Like the layout pair, each flow handler sets both flags when its button is checked, but
    ''' clears only its own flag when unchecked.
    ''' </summary>
    Private Sub CoCurrentFlowRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoCurrentFlowRadioButton.CheckedChanged
        On Error Resume Next

        If CoCurrentFlowRadioButton.Checked = True Then
            CoCurrentFlow = True
            CounterCurrentFlow = False
        Else
            CoCurrentFlow = False
        End If
    End Sub

    ''' <summary>
    ''' Counter current flow sets CounterCurrentFlow and clears CoCurrentFlow. The two handlers
    ''' together leave at most one flag set.
    ''' </summary>
    Private Sub CounterCurrentFlowRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CounterCurrentFlowRadioButton.CheckedChanged
        On Error Resume Next
        If CounterCurrentFlowRadioButton.Checked = True Then
            CoCurrentFlow = False
            CounterCurrentFlow = True
        Else
            CounterCurrentFlow = False
        End If
    End Sub

    ''' <summary>
    ''' The steps run in a fixed order: set the variables, find the hot and cold sides, show both
    ''' forms, fill and style the results grid, then fill the drawing summary grid. An exception at
    ''' any step jumps to the message box, and every later step is skipped.
    ''' </summary>
    Private Sub ResultButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultButton.Click
        Try
            ' Runs before anything else in this handler, ahead of the side detection and both grid
            ' fills.
            SetGlobalVaribles()

            ' Hot_Side and Cold_Side are read after this call by the row colouring below. Only two
            ' pairs are handled: "Shell Side"/"Tube Side" and "Tube Side"/"Shell Side". Any other
            ' pair leaves the side rows without a colour.
            Detect_Hot_Cold_Sides(S_T1, S_T2, T_T1, T_T2, Hot_Side, Cold_Side)

            If DrawingSummary.Visible = False Then
                DrawingSummary.Visible = True
            End If

            ' If the results form is already open, it is brought to the front rather than shown
            ' again.
            If ResultsForm.Visible Then
                ResultsForm.BringToFront()
            Else
                ResultsForm.Visible = True
            End If

            ' The styling below indexes Columns(0) to Columns(2) and Rows(0) to Rows(10). The grid
            ' must therefore hold at least three columns and eleven rows after this call.
            ' Otherwise the indexer throws, the error message appears, and the drawing summary is
            ' not filled.
            Display_Results_Grid(ResultsForm.DataGridView1)
            With ResultsForm.DataGridView1

                ' Set the property of the dataGridView Data Grid

                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = True
                .AllowUserToOrderColumns = False
                ' Rows 0 to 10 get their own DefaultCellStyle below. A row's own style takes
                ' precedence over the alternating style, so the colour from randomcolor only shows
                ' on rows after index 10.
                .AlternatingRowsDefaultCellStyle.BackColor = randomcolor()
                ' The grid is read-only for editing, and rows cannot be added. Deleting rows is
                ' still allowed.
                .ReadOnly = True

                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False

                .RowHeadersVisible = False

                .EnableHeadersVisualStyles = False

                .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Brown


                ' The first column sizes to all of its cells, the second to its visible cells, and
                ' the third fills the remaining width.
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                .Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill


                .Columns(0).Visible = True
                .Columns(1).Visible = True
                .Columns(2).Visible = True

                .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable

                ' Row 10 is styled brown, white and bold, while rows 0 to 9 are black with white
                ' text. The label-based loops run after these lines, so any of these rows whose
                ' first cell matches a label takes that label's colour instead.
                .Rows(10).DefaultCellStyle.BackColor = Color.Brown
                .Rows(10).DefaultCellStyle.ForeColor = Color.White
                .Rows(10).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)


                For i = 0 To 9
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White

                Next


                ' The hot side's label row is coloured LightPink and the cold side's LightSkyBlue.
                ' For example, Hot_Side = "Shell Side" and Cold_Side = "Tube Side" gives a pink
                ' "Shell Side" row and a blue "Tube Side" row. The other branch swaps the two
                ' colours.
                If Hot_Side = "Shell Side" And Cold_Side = "Tube Side" Then
                    For J = 0 To .Rows.Count - 1

                        ' Cells(0).Value is an Object compared to a string. A cell with no value
                        ' compares as an empty string, so it never matches a label.
                        If .Rows(J).Cells(0).Value = "Shell Side" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightPink
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(J).Cells(0).Value = "Tube Side" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightSkyBlue

                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        ' The two section rows are LightYellow and bold whichever side is hot.
                        If .Rows(J).Cells(0).Value = "Geometry & Layout" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(J).Cells(0).Value = "Area & Thermal Design" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                    Next

                End If

                ' Reversed case: the tube side is hot, so the "Tube Side" row is pink and the
                ' "Shell Side" row is blue.
                If Hot_Side = "Tube Side" And Cold_Side = "Shell Side" Then

                    For J = 0 To .Rows.Count - 1

                        If .Rows(J).Cells(0).Value = "Tube Side" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightPink
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(J).Cells(0).Value = "Shell Side" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightSkyBlue

                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(J).Cells(0).Value = "Geometry & Layout" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(J).Cells(0).Value = "Area & Thermal Design" Then
                            .Rows(J).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(J).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If
                    Next

                End If


                ' The multi-case colouring runs after the side colouring, so it wins for any label
                ' both touch. Rows are found by their first-cell text rather than by position, so
                ' they are styled wherever Display_Results_Grid puts them.
                If MultiCaseCheckBox.Checked Then

                    For row = 0 To .Rows.Count - 1

                        ' The project and header detail rows are black with white text, so they
                        ' look like rows 0 to 9 wherever they appear.
                        If .Rows(row).Cells(0).Value = "HCHex" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Company" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Project Name" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Project Number" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Engineer" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Revision" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Item Tag" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Item Description" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(row).Cells(0).Value = "Remarks" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If

                        If .Rows(row).Cells(0).Value = "Date" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Black
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If

                        ' "Description" rows are brown with white text, matching the column
                        ' headers.
                        If .Rows(row).Cells(0).Value = "Description" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Brown
                            .Rows(row).DefaultCellStyle.ForeColor = Color.White
                        End If

                        ' "Case ID" rows are Bisque and bold, which sets each case apart in a
                        ' multi-case listing.
                        If .Rows(row).Cells(0).Value = "Case ID" Then
                            .Rows(row).DefaultCellStyle.BackColor = Color.Bisque
                            .Rows(row).DefaultCellStyle.Font = New Font(ResultsForm.DataGridView1.Font, FontStyle.Bold)
                        End If


                    Next

                End If

            End With

            ' Fills the drawing summary grid last. Any error in the results grid styling above
            ' skips this call.
            DisplayDrawingSummary(DrawingSummary.DataGridView1)


        Catch ex As Exception
            ' Any failure in the steps above, including an out-of-range row or column index, ends
            ' up here with its message. The forms may already be shown but only partly filled.
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")

        End Try
    End Sub

    ''' <summary>
    ''' The two check boxes keep each other's state. Setting Checked to the value it already has
    ''' raises no event, so the mutual update stops after one round. For example, checking L
    ''' disables the length and turns boxes and checks N. N's handler then clears the turns box and
    ''' sets L to True, which it already is, so no further event is raised.
    ''' </summary>
    Private Sub CalculateLCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateLCheckBox.CheckedChanged
        On Error Resume Next
        If CalculateLCheckBox.Checked Then
            SpiralTotalTubeLengthTextBox.Enabled = False
            NumberofTurnsTextBox.Enabled = False
            CalculateNCheckBox.Checked = True
        Else
            ' Unchecking L re-enables only the length box here. Unchecking N in the next line
            ' makes N's handler re-enable the turns box.
            SpiralTotalTubeLengthTextBox.Enabled = True
            CalculateNCheckBox.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking N clears the turns box, but checking L leaves the total length text in place.
    ''' Checking either box has the same effect on the other.
    ''' </summary>
    Private Sub CalculateNCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateNCheckBox.CheckedChanged
        On Error Resume Next
        If CalculateNCheckBox.Checked Then
            NumberofTurnsTextBox.Enabled = False
            NumberofTurnsTextBox.Clear()
            CalculateLCheckBox.Checked = True
        Else
            NumberofTurnsTextBox.Enabled = True
            CalculateLCheckBox.Checked = False
        End If
    End Sub

End Class
