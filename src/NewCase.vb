''' <summary>
''' Resets the application to a blank project. CreateNewCase asks the user to confirm first and
''' CreateNewDemoCase does not, but both then clear the log list, close secondary forms, make the
''' Main form visible again and finally call ClearRuntimeVariables. ClearRuntimeVariables puts the
''' module-level project inputs and computed results back to zero, False or Nothing. Errors in the
''' first two functions are shown in a message box instead of propagating.
''' </summary>
Module NewCase

    Function CreateNewCase()
        Try
            Dim i As Integer
            ' Only a Yes answer triggers the reset; No leaves the current project untouched.
            Select Case MsgBox("Are you sure you want to start a new project?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "New Project")

                Case MsgBoxResult.Yes

                    SoftwareMainForm.LogListBox.Items.Clear()

                    ' The loop walks the open-forms collection from the end downward because
                    ' closing a form removes it from the collection, and counting upward would
                    ' shift later forms into indices already passed. It stops at 1, so the form at
                    ' index 0 is never checked or closed.
                    For i = Application.OpenForms.Count - 1 To 1 Step -1

                        Dim frm As Form = Application.OpenForms(i)

                        ' Forms named Main or SoftwareMainForm stay open; every other form visited
                        ' is closed.
                        If Application.OpenForms(i).Name <> "Main" And Application.OpenForms(i).Name <> "SoftwareMainForm" Then
                            frm.Close()
                        End If

                    Next

                    If Main.Visible = False Then
                        Main.Visible = True
                        Main.BringToFront()
                    End If

                    Call ClearRuntimeVariables()

            End Select
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Function

    ''' <summary>
    ''' Performs the same window cleanup and variable reset as CreateNewCase, but without asking for
    ''' confirmation.
    ''' </summary>
    Function CreateNewDemoCase()
        Try
            Dim i As Integer
            SoftwareMainForm.LogListBox.Items.Clear()

            For i = Application.OpenForms.Count - 1 To 1 Step -1

                Dim frm As Form = Application.OpenForms(i)

                If Application.OpenForms(i).Name <> "Main" And Application.OpenForms(i).Name <> "SoftwareMainForm" Then
                    frm.Close()
                End If

            Next

            If Main.Visible = False Then
                Main.Visible = True
                Main.BringToFront()
            End If

            Call ClearRuntimeVariables()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Function

    Function ClearRuntimeVariables()

        ' A failing assignment is skipped and the remaining resets still run, so one error does
        ' not stop the rest of the state from being cleared.
        On Error Resume Next

        ' The auto-save flag, location and file name are cleared together, so no path from the
        ' previous project remains.
        AutoSave = False
        AutoSaveLocation = Nothing
        AutoSaveFileName = Nothing
        S_LatentHeat = False
        T_LatentHeat = False
        ProjectName = Nothing

        L = 0
        L_initial = 0
        N = 0
        Nn = 0
        A = 0
        A_shell = 0
        Af = 0
        H = 0

        S_Di = 0
        Dk = 0
        Dh = 0
        Dho = 0
        Dhi = 0

        InnerGap_a = 0
        OuterGap_b = 0

        T_Do = 0
        T_Di = 0
        Pt = 0
        T_thickness = 0

        MaterialofConstruction = Nothing
        MaterialofConstructionK = 0

        Q = 0

        ' Both flow-direction flags are set to False, as are both layout flags below, so no option
        ' stays selected.
        CounterCurrentFlow = False
        CoCurrentFlow = False

        S_FlowVelocity = 0
        T_FlowVelocity = 0

        CoilWallThickness = 0

        S_FluidName = Nothing
        S_MassFlow = 0
        S_VolumeFlow = 0
        S_T1 = 0
        S_T2 = 0
        S_Cp = 0
        S_Den = 0
        S_Visc = 0
        S_ViscW = 0
        S_K = 0
        S_Fouling = 0
        S_MaxPD = 0
        S_Pr = 0
        S_Re = 0
        S_Nu = 0
        S_HTC = 0
        S_TempAver = 0

        T_FluidName = Nothing
        T_MassFlow = 0
        T_VolumeFlow = 0
        T_T1 = 0
        T_T2 = 0
        T_Cp = 0
        T_Den = 0
        T_Visc = 0
        T_ViscW = 0
        T_K = 0
        T_Fouling = 0
        T_MaxPD = 0
        T_Pr = 0
        T_Re = 0
        T_Nu = 0
        T_HTC = 0
        T_TempAver = 0

        Layout_Select = ""

        LMTD = 0
        CMTD = 0
        LMTD_CorrectionFactor = 0
        Hot_Side = Nothing
        Cold_Side = Nothing
        De = 0
        U = 0
        VerticalLayout = False
        HorizontalLayout = False
        Layout_Select = Nothing

        FileISLoading = False

        S_LHt = 0
        T_LHt = 0
        S_PressureDrop_Frictional = 0
        T_PressureDrop_Frictional = 0

        S_Inlet_Pressure_Drop = 0
        T_Inlet_Pressure_Drop = 0
        S_Outlet_Pressure_Drop = 0
        T_Outlet_Pressure_Drop = 0

        S_Total_pressure_Drop = 0
        T_Total_Pressure_Drop = 0

        Curv_Ratio = 0

        ' The log is cleared here as well, so a caller that only resets variables also ends up
        ' with an empty log.
        SoftwareMainForm.LogListBox.Items.Clear()

    End Function

End Module
