''' <summary>
''' Decides which exchanger side, shell or tube, holds the hot fluid, using the inlet and outlet
''' temperatures of each side.
''' </summary>
Module LMTDModule
    ''' <summary>
    ''' A side whose temperature falls from T1 to T2 is hot. For example, shell 150 to 90 with tube
    ''' 30 to 60 makes Shell Side hot. If one side is unchanged, the other side's direction decides.
    ''' Otherwise both outputs become "-".
    ''' </summary>
    Public Function Detect_Hot_Cold_Sides(ByVal Shell_T1 As Double, ByVal _
            Shell_T2 As Double, ByVal Tube_T1 As Double, ByVal Tube_T2 As Double, ByRef _
            HotSide As String, ByRef ColdSide As String)
        Dim DetectHotColdSides As Object = Nothing
        If (Shell_T1 > Shell_T2) And (Tube_T1 < Tube_T2) Then
            HotSide = "Shell Side"
            ColdSide = "Tube Side"
        ElseIf (Shell_T1 < Shell_T2) And (Tube_T1 > Tube_T2) Then
            HotSide = "Tube Side"
            ColdSide = "Shell Side"
        ElseIf (Shell_T1 = Shell_T2) And (Tube_T1 < Tube_T2) Then
            HotSide = "Shell Side"
            ColdSide = "Tube Side"
        ElseIf (Shell_T1 = Shell_T2) And (Tube_T1 > Tube_T2) Then
            HotSide = "Tube Side"
            ColdSide = "Shell Side"
        ElseIf (Tube_T1 = Tube_T2) And (Shell_T1 < Shell_T2) Then
            HotSide = "Tube Side"
            ColdSide = "Shell Side"
        ElseIf (Tube_T1 = Tube_T2) And (Shell_T1 > Shell_T2) Then
            HotSide = "Shell Side"
            ColdSide = "Tube Side"
        Else
            HotSide = "-"
            ColdSide = "-"
        End If
        ' Callers read the outcome from HotSide and ColdSide.
        Return DetectHotColdSides
    End Function
End Module
