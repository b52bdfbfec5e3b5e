''' <summary>
''' Checks the user correlation window, which keeps its rows in nudata.csv in the application
''' folder, and how InputForm reads that file into its shell and tube grids. Each line holds name,
''' C, n, m, k, the formula text, a format number from 1 to 3 and the side, separated by semicolons.
''' The test writes its own file first and deletes it in Finally, so it starts and ends without one.
''' </summary>
<Collection("Program")>
Public Class CorrelationTests

    Private Shared Function Names(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub UserCorrelationsAreSavedAndSortedIntoTheInputFormGridsBySide()
        Dim nudata = Path.Combine(Application.StartupPath, "nudata.csv")
        Dim given = {"Mine;0.2;0.6;0.33;0;Nu = 0.2 * [Re^0.6] * [Pr^0.33];1;Shell",
                     "Theirs;0.3;0.5;0.4;0;Nu = 0.3 * [Re^0.5] * [Pr^0.4];1;Tube"}
        File.WriteAllLines(nudata, given)
        Try
            Ui.Run(Sub()
                       ' Opening the window shows each line once; closing it leaves the file as it was.
                       For Each time In {1, 2}
                           Ui.Click(Forms.SoftwareMainForm.UserCorrelationsButton)
                           Assert.Equal({"Mine", "Theirs"}, Names(Forms.AddCorrelationForm.DataGridView1))
                           Ui.Click(Forms.AddCorrelationForm.CloseButton)
                           ' Lets the closing window finish its work before the file is read.
                           Application.DoEvents()
                           Assert.Equal(given, File.ReadAllLines(nudata))
                       Next
                       ' With the file gone the window starts empty, so the rows added below are
                       ' the file's only lines.
                       File.Delete(nudata)
                       Ui.Click(Forms.SoftwareMainForm.UserCorrelationsButton)
                       Dim f = Forms.AddCorrelationForm
                       f.NameTextBox.Text = "Shell one"
                       f.CTextBox.Text = "0.2"
                       f.nTextBox.Text = "0.6"
                       f.mTextBox.Text = "0.33"
                       f.SideComboBox.Text = "Shell"
                       Ui.Click(f.AddButton)
                       ' Format 2 adds the [u/uw]^k factor, so k becomes required and an empty k
                       ' is refused.
                       f.Format2RadioButton.Checked = True
                       f.kTextBox.Text = ""
                       Ui.Click(f.AddButton)
                       Assert.Equal("Please Enter 'k' Variable", Messages.Single())
                       f.NameTextBox.Text = "Tube two"
                       f.kTextBox.Text = "0.14"
                       f.SideComboBox.Text = "Tube"
                       Ui.Click(f.AddButton)
                       f.Format3RadioButton.Checked = True
                       f.NameTextBox.Text = "Both three"
                       ' With no side selected the row is stored with side Both.
                       f.SideComboBox.SelectedIndex = -1
                       Ui.Click(f.AddButton)
                       ' Format 3 needs m too; the refused row adds no fourth line to the file.
                       f.mTextBox.Text = ""
                       Ui.Click(f.AddButton)
                       Assert.Equal("Please Enter 'm' Variable", Messages.Last())
                       ' Rows keep the C, n and m typed earlier; format 3 writes Dn where formats
                       ' 1 and 2 write Re.
                       Assert.Equal({"Shell one;0.2;0.6;0.33;0;Nu = 0.2 * [Re^0.6] * [Pr^0.33];1;Shell",
                                     "Tube two;0.2;0.6;0.33;0.14;Nu = 0.2 * [Re^0.6] * [Pr^0.33] * [u/uw]^0.14;2;Tube",
                                     "Both three;0.2;0.6;0.33;0;Nu = 0.2 * [Dn^0.6] * [Pr^0.33];3;Both"}, File.ReadAllLines(nudata))

                       ' A newly shown input form reads the file into its grids.
                       HelicalCoilHex.SIUnits = True
                       HelicalCoilHex.USUnits = False
                       Dim input = Forms.InputForm
                       input.Show()
                       Assert.Equal("kg/h", input.MassFlowUnitLabel.Text)
                       ' Each grid takes the rows for its own side plus those marked Both.
                       Assert.Equal({"Shell one", "Both three"}, Names(input.SCorr2DataGridView))
                       Assert.Equal({"Tube two", "Both three"}, Names(input.TCorr2DataGridView))

                       ' A row deleted with the Delete key is written to the file at once.
                       f.DataGridView1.Rows(0).Selected = True
                       ' ProcessDeleteKey is a protected DataGridView method; calling it by
                       ' reflection acts as pressing Delete on the selected first row, Shell one.
                       GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {Keys.Delete})
                       Assert.Equal(2, File.ReadAllLines(nudata).Length)
                       ' The shell grid changes only after its refresh picture is clicked; the
                       ' tube grid never held Shell one.
                       Ui.Click(input.refreshShellUserNuPictureBox)
                       Assert.Equal({"Both three"}, Names(input.SCorr2DataGridView))
                       Assert.Equal({"Tube two", "Both three"}, Names(input.TCorr2DataGridView))

                       ' A file that cannot be written is reported, not announced as saved.
                       Using File.Open(nudata, FileMode.Open, FileAccess.Read, FileShare.None)
                           Ui.Click(f.SaveButton)
                       End Using
                       Assert.StartsWith("An error has occurred: ", Messages.Last())
                   End Sub)
        Finally
            File.Delete(nudata)
        End Try
    End Sub

End Class
