Imports System.IO

''' <summary>
''' Module fields hold one shared copy for the whole process, so every form reads and writes the
''' same values. Numeric fields start at 0 until a calculation or a loaded file sets them.
''' </summary>
Module GlobalModule
    Public SIUnits As Boolean        'Checks SI system
    Public USUnits As Boolean        'Checks US system
    Public ProjectName As String     'Project name
    Public AutoSave As Boolean = False    'automatically save file checkbox
    Public AutoSaveFileName As String = Nothing      'autosave file name
    Public AutoSaveLocation As String = Nothing      'autosave saveto location
    Public VerticalLayout As Boolean      'vertical layout selected
    Public HorizontalLayout As Boolean    'horizontal layout selected
    ''' <summary>
    ''' Default number of decimals for values of 1 or more.
    ''' </summary>
    Public N_decimal As Integer = 4       'Default N_decimal = 4, in "calculation form", the actual n_decimal will be define in clss properties of calculated variables
    'for saving purposes only
    Public S_LatentHeat As Boolean = False 'for saving purposes only
    Public T_LatentHeat As Boolean = False 'for saving purposes only

    Public S_LHt As Double = 0 'shell side heat duty
    Public T_LHt As Double = 0 'tube side heat duty
    Public L As Double = 0 'coil length
    Public L_initial As Double = 0 'straight pipe length
    Public N As Double = 0 'number of turns
    Public Nn As Double = 0 'Nusalt Number
    Public A As Double = 0 'effective heat transfer area
    Public A_shell As Double = 0 'effective heat transfer area in shell
    Public Af As Double = 0 'film area
    Public H As Double = 0 'Height of coil
    Public S_Di As Double = 0 'Shell inner diameter (dia of outer coil)
    Public Dk As Double = 0 'Diameter of free coil (shell side)
    Public Dh As Double = 0 'Diameter of coil (tube side)

    'Annulus measurements
    Public Dho As Double = 0 'Inner Annulus Dia
    Public Dhi As Double = 0 'Outer Annulus Dia
    Public InnerGap_a As Double = 0 'Inner Gap, m
    Public OuterGap_b As Double = 0 'Outer Gap, m
    Public T_Do As Double = 0 'Tube OD
    Public T_Di As Double = 0 'Tube ID
    Public Pt As Double = 0 'Pitch distance (c.t.c) between 2 coils (tube side)
    Public T_thickness As Double = 0 'tube thickness (mm) (tube side)
    Public MaterialofConstruction As String = Nothing 'Material of construction
    Public MaterialofConstructionK As Double = 0 'Thermal conductivity of Material of construction
    Public Q As Double = 0  'Heat transfer rate
    Public CounterCurrentFlow As Boolean = False  'Comparison of farm = couter current flow
    Public CoCurrentFlow As Boolean = False       'Comparison of farm = co current flow
    Public S_FlowVelocity As Double = 0 'shell side fluid molar flow velocity
    Public T_FlowVelocity As Double = 0 'tube side fluid flow rate
    Public CoilWallThickness As Double = 0 ' wall thickness of the coil, d1 - d2

    'Shell side fluid and heat exchange properties
    Public S_FluidName As String = Nothing   'Shell side fluid name
    Public S_MassFlow As Double = 0 'Shell side mass flow rate, liquid state
    Public S_VolumeFlow As Double = 0 'Shell side volume flow rate, liquid state
    Public S_T1 As Double = 0 'Shell side Liquid state inlet temperature
    Public S_T2 As Double = 0 'Shell side Liquid state outlet temperature
    Public S_Cp As Double = 0 'Shell side heat capacity - evaluated at mean liquid temp
    Public S_Den As Double = 0 'Shell side fluid density (critical density for supercritical condition) - evaluated at mean liquid temp
    Public S_Visc As Double = 0 'shell side viscosity - evaluated at mean liquid temp
    Public S_ViscW As Double = 0 'shell side viscosity - evaluated at wall temp
    Public S_K As Double = 0 'Shell side thermal conductivity - evaluated at mean liquid temp
    Public S_Fouling As Double = 0 'shell side fouling factor
    Public S_MaxPD As Double = 0 'shell side max coil pressure drop
    Public S_Pr As Double = 0  'shell side Prandtl number
    Public S_Re As Double = 0 'shell side Reynolds number
    Public S_Nu As Double = 0  'shell side Nusselt number (Dittus–Boelter Equation for Heating and Turbulent fluid flow)
    Public S_HTC As Double = 0  'shell side Heat transfer coefficient
    Public S_TempAver As Double = 0  'shell side average temperature for use with pressure drop (full vaporization)
    Public S_PressureDrop_Frictional As Double = 0  'Shell side frictional pressure drop

    'Tube side fluid and heat exchange properties
    Public T_FluidName As String = Nothing   'Tube side fluid name
    Public T_MassFlow As Double = 0  'Tuve side mass flow rate, liquid state
    Public T_VolumeFlow As Double = 0  'Tube side volume flow rate, liquid state
    Public T_T1 As Double = 0  'Tube side Liquid state inlet temperature
    Public T_T2 As Double = 0  'Tube side Liquid state outlet temperature
    Public T_Cp As Double = 0  'Tube side heat capacity - evaluated at mean liquid temperature (kJ/kg.K) - SI Units      
    Public T_Den As Double = 0  'Tube side fluid density (critical density for supercritical condition) - evaluated at mean liquid temperature (kg/m3) - SI Units
    Public T_Visc As Double = 0  'Tube side viscosity - evaluated at mean liquid temperature
    Public T_ViscW As Double = 0 'tube side viscosity - evaluated at wall temp
    Public T_K As Double = 0  'Tube side Thermal conductivity - evaluated at mean liquid temperature (W/m K) - SI Units
    Public T_Fouling As Double = 0  'tube side fouling factor
    Public T_MaxPD As Double = 0  'tube side Max coil pressure drop
    Public T_Pr As Double = 0  'tube side Prandtl number
    Public T_Re As Double = 0  'tube side Reynolds number
    Public T_Nu As Double = 0  'tube side Nusselt number (Dittus–Boelter Equation for Heating and Turbulent fluid flow)
    Public T_HTC As Double = 0  'tube side Heat transfer coefficient
    Public T_TempAver As Double = 0  'tube side average temperature for use with pressure drop (full vaporization). Corresponding viscosity and density
    Public T_PressureDrop_Frictional As Double = 0  'tube side frictional pressure drop

    'Shell Pressure Drop
    Public S_Inlet_Pressure_Drop As Double = 0  'Pressure loss in pipe due to friction, Nozzle losses, expansion and contraction of fluid
    Public T_Inlet_Pressure_Drop As Double = 0  'Pressure loss in pipe due to friction, Nozzle losses, expansion and contraction of fluid
    Public S_Outlet_Pressure_Drop As Double = 0  'Pressure loss in pipe due to friction, Nozzle losses, expansion and contraction of fluid
    Public T_Outlet_Pressure_Drop As Double = 0  'Pressure loss in pipe due to friction, Nozzle losses, expansion and contraction of fluid
    Public S_Total_pressure_Drop As Double = 0  'Total Shell side pressure drop
    Public T_Total_Pressure_Drop As Double = 0  'Total Tube side pressure drop

    'LMTD correction Factor
    Public LMTD As Double = 0  'Log mean temperature difference
    Public CMTD As Double = 0  'counter mean temperature difference
    Public LMTD_CorrectionFactor As Double = 0  'Log mean temperature difference correction factor

    Public Hot_Side As String = Nothing  'Hot side fluid name
    Public Cold_Side As String = Nothing  'Cold side fluid name

    'Various groups of shell and tube
    Public De As Double = 0  'Diameter of shell, or equivalent diameter in the case of a multiple tube assembly
    Public U As Double = 0  'Overall Heat transfer coefficient
    'Heat exchanger tube measurements
    Public Curv_Ratio As Double = 0
    'For Data Combo Kind of Its For printing purposes
    Public Layout_Select As String = Nothing 'for printing options - selecting vertical or horizontal layout
    'Checking Serializer
    Public FileISLoading As Boolean = False
    'Format Number
    Public Function FormatMyNumber(No As Object, Optional n_dec As Integer = 4) As String
        Dim Result As String = Nothing
        ' No is an Object, so the comparison is late bound. A non-numeric string that cannot
        ' convert to a number throws here rather than formatting.
        If No > 1 Then
            ' Values above 1 use fixed decimals with regional digit grouping. For example, 1234.5
            ' with n_dec = 4 gives "1,234.5000" on a US locale.
            Result = FormatNumber(No, n_dec, TriState.UseDefault, TriState.UseDefault)
        ElseIf No < 1 Then
            ' Everything below 1, including 0 and negatives, goes to scientific form. For example,
            ' 0.5 gives "5.00E-01" and -20 gives "-2.00E+01".
            Result = Format(No, "Scientific")
        Else
            ' Reached only when No equals exactly 1, which gives "1.0000" with the default of 4
            ' decimals.
            Result = FormatNumber(No, n_dec, TriState.UseDefault, TriState.UseDefault)
        End If
        Return Result
    End Function

    ''' <summary>
    ''' Removes only the files directly in the folder. Subfolders and their contents stay, and the
    ''' result is always Nothing.
    ''' </summary>
    Public Function DeleteFilesInsideFolder(target_folder_path As String)
        Dim Result As Object = Nothing
        ' GetFiles sits outside the Try, so a missing or invalid folder path throws before
        ' anything is deleted.
        For Each filePath As String In Directory.GetFiles(target_folder_path)
            'Delete individual files
            Try
                File.Delete(filePath)
            Catch Ex As Exception
            End Try
        Next
        Return Result
    End Function

End Module
