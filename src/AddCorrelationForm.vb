' Maintains a grid of named heat-transfer correlations and keeps it in sync with "nudata.csv" in
' the application's startup folder, where each row is stored as one semicolon-separated line. When
' the form loads, the file is read into the grid. Add appends a row and rewrites the file.
' Removing a row also rewrites the file, and Save rewrites it on demand. The three format radio
' buttons decide whether k can be edited and which formula text and format code a new row gets.
' Moving to or clicking a row copies its formula text (column 5) into CorrelationLabel.
Imports System.IO
Imports System.Text
Public Class AddCorrelationForm

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Format 1 has no k term, so k is locked and reset to 0, and the new row stores 0 in its k
    ''' column.
    ''' </summary>
    Private Sub Format1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Format1RadioButton.CheckedChanged

        If Format1RadioButton.Checked Then
            kTextBox.Enabled = False
            kTextBox.Text = 0
            CorrelationLabel.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Format 2 is the only format whose formula uses k, so only here is the box unlocked.
    ''' </summary>
    Private Sub Format2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Format2RadioButton.CheckedChanged

        If Format2RadioButton.Checked Then
            kTextBox.Enabled = True
            kTextBox.Text = 0
            CorrelationLabel.Text = ""
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' Any failing statement is skipped silently, including an exception passed up from
        ' SaveGridDataInFile, so a failed write shows no message while the new row stays in the
        ' grid.
        On Error Resume Next
        With DataGridView1
            Dim side As String = ""

            ' Only emptiness is checked: non-numeric text is accepted and stored as typed.
            If NameTextBox.Text = "" Then
                MsgBox("Please Enter Correlation name", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf CTextBox.Text = "" Then
                MsgBox("Please Enter 'C' Variable", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf nTextBox.Text = "" Then
                MsgBox("Please Enter 'n' Variable", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf mTextBox.Text = "" Then
                MsgBox("Please Enter 'm' Variable", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            If SideComboBox.Text = "" Then
                side = "Both"
            Else
                side = SideComboBox.Text
            End If
            ' The k check applies only to Format 2; the other formats already hold 0 from their
            ' handlers. If no format is checked, no row is added, but the file is still rewritten
            ' below.
            If Format2RadioButton.Checked And kTextBox.Text = "" Then
                MsgBox("Please Enter 'k' Variable", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                If Format1RadioButton.Checked Then
                    ' The row layout is name, C, n, m, k, formula text, format code, side.
                    ' readfiletodatagrid expects the same eight-field order. For example, C=0.023,
                    ' n=0.8 and m=0.4 give "Nu = 0.023 * [Re^0.8] * [Pr^0.4]".
                    Dim data(7) As Object
                    data(0) = NameTextBox.Text
                    data(1) = CTextBox.Text
                    data(2) = nTextBox.Text
                    data(3) = mTextBox.Text
                    data(4) = kTextBox.Text
                    data(5) = "Nu = " & CTextBox.Text & " * [Re^" & nTextBox.Text & "] * [Pr^" & mTextBox.Text & "]"
                    data(6) = "1"
                    data(7) = side
                    .Rows.Add(data)
                End If

                If Format2RadioButton.Checked Then
                    Dim data(7) As Object
                    data(0) = NameTextBox.Text
                    data(1) = CTextBox.Text
                    data(2) = nTextBox.Text
                    data(3) = mTextBox.Text
                    data(4) = kTextBox.Text
                    ' Adds a "[u/uw]^k" factor; for example, k=0.14 appends " * [u/uw]^0.14" to
                    ' the Format 1 text.
                    data(5) = "Nu = " & CTextBox.Text & " * [Re^" & nTextBox.Text & "] * [Pr^" & mTextBox.Text & "] * [u/uw]^" & kTextBox.Text
                    data(6) = "2"
                    data(7) = side
                    .Rows.Add(data)
                End If

                If Format3RadioButton.Checked Then
                    Dim data(7) As Object
                    data(0) = NameTextBox.Text
                    data(1) = CTextBox.Text
                    data(2) = nTextBox.Text
                    data(3) = mTextBox.Text
                    data(4) = kTextBox.Text
                    ' Format 3 has the same shape as Format 1 but uses Dn instead of Re.
                    data(5) = "Nu = " & CTextBox.Text & " * [Dn^" & nTextBox.Text & "] * [Pr^" & mTextBox.Text & "]"
                    data(6) = "3"
                    data(7) = side
                    .Rows.Add(data)
                End If
                ' The whole grid is written out again after each add, not just the new line.
                Dim filePath As String = Application.StartupPath & "\nudata.csv"
                SaveGridDataInFile(filePath, DataGridView1)
            End If
        End With
    End Sub

    Private Sub AddCorrelationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.MdiParent = SoftwareMainForm
        If System.IO.File.Exists(Application.StartupPath & "\nudata.csv") Then
            Dim filePath As String = Application.StartupPath & "\nudata.csv"
            ' Mono raises Load again when MdiParent is set; the rows read then are kept.
            If DataGridView1.RowCount = 0 Then readfiletodatagrid(filePath)
        End If
        With DataGridView1
            ' The grid is read-only and cannot gain rows directly, so new rows come only from
            ' AddButton. The Delete key still removes rows, which fires RowsRemoved and saves at
            ' once.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .AllowUserToOrderColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False

            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.Color.Purple

            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells

            ' Selecting the first row lets RowEnter put its formula into the label when the form
            ' opens.
            If .RowCount > 0 Then
                .Rows(0).Selected = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes one line per row, with fields joined by ";". The whole file is overwritten, so an
    ''' empty grid leaves an empty file. A failed write is passed on to the caller.
    ''' </summary>
    Private Sub SaveGridDataInFile(ByRef fName As String, ByVal dgDataView As DataGridView)
        ' In the loop, a cell whose Value is Nothing makes ToString fail. Resume Next then leaves
        ' that slot as Nothing, which String.Join writes as an empty field. Fields must not
        ' contain ";", because readfiletodatagrid splits each line on it.
        On Error Resume Next
        Dim sFileName As String = fName, sDelimeter As String = ";"
        Dim sb As StringBuilder = New StringBuilder()
        ' Rows where IsNewRow is True are skipped, so a placeholder row is never written, e.g.
        ' "A;0.023;0.8;0.4;0;Nu = ...;1;Both" is written only for real rows.
        For rowIndex As Integer = 0 To dgDataView.Rows.Count - 1
            Dim sValueArr(dgDataView.Columns.Count - 1) As String
            For colIndex As Integer = 0 To dgDataView.Columns.Count - 1
                If dgDataView.Rows(rowIndex).IsNewRow = False Then sValueArr(colIndex) = dgDataView(colIndex, rowIndex).Value.ToString
            Next

            If (dgDataView.Rows(rowIndex).IsNewRow = False) Then sb.AppendLine(String.Join(sDelimeter, sValueArr))
        Next
        On Error GoTo 0
        System.IO.File.WriteAllText(sFileName, sb.ToString)
    End Sub

    Private Sub readfiletodatagrid(ByRef fname As String)
        On Error Resume Next
        ' Each line becomes one grid row, with its split fields filling the columns in order.
        Dim lines() As String = File.ReadAllLines(fname)
        For Each line As String In lines
            DataGridView1.Rows.Add(line.Split(";"c))
        Next
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Unlike AddButton, this handler reports an error raised by the write in a message box.
        On Error GoTo SaveError
        Dim filepath As String = Application.StartupPath & "\nudata.csv"
        SaveGridDataInFile(filepath, DataGridView1)
        MsgBox("Saved!", MsgBoxStyle.Information, "Save")
        Exit Sub
SaveError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Save")
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        On Error Resume Next
        ' SelectedRows(0) is the one selected row, since MultiSelect is off. With no selection the
        ' index fails, and the label is left unchanged.
        CorrelationLabel.Text = DataGridView1.SelectedRows(0).Cells(5).Value
    End Sub

    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        On Error Resume Next
        ' RowEnter comes before the selection moves, so the entered row is taken from e.
        CorrelationLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(5).Value
    End Sub

    ''' <summary>
    ''' A row removed with the Delete key is written to the file at once, without pressing Save.
    ''' The rows that Mono's grid clears while the closed form is disposed are not.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        On Error Resume Next
        If Disposing Then Exit Sub
        ' The removed row's formula may still be shown, so the label is cleared before the save.
        CorrelationLabel.Text = ""
        Dim filepath As String = Application.StartupPath & "\nudata.csv"
        SaveGridDataInFile(filepath, DataGridView1)
    End Sub

    ''' <summary>
    ''' This works like Format 1: k is not used in the Dn formula, so it is locked at 0.
    ''' </summary>
    Private Sub Format3RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Format3RadioButton.CheckedChanged
        On Error Resume Next
        If Format3RadioButton.Checked Then
            kTextBox.Enabled = False
            kTextBox.Text = 0
            CorrelationLabel.Text = ""
        End If
    End Sub
End Class
