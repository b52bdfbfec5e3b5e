' Builds the input form's behaviour: loading and formatting the correlation grids, switching
' between SI and US unit labels, keeping correlation lists, radio buttons and tab pages in step,
' stepping through the main tabs, and pushing values to the geometry and fluid database forms.
' Load reads nudata.csv from the startup folder and sorts each row into the tube grid, the shell
' grid or both. The shared SIUnits and USUnits flags are read on load and written by the unit
' radio buttons. The latent-heat check boxes limit which correlations can be chosen. The
' correlation list handlers and the heat transfer coefficient radio buttons drive each other
' through the list text.
Imports System.IO
Imports HelicalCoilHex.MyUnitsModule
Imports HelicalCoilHex.FunctionsModule

Partial Public Class InputForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Load, the form becomes a child of SoftwareMainForm, restores the unit choice and fills
    ''' both correlation grids. Any exception leaves the rest of the setup undone, including showing
    ''' HeatDutyTextBox, because the empty Catch ends the method silently.
    ''' </summary>
    Private Sub InputForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Me.MdiParent = SoftwareMainForm

            '*******Units checking*************************
            If SIUnits = True Then SIRadioButton.Checked = True
            ' Checking a radio button here raises its CheckedChanged handler, which writes the
            ' same flags back and refreshes the unit labels.
            If USUnits = True Then USRadioButton.Checked = True
            '**********************************************

            '*****************************Read info to load Nu Data**************************************************************
            Dim csvFile() As String
            Dim lineIndex As Integer
            Dim line As String
            ' When the file is absent, the grids are not cleared and keep whatever rows they
            ' already had.
            If System.IO.File.Exists(Application.StartupPath + "\nudata.csv") Then
                TCorr2DataGridView.Rows.Clear()
                SCorr2DataGridView.Rows.Clear()
                csvFile = System.IO.File.ReadAllLines(Application.StartupPath + "\nudata.csv")
                ' Each line is split on ";" and the pieces fill the row's cells in column order.
                ' The routing is tested in order Both, Shell, Tube, so a line that contains both
                ' "Shell" and "Tube" but not "Both" goes only to the shell grid. A line containing
                ' none of the three words goes to both grids.
                For lineIndex = 0 To csvFile.Length - 1
                    line = csvFile(lineIndex)
                    If line.Contains("Both") = True Then
                        TCorr2DataGridView.Rows.Add(line.Split(";"))
                        SCorr2DataGridView.Rows.Add(line.Split(";"))
                    ElseIf line.Contains("Shell") = True Then
                        SCorr2DataGridView.Rows.Add(line.Split(";"))
                    ElseIf line.Contains("Tube") = True Then
                        TCorr2DataGridView.Rows.Add(line.Split(";"))
                    Else
                        TCorr2DataGridView.Rows.Add(line.Split(";"))
                        SCorr2DataGridView.Rows.Add(line.Split(";"))
                    End If
                Next
            End If

            '*************************************Formating Datagrids*************************************************************
            With TCorr2DataGridView
                ' Both grids are display-only pickers that allow one whole row to be selected at a
                ' time.
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToOrderColumns = False
                ' The tube grid gets its alternating row colour from randomcolor, while the shell
                ' grid uses fixed Lavender.
                .AlternatingRowsDefaultCellStyle.BackColor = randomcolor()
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersVisible = False
                .EnableHeadersVisualStyles = False

                .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
                ' Only columns 0 and 5 stay visible, with column 5 taking the remaining width.
                ' Indexing up to column 6 requires at least seven columns; with fewer, an
                ' exception jumps to the Catch and skips the rest of Load.
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(6).Visible = False

                ' The first row is preselected only when rows exist, so an empty grid does not
                ' fail here.
                If .RowCount > 0 Then .Rows(0).Selected = True
            End With

            With SCorr2DataGridView
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToOrderColumns = False
                .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersVisible = False
                .EnableHeadersVisualStyles = False

                .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(1).Visible = False
                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(6).Visible = False

                If .RowCount > 0 Then .Rows(0).Selected = True
            End With
            HeatDutyTextBox.Visible = True
        Catch ex As Exception

        End Try
    End Sub

#Region "Change Units"
    ''' <summary>
    ''' Sets the two shared flags as a pair, so exactly one of them is true afterwards. MyUnits runs
    ''' after the flags have switched, and SetFormUnits then copies the current unit strings onto
    ''' the labels.
    ''' </summary>
    Private Sub SIRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SIRadioButton.CheckedChanged
        Try
            SIUnits = True
            USUnits = False
            Call MyUnits()
            Call SetFormUnits()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub USRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles USRadioButton.CheckedChanged
        Try
            SIUnits = False
            USUnits = True
            Call MyUnits()
            Call SetFormUnits()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the module-level unit strings onto every unit label on the form and returns no value.
    ''' Because of On Error Resume Next, a failing assignment is skipped and the later labels are
    ''' still updated.
    ''' </summary>
    Friend Function SetFormUnits()
        On Error Resume Next
        MassFlowUnitLabel.Text = MassFlowUnit
        InletTempUnitLabel.Text = TemperatureUnit
        OutletTempUnitLabel.Text = TemperatureUnit
        MaxPressureUnitLabel.Text = PressureUnit
        DensityUnitLabel.Text = DensityUnit
        ViscUnitLabel.Text = ViscosityUnit
        FoulingUnitLabel.Text = FoulingFactorUnit
        ThermalCondUnitLabel.Text = ThermalConductivityUnit
        CpUnitLabel.Text = CpUnit

        ODUnitLabel.Text = ODUnit
        ThicknessUnitLabel.Text = ThicknessUnit
        IDUnitLabel.Text = IDUnit
        PitchUnitLabel.Text = PitchUnit
        HelixDiameterUnitLabel.Text = DHUnit
        CoreTubeDiameterUnitLabel.Text = DKUnit
        ' The inner diameter of the outer cylinder reuses the tube ID unit string rather than a
        ' unit of its own.
        InsideDOuterCylLabel.Text = IDUnit
        SpiralTotalTubeLenghtLabel.Text = LengthUnit
        TubeThermalConductivityUnitLabel.Text = ThermalConductivityUnit
        SHTC_UnitLabel.Text = HeatTransferCoefficientUnit
        THTC_UnitLabel.Text = HeatTransferCoefficientUnit
        HeatDutyUnitLabel.Text = DutyUnit
        LatentHeatUnitLabel.Text = EnthalpyUnit
    End Function
#End Region

#Region "General Options"

    ''' <summary>
    ''' Shows the valid range for the chosen shell-side correlation and sets how the heat transfer
    ''' coefficient is obtained. Matching is on the exact item text, so any change to a list item's
    ''' wording must also be made here.
    ''' </summary>
    Private Sub ShellSideCorrelationListBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ShellSideCorrelationListBox.SelectedIndexChanged
        On Error Resume Next
        ' With latent heat entered, only the last two items may stay selected. The loop clears
        ' indices 0 to Count-3; for example, with 8 items it clears 0 to 5 and leaves 6 and 7.
        If S_EnterLatentHeatCheckBox.Checked = True Then
            Dim itmCount As Integer = ShellSideCorrelationListBox.Items.Count
            For i = 0 To itmCount - 3
                If ShellSideCorrelationListBox.GetSelected(i) = True Then
                    ShellSideCorrelationListBox.SetSelected(i, False)
                End If
            Next
        End If

        '1 Re0.6 Pr0.33
        If ShellSideCorrelationListBox.Text = "Nu = 0.196 * [Re^0.6] * [Pr^0.33]" Then
            SDescLabel.Text = "Reynold's number > 10"
            ' Choosing a formula means the coefficient will be calculated, so a previous "enter
            ' coefficient" choice is switched back to calculate.
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If
        '2 Re0.5 Pr0.31
        If ShellSideCorrelationListBox.Text = "Nu = 0.6 * [Re^0.5] * [Pr^0.31]" Then
            SDescLabel.Text = "Reynold's number between 50 - 10000"
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If

        '3 Re0.55 * [Pr0.33] * [u/u wall]^0.14
        If ShellSideCorrelationListBox.Text = "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14" Then
            SDescLabel.Text = "Reynold's number > 10000"
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If
        '3.5 Re0.6 Pr0.36
        If ShellSideCorrelationListBox.Text = "Nu = 0.332 * [Re^0.6] * [Pr^0.36]" Then
            SDescLabel.Text = "1000 < Reynold's number < 20000"
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If
        '4 Re07 Pr36
        If ShellSideCorrelationListBox.Text = "Nu = 0.123 * [Re^0.7] * [Pr^0.36]" Then
            SDescLabel.Text = "20000 < Reynold's number < 200000"
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If
        '5 Re08 Pr36
        If ShellSideCorrelationListBox.Text = "Nu = 0.036 * [Re^0.8] * [Pr^0.36]" Then
            SDescLabel.Text = "200000 < Reynold's number < 900000"
            If EnterSHTCRadioButton.Checked = True Then CalculateSHTCRadioButton.Checked = True
        End If
        '6 -Var-
        If ShellSideCorrelationListBox.Text = "Nu = Enter Your Own Calculated Value" Then
            SDescLabel.Text = "-"
            S_NuTextBox.Enabled = True
            CalculateSHTCRadioButton.Checked = True
        Else
            S_NuTextBox.Enabled = False
        End If

        '7 SoftwareCal
        If ShellSideCorrelationListBox.Text = "Heat transfer coefficient is defined" Then
            SDescLabel.Text = "Software will calculate Nusselt number based on the defined value of heat transfer coefficient"
            S_NuTextBox.Enabled = False
            EnterSHTCRadioButton.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Tube-side counterpart of the shell correlation handler, with the same latent-heat
    ''' restriction to the last two items and the same exact-text matching.
    ''' </summary>
    Private Sub TubeCorrelationsListBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TubeCorrelationsListBox.SelectedIndexChanged
        On Error Resume Next
        If T_EnterLatentHeatCheckBox.Checked = True Then
            Dim itmCount As Integer = TubeCorrelationsListBox.Items.Count
            For i = 0 To itmCount - 3
                If TubeCorrelationsListBox.GetSelected(i) = True Then
                    TubeCorrelationsListBox.SetSelected(i, False)
                End If
            Next
        End If

        '1 Re08 Pr33
        If TubeCorrelationsListBox.Text = "Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14" Then
            TDescLabel.Text = "Reynold's number > 8000"
            If EnterTHTCRadioButton.Checked = True Then CalculateTHTCRadioButton.Checked = True
        End If

        '2 Re08 Pr4
        If TubeCorrelationsListBox.Text = "Nu = 0.023 * [Re^0.8] * [Pr^0.4] * [u/u wall]^0.14" Then
            TDescLabel.Text = "Turbulent Flow"
            If EnterTHTCRadioButton.Checked = True Then CalculateTHTCRadioButton.Checked = True
        End If

        '3 Re
        If TubeCorrelationsListBox.Text = "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14" Then
            TDescLabel.Text = "Sieder and Tate" & vbCrLf & "Where Jh is the heat transfer factor"
            If EnterTHTCRadioButton.Checked = True Then CalculateTHTCRadioButton.Checked = True
        End If

        '4 Re
        If TubeCorrelationsListBox.Text = "Nu = (0.037 * [Re^0.75] - 6.66) * [Pr^0.42]" Then
            TDescLabel.Text = "2300 < Reynold's number < 8000 " & vbCrLf &
                              "0.6 < Prandtl number < 500"
            If EnterTHTCRadioButton.Checked = True Then CalculateTHTCRadioButton.Checked = True
        End If

        '5 -Var-
        If TubeCorrelationsListBox.Text = "Nu = Enter Your Own Calculated Value" Then
            TDescLabel.Text = "-"
            T_NuTextBox.Enabled = True
            CalculateTHTCRadioButton.Checked = True
        Else : T_NuTextBox.Enabled = False
        End If

        '6 SoftwareCal
        If TubeCorrelationsListBox.Text = "Heat transfer coefficient is defined" Then
            TDescLabel.Text = "Software will calculate Nusselt number based on the defined value of heat transfer coefficient"
            T_NuTextBox.Enabled = False
            EnterTHTCRadioButton.Checked = True
        End If
    End Sub

