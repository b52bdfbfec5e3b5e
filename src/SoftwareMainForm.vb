' The form is the main window of the application, and nearly every button, menu item and tool
' strip item on it is wired by Handles clauses to a handler that opens, shows or brings forward
' another form through its default instance. Several controls often share one handler, so a
' toolbar button and its menu entry behave the same. Saving goes either through SaveForm or
' directly through FormSerialisor.Serialise, which writes InputForm to a .hchex file built from
' the AutoSave, AutoSaveLocation and AutoSaveFileName values. The database button reads
' settings.dat to find a folder to open, and falls back to SettingsForm when that fails. Most
' handlers suppress errors with Try blocks or On Error Resume Next, so a failure usually leaves
' the window unchanged.
Imports System.ComponentModel
Imports System.IO
Imports FSerializor

Public Class SoftwareMainForm

    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Case creation is handed entirely to NewCase.CreateNewCase, and any exception it raises is
    ''' caught and dropped without a message.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click
        Try
            NewCase.CreateNewCase()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click, ExitButton.Click
        ' If the user answers No, nothing else runs. Application.Exit closes every open form,
        ' which in turn raises this form's Closing event.
        On Error Resume Next
        If MsgBox("Are you sure you want to exit this software?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit Software") = vbYes Then
            System.Windows.Forms.Application.Exit()
        End If
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CascadeToolStripMenuItem.Click
        ' LayoutMdi arranges only the MDI child windows of this form, not separate top-level forms
        ' such as the tool dialogs.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
        ' Default form instances are recreated on access after they have been disposed, so Main
        ' comes back visible even if the loop above closed it as a child.
        Main.Visible = True
    End Sub

    Private Sub SoftwareMainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Main is shown and brought forward before the title is built, so it still appears if
            ' building the version text later throws into the empty Catch.
            Main.Visible = True
            Main.BringToFront()
            Dim ver As String = "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

            Me.Text = "Helical Coil Exchanger Design (HCHex - " & ver & ") - Demo version"
            ToolStripStatusLabel.Text = "HCHex " & ver
            ToolStripStatusLabel1.Text = My.Application.Info.Copyright
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SettingsButton_Click(sender As Object, e As EventArgs) Handles SettingsButton.Click, OptionsToolStripMenuItem.Click, LocationSettingsToolStripMenuItem.Click
        ' Both branches end in BringToFront, and Visible is only set when the form is hidden.
        ' Three different menu entries share this handler.
        If SettingsForm.Visible = True Then
            SettingsForm.BringToFront()
        Else
            SettingsForm.Visible = True
            SettingsForm.BringToFront()
        End If
    End Sub
    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles LoadButton.Click, OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Try
            ' LoadForm is only made visible here and is not brought to the front, unlike most
            ' other tool forms.
            LoadForm.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click, SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        Try
            SaveForm.Visible = True
            ' Only the file name is cleared, so the folder typed during the previous save is kept.
            SaveForm.filenameTextBox.Clear()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AutoSaveButton_Click(sender As Object, e As EventArgs) Handles AutoSaveButton.Click
        ' A file that cannot be written is reported instead of announced as saved.
        On Error GoTo SaveError
        ' A direct save happens only when AutoSave is True and AutoSaveLocation is set. When
        ' AutoSave is True but the location is Nothing, the click does nothing at all.
        If AutoSave = True Then
            If AutoSaveLocation IsNot Nothing Then
                If MsgBox("Are you sure you want to save changes?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save") = vbYes Then
                    ' The target path is the location, a backslash, the name and the extension:
                    ' location C:\Cases with name Coil1 writes C:\Cases\Coil1.hchex, overwriting
                    ' whatever file is already there.
                    FormSerialisor.Serialise(InputForm, AutoSaveLocation & "\" & AutoSaveFileName & ".hchex")
                    MsgBox(AutoSaveFileName & ".hchex has been saved", MsgBoxStyle.Information, "Save")
                End If
            End If
        Else
            ' Inserting at index 0 keeps the newest log entry at the top of LogListBox.
            LogListBox.Items.Insert(0, "AUTO SAVE ACTION - File has not been saved before - opening save dialog...")

            SaveForm.Visible = True
            SaveForm.BringToFront()
            ' Unlike SaveButton_Click, both the path and the name are blanked here, so the user
            ' must choose a full new destination.
            SaveForm.PathTextBox.Text = ""
            SaveForm.filenameTextBox.Text = ""
        End If
        ' Exit Sub keeps a successful run from falling through into the SaveError label.
        Exit Sub
SaveError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Save")
    End Sub

    Private Sub SoftwareMainForm_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        ' Under Mono, Application.Exit raises this event again, which would recurse without end.
        RemoveHandler MyBase.Closing, AddressOf SoftwareMainForm_Closing
        ' Because the handler is detached just above, the Closing event that Application.Exit
        ' raises again does not re-enter this method.
        Application.Exit()
    End Sub

    Private Sub AboutButton_Click(sender As Object, e As EventArgs) Handles AboutButton.Click, AboutToolStripMenuItem.Click
        On Error Resume Next
        ' Each tool-form handler below follows the same rule: bring the form forward if it is
        ' already visible, otherwise make it visible. On Error Resume Next hides any failure in
        ' showing the form.
        If About.Visible Then
            About.BringToFront()
        Else
            About.Visible = True
        End If
    End Sub

    Private Sub UnitsButton_Click(sender As Object, e As EventArgs) Handles UnitsButton.Click, SetToolStripMenuItem.Click
        On Error Resume Next
        If UnitsofMeasurement.Visible Then
            UnitsofMeasurement.BringToFront()
        Else
            UnitsofMeasurement.Visible = True
        End If
    End Sub

    Private Sub UserCorrelationsButton_Click(sender As Object, e As EventArgs) Handles UserCorrelationsButton.Click
        On Error Resume Next
        If AddCorrelationForm.Visible Then
            AddCorrelationForm.BringToFront()
        Else
            AddCorrelationForm.Visible = True
        End If
    End Sub

    Private Sub UnitConverterButton_Click(sender As Object, e As EventArgs) Handles UnitConverterButton.Click, UnitsConverterToolStripMenuItem.Click
        On Error Resume Next
        If UnitConverter.Visible Then
            UnitConverter.BringToFront()
        Else
            UnitConverter.Visible = True
        End If
    End Sub

    Private Sub Xml_importButton_Click(sender As Object, e As EventArgs) Handles xml_importButton.Click, ImportPropertiesToolStripMenuItem.Click
        On Error Resume Next
        If xml_importer.Visible Then
            xml_importer.BringToFront()
        Else
            xml_importer.Visible = True
        End If
    End Sub

    Private Sub FluidsUserDBButton_Click(sender As Object, e As EventArgs) Handles FluidsUserDBButton.Click, FluidsToolStripMenuItem.Click
        On Error Resume Next
        If FluidsDBForm.Visible Then
            FluidsDBForm.BringToFront()
        Else
            FluidsDBForm.Visible = True
        End If
    End Sub

    Private Sub PhysDBButton_Click(sender As Object, e As EventArgs) Handles PhysDBButton.Click, LoadEToolStripMenuItem.Click
        Try
            ' When settings.dat is missing, the click does nothing: no message is shown and
            ' SettingsForm is not opened.
            If File.Exists(Application.StartupPath & "\" & "settings.dat") Then
                Dim objReader As StreamReader
                Dim directory As String

                ' If the file is empty, the loop never runs and directory stays Nothing, so
                ' Process.Start fails and control passes to the Catch block.
                directory = Nothing
                objReader = File.OpenText(Application.StartupPath & "\settings.dat")

                ' Each pass reads the six lines SettingsForm writes (SI, US, DegreesC, path, 32-bit,
                ' 64-bit), so directory ends up as the path line of the last block.
                Do While objReader.Peek <> -1
                    objReader.ReadLine()
                    objReader.ReadLine()
                    objReader.ReadLine()
                    directory = objReader.ReadLine()
                    objReader.ReadLine()
                    objReader.ReadLine()
                Loop
                objReader.Close()
                ' The saved path is passed to the shell, which opens that folder; an invalid or
                ' missing path throws into the Catch below.
                Process.Start(directory)
            End If

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Database Location Error")
            ' SettingsForm is opened after the error so the user can correct the stored database
            ' location.
            SettingsForm.Visible = True
            SettingsForm.BringToFront()
        End Try
    End Sub

    Private Sub SoftwareDbButton_Click(sender As Object, e As EventArgs) Handles SoftwareDbButton.Click, GeometryToolStripMenuItem.Click
        On Error Resume Next
        If GeometryUDForm.Visible Then
            GeometryUDForm.BringToFront()
        Else
            GeometryUDForm.Visible = True
        End If
    End Sub

    Private Sub ThermalConductivityButton_Click(sender As Object, e As EventArgs) Handles ThermalConductivityButton.Click, MaterialThermalConductivitiesToolStripMenuItem.Click
        On Error Resume Next
        If ThermalCondutivitiesDBForm.Visible Then
            ThermalCondutivitiesDBForm.BringToFront()
        Else
            ThermalCondutivitiesDBForm.Visible = True
        End If
    End Sub

    Private Sub TopToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TopToolbarToolStripMenuItem.Click
        On Error Resume Next
        ' This handler and the three after it make a layout area's visibility match the Checked
        ' state of its View menu item at the time of the click.
        ToolStrip.Visible = TopToolbarToolStripMenuItem.Checked
    End Sub

    Private Sub ErrorLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErrorLogToolStripMenuItem.Click
        On Error Resume Next
        SplitContainer1.Visible = ErrorLogToolStripMenuItem.Checked
    End Sub

    Private Sub RightToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RightToolbarToolStripMenuItem.Click
        On Error Resume Next
        Panel2.Visible = RightToolbarToolStripMenuItem.Checked
    End Sub

    Private Sub LeftToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LeftToolbarToolStripMenuItem.Click
        On Error Resume Next
        Panel1.Visible = LeftToolbarToolStripMenuItem.Checked
    End Sub

    Private Sub FoulingButton_Click(sender As Object, e As EventArgs) Handles FoulingButton.Click, FoulingFactorsToolStripMenuItem.Click
        On Error Resume Next
        ' The answer is stored as an Integer and compared with MsgBoxResult.Yes, so No and Cancel
        ' both close the prompt without doing anything.
        Dim result As Integer = MsgBox("The Fouling factors database isn't incuded with this Demo" & vbNewLine & "Do you want to see a demonstration video on YouTube?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Demo version limitations")
        If result = MsgBoxResult.Yes Then
            Process.Start("https://youtu.be/HMLe6XZds5g")
        End If
    End Sub

    Private Sub Help1Button_Click(sender As Object, e As EventArgs) Handles Help1Button.Click, HelpToolStripButton.Click, IndexToolStripMenuItem.Click
        On Error Resume Next
        ' The help PDF must sit in the application's startup folder. It is opened with the
        ' system's default handler for PDF files.
        If File.Exists(Application.StartupPath & "\" & "hchexhelp.pdf") Then
            Process.Start(Application.StartupPath & "\" & "hchexhelp.pdf")
        Else
            MsgBox("Failed to open the help file - File doesn't exist!", MsgBoxStyle.Critical, "Error")
        End If
    End Sub

    Private Sub ClearLogToolStripButton_Click(sender As Object, e As EventArgs) Handles ClearLogToolStripButton.Click
        On Error Resume Next
        LogListBox.Items.Clear()
    End Sub

    Private Sub GarreTorComToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GarreTorComToolStripMenuItem.Click
        On Error Resume Next
        ' This handler and the two after it hand a fixed web address to the shell to open in the
        ' default browser. Any error is ignored.
        Process.Start("http://www.coil-store.example/buy-now/")
    End Sub

    Private Sub GarreTorNetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GarreTorNetToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("http://www.coil-store-net.example/buy-now/")
    End Sub

    Private Sub HeatExchangersSoftwarecomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HeatExchangersSoftwarecomToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("https://www.hex-design-store.example/buy-now/")
    End Sub

    Private Sub CheckVersionHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckVersionHistoryToolStripMenuItem.Click
        On Error Resume Next
        ' Both branches end with the form in front; Visible is only set when the form is currently
        ' hidden.
        If CheckForUpdateForm.Visible = False Then
            CheckForUpdateForm.Visible = True
            CheckForUpdateForm.BringToFront()
        Else
            CheckForUpdateForm.BringToFront()
        End If
    End Sub
End Class
