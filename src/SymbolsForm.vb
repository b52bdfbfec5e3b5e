''' <summary>
''' Fills a two-column grid with symbol abbreviations and their meanings when the form loads, shows
''' the form as a child window of SoftwareMainForm, and closes it from the close button.
''' </summary>
Public Class SymbolsForm
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '****** PURPOSE  : TO SHOW THE SYMBOLS OF VARIOUS INPUT PARAMETERS
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

    Private Sub SymbolsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing step is skipped and the remaining rows are still
        ' added.
        On Error Resume Next
        MdiParent = SoftwareMainForm
        With DataGridView1
            ' Clearing first makes the grid hold only the rows added below.
            .Rows.Clear()

            ' Each Rows.Add puts the symbol in the first column and its description in the second.
            .Rows.Add("OD", "Tube Outer Diameter")
            .Rows.Add("Tt", "Tube Thickness")
            .Rows.Add("Di", "Tube Inner Diameter")
            .Rows.Add("Pt", "Spriral Tube Pitch")

            .Rows.Add("DH", "Average Diameter of Helix")
            .Rows.Add("DK", "Core tube outside diameter")
            .Rows.Add("ID", "Inside Diameter of Outer Cylinder")

            .Rows.Add("L", "Helical Tube Length")
            .Rows.Add("Nn", "Number of Turns for Helical Tube")
            .Rows.Add("Nu", "Nusselt Number")
            .Rows.Add("Re", "Reynold's Number")
            .Rows.Add("Pr", "Prandtl Number")

            .Rows.Add("u", "Viscosity")
            .Rows.Add("u wall", "Viscosity at wall")
            .Rows.Add("Jh", "Colburn Factor")

            .Rows.Add("H", "Height of cylinder to accomodate spiral tube")

            ' The description column, at index 1, takes the leftover width so long text like the
            ' cylinder-height entry stays readable.
            .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        End With

    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