#End Region

#Region "Correlation Tab Fuctions"

    ''' <summary>
    ''' The radio pair and the tab pages of ShellNuTabControl mirror each other, with tab 0 for the
    ''' software correlations and tab 1 for the user ones. The loop ends because setting Checked or
    ''' the selected tab to its current value raises no further change event.
    ''' </summary>
    Private Sub SoftwareCorRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SoftwareCorRadioButton.CheckedChanged
        On Error Resume Next
        If SoftwareCorRadioButton.Checked Then ShellNuTabControl.SelectTab(0)
    End Sub

    Private Sub UserCorRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UserCorRadioButton.CheckedChanged
        On Error Resume Next
        If UserCorRadioButton.Checked Then ShellNuTabControl.SelectTab(1)
    End Sub

    Private Sub ShellNuTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ShellNuTabControl.SelectedIndexChanged
        On Error Resume Next
        If ShellNuTabControl.SelectedIndex = 0 Then SoftwareCorRadioButton.Checked = True
        If ShellNuTabControl.SelectedIndex = 1 Then UserCorRadioButton.Checked = True
    End Sub

    Private Sub SoftwareCorTRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SoftwareCorTRadioButton.CheckedChanged
        On Error Resume Next
        If SoftwareCorTRadioButton.Checked Then TubeNuTabControl.SelectTab(0)
    End Sub

    Private Sub UserCorTRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UserCorTRadioButton.CheckedChanged
        On Error Resume Next
        If UserCorTRadioButton.Checked Then TubeNuTabControl.SelectTab(1)
    End Sub

    ''' <summary>
    ''' Same two-way link for the tube side: tab 0 matches SoftwareCorTRadioButton and tab 1 matches
    ''' UserCorTRadioButton.
    ''' </summary>
    Private Sub TubeNuTabControl_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TubeNuTabControl.SelectedIndexChanged
        On Error Resume Next
        If TubeNuTabControl.SelectedIndex = 0 Then SoftwareCorTRadioButton.Checked = True
        If TubeNuTabControl.SelectedIndex = 1 Then UserCorTRadioButton.Checked = True
    End Sub

#End Region

#Region "Heat Transfer Coefficient "

    ''' <summary>
    ''' Entering a shell coefficient enables its text box and unit label. The handler also puts the
    ''' list on the "defined" item, whose selection handler confirms this radio choice.
    ''' </summary>
    Private Sub EnterSHTCRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EnterSHTCRadioButton.CheckedChanged
        On Error Resume Next
        If EnterSHTCRadioButton.Checked = True Then
            SEHTCTextBox.Enabled = True
            SHTC_UnitLabel.Enabled = True
            ShellSideCorrelationListBox.Text = "Heat transfer coefficient is defined"
        End If
    End Sub

    ''' <summary>
    ''' Only the checked state is handled, and it locks the entry box. Unchecking needs no code
    ''' because the paired button's handler runs then.
    ''' </summary>
    Private Sub CalculateSHTCRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CalculateSHTCRadioButton.CheckedChanged
        On Error Resume Next
        If CalculateSHTCRadioButton.Checked = True Then
            SEHTCTextBox.Enabled = False
            SHTC_UnitLabel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tube counterpart: enables the tube coefficient entry and moves the tube list to the
    ''' "defined" item.
    ''' </summary>
    Private Sub EnterTHTCRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EnterTHTCRadioButton.CheckedChanged
        On Error Resume Next
        If EnterTHTCRadioButton.Checked = True Then
            ETHTCTextBox.Enabled = True
            THTC_UnitLabel.Enabled = True
            TubeCorrelationsListBox.Text = "Heat transfer coefficient is defined"
        End If
    End Sub

    Private Sub CalculateTHTCRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CalculateTHTCRadioButton.CheckedChanged
        On Error Resume Next
        If CalculateTHTCRadioButton.Checked = True Then
            ETHTCTextBox.Enabled = False
            THTC_UnitLabel.Enabled = False
        End If
    End Sub
#End Region

#Region "Reynolds and Prandtl Button"

    Private Sub S_RePrButton_Click(sender As System.Object, e As System.EventArgs) Handles S_RePrButton.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub T_RePrButton_Click(sender As System.Object, e As System.EventArgs) Handles T_RePrButton.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Navigation Button"

    ''' <summary>
    ''' Moves forward one tab by matching the current tab's caption to the index of the next page.
    ''' The Next and Back enable states are judged from the tab shown before the move. For example,
    ''' clicking while on "Layout" selects index 5. Clicking on "Results setup" matches no caption,
    ''' so it only disables Next.
    ''' </summary>
    Private Sub NextButton_Click(sender As System.Object, e As System.EventArgs) Handles NextButton.Click
        On Error Resume Next
        If TabControl1.SelectedTab.Text = "Results setup" Then
            NextButton.Enabled = False
        Else
            NextButton.Enabled = True
            BackButton.Enabled = True
        End If
        If TabControl1.SelectedTab.Text = "Project Info" Then
            TabControl1.SelectTab(1)
        Else
            If TabControl1.SelectedTab.Text = "Process Info" Then
                TabControl1.SelectTab(2)
            Else
                If TabControl1.SelectedTab.Text = "Physical Properties" Then
                    TabControl1.SelectTab(3)
                Else
                    If TabControl1.SelectedTab.Text = "Geometry" Then
                        TabControl1.SelectTab(4)
                    Else
                        If TabControl1.SelectedTab.Text = "Layout" Then
                            TabControl1.SelectTab(5)
                        Else
                            If TabControl1.SelectedTab.Text = "Correlations (Shell)" Then
                                TabControl1.SelectTab(6)
                            Else
                                If TabControl1.SelectedTab.Text = "Correlations (Tube)" Then
                                    TabControl1.SelectTab(7)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves back one tab by page Name rather than caption, and re-enables Next at the end. The
    ''' checks are separate Ifs run in order, so a page reached by one move is moved again only if
    ''' its name is tested later in the list. On "Project Info", Back is disabled and no name
    ''' matches.
    ''' </summary>
    Private Sub BackButton_Click(sender As System.Object, e As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        If TabControl1.SelectedTab.Text = "Project Info" Then
            BackButton.Enabled = False
        Else
            BackButton.Enabled = True
            NextButton.Enabled = True
        End If
        ' TabPage9 and TabPage12 map to indices 5 and 6, so page names do not follow index order
        ' past TabPage6.
        If TabControl1.SelectedTab.Name = "TabPage2" Then
            TabControl1.SelectTab(0)
        End If
        If TabControl1.SelectedTab.Name = "TabPage3" Then
            TabControl1.SelectTab(1)
        End If
        If TabControl1.SelectedTab.Name = "TabPage4" Then
            TabControl1.SelectTab(2)
        End If
        If TabControl1.SelectedTab.Name = "TabPage5" Then
            TabControl1.SelectTab(3)
        End If
        If TabControl1.SelectedTab.Name = "TabPage6" Then
            TabControl1.SelectTab(4)
        End If
        If TabControl1.SelectedTab.Name = "TabPage9" Then
            TabControl1.SelectTab(5)
        End If
        If TabControl1.SelectedTab.Name = "TabPage12" Then
            TabControl1.SelectTab(6)
        End If
        If NextButton.Enabled = False Then NextButton.Enabled = True
    End Sub

#End Region

#Region "Enter Latent Heat"

    ''' <summary>
    ''' Keeps ID and OD as alternatives: whichever is to be calculated has its box and unit label
    ''' disabled, and the other is enabled. Each state also sets the opposite state on
    ''' CalculateTODCheckBox.
    ''' </summary>
    Private Sub CalculateTIDCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CalculateTIDCheckBox.CheckedChanged
        On Error Resume Next
        If CalculateTIDCheckBox.Checked = True Then
            IDTextBox.Enabled = False
            IDUnitLabel.Enabled = False
            CalculateTODCheckBox.Checked = False
            ODUnitLabel.Enabled = True
            ODTextBox.Enabled = True
        Else
            IDTextBox.Enabled = True
            IDUnitLabel.Enabled = True
            CalculateTODCheckBox.Checked = True
            ODUnitLabel.Enabled = False
            ODTextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turning on latent heat stores the S_LatentHeat flag, disables every item but the last two,
    ''' and selects "Heat transfer coefficient is defined". Through the list handler, that selection
    ''' also checks EnterSHTCRadioButton.
    ''' </summary>
    Private Sub S_EnterLatentHeatCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles S_EnterLatentHeatCheckBox.CheckedChanged
        On Error Resume Next
        Dim itmCount As Integer = ShellSideCorrelationListBox.Items.Count
        If S_EnterLatentHeatCheckBox.Checked = True Then
            S_LatentHeatTextBox.Enabled = True
            S_LatentHeat = True
            ' Items(i).Enabled is late-bound, so each item must expose an Enabled property. Under
            ' On Error Resume Next, an item without one is skipped. With 8 items, indices 0 to 5
            ' are disabled and 6 and 7 are enabled.
            For i = 0 To itmCount - 1
                If i < itmCount - 2 Then
                    ShellSideCorrelationListBox.Items(i).Enabled = False
                Else : ShellSideCorrelationListBox.Items(i).Enabled = True
                End If
            Next
            ShellSideCorrelationListBox.Text = "Heat transfer coefficient is defined"
            ShellCorrMessageLabel.Visible = True
        Else
            S_LatentHeatTextBox.Enabled = False
            S_LatentHeat = False
            ' Turning latent heat off clears the selection before re-enabling all items, so no
            ' correlation stays chosen.
            ShellSideCorrelationListBox.ClearSelected()
            For i = 0 To itmCount - 1
                ShellSideCorrelationListBox.Items(i).Enabled = True
            Next
            ShellCorrMessageLabel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Tube-side counterpart that drives T_LatentHeat, the tube list, and the tube message label.
    ''' </summary>
    Private Sub T_EnterLatentHeatCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles T_EnterLatentHeatCheckBox.CheckedChanged
        On Error Resume Next
        Dim itmCount As Integer = TubeCorrelationsListBox.Items.Count
        If T_EnterLatentHeatCheckBox.Checked = True Then
            T_LatentHeatTextBox.Enabled = True
            T_LatentHeat = True
            For i = 0 To itmCount - 1
                If i < itmCount - 2 Then
                    TubeCorrelationsListBox.Items(i).Enabled = False
                Else : TubeCorrelationsListBox.Items(i).Enabled = True
                End If
            Next
            TubeCorrMessageLabel.Visible = True
            TubeCorrelationsListBox.Text = "Heat transfer coefficient is defined"
        Else
            T_LatentHeatTextBox.Enabled = False
            T_LatentHeat = False
            TubeCorrelationsListBox.ClearSelected()
            For i = 0 To itmCount - 1
                TubeCorrelationsListBox.Items(i).Enabled = True
            Next
            TubeCorrMessageLabel.Visible = False
        End If
    End Sub


