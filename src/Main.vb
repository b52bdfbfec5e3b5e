Imports System.IO
Public Class Main
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, any failing statement is skipped and the next one runs. A
        ' missing MDI parent or a short or unreadable settings file therefore never stops the form
        ' from loading.
        On Error Resume Next
        Me.MdiParent = HelicalCoilHex.SoftwareMainForm
        VersionLabel.Text = "HCHex - v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        If System.IO.File.Exists(Application.StartupPath & "\settings.dat") Then
            Dim sr0 As StreamReader
            sr0 = File.OpenText(Application.StartupPath & "\settings.dat")
            ' Because of the Exit Do below, the loop body runs at most once. It reads three lines
            ' in a fixed order: the SI flag, the US flag, then the Celsius flag. If the file has
            ' fewer lines, ReadLine returns Nothing, which never equals "True".
            Do While sr0.Peek <> -1
                Dim SIsys As String
                Dim USsys As String
                Dim DegreesCSetting As String
                SIsys = sr0.ReadLine
                ' Only the exact text "True" changes a flag, and only to True. Any other line,
                ' including "False", leaves SIUnits and USUnits as they were before loading.
                If SIsys = "True" Then
                    SIUnits = True
                End If
                USsys = sr0.ReadLine
                If USsys = "True" Then
                    USUnits = True
                End If
                'temperature units
                DegreesCSetting = sr0.ReadLine
                ' Unlike the unit flags, DegreesC is always assigned. Anything other than the
                ' exact text "True", including an empty or missing line, gives False.
                If DegreesCSetting = "True" Then
                    DegreesC = True
                ElseIf DegreesCSetting = "False" Then
                    DegreesC = False
                Else
                    DegreesC = False
                End If
                Exit Do
            Loop
            sr0.Close()
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Any exception ends the handler with a message. The steps after the failing one, such as
        ' showing InputForm, do not run.
        Try
            ' The example is chosen by exact match on the combo text. Text that matches none of
            ' the branches does nothing and shows no message.
            If ExampleSelectComboBox.Text = "" Then
                MsgBox("Please Select and example", MsgBoxStyle.Information, "DEMO VERSION")

            ElseIf ExampleSelectComboBox.Text = "Example 1 - SI UNITS" Then
                ' NewCase runs before Deserialise fills InputForm from the example file. The unit
                ' checks that follow therefore read the controls as loaded from that file.
                NewCase.CreateNewDemoCase()
                FSerializor.FormSerialisor.Deserialise(HelicalCoilHex.InputForm, Application.StartupPath & "\ex1\ex1.hchex")
                ' Or evaluates both labels. Either one showing 'C switches to Celsius. If neither
                ' does, DegreesC and TemperatureUnit keep their earlier values.
                If HelicalCoilHex.InputForm.InletTempUnitLabel.Text = "'C" Or HelicalCoilHex.InputForm.OutletTempUnitLabel.Text = "'C" Then
                    DegreesC = True
                    TemperatureUnit = "'C"
                End If
                ' The two flags are set from whichever radio button is checked. If neither is
                ' checked, both flags keep their previous state.
                If HelicalCoilHex.InputForm.SIRadioButton.Checked = True Then
                    SIUnits = True
                    USUnits = False
                End If
                If HelicalCoilHex.InputForm.USRadioButton.Checked = True Then

                    SIUnits = False
                    USUnits = True
                End If
                ' The Re and Pr figures are fixed per example, not computed. The Double is turned
                ' into text with the current culture, so 833.5291 may show as "833,5291" where a
                ' comma is the decimal separator.
                HelicalCoilHex.InputForm.S_Re_PrLabel.Text = "Re = " & 833.5291 & vbNewLine & "Pr = " & 14.126
                HelicalCoilHex.InputForm.T_Re_PrLabel.Text = "Re = " & 33041.9329 & vbNewLine & "Pr = " & 5.379
                HelicalCoilHex.InputForm.Visible = True
                HelicalCoilHex.InputForm.BringToFront()

            ElseIf ExampleSelectComboBox.Text = "Example 2 - ENGLISH UNITS" Then
                ' This branch has no temperature-label check. DegreesC and TemperatureUnit stay as
                ' settings.dat or an earlier example left them.
                NewCase.CreateNewDemoCase()
                FSerializor.FormSerialisor.Deserialise(HelicalCoilHex.InputForm, Application.StartupPath & "\ex2\ex2.hchex")
                If HelicalCoilHex.InputForm.SIRadioButton.Checked = True Then
                    SIUnits = True
                    USUnits = False
                End If
                If HelicalCoilHex.InputForm.USRadioButton.Checked = True Then

                    SIUnits = False
                    USUnits = True
                End If
                HelicalCoilHex.InputForm.S_Re_PrLabel.Text = "Re = " & 804.5014 & vbNewLine & "Pr = " & 13.8777
                HelicalCoilHex.InputForm.T_Re_PrLabel.Text = "Re = " & 32708.7102 & vbNewLine & "Pr = " & 5.3411
                HelicalCoilHex.InputForm.Visible = True
                HelicalCoilHex.InputForm.BringToFront()

            ElseIf ExampleSelectComboBox.Text = "Example 3 - ENGLISH UNITS" Then
                NewCase.CreateNewDemoCase()
                FSerializor.FormSerialisor.Deserialise(HelicalCoilHex.InputForm, Application.StartupPath & "\ex3\ex3.hchex")
                If HelicalCoilHex.InputForm.InletTempUnitLabel.Text = "'C" Or HelicalCoilHex.InputForm.OutletTempUnitLabel.Text = "'C" Then
                    DegreesC = True
                    TemperatureUnit = "'C"
                End If
                If HelicalCoilHex.InputForm.SIRadioButton.Checked = True Then
                    SIUnits = True
                    USUnits = False
                End If
                If HelicalCoilHex.InputForm.USRadioButton.Checked = True Then

                    SIUnits = False
                    USUnits = True
                End If
                ' The shell-side Re here differs from Example 2. The tube-side label matches
                ' Example 2 exactly.
                HelicalCoilHex.InputForm.S_Re_PrLabel.Text = "Re = " & 3806.2647 & vbNewLine & "Pr = " & 13.8777
                HelicalCoilHex.InputForm.T_Re_PrLabel.Text = "Re = " & 32708.7102 & vbNewLine & "Pr = " & 5.3411
                HelicalCoilHex.InputForm.Visible = True
                HelicalCoilHex.InputForm.BringToFront()

            ElseIf ExampleSelectComboBox.Text = "Example 4 - SI UNITS" Then
                NewCase.CreateNewDemoCase()
                ' Like Example 2, this branch leaves the temperature unit state untouched.
                FSerializor.FormSerialisor.Deserialise(HelicalCoilHex.InputForm, Application.StartupPath & "\ex4\ex4.hchex")

                If HelicalCoilHex.InputForm.SIRadioButton.Checked = True Then
                    SIUnits = True
                    USUnits = False
                End If
                If HelicalCoilHex.InputForm.USRadioButton.Checked = True Then

                    SIUnits = False
                    USUnits = True
                End If
                HelicalCoilHex.InputForm.S_Re_PrLabel.Text = "Re = " & 3814.1 & vbNewLine & "Pr = " & 14.126
                HelicalCoilHex.InputForm.T_Re_PrLabel.Text = "Re = " & 33041.933 & vbNewLine & "Pr = " & 5.379
                HelicalCoilHex.InputForm.Visible = True
                HelicalCoilHex.InputForm.BringToFront()


            ElseIf ExampleSelectComboBox.Text = "Example 5 - MULTICASE SI UNITS" Then
                NewCase.CreateNewDemoCase()
                FSerializor.FormSerialisor.Deserialise(HelicalCoilHex.InputForm, Application.StartupPath & "\ex5\ex5_multicase.hchex")
                If HelicalCoilHex.InputForm.InletTempUnitLabel.Text = "'C" Or HelicalCoilHex.InputForm.OutletTempUnitLabel.Text = "'C" Then
                    DegreesC = True
                    TemperatureUnit = "'C"
                End If
                If HelicalCoilHex.InputForm.SIRadioButton.Checked = True Then
                    SIUnits = True
                    USUnits = False
                End If
                If HelicalCoilHex.InputForm.USRadioButton.Checked = True Then

                    SIUnits = False
                    USUnits = True
                End If
                ' Both branches rebuild the same two list entries and run the same copies. They
                ' differ only in that this one first makes SimsForm visible.
                If HelicalCoilHex.SimsForm.Visible = False Then
                    HelicalCoilHex.SimsForm.Visible = True
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Clear()
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Add("With core tube")
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Add("No core tube")
                    ' The list entries and the copied names are the same strings. Each case in the
                    ' ex5 folder is copied into Sims under an identical name, "No core tube"
                    ' first, then "With core tube".
                    Dim SeletedItemNoCore As String = Application.StartupPath & "\ex5\No core tube"
                    Dim SeletedItemWithCore As String = Application.StartupPath & "\ex5\With core tube"
                    Dim CurrentNoCore As String = Application.StartupPath & "\Sims\No core tube"
                    Dim CurrentWithCore As String = Application.StartupPath & "\Sims\With core tube"
                    ' CopyFile without an overwrite argument throws if the target already exists.
                    ' The Catch then shows the error, and the second copy and the Re/Pr and
                    ' display steps are skipped.
                    My.Computer.FileSystem.CopyFile(SeletedItemNoCore, CurrentNoCore)
                    My.Computer.FileSystem.CopyFile(SeletedItemWithCore, CurrentWithCore)
                Else
                    ' Here SimsForm is already visible, so the list is cleared before re-adding.
                    ' This keeps the two entries from appearing twice.
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Clear()
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Add("With core tube")
                    HelicalCoilHex.SimsForm.CasesListBox.Items.Add("No core tube")
                    Dim SeletedItemNoCore As String = Application.StartupPath & "\ex5\No core tube"
                    Dim SeletedItemWithCore As String = Application.StartupPath & "\ex5\With core tube"
                    Dim CurrentNoCore As String = Application.StartupPath & "\Sims\No core tube"
                    Dim CurrentWithCore As String = Application.StartupPath & "\Sims\With core tube"
                    My.Computer.FileSystem.CopyFile(SeletedItemNoCore, CurrentNoCore)
                    My.Computer.FileSystem.CopyFile(SeletedItemWithCore, CurrentWithCore)
                End If
                ' These labels are written only after both copies succeed. A failed copy leaves
                ' them and InputForm's visibility unchanged.
                HelicalCoilHex.InputForm.S_Re_PrLabel.Text = "Re = " & 833.5291 & vbNewLine & "Pr = " & 14.126
                HelicalCoilHex.InputForm.T_Re_PrLabel.Text = "Re = " & 33041.933 & vbNewLine & "Pr = " & 5.379
                HelicalCoilHex.InputForm.Visible = True
                HelicalCoilHex.InputForm.BringToFront()

            End If
        Catch ex As Exception
            ' The user sees only the exception message. Nothing done before the failure, such as
            ' loaded form values or a copy that succeeded, is undone.
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Process.Start hands the address to the system's default handler. If that fails, the
            ' error is shown in a message box instead of being raised.
            System.Diagnostics.Process.Start("http://www.devstudio.example")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://www.devstudio-net.example")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Unlike the two handlers above, this one ignores a failure to open the link and shows no
        ' message.
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.vendor-products.example")
    End Sub

    Private Sub ExampleSelectComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ExampleSelectComboBox.SelectedIndexChanged
        Try
            ' Any choice in the combo sets up a new demo case right away, and exceptions are
            ' silently dropped. StartButton_Click calls CreateNewDemoCase again before loading the
            ' chosen example.
            NewCase.CreateNewDemoCase()
        Catch ex As Exception

        End Try
    End Sub
End Class
