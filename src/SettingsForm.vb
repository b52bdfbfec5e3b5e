''' <summary>
''' Lets the user choose SI or US units, a temperature flag and a 32- or 64-bit program path, and
''' stores them as six text lines in settings.dat in the startup folder. Save writes the lines in a
''' fixed order and Load reads them back in that same order, so the two must change together. The
''' bit buttons put a fixed default path in the box and write it to dblocation.txt, while the browse
''' button puts a chosen file there instead. The unit buttons set the shared SIUnits and USUnits
''' flags, and Save reads SIUnits to decide whether DegreesC is stored.
''' </summary>
Public Class SettingsForm
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        On Error GoTo SaveError
        Dim settings As System.IO.StreamWriter
        ' CreateText replaces any earlier file; a Boolean is written as the text True or False,
        ' which is exactly what the load handler compares against.
        settings = System.IO.File.CreateText(Application.StartupPath & "\" & "settings.dat")
        settings.WriteLine(SiRadioButton.Checked)
        settings.WriteLine(UsRadioButton.Checked)
        ' The third line follows the shared SIUnits flag, not the SI button: with SI units it
        ' holds DegreesC, otherwise a dash, which loading turns into False.
        If SIUnits = True Then
            settings.WriteLine(DegreesC)
        Else
            settings.WriteLine("-")
        End If
        settings.WriteLine(PathTextBox.Text)
        settings.WriteLine(RadioButton1.Checked)
        settings.WriteLine(RadioButton2.Checked)
        settings.Close()
        MsgBox("Settings Saved!", MsgBoxStyle.Information)
        Me.Close()
        Exit Sub
SaveError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub SettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        Dim settings As System.IO.StreamReader
        If System.IO.File.Exists(Application.StartupPath & "\settings.dat") Then
            ' A file that cannot be read ends the reading with a message.
            On Error GoTo ReadError
            settings = System.IO.File.OpenText(Application.StartupPath & "\" & "\settings.dat")
            ' Each pass reads all six lines in save order; if the file ends early, the remaining
            ' ReadLine calls return Nothing, which never equals "True", so those options stay
            ' unset and the box ends up empty.
            Do While settings.Peek <> -1
                Dim UnitsMeasurementSI As String
                UnitsMeasurementSI = settings.ReadLine
                ' Only the text True checks a button; any other value leaves the button as the
                ' designer set it.
                If UnitsMeasurementSI = "True" Then
                    SiRadioButton.Checked = True
                End If
                Dim UnitsMeasurementUs As String
                UnitsMeasurementUs = settings.ReadLine
                If UnitsMeasurementUs = "True" Then
                    UsRadioButton.Checked = True
                End If
                Dim DegreesCValue As String
                DegreesCValue = settings.ReadLine
                If DegreesCValue = "True" Then
                    DegreesC = True
                ElseIf DegreesCValue = "False" Then
                    DegreesC = False
                Else
                    DegreesC = False
                End If
                Dim savedPath As String = settings.ReadLine
                Dim bit32 As String
                bit32 = settings.ReadLine
                ' Checking a bit button here also runs its CheckedChanged handler, which writes
                ' that button's default path to dblocation.txt.
                If bit32 = "True" Then
                    RadioButton1.Checked = True
                End If
                Dim bit64 As String
                bit64 = settings.ReadLine
                If bit64 = "True" Then
                    RadioButton2.Checked = True
                End If
                ' Checking a bit button above puts its default path in the box, so the saved
                ' path is shown after it.
                PathTextBox.Text = savedPath
            Loop
            settings.Close()
        End If
        Exit Sub
ReadError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        OpenFileDialog1.Filter = "Executable EXE File (*.EXE)|*.EXE|All Files (*.*)|*.*"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' The box changes only when the dialog returns OK; cancelling keeps the current path.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then PathTextBox.Text = OpenFileDialog1.FileName
    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when this button is cleared, so both the box and dblocation.txt
    ''' are rewritten on either change of state.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Try
            PathTextBox.Text = "C:\Program Files\garretor\DBDEMO\Property database Demo.exe"
            Dim writer As New System.IO.StreamWriter(Application.StartupPath & "\" & "dblocation.txt")
            writer.WriteLine(PathTextBox.Text)
            writer.Close()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Try
            PathTextBox.Text = "C:\Program Files (x86)\garretor\DBDEMO\Property database Demo.exe"
            Dim writer As New System.IO.StreamWriter(Application.StartupPath & "\" & "dblocation.txt")
            writer.WriteLine(PathTextBox.Text)
            writer.Close()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub SiRadioButton_Click(sender As Object, e As EventArgs) Handles SiRadioButton.Click
        ' The unit flags follow the button that the user picks; the checks made while the window
        ' is built and loaded leave them as the open case set them.
        If SiRadioButton.Checked Then
            SIUnits = True
            USUnits = False
        End If
    End Sub

    Private Sub UsRadioButton_Click(sender As Object, e As EventArgs) Handles UsRadioButton.Click
        ' Setting both flags keeps exactly one unit system marked, and Save later reads SIUnits
        ' rather than this button.
        If UsRadioButton.Checked Then
            SIUnits = False
            USUnits = True
        End If
    End Sub
End Class