#End Region

#Region "Geometry Menu Forms"

    ''' <summary>
    ''' Shows the default GeometryUDForm instance, or raises it if it is already visible, so only
    ''' one copy is opened.
    ''' </summary>
    Private Sub ViewTubesDBButton_Click(sender As System.Object, e As System.EventArgs) Handles ViewTubesDBButton.Click
        On Error Resume Next
        If GeometryUDForm.Visible = True Then
            GeometryUDForm.BringToFront()
        Else
            GeometryUDForm.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the geometry form and copies the unit system and the current geometry text into it.
    ''' Values are copied as raw text with no conversion or validation.
    ''' </summary>
    Private Sub AddToTubeUserButton_Click(sender As System.Object, e As System.EventArgs) Handles AddToTubeUserButton.Click
        On Error Resume Next
        If GeometryUDForm.Visible = True Then
            GeometryUDForm.BringToFront()
        Else
            GeometryUDForm.Visible = True
        End If

        ' Only one of the two flags is expected to be true, so at most one unit button is checked
        ' on the target form.
        If SIUnits Then GeometryUDForm.SIRadioButton2.Checked = True
        If USUnits Then GeometryUDForm.USRadioButton1.Checked = True

        'Sending Systems Data
        GeometryUDForm.ODTextBox.Text = ODTextBox.Text
        GeometryUDForm.ThicknessTextBox.Text = ThicknessTextBox.Text
        GeometryUDForm.IDTextBox.Text = IDTextBox.Text
        GeometryUDForm.PitchTextBox.Text = PitchTextBox.Text
        GeometryUDForm.DHTextBox.Text = DHTextBox.Text
        GeometryUDForm.DKTextBox.Text = DKTextBox.Text
        GeometryUDForm.InsideDOuterCylTextBox.Text = InsideDOuterCylTextBox.Text
        GeometryUDForm.SpiralTotalTubeLengthTextBox.Text = SpiralTotalTubeLengthTextBox.Text
        GeometryUDForm.NumberofTurnsTextBox.Text = NumberofTurnsTextBox.Text

    End Sub
