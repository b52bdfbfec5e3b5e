''' <summary>
''' Saves InputForm through SaveForm into Saved_Cases and reads it back with
''' FormSerialisor.Deserialise. AutoSave then rewrites the file last saved, and it reports an error
''' once that file's folder is gone. Every save step first opens SaveForm through SoftwareMainForm's
''' save button.
''' </summary>
<Collection("Program")>
Public Class SaveTests

    <Fact>
    Public Sub SaveFormSavesTheInputFormAndAutoSaveSavesTheSameFileAgain()
        Ui.Run(Sub()
                   Forms.InputForm.Show()
                   Forms.InputForm.ShellSideNameTextBox.Text = "Hot oil"
                   Forms.InputForm.USRadioButton.Checked = True
                   Ui.Click(Forms.SoftwareMainForm.SaveButton)
                   Forms.SaveForm.filenameTextBox.Text = "saved by a test"
                   Ui.Click(Forms.SaveForm.SaveButton)

                   Dim saved = Path.Combine(Application.StartupPath, "Saved_Cases", "saved by a test.hchex")
                   Assert.True(File.Exists(saved))
                   ' The log records the save with a FILE SAVED line.
                   Assert.StartsWith("FILE SAVED", Forms.SoftwareMainForm.LogListBox.Items(0).ToString())

                   ' The form is closed before reading back, so the checks below depend on the
                   ' file's values.
                   Forms.InputForm.Close()
                   FSerializor.FormSerialisor.Deserialise(Forms.InputForm, saved)
                   Assert.Equal("Hot oil", Forms.InputForm.ShellSideNameTextBox.Text)
                   Assert.True(Forms.InputForm.USRadioButton.Checked)

                   Forms.InputForm.ShellSideNameTextBox.Text = "Thermal oil"
                   ' AutoSave writes the same path without a dialog, so the new name shows up in
                   ' that file.
                   Ui.Click(Forms.SoftwareMainForm.AutoSaveButton)
                   Assert.Contains("Thermal oil", File.ReadAllText(saved))
                   File.Delete(saved)

                   ' Saved to a folder that is gone since, auto-save says it failed.
                   Dim folder = Path.Combine(Path.GetTempPath(), "hchex removed folder")
                   Directory.CreateDirectory(folder)
                   Ui.Click(Forms.SoftwareMainForm.SaveButton)
                   Forms.SaveForm.PathTextBox.Text = folder
                   Forms.SaveForm.filenameTextBox.Text = "elsewhere"
                   Ui.Click(Forms.SaveForm.SaveButton)
                   ' The folder is removed after saving into it, so the next AutoSave targets a
                   ' missing path and must report an error.
                   Directory.Delete(folder, True)
                   Ui.Click(Forms.SoftwareMainForm.AutoSaveButton)
                   Assert.StartsWith("An error has occurred: ", Messages.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveFormRefusesAnEmptyName()
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.SaveButton)
                   ' Saving with an empty name only warns and leaves AutoSave off, so there is no
                   ' path to auto-save to.
                   Ui.Click(Forms.SaveForm.SaveButton)
                   Assert.Equal("Please enter a file name under ID", Messages.Single())
                   Assert.False(HelicalCoilHex.AutoSave)
               End Sub)
    End Sub

End Class
