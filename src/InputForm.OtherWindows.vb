' Event handlers on the main input form that open or raise the helper forms: the fluids database,
' chart, symbols, thermal conductivities, correlation editor and multi-case results. The handlers
' reach these through their default form instances and the shared SIUnits and USUnits flags. The
' tube-side button copies the tube fluid inputs into the fluids database form before showing it.
' The refresh handler reloads user Nusselt correlations from a semicolon-delimited CSV beside the
' executable into the shell and tube grids. Most handlers use On Error Resume Next, so a failing
' statement is skipped and the next one still runs.
Imports System.IO
Partial Public Class InputForm
    Inherits System.Windows.Forms.Form

    Private Sub T_AddToUDButton_Click(sender As Object, e As EventArgs) Handles T_AddToUDButton.Click
        ' With errors ignored, a field that fails to copy is skipped and the remaining fields are
        ' still transferred.
        On Error Resume Next
        ' A visible form is only raised, so repeated clicks do not show it again; the same pattern
        ' is used by the other open-window handlers below.
        If FluidsDBForm.Visible = True Then
            FluidsDBForm.BringToFront()
        Else
            FluidsDBForm.Visible = True
        End If
        ' The two flags are applied in order, so if both are true the US button is the last one
        ' set; if neither is true, no unit button is changed.
        If SIUnits Then FluidsDBForm.SIRadioButton2.Checked = True
        If USUnits Then FluidsDBForm.USRadioButton1.Checked = True
        ' The unit text is taken from the inlet temperature label, so the database form uses the
        ' temperature unit currently shown on this form.
        FluidsDBForm.TemperatureComboBox.Text = InletTempUnitLabel.Text
        FluidsDBForm.InletTemptxtFields.Text = T_T1TempTextBox.Text
        FluidsDBForm.SpecificHeattxtFields.Text = TubeCpTextBox.Text
        FluidsDBForm.ViscocitytxtFields.Text = TubeViscTextBox.Text 'viscocity
        FluidsDBForm.DensitytxtFields.Text = TubeDensityTextBox.Text 'Density
        FluidsDBForm.FoulingFactortxtFields.Text = TubeFoulingTextBox.Text 'Fouling Factor
        FluidsDBForm.NametxtFields.Text = TubeSideNameTextBox.Text 'Name
        FluidsDBForm.OutletTemptxtFields.Text = T_T2TempTextBox.Text
        FluidsDBForm.ThermalConductivitytxtFields.Text = TubeThermalCondTextBox.Text
        FluidsDBForm.ViscocityWalltxtFields.Text = T_ViscwTextBox.Text
        FluidsDBForm.PrandtlNotxtFields.Text = T_PrTextBox.Text
        FluidsDBForm.MassFlowRateTextBox.Text = TubeMassFlowTextBox.Text
        FluidsDBForm.LatentHtTextBox.Text = T_LatentHeatTextBox.Text
    End Sub

    Private Sub ChartButton_Click(sender As Object, e As EventArgs) Handles ChartButton.Click
        On Error Resume Next
        If ChartForm.Visible = True Then
            ChartForm.BringToFront()
        Else
            ChartForm.Visible = True
        End If
    End Sub

    Private Sub Label57_Click(sender As Object, e As EventArgs) Handles Label57.Click
        On Error Resume Next
        ' Label57 and Label58 run identical code, so either label opens the symbols window.
        If SymbolsForm.Visible = True Then
            SymbolsForm.BringToFront()
        Else
            SymbolsForm.Visible = True
        End If
    End Sub

    Private Sub Label58_Click(sender As Object, e As EventArgs) Handles Label58.Click
        On Error Resume Next
        If SymbolsForm.Visible = True Then
            SymbolsForm.BringToFront()
        Else
            SymbolsForm.Visible = True
        End If
    End Sub

    Private Sub OpenFoulingFactorsLabel_Click(sender As Object, e As EventArgs) Handles OpenFoulingFactorsLabel.Click
        On Error Resume Next
        ' Only a Yes answer opens the link in the default handler; No and Cancel do nothing, and a
        ' failed launch is ignored.
        If MsgBox("The Fouling factors database isn't incuded with this Demo" & vbCrLf & _
          "Do you want to see a demonstration video on YouTube?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, _
          "Demo version limitations") = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("https://video.example/demo")
        End If
    End Sub

    Private Sub OpenMaterialThermalConductivitiesLabel_Click(sender As Object, e As EventArgs) Handles OpenMaterialThermalConductivitiesLabel.Click
        On Error Resume Next
        If ThermalCondutivitiesDBForm.Visible = True Then
            ThermalCondutivitiesDBForm.BringToFront()
        Else
            ThermalCondutivitiesDBForm.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both refresh images, so either click reloads and restyles both grids. It
    ''' has no error trap, so a read failure or missing grid column raises an exception.
    ''' </summary>
    Private Sub RefreshTubeUserNuPictureBox_Click(sender As Object, e As EventArgs) Handles refreshShellUserNuPictureBox.Click, refreshTubeUserNuPictureBox.Click
        ' If the file is absent, the grids are not cleared and keep their current rows, but the
        ' styling below is still applied.
        If File.Exists(Application.StartupPath & "\nudata.csv") Then
            TCorr2DataGridView.Rows.Clear()
            SCorr2DataGridView.Rows.Clear()
            Dim nufiledata() As String = File.ReadAllLines(Application.StartupPath & "\nudata.csv")
            For i As Integer = 0 To nufiledata.Length - 1
                Dim line As String = nufiledata(i)
                ' Routing is by substring anywhere in the line, and "Both" is tested first. A line
                ' naming "Tube" goes only to the tube grid. A line containing none of the keywords
                ' goes to both grids.
                If line.Contains("Both") Then
                    ' Each split field fills the next column in order, so the file's field order
                    ' must match the grid's column order.
                    TCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                    SCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                ElseIf line.Contains("Shell") Then
                    SCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                ElseIf line.Contains("Tube") Then
                    TCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                Else
                    TCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                    SCorr2DataGridView.Rows.Add(line.Split(New Char() {";"c}))
                End If
            Next
        End If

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
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
            ' Only column 0, sized to its content, and column 5, filling the remaining width, stay
            ' visible. Columns 1 to 4 still hold their data but are hidden.
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            ' Preselecting the first row gives an initial choice, and the row count guard avoids
            ' an index error when the file supplied no rows.
            If (.RowCount > 0) Then
                .Rows(0).Selected = True
            End If
        End With

        With TCorr2DataGridView
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            If (.RowCount > 0) Then
                .Rows(0).Selected = True
            End If
        End With

    End Sub

    ''' <summary>
    ''' Both the shell and tube buttons open the same correlation editor.
    ''' </summary>
    Private Sub SUserNuLabelButton_Click(sender As Object, e As EventArgs) Handles SUserNuLabelButton.Click, TUserNuLabelButton.Click
        On Error Resume Next
        If AddCorrelationForm.Visible = True Then
            AddCorrelationForm.BringToFront()
        Else
            AddCorrelationForm.Visible = True
        End If
    End Sub

    Private Sub MultiCaseCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MultiCaseCheckBox.CheckedChanged
        On Error Resume Next
        ' Checking enables case ID entry and shows the multi-case results window. Unchecking
        ' disables it, resets the message and closes that window only if it is open.
        If MultiCaseCheckBox.Checked Then
            CaseIDLabel.Enabled = True
            CaseIDTextBox.Enabled = True
            MSGLabel.Enabled = True
            MSGLabel.Text = "Enter Case ID for this run then click on results to generate the results." & vbCrLf & _
                "To add a new case; keep the results window open and make the changes required then" & vbCrLf & _
                "enter the new Case ID and click on the results button to generate the new results. " & vbCrLf & _
                "Results will be added to the results data grid. Repeat the process for other cases."
            SimsForm.Visible = True
        Else
            CaseIDLabel.Enabled = False
            CaseIDTextBox.Enabled = False
            MSGLabel.Enabled = False
            MSGLabel.Text = "."
            If SimsForm.Visible Then SimsForm.Close()
        End If
    End Sub

    Private Sub CalculateTODCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CalculateTODCheckBox.CheckedChanged
        On Error Resume Next
        ' The outside and inside diameter options are kept opposite. Checking this box unchecks
        ' the inside diameter box and unlocks the OD entry, and unchecking it does the reverse.
        If CalculateTODCheckBox.Checked = True Then
            Me.ODTextBox.Enabled = True
            Me.ODUnitLabel.Enabled = True
            Me.CalculateTIDCheckBox.Checked = False
        Else
            Me.ODTextBox.Enabled = False
            Me.ODUnitLabel.Enabled = False
            Me.CalculateTIDCheckBox.Checked = True
        End If
    End Sub

End Class