#End Region

#Region "Fluids Menu Forms"

    ''' <summary>
    ''' Opens the fluids database form and copies the shell-side fluid inputs into its fields as
    ''' text. The inlet temperature unit label's text is used to set that form's temperature unit
    ''' box.
    ''' </summary>
    Private Sub S_AddToUDButton_Click(sender As System.Object, e As System.EventArgs) Handles S_AddToUDButton.Click
        On Error Resume Next
        If FluidsDBForm.Visible = True Then
            FluidsDBForm.BringToFront()
        Else
            FluidsDBForm.Visible = True
        End If

        If SIUnits Then FluidsDBForm.SIRadioButton2.Checked = True
        If USUnits Then FluidsDBForm.USRadioButton1.Checked = True

        'Sending Systems Data
        FluidsDBForm.TemperatureComboBox.Text = InletTempUnitLabel.Text
        FluidsDBForm.InletTemptxtFields.Text = S_T1TempTextBox.Text
        FluidsDBForm.SpecificHeattxtFields.Text = ShellCpTextBox.Text
        FluidsDBForm.ViscocitytxtFields.Text = ShellViscTextBox.Text
        FluidsDBForm.DensitytxtFields.Text = ShellDensityTextBox.Text
        FluidsDBForm.FoulingFactortxtFields.Text = shellFoulingTextBox.Text
        FluidsDBForm.NametxtFields.Text = ShellSideNameTextBox.Text
        FluidsDBForm.OutletTemptxtFields.Text = S_T2TempTextBox.Text
        FluidsDBForm.ThermalConductivitytxtFields.Text = ShellThermalCondTextBox.Text
        FluidsDBForm.ViscocityWalltxtFields.Text = S_ViscwTextBox.Text
        FluidsDBForm.PrandtlNotxtFields.Text = S_PrTextBox.Text
        FluidsDBForm.MassFlowRateTextBox.Text = ShellMassFlowTextBox.Text
        FluidsDBForm.LatentHtTextBox.Text = S_LatentHeatTextBox.Text

    End Sub

#End Region

End Class
