Module MyUnitsModule
    Public LengthUnit As String
    Public ThicknessUnit As String
    Public MassFlowUnit As String
    Public TemperatureUnit As String
    Public PressureUnit As String
    Public DensityUnit As String
    Public ViscosityUnit As String
    Public FoulingFactorUnit As String
    Public ThermalConductivityUnit As String
    Public CpUnit As String
    Public U_Unit As String
    Public VelocityUnit As String
    Public EnthalpyUnit As String
    Public DutyUnit As String
    Public AreaUnit As String
    Public ODUnit As String
    Public IDUnit As String
    Public HeightUnit As String
    Public PitchUnit As String
    Public HeatTransferCoefficientUnit As String
    Public VolumentricFlowRateUnit As String
    Public Volume As String
    Public DegreesC As Boolean
    Public DHUnit As String
    Public DKUnit As String
    Public DeUnit As String
    Public CoilWallThicknessUnit As String

    Function MyUnits()

        If SIUnits = True Then
            LengthUnit = "m"
            ThicknessUnit = "mm"
            MassFlowUnit = "kg/h"
            If DegreesC = False Then TemperatureUnit = "'K" Else TemperatureUnit = "'C"
            PressureUnit = "Pa"
            DensityUnit = "kg/m3"
            ViscosityUnit = "kg/m.s"
            FoulingFactorUnit = "m2'K/W"
            ThermalConductivityUnit = "W/m'K"
            CpUnit = "J/kg'K"
            U_Unit = "W/m2.'K"
            VelocityUnit = "m/s"
            EnthalpyUnit = "kJ/kg"
            DutyUnit = "kW"
            AreaUnit = "m2"
            ODUnit = "mm"
            IDUnit = "mm"
            HeightUnit = "m"
            PitchUnit = "mm"
            HeatTransferCoefficientUnit = "W/m2'K"
            VolumentricFlowRateUnit = "m3/h"
            Volume = "m3"
            DHUnit = "mm"
            DKUnit = "mm"
            DeUnit = "m2"
            CoilWallThicknessUnit = "m"
        End If

        If USUnits = True Then
            LengthUnit = "ft"
            ThicknessUnit = "in"
            MassFlowUnit = "lb/h"
            TemperatureUnit = "'F"
            PressureUnit = "psi"
            DensityUnit = "lb/ft3"
            ViscosityUnit = "lb/ft.h"
            FoulingFactorUnit = "h.ft2'F/Btu"
            ThermalConductivityUnit = "Btu/h.ft'F"
            CpUnit = "Btu/lb'F"
            U_Unit = "Btu/h.ft2.'F"
            VelocityUnit = "ft/s"
            EnthalpyUnit = "Btu/lb"
            DutyUnit = "Btu/h"
            AreaUnit = "ft2"
            ODUnit = "in"
            IDUnit = "in"
            HeightUnit = "ft"
            PitchUnit = "in"
            HeatTransferCoefficientUnit = "Btu/h.ft2'F"
            VolumentricFlowRateUnit = "ft3/h"
            Volume = "ft3"
            DHUnit = "in"
            DKUnit = "in"
            DeUnit = "ft2"
            CoilWallThicknessUnit = "ft"
        End If

        If SIUnits = False And USUnits = False Then
            If IO.File.Exists(Application.StartupPath & "\settings.dat") Then
                Dim oRead As IO.StreamReader
                oRead = IO.File.OpenText(Application.StartupPath & "\" & "\settings.dat")
                While oRead.Peek <> -1
                    Dim txtSettings As String
                    txtSettings = oRead.ReadLine()
                    If txtSettings = "True" Then SIUnits = True : USUnits = False
                    txtSettings = oRead.ReadLine()
                    If txtSettings = "True" Then SIUnits = False : USUnits = True
                End While
                oRead.Close()
            Else
                SIUnits = True : USUnits = False
            End If
        End If

    End Function

End Module
