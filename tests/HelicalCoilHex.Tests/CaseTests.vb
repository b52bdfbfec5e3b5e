''' <summary>
''' Drives the main window's case, settings, saved-case and window-menu commands and checks the
''' program's shared state after each. The tests change shared static values such as
''' HelicalCoilHex.SIUnits, HelicalCoilHex.Q and the log list, and the Program collection keeps
''' xUnit from running them in parallel with other tests of that collection. OpenWindows gives the
''' names of the open forms, leaving out any form named MessageBoxForm, so window checks see only
''' the program's own forms. Files written in the application folder are deleted in Finally blocks
''' so later tests do not start from them.
''' </summary>
<Collection("Program")>
Public Class CaseTests

    Private Shared Function OpenWindows() As String()
        Return Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name).Where(Function(n) n <> "MessageBoxForm").ToArray()
    End Function

    <Fact>
    Public Sub NewCaseClearsTheCaseAndClosesItsWindowsOnlyWhenConfirmed()
        Ui.Run(Sub()
                   ' The About window is opened first so the New command has a child window to
                   ' close.
                   Ui.Click(Forms.SoftwareMainForm.AboutButton)
                   HelicalCoilHex.Q = 5
                   HelicalCoilHex.AutoSave = True
                   Forms.SoftwareMainForm.LogListBox.Items.Add("a message")
                   ' With No queued as the reply, the first New must change nothing: About stays
                   ' open and Q keeps 5.
                   Replies.Enqueue(DialogResult.No)
                   Forms.SoftwareMainForm.NewToolStripButton.PerformClick()
                   Assert.Contains("About", OpenWindows())
                   Assert.Equal(5.0, HelicalCoilHex.Q)

                   ' With no reply queued this time the command goes ahead, leaving only
                   ' SoftwareMainForm and Main open and resetting Q, AutoSave and the log.
                   Forms.SoftwareMainForm.NewToolStripButton.PerformClick()
                   Assert.Equal({"SoftwareMainForm", "Main"}, OpenWindows())
                   Assert.Equal(0.0, HelicalCoilHex.Q)
                   Assert.False(HelicalCoilHex.AutoSave)
                   Assert.Empty(Forms.SoftwareMainForm.LogListBox.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedAndReadBackAtStart()
        Dim settings = Path.Combine(Application.StartupPath, "settings.dat")
        Try
            Ui.Run(Sub()
                       ' Opening and closing the window leaves the US units that Example 2 set.
                       HelicalCoilHex.SIUnits = False
                       HelicalCoilHex.USUnits = True
                       Ui.Click(Forms.SoftwareMainForm.SettingsButton)
                       Ui.Click(Forms.SettingsForm.CloseButton)
                       Assert.True(HelicalCoilHex.USUnits And Not HelicalCoilHex.SIUnits)

                       HelicalCoilHex.SIUnits = True
                       HelicalCoilHex.USUnits = False
                       HelicalCoilHex.DegreesC = True
                       Ui.Click(Forms.SoftwareMainForm.SettingsButton)
                       Forms.SettingsForm.RadioButton1.Checked = True
                       Dim own = "/opt/properties/database"
                       Forms.SettingsForm.PathTextBox.Text = own
                       Ui.Click(Forms.SettingsForm.SaveButton)
                       ' The first three lines follow SIUnits, USUnits and DegreesC (True, False,
                       ' True here); the fourth is the path typed above.
                       Assert.Equal({"True", "False", "True", own, "True", "False"}, File.ReadAllLines(settings))

                       HelicalCoilHex.SIUnits = False
                       HelicalCoilHex.DegreesC = False
                       ' Closing Main and showing it again is expected to read the file back, so
                       ' the two flags cleared just above must return to True.
                       Forms.Main.Close()
                       Forms.Main.Visible = True
                       Assert.True(HelicalCoilHex.SIUnits)
                       Assert.True(HelicalCoilHex.DegreesC)
                       Ui.Click(Forms.SoftwareMainForm.SettingsButton)
                       Assert.True(Forms.SettingsForm.RadioButton1.Checked)
                       Assert.Equal(own, Forms.SettingsForm.PathTextBox.Text)

                       ' Picking US units sets them, and they are saved without a Celsius line.
                       Ui.Click(Forms.SettingsForm.UsRadioButton)
                       Assert.True(HelicalCoilHex.USUnits And Not HelicalCoilHex.SIUnits)
                       Ui.Click(Forms.SettingsForm.SaveButton)
                       ' With US units the third line holds "-" in place of the Celsius flag.
                       Assert.Equal({"False", "True", "-"}, File.ReadAllLines(settings).Take(3))

                       ' A settings file that cannot be read or written is reported.
                       Using File.Open(settings, FileMode.Open, FileAccess.Read, FileShare.None)
                           ' The exclusive lock from FileShare.None keeps the program from opening
                           ' the file, so both reading when the window opens and writing on save
                           ' must report an error.
                           Ui.Click(Forms.SoftwareMainForm.SettingsButton)
                           Assert.StartsWith("An error has occurred: ", Messages.Last())
                           ' Cleared so that Single below checks the save raised exactly one
                           ' message.
                           Messages.Clear()
                           Ui.Click(Forms.SettingsForm.SaveButton)
                           Assert.StartsWith("An error has occurred: ", Messages.Single())
                       End Using
                   End Sub)
        Finally
            ' Both files are removed even when an assertion fails, so other tests do not start
            ' from these saved settings.
            File.Delete(settings)
            File.Delete(Path.Combine(Application.StartupPath, "dblocation.txt"))
        End Try
    End Sub

    <Fact>
    Public Sub LoadFormListsAndDeletesSavedCasesButLoadsNone()
        Dim saved = Path.Combine(Application.StartupPath, "Saved_Cases", "load form case.hchex")
        ' A minimal XML root is written so the load window has a case to list and delete.
        File.WriteAllText(saved, "<Form />")
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.LoadButton)
                   Dim load = Forms.LoadForm
                   Assert.Contains("load form case.hchex", load.projectsListBox.Items.Cast(Of String))
                   load.Loadfile1RadioButton.Checked = True
                   Assert.True(load.DeleteProjectButton.Enabled)
                   ' With nothing selected, delete only shows a prompt.
                   Ui.Click(load.DeleteProjectButton)
                   Assert.Equal("Please select a project to delete", Messages.Single())

                   load.projectsListBox.SelectedItem = "load form case.hchex"
                   ' Deleting the selected case removes both the file and its list entry.
                   Ui.Click(load.DeleteProjectButton)
                   Assert.False(File.Exists(saved))
                   Assert.DoesNotContain("load form case.hchex", load.projectsListBox.Items.Cast(Of String))

                   Ui.Click(load.LoadButton)
                   Assert.Equal("This feature is disablled in DEMO MODE", Messages.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub MainWindowExitsOnlyWhenConfirmedClosesAllAndTogglesItsViews()
        Ui.Run(Sub()
                   Dim main = Forms.SoftwareMainForm
                   ' No answers the exit question, so the window must stay visible.
                   Replies.Enqueue(DialogResult.No)
                   Ui.Click(main.ExitButton)
                   Assert.Equal("Are you sure you want to exit this software?", Messages.Single())
                   Assert.True(main.Visible)

                   Ui.Click(main.AboutButton)
                   ' Main is closed first, yet after Close All it must again be open and visible
                   ' next to SoftwareMainForm.
                   Forms.Main.Close()
                   main.CloseAllToolStripMenuItem.PerformClick()
                   Assert.Equal({"SoftwareMainForm", "Main"}, OpenWindows())
                   Assert.True(Forms.Main.Visible)

                   Dim toggles = {main.TopToolbarToolStripMenuItem, main.ErrorLogToolStripMenuItem, main.LeftToolbarToolStripMenuItem, main.RightToolbarToolStripMenuItem}
                   Dim views As Control() = {main.ToolStrip, main.SplitContainer1, main.Panel1, main.Panel2}
                   ' One click on every toggle must hide all four views, and a second round must
                   ' show them all again.
                   For Each item In toggles : item.PerformClick() : Next
                   Assert.All(views, Sub(v) Assert.False(v.Visible))
                   For Each item In toggles : item.PerformClick() : Next
                   Assert.All(views, Sub(v) Assert.True(v.Visible))

                   main.LogListBox.Items.Add("a message")
                   main.ClearLogToolStripButton.PerformClick()
                   Assert.Empty(main.LogListBox.Items)
               End Sub)
    End Sub

End Class
