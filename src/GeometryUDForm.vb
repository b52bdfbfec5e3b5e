' Keeps a user library of tube geometry records, each a plain-text .geo file in the UserDB\Geo
' folder under the startup path. Load, Add and Delete each rebuild ListBox2 from the file names in
' that folder. Selecting an entry reads its file back into the text boxes and unit radio buttons,
' so the twelve lines Add writes and the order the selection handler reads them must stay in step.
' The unit radio buttons set the shared SIUnits and USUnits flags and relabel the units. Two check
' boxes fill inside diameter and pitch from the outer diameter.
Imports FSerializor.FormSerialisor
Imports System.IO
Imports System.Data.SqlClient

Public Class GeometryUDForm

    Private Sub GeometryUDForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Ensure that in-house software databases window appears inside the application main window
            Me.MdiParent = SoftwareMainForm
            Me.ListBox2.Items.Clear()
            ' If the folder is missing, GetFiles throws, and the Catch below reports it as a
            ' message box instead of listing files.
            Dim userdatabase As New DirectoryInfo(Application.StartupPath & "\UserDB\Geo\")
            Dim dbFILES As FileInfo
            Dim udFILES() As FileInfo
            udFILES = userdatabase.GetFiles("*.geo")
            For Each dbFILES In udFILES
                Me.ListBox2.Items.Add(dbFILES.Name)
            Next
            ' Setting Checked raises the button's CheckedChanged handler only if the value
            ' actually changes, and that handler is what fills the unit labels.
            If SIUnits = True Then SIRadioButton2.Checked = True
            If USUnits = True Then USRadioButton1.Checked = True
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' A record that cannot be written is reported, and its ID is kept.
        On Error GoTo SaveError
        ' In VB, comparing a String to Nothing with = treats Nothing as "", so both tests reject
        ' an empty ID; the ID becomes the file name.
        If IDtxtFields.Text = Nothing Or IDtxtFields.Text = "" Then
            MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        Else
            Dim geofilepath As String
            geofilepath = Application.StartupPath & "\UserDB\Geo\"
            Dim ext As String = ".geo"
            ' For example, ID "T1" gives StartupPath\UserDB\Geo\T1.geo.
            Dim dbFILENAME As String = geofilepath + IDtxtFields.Text + ext
            If File.Exists(dbFILENAME) Then
                If MsgBox("This File identifier exist, do you want to overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Duplicate ID") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            ' CreateText truncates an existing file, so a confirmed overwrite replaces the whole
            ' record rather than appending.
            Dim objWriter As IO.StreamWriter = IO.File.CreateText(dbFILENAME)
            objWriter.WriteLine(IDtxtFields.Text)
            ' Booleans are written as the text "True" or "False", which is exactly what the
            ' selection handler compares against when reading back.
            objWriter.WriteLine(SIRadioButton2.Checked)
            objWriter.WriteLine(USRadioButton1.Checked)
            objWriter.WriteLine(ODTextBox.Text)
            objWriter.WriteLine(ThicknessTextBox.Text)
            objWriter.WriteLine(IDTextBox.Text)
            objWriter.WriteLine(PitchTextBox.Text)
            objWriter.WriteLine(DHTextBox.Text)
            objWriter.WriteLine(DKTextBox.Text)
            objWriter.WriteLine(InsideDOuterCylTextBox.Text)
            objWriter.WriteLine(SpiralTotalTubeLengthTextBox.Text)
            objWriter.WriteLine(NumberofTurnsTextBox.Text)
            objWriter.Close()

            ' Relist the folder so a new ID shows up at once; an overwritten ID still appears only
            ' once because the list comes from file names.
            Me.ListBox2.Items.Clear()
            Dim userdatabase As New DirectoryInfo(Application.StartupPath & "\UserDB\Geo\")
            Dim dbFILES As FileInfo
            Dim udFILES() As FileInfo
            udFILES = userdatabase.GetFiles("*.geo")
            For Each dbFILES In udFILES
                Me.ListBox2.Items.Add(dbFILES.Name)
            Next
            ' Only the ID is cleared, so the same dimensions can be saved again under a new ID.
            IDtxtFields.Clear()
        End If
        Exit Sub
SaveError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Try
            ' SelectedIndex is -1 when nothing is selected.
            If Me.ListBox2.SelectedIndex = -1 Then
                MsgBox("Please select a Tube ID to delete", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            Else
                Dim selectedFile As String = Me.ListBox2.SelectedItem
                If MsgBox("Are you sure you want to delete the selected ID?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' List items are FileInfo.Name values, extension included, so the item text
                    ' joins straight onto the folder path.
                    IO.File.Delete(Application.StartupPath & "\UserDB\Geo\" & selectedFile)
                    Me.ListBox2.Items.Clear()
                    Dim userdatabase As New DirectoryInfo(Application.StartupPath & "\UserDB\Geo\")
                    Dim dbFILES As FileInfo
                    Dim udFILES() As FileInfo
                    udFILES = userdatabase.GetFiles("*.geo")
                    For Each dbFILES In udFILES
                        Me.ListBox2.Items.Add(dbFILES.Name)
                    Next
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        On Error Resume Next
        ' The unit radio buttons and the two calculate check boxes keep their state; only the
        ' typed values are cleared.
        IDtxtFields.Clear()
        ODTextBox.Clear()
        ThicknessTextBox.Clear()
        IDTextBox.Clear()
        PitchTextBox.Clear()
        DHTextBox.Clear()
        DKTextBox.Clear()
        InsideDOuterCylTextBox.Clear()
        SpiralTotalTubeLengthTextBox.Clear()
        NumberofTurnsTextBox.Clear()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub SIRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadioButton2.CheckedChanged
        Try
            ' The flags are set before MyUnits runs, and the labels are read only after it, so
            ' this order must be kept.
            SIUnits = True
            USUnits = False
            MyUnits()

            'Remaining labels
            ODUnitLabel.Text = ODUnit
            ThicknessUnitLabel.Text = ThicknessUnit
            IDUnitLabel.Text = IDUnit
            PitchUnitLabel.Text = PitchUnit
            HelixDiameterUnitLabel.Text = DHUnit
            CoreTubeDiameterUnitLabel.Text = DKUnit
            ' The inner cylinder diameter shares the ID unit, and the spiral length uses the
            ' general length unit.
            InsideDOuterCylLabel.Text = IDUnit
            SpiralTotalTubeLenghtLabel.Text = LengthUnit

        Catch ex As Exception
        End Try
    End Sub

    Private Sub USRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton1.CheckedChanged
        ' Same steps as the SI handler, with the flags reversed and no error trap.
        SIUnits = False
        USUnits = True
        MyUnits()

        'Remaining labels
        ODUnitLabel.Text = ODUnit
        ThicknessUnitLabel.Text = ThicknessUnit
        IDUnitLabel.Text = IDUnit
        PitchUnitLabel.Text = PitchUnit
        HelixDiameterUnitLabel.Text = DHUnit
        CoreTubeDiameterUnitLabel.Text = DKUnit
        InsideDOuterCylLabel.Text = IDUnit
        SpiralTotalTubeLenghtLabel.Text = LengthUnit
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        On Error Resume Next
        With ListBox2
            ' Clearing the selection first means a search with no match leaves nothing selected.
            .SelectedIndex = -1
            If TextBox1.Text <> "" Then
                Dim s As String
                For Each s In .Items
                    ' The user types the ID without the extension, and the match ignores case; for
                    ' example "t1" matches "T1.geo". Setting SelectedItem raises
                    ' SelectedIndexChanged, which loads that record.
                    If s.ToLower = TextBox1.Text.ToLower & ".geo" Then
                        .SelectedItem = s
                        Exit For
                    End If
                Next
            End If
        End With
    End Sub

    Private Sub LoadModeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadModeButton.Click
        On Error Resume Next
        ' The button only shows a message; nothing is loaded.
        MsgBox("This feature is disablled in DEMO MODE", MsgBoxStyle.Information, "DEMO VERSION LIMITATION")
    End Sub

    Private Sub CalculateTIDCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateTIDCheckBox.CheckedChanged
        On Error Resume Next
        If CalculateTIDCheckBox.Checked = True Then
            ' While checked, the ID box is read-only and filled by the formula below; unchecking
            ' gives it back empty for manual entry.
            Me.IDTextBox.Enabled = False
            Me.IDUnitLabel.Enabled = False
            ' Both values must be numeric, otherwise the disabled box keeps whatever it held. For
            ' example, OD 25 and thickness 2 give ID 25 - 2×2 = 21. The value is worked out only
            ' when the box is ticked, not when OD or thickness change later.
            If IsNumeric(ThicknessTextBox.Text) And IsNumeric(ODTextBox.Text) Then
                T_thickness = ThicknessTextBox.Text
                T_Do = ODTextBox.Text
                T_Di = T_Do - 2 * T_thickness
                Me.IDTextBox.Text = FormatMyNumber(T_Di, N_decimal)
            End If

        Else
            Me.IDTextBox.Enabled = True
            Me.IDUnitLabel.Enabled = True
            Me.IDTextBox.Clear()
        End If
    End Sub

    Private Sub TubeSpiralPitchCalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeSpiralPitchCalculateCheckBox.CheckedChanged
        On Error Resume Next
        If TubeSpiralPitchCalculateCheckBox.Checked = True Then
            Me.PitchTextBox.Enabled = False
            Me.PitchUnitLabel.Enabled = False
            Dim Dtube, Pt As Double
            If Not IsNumeric(ODTextBox.Text) Then Exit Sub
            Dtube = ODTextBox.Text
            ' Pitch is taken as 1.5 times the tube outer diameter; for example OD 20 gives pitch
            ' 30. A non-numeric OD leaves the box disabled and unchanged.
            Pt = 1.5 * Dtube
            Me.PitchTextBox.Text = FormatMyNumber(Pt, N_decimal)
        Else
            Me.PitchTextBox.Enabled = True
            Me.PitchUnitLabel.Enabled = True
            Me.PitchTextBox.Clear()
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Errors are resumed, so a missing or short file leaves fields partly filled instead of
        ' raising.
        On Error Resume Next
        'Load user database from file .geo which stores data in plain text (implementation of user database)
        Dim reader As StreamReader
        Dim startupPath As String = Application.StartupPath
        Dim dbFILE As String = Me.ListBox2.SelectedItem
        reader = IO.File.OpenText(startupPath & "\UserDB\Geo\" & dbFILE)
        ' Peek returns -1 for an empty file, so nothing is loaded. Otherwise Exit While means the
        ' body runs once and reads a single record.
        While reader.Peek <> -1

            Me.IDtxtFields.Text = reader.ReadLine
            Dim SIFlag As String
            SIFlag = reader.ReadLine
            ' Only a "True" line moves the radio buttons. If both flag lines read "False", the
            ' current units stay.
            If SIFlag = "True" Then
                SIRadioButton2.Checked = True
                USRadioButton1.Checked = False
            End If
            'US Units
            Dim USFlag As String
            USFlag = reader.ReadLine
            If USFlag = "True" Then
                SIRadioButton2.Checked = False
                USRadioButton1.Checked = True
            End If

            ' Past the end of the file, ReadLine returns Nothing, which sets a text box to empty.
            ' A shorter file therefore blanks the trailing fields.
            Me.ODTextBox.Text = reader.ReadLine
            Me.ThicknessTextBox.Text = reader.ReadLine
            Me.IDTextBox.Text = reader.ReadLine
            Me.PitchTextBox.Text = reader.ReadLine
            Me.DHTextBox.Text = reader.ReadLine
            Me.DKTextBox.Text = reader.ReadLine
            Me.InsideDOuterCylTextBox.Text = reader.ReadLine
            Me.SpiralTotalTubeLengthTextBox.Text = reader.ReadLine
            Me.NumberofTurnsTextBox.Text = reader.ReadLine
            Exit While
        End While
        ' Closing releases the file, so Add can overwrite it and Delete can remove it afterwards.
        reader.Close()
    End Sub

End Class
