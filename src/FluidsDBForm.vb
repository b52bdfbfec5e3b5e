' Manages a folder of plain-text fluid records under the application's UserDB\Fluids folder, one
' *.fluid file per record. The list shows the file names; saving writes the form's fields one per
' line in a fixed order, and selecting a list item reads them back in that same order, so the
' writer and the reader must change together. Choosing SI or US sets the shared SIUnits/USUnits
' flags, calls MyUnits, and then copies unit strings from MyUnitsModule into the labels and the
' temperature-unit list. Save, delete and search each act on the file list, and selecting an item
' loads that record into the form.
Imports System.IO

Public Class FluidsDBForm
    ''' <summary>
    ''' Fills the file list first and then checks the radio button matching the shared unit flags.
    ''' Checking a button runs its CheckedChanged handler, which fills the unit labels and the
    ''' temperature list.
    ''' </summary>
    Private Sub FluidsDBForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MdiParent = SoftwareMainForm

            ListBox2.Items.Clear()
            Dim dir As New DirectoryInfo(Application.StartupPath & "\UserDB\Fluids\")
            Dim file As FileInfo
            ' The list shows every *.fluid file in the folder. If the folder is missing, the
            ' exception also skips the unit selection below and is shown.
            Dim Files As FileInfo() = dir.GetFiles("*.fluid")
            For Each file In Files
                ListBox2.Items.Add(file.Name)
            Next
            ' If both flags were true, the US button is checked last. If neither is true, neither
            ' button is checked here.
            If SIUnits = True Then SIRadioButton2.Checked = True
            If USUnits = True Then USRadioButton1.Checked = True
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' MyUnits runs after the flags are set and before any label reads MyUnitsModule, so unit
    ''' strings derived from the flags are ready before they are copied. Errors are swallowed, so a
    ''' failure leaves the labels partly updated.
    ''' </summary>
    Private Sub SIRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadioButton2.CheckedChanged
        Try
            SIUnits = True
            USUnits = False
            MyUnits()

            ' SI offers 'C and 'K, while US offers only 'F. The default unit is picked once its item
            ' is in the drop-down list, which takes no other text.
            TemperatureComboBox.Items.Clear()


            TemperatureComboBox.Items.Add("'C")
            TemperatureComboBox.Items.Add("'K")
            TemperatureComboBox.Text = "'C"

            SpecificHeatUnitLabel.Text = MyUnitsModule.CpUnit
            ViscocityUnitLabel.Text = MyUnitsModule.ViscosityUnit
            DensityUnitLabel.Text = MyUnitsModule.DensityUnit
            FoulingFactorUnitLabel.Text = MyUnitsModule.FoulingFactorUnit
            ThermalConductivityUnitLabel.Text = MyUnitsModule.ThermalConductivityUnit
            ' Wall viscosity takes the same unit string as bulk viscosity.
            ViscocityWallUnitLabel.Text = MyUnitsModule.ViscosityUnit

            massflowrateunitLabel.Text = MyUnitsModule.MassFlowUnit
            LatentHtUnitLabel.Text = MyUnitsModule.EnthalpyUnit

        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    ''' <summary>
    ''' US counterpart of the SI handler. It offers only 'F, so a US record's temperature unit can
    ''' only be 'F.
    ''' </summary>
    Private Sub USRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USRadioButton1.CheckedChanged
        Try
            SIUnits = False
            USUnits = True
            MyUnits()

            TemperatureComboBox.Items.Clear()


            TemperatureComboBox.Items.Add("'F")
            TemperatureComboBox.Text = "'F"

            SpecificHeatUnitLabel.Text = MyUnitsModule.CpUnit
            ViscocityUnitLabel.Text = MyUnitsModule.ViscosityUnit
            DensityUnitLabel.Text = MyUnitsModule.DensityUnit
            FoulingFactorUnitLabel.Text = MyUnitsModule.FoulingFactorUnit
            ThermalConductivityUnitLabel.Text = MyUnitsModule.ThermalConductivityUnit
            ViscocityWallUnitLabel.Text = MyUnitsModule.ViscosityUnit

            massflowrateunitLabel.Text = MyUnitsModule.MassFlowUnit
            LatentHtUnitLabel.Text = MyUnitsModule.EnthalpyUnit

        Catch ex As Exception
            'Do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Saves the form as a file named after the ID text. For example, ID "Water" gives
    ''' ...\UserDB\Fluids\Water.fluid. The file holds 16 lines: the ID, the SI and US flags,
    ''' thirteen field texts, and the temperature unit.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' A record that cannot be written is reported, and its ID is kept.
        On Error GoTo SaveError
        Dim writer As StreamWriter
        Dim path As String
        Dim path_begin As String = (Application.StartupPath & "\UserDB\Fluids\")
        Dim path_end As String = Nothing

        path_end = ".fluid"
        ' The path is built before the empty-ID check, but the check returns before the path is
        ' used.
        path = path_begin & IDtxtFields.Text & path_end

        If IDtxtFields.Text = Nothing Or IDtxtFields.Text = "" Then
            MsgBox("Please enter a file name under ID", MsgBoxStyle.Critical, "Error")
            Return
        Else

            If System.IO.File.Exists(path) Then
                ' Only an explicit Yes falls through to the write. Any other answer returns and
                ' leaves the existing file untouched.
                If MsgBox("This File identifier exist, do you want to overwrite it?", _
                          MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Duplicate ID") _
                          = MsgBoxResult.Yes Then
                Else
                    Return
                End If
            End If

            ' CreateText replaces the content of an existing file, which is the overwrite the
            ' prompt asked about.
            writer = System.IO.File.CreateText(path)

            writer.WriteLine(IDtxtFields.Text)
            ' Booleans are written as "True" or "False", matching the "True" comparison made when
            ' a record is loaded.
            writer.WriteLine(SIRadioButton2.Checked)
            writer.WriteLine(USRadioButton1.Checked)

            writer.WriteLine(InletTemptxtFields.Text)
            writer.WriteLine(SpecificHeattxtFields.Text)
            writer.WriteLine(ViscocitytxtFields.Text)
            writer.WriteLine(DensitytxtFields.Text)
            writer.WriteLine(FoulingFactortxtFields.Text)
            writer.WriteLine(NametxtFields.Text)
            writer.WriteLine(OutletTemptxtFields.Text)
            writer.WriteLine(ThermalConductivitytxtFields.Text)
            writer.WriteLine(ViscocityWalltxtFields.Text)
            writer.WriteLine(PrandtlNotxtFields.Text)

            writer.WriteLine(MassFlowRateTextBox.Text)
            writer.WriteLine(LatentHtTextBox.Text)

            ' The unit is written last so the loader can apply it after the radio buttons have
            ' rebuilt the temperature list.
            writer.WriteLine(TemperatureComboBox.Text)

            writer.Close()


            'refresh ListBox2
            ListBox2.Items.Clear()
            ' The list is rebuilt from disk so a new file name appears.
            Dim dir As New DirectoryInfo(Application.StartupPath & "\UserDB\Fluids\")
            Dim file As FileInfo
            Dim Files As FileInfo() = dir.GetFiles("*.fluid")
            For Each file In Files
                ListBox2.Items.Add(file.Name)
            Next

            IDtxtFields.Clear()
        End If
        Exit Sub
SaveError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    ''' <summary>
    ''' List items are full file names with the extension, such as "Water.fluid", so an item is
    ''' joined straight to the folder path. Any exception, such as a failed delete, is ignored
    ''' without a message.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Try
            If ListBox2.SelectedIndex = -1 Then
                MsgBox("Please select a Tube ID to delete", MsgBoxStyle.Critical, "Error")
                Return
            Else
                Dim strSelectedRecord As String
                strSelectedRecord = ListBox2.SelectedItem

                If MsgBox("Are you sure you want to delete the selected ID?", _
                         MsgBoxStyle.Question + MsgBoxStyle.YesNo) _
                         = MsgBoxResult.Yes Then
                    System.IO.File.Delete((Application.StartupPath & "\UserDB\Fluids\" & strSelectedRecord))

                    'refresh ListBox2
                    ListBox2.Items.Clear()
                    ' The list is rebuilt so the deleted name disappears.
                    Dim dir As New DirectoryInfo(Application.StartupPath & "\UserDB\Fluids\")
                    Dim file As FileInfo
                    Dim Files As FileInfo() = dir.GetFiles("*.fluid")
                    For Each file In Files
                        ListBox2.Items.Add(file.Name)
                    Next
                Else
                    Return
                End If
            End If
        Catch ex As Exception
            ' do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the text fields. The unit buttons and the temperature unit keep their current
    ''' values.
    ''' </summary>
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        On Error Resume Next
        IDtxtFields.Clear()
        InletTemptxtFields.Clear()
        SpecificHeattxtFields.Clear()
        ViscocitytxtFields.Clear()
        DensitytxtFields.Clear()
        FoulingFactortxtFields.Clear()
        NametxtFields.Clear()
        OutletTemptxtFields.Clear()
        ThermalConductivitytxtFields.Clear()
        ViscocityWalltxtFields.Clear()
        PrandtlNotxtFields.Clear()
        MassFlowRateTextBox.Clear()
        LatentHtTextBox.Clear()

    End Sub


    ''' <summary>
    ''' Finds the list item whose name equals the typed ID plus ".fluid", ignoring case. For
    ''' example, "water" selects "Water.fluid". Selecting it runs the selection handler, which loads
    ''' the record.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        On Error Resume Next
        'deselect any file in listbox2
        With ListBox2
            ' Clearing the selection first means a search with no match leaves nothing selected.
            .SelectedIndex = -1

            If TextBox1.Text <> "" Then
                'start searching
                Dim strItem As String
                For Each strItem In .Items
                    If strItem.ToLower = TextBox1.Text.ToLower & ".fluid" Then
                        .SelectedItem = strItem
                        Exit Sub
                    End If
                Next
            Else
                ' Do nothing
            End If


        End With
    End Sub

    ''' <summary>
    ''' Loads the selected file by reading lines in the exact order the save handler writes them.
    ''' Exit While limits the loop to one pass, and the Peek test skips the body for an empty file.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        On Error Resume Next
        Dim reader As StreamReader
        Dim path_begin As String = Application.StartupPath
        Dim path_middle As String = ListBox2.SelectedItem
        reader = File.OpenText(path_begin + "\UserDB\Fluids\" + path_middle)


        Dim SIFlag As String
        Dim USFlag As String

        While (reader.Peek <> -1)

            IDtxtFields.Text = reader.ReadLine
            SIFlag = reader.ReadLine
            ' Only a "True" line changes the buttons. Checking a button runs its CheckedChanged
            ' handler, which resets the unit labels and the temperature list.
            If SIFlag = "True" Then : SIRadioButton2.Checked = True
                USRadioButton1.Checked = False
            End If
            USFlag = reader.ReadLine
            If USFlag = "True" Then : SIRadioButton2.Checked = False
                USRadioButton1.Checked = True
            End If
            InletTemptxtFields.Text = reader.ReadLine
            SpecificHeattxtFields.Text = reader.ReadLine
            ViscocitytxtFields.Text = reader.ReadLine
            DensitytxtFields.Text = reader.ReadLine
            FoulingFactortxtFields.Text = reader.ReadLine
            NametxtFields.Text = reader.ReadLine
            OutletTemptxtFields.Text = reader.ReadLine
            ThermalConductivitytxtFields.Text = reader.ReadLine
            ViscocityWalltxtFields.Text = reader.ReadLine
            PrandtlNotxtFields.Text = reader.ReadLine
            MassFlowRateTextBox.Text = reader.ReadLine
            LatentHtTextBox.Text = reader.ReadLine
            ' The stored unit is applied after the flag lines have rebuilt the temperature list.
            ' This way a saved 'K or 'F can match an item in the new list.
            TemperatureComboBox.Text = reader.ReadLine
            Exit While
        End While

        reader.Close()

    End Sub

    ''' <summary>
    ''' Only shows a message. No record is loaded.
    ''' </summary>
    Private Sub LoadModeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadModeButton.Click
        On Error Resume Next
        MsgBox("This feature is disablled in DEMO MODE", MsgBoxStyle.Information, "DEMO VERSION LIMITATION")
    End Sub
End Class
