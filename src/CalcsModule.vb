' Provides two helpers: a test for whether two line segments cross, and a routine that copies the
' input form's fields into shared variables for later calculations. SetGlobalVaribles reads every
' value straight from InputForm's controls, so the form must be filled in before it runs. Text is
' assigned directly to those variables and converted implicitly. Where a checkbox or radio button
' says a value is calculated or ignored, a fixed value is stored or one field is derived from
' another.
Imports FSerializor.FormSerialisor

Module CalcsModule


    ' 2 segment intersection checker: float (single precision numbers)
    Function SegmentsIntersect(ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single,
        ByVal Y2 As Single, ByVal A1 As Single, ByVal B1 As Single, ByVal A2 As Single,
        ByVal B2 As Single,
        Optional ByRef InterSectionPoint As String = "") As Boolean
        Dim InterSects As Boolean
        Dim DX1, DY1, DX2, DY2, Denominator As Single
        DX1 = X2 - X1 'R1---->
        DY1 = Y2 - Y1
        DX2 = A2 - A1 'R2---->
        DY2 = B2 - B1
        ' The cross product is zero when the segments are parallel or collinear, or when either
        ' segment has zero length; all of these report no intersection and leave InterSectionPoint
        ' unchanged.
        Denominator = DX2 * DY1 - DY2 * DX1 'cross product R2 X R1
        If Denominator = 0 Then
            'parallel
            SegmentsIntersect = False
            Exit Function
        End If
        Dim t1, t2 As Single
        ' t1 is the fraction along the second segment (A1,B1)-(A2,B2) where the two lines meet.
        t1 = (DX1 * (B1 - Y1) + DY1 * (X1 - A1)) / Denominator
        ' The divisor here is the negated Denominator, and t2 is the fraction along the first
        ' segment. For example, (0,0)-(2,2) against (0,2)-(2,0) gives Denominator 8, and t1 = 4/8
        ' and t2 = -4/-8, both 0.5.
        t2 = (DX2 * (Y1 - B1) + DY2 * (A1 - X1)) / (DY2 * DX1 - DX2 * DY1)
        ' The bounds are inclusive, so segments that only touch at an endpoint count as
        ' intersecting.
        InterSects = (t1 >= 0) And (t1 <= 1) And (t2 >= 0) And (t2 <= 1)
        If InterSects Then
            Dim Cx, Cy As Single
            ' The point is found on the first segment using t2. In the example above, this gives
            ' (1, 1).
            Cx = X1 + t2 * DX1
            Cy = Y1 + t2 * DY1
            ' The result is formatted as text, for instance "Point (1, 1)", and is written only
            ' when an intersection is found.
            InterSectionPoint = "Point (" & Cx & ", " & Cy & ")"
        End If
        SegmentsIntersect = InterSects
    End Function

    Function SetGlobalVaribles()

        ' A text box that fails to convert throws to the caller, which shows the error and goes no
        ' further.

        S_FluidName = InputForm.ShellSideNameTextBox.Text
        S_MassFlow = InputForm.ShellMassFlowTextBox.Text
        S_T1 = InputForm.S_T1TempTextBox.Text
        S_T2 = InputForm.S_T2TempTextBox.Text
        S_MaxPD = InputForm.ShellMaxPressureDropTextBox.Text

        T_FluidName = InputForm.TubeSideNameTextBox.Text
        T_MassFlow = InputForm.TubeMassFlowTextBox.Text
        T_T1 = InputForm.T_T1TempTextBox.Text
        T_T2 = InputForm.T_T2TempTextBox.Text
        T_MaxPD = InputForm.TubeMaxPressureDropTextBox.Text

        ' Q is set to 0 when the heat duty is not entered directly.
        If (InputForm.EnterHeatDutyRadioButton.Checked) Then
            Q = InputForm.HeatDutyTextBox.Text
        Else
            Q = 0
        End If

        S_Den = InputForm.ShellDensityTextBox.Text
        S_Visc = InputForm.ShellViscTextBox.Text
        ' Ticking the ignore box stores 0 for the wall viscosity instead of reading its text box.
        If InputForm.S_IgnoreViscwCheckBox.Checked = False Then
            S_ViscW = InputForm.S_ViscwTextBox.Text
        Else
            S_ViscW = 0
        End If
        S_Fouling = InputForm.shellFoulingTextBox.Text
        S_K = InputForm.ShellThermalCondTextBox.Text
        S_Cp = InputForm.ShellCpTextBox.Text
        S_Pr = InputForm.S_PrTextBox.Text

        T_Den = InputForm.TubeDensityTextBox.Text
        T_Visc = InputForm.TubeViscTextBox.Text
        If InputForm.T_IgnoreViscwCheckBox.Checked = False Then
            T_ViscW = InputForm.T_ViscwTextBox.Text
        Else
            T_ViscW = 0
        End If
        T_Fouling = InputForm.TubeFoulingTextBox.Text
        T_K = InputForm.TubeThermalCondTextBox.Text
        T_Cp = InputForm.TubeCpTextBox.Text
        T_Pr = InputForm.T_PrTextBox.Text

        T_thickness = InputForm.ThicknessTextBox.Text

        ' The order of these two blocks matters, because the second block runs after the first and
        ' can overwrite T_Do. With ID 20 and thickness 2, the first block gives T_Do = 24. If the
        ' second checkbox is also ticked, T_Do is re-read from the OD box, and T_Di becomes that
        ' value minus 4.
        If InputForm.CalculateTODCheckBox.Checked = True Then
            T_Di = InputForm.IDTextBox.Text
            T_Do = T_Di + 2 * T_thickness
        Else
            T_Do = InputForm.ODTextBox.Text
        End If

        If InputForm.CalculateTIDCheckBox.Checked = True Then
            T_Do = InputForm.ODTextBox.Text
            T_Di = T_Do - 2 * T_thickness
        Else
            T_Di = InputForm.IDTextBox.Text
        End If

        ' The pitch uses T_Do as it stands after both diameter blocks. For example, T_Do = 24
        ' gives Pt = 36.
        If InputForm.TubeSpiralPitchCalculateCheckBox.Checked = True Then
            Pt = 1.5 * T_Do
        Else
            Pt = InputForm.PitchTextBox.Text
        End If

        Dh = InputForm.DHTextBox.Text
        Dk = InputForm.DKTextBox.Text
        S_Di = InputForm.InsideDOuterCylTextBox.Text

        ' L and Nn are set to 0 when their calculate boxes are ticked.
        If InputForm.CalculateLCheckBox.Checked = False Then
            L = InputForm.SpiralTotalTubeLengthTextBox.Text
        Else
            L = 0
        End If

        If InputForm.CalculateNCheckBox.Checked = False Then
            Nn = InputForm.NumberofTurnsTextBox.Text
        Else
            Nn = 0
        End If

        MaterialofConstruction = InputForm.TubesMaterialTextBox.Text
        MaterialofConstructionK = InputForm.TubeMaterialKTextBox.Text

        ' If no Vert or Hoz option is checked, Layout_Select keeps its previous value. If neither
        ' layout radio button is checked, both layout flags are left unchanged.
        If InputForm.VerticalLayoutRadioButton.Checked = True Then
            VerticalLayout = True
            HorizontalLayout = False

            If InputForm.Vert1RadioButton.Checked = True Then
                Layout_Select = "1"
            End If

            If InputForm.Vert2RadioButton.Checked = True Then
                Layout_Select = "2"
            End If

            If InputForm.Vert3RadioButton.Checked = True Then
                Layout_Select = "3"
            End If

            If InputForm.Vert4RadioButton.Checked = True Then
                Layout_Select = "4"
            End If

        End If

        If InputForm.HozLayoutRadioButton.Checked = True Then
            VerticalLayout = False
            HorizontalLayout = True

            If InputForm.Hoz1RadioButton.Checked = True Then
                Layout_Select = "1"
            End If

            If InputForm.Hoz2RadioButton.Checked = True Then
                Layout_Select = "2"
            End If

            If InputForm.Hoz3RadioButton.Checked = True Then
                Layout_Select = "3"
            End If

            If InputForm.Hoz4RadioButton.Checked = True Then
                Layout_Select = "4"
            End If

        End If

        ' When the box is unticked, only the flag is cleared, and S_LHt keeps whatever value it
        ' held before.
        If InputForm.S_EnterLatentHeatCheckBox.Checked = True Then
            S_LatentHeat = True
            S_LHt = InputForm.S_LatentHeatTextBox.Text
        Else
            S_LatentHeat = False
        End If

        If InputForm.T_EnterLatentHeatCheckBox.Checked = True Then
            T_LatentHeat = True
            T_LHt = InputForm.T_LatentHeatTextBox.Text
        Else
            T_LatentHeat = False
        End If




    End Function

End Module
