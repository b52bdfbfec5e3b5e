' Loads the saved results of a chosen built-in example into the results and drawing-summary forms,
' and copies a grid's visible contents to the clipboard as tab-separated text. Which example files
' load depends only on the exact text of Main.ExampleSelectComboBox, and each example folder holds
' four files: r3 and r4 go through Deserialise into ResultsForm and DrawingSummary, and r1 and r2
' go through ImportCsvToDataGrid into their DataGridView1 grids. None of the functions declares a
' return value, so each returns Nothing.
Imports System.Windows.Forms.DataVisualization.Charting
Imports FSerializor.FormSerialisor

Module ResultsModule
    ''' <summary>
    ''' The dg argument is only sized to three columns and cleared; the example files always load
    ''' into ResultsForm.DataGridView1 and DrawingSummary.DataGridView1, whichever grid is passed.
    ''' </summary>
    Function Display_Results_Grid(ByVal dg As DataGridView)

        dg.ColumnCount = 3

        ' In single-case mode, the case selector is emptied and hidden, so no case list from an
        ' earlier multicase example stays on screen.
        If InputForm.MultiCaseCheckBox.Checked = False Then
            If ResultsForm.CaseIDComboBox.Visible = True Then
                ResultsForm.CaseIDComboBox.Items.Clear()
                ResultsForm.CaseIDComboBox.Visible = False
            End If
        End If

        dg.Rows.Clear()

        ' The match must be exact, so any other text falls through to the empty Else; the grid is
        ' then left cleared and nothing is loaded.
        If Main.ExampleSelectComboBox.Text = "Example 1 - SI UNITS" Then
            Deserialise(ResultsForm, Application.StartupPath & "\ex1\ex1_r3.hchex")
            Deserialise(DrawingSummary, Application.StartupPath & "\ex1\ex1_r4.hchex")
            ImportCsvToDataGrid(ResultsForm.DataGridView1, Application.StartupPath & "\ex1\ex1_r1.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex1\ex1_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 2 - ENGLISH UNITS" Then
            Deserialise(ResultsForm, Application.StartupPath & "\ex2\ex2_r3.hchex")
            Deserialise(DrawingSummary, Application.StartupPath & "\ex2\ex2_r4.hchex")
            ImportCsvToDataGrid(ResultsForm.DataGridView1, Application.StartupPath & "\ex2\ex2_r1.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex2\ex2_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 3 - ENGLISH UNITS" Then
            Deserialise(ResultsForm, Application.StartupPath & "\ex3\ex3_r3.hchex")
            Deserialise(DrawingSummary, Application.StartupPath & "\ex3\ex3_r4.hchex")
            ImportCsvToDataGrid(ResultsForm.DataGridView1, Application.StartupPath & "\ex3\ex3_r1.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex3\ex3_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 4 - SI UNITS" Then
            Deserialise(ResultsForm, Application.StartupPath & "\ex4\ex4_r3.hchex")
            Deserialise(DrawingSummary, Application.StartupPath & "\ex4\ex4_r4.hchex")
            ImportCsvToDataGrid(ResultsForm.DataGridView1, Application.StartupPath & "\ex4\ex4_r1.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex4\ex4_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 5 - MULTICASE SI UNITS" Then

            Deserialise(ResultsForm, Application.StartupPath & "\ex5\ex5_multicase_r3.hchex")
            Deserialise(DrawingSummary, Application.StartupPath & "\ex5\ex5_multicase_r4.hchex")
            ImportCsvToDataGrid(ResultsForm.DataGridView1, Application.StartupPath & "\ex5\ex5_multicase_r1.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex5\ex5_multicase_r2.hchex")

            ' Only the multicase example fills the case selector, with its two cases. This
            ' function does not make it visible.
            ResultsForm.CaseIDComboBox.Items.Clear()
            ResultsForm.CaseIDComboBox.Items.Add("No core tube")
            ResultsForm.CaseIDComboBox.Items.Add("With core tube")

        Else


        End If


    End Function


    ''' <summary>
    ''' Refreshes only the drawing summary, using the r4 and r2 files of the selected example,
    ''' without reloading ResultsForm.
    ''' </summary>
    Function DisplayDrawingSummary(ByVal dg As DataGridView)

        ' Any failing load, such as a missing file, goes to the caller, which shows it.
        dg.ColumnCount = 3
        dg.Rows.Clear()

        If Main.ExampleSelectComboBox.Text = "Example 1 - SI UNITS" Then
            Deserialise(DrawingSummary, Application.StartupPath & "\ex1\ex1_r4.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex1\ex1_r2.hchex")

        ElseIf Main.ExampleSelectComboBox.Text = "Example 2 - ENGLISH UNITS" Then
            Deserialise(DrawingSummary, Application.StartupPath & "\ex2\ex2_r4.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex2\ex2_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 3 - ENGLISH UNITS" Then
            Deserialise(DrawingSummary, Application.StartupPath & "\ex3\ex3_r4.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex3\ex3_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 4 - SI UNITS" Then
            Deserialise(DrawingSummary, Application.StartupPath & "\ex4\ex4_r4.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex4\ex4_r2.hchex")
        ElseIf Main.ExampleSelectComboBox.Text = "Example 5 - MULTICASE SI UNITS" Then
            Deserialise(DrawingSummary, Application.StartupPath & "\ex5\ex5_multicase_r4.hchex")
            ImportCsvToDataGrid(DrawingSummary.DataGridView1, Application.StartupPath & "\ex5\ex5_multicase_r2.hchex")

            ' Even though only the drawing summary is reloaded, the multicase example still resets
            ' ResultsForm's case list to its two entries.
            ResultsForm.CaseIDComboBox.Items.Clear()
            ResultsForm.CaseIDComboBox.Items.Add("No core tube")
            ResultsForm.CaseIDComboBox.Items.Add("With core tube")
        Else

        End If
    End Function
    ''' <summary>
    ''' Builds one header line and then one line per row, with fields separated by tabs. For two
    ''' visible columns "A" and "B" and a row holding 5 and Nothing, the text is "A&lt;tab&gt;B", a
    ''' newline, then "5&lt;tab&gt;" and a newline.
    ''' </summary>
    Function CopyDataGridViewToClipboard(ByRef dgv As DataGridView)
        Dim dataObj As DataObject
        Dim selectedtext As String
        Dim col As DataGridViewColumn
        Dim sr As DataGridViewRow

        selectedtext = ""

        ' first get the column names; the visible columns are taken in display order (Mono does not
        ' implement GetFirstColumn and GetNextColumn)
        Dim visibleColumns = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()

        ' This needs at least one visible column; with none, the Substring below throws.
        For Each col In visibleColumns
            'Use the Col.HeaderText if you want to use the headings, otherwise use Col.Name for the variable names
            selectedtext &= col.HeaderText & vbTab
        Next

        ' remove the last vbTab & replace it with vbCrLf
        selectedtext = selectedtext.Substring(0, selectedtext.Length - 1)
        selectedtext &= Environment.NewLine

        ' If the grid shows its new-row placeholder, it is also iterated and yields a line of
        ' empty fields.
        For Each sr In dgv.Rows
            For Each col In visibleColumns
                ' A cell whose value is Nothing adds no text but still gets its tab, so later
                ' fields stay in their columns. Cells are fetched by col.Index, the column's
                ' position in the collection, not by its display position.
                If sr.Cells(col.Index).Value IsNot Nothing Then
                    selectedtext &= sr.Cells(col.Index).Value.ToString()
                End If
                selectedtext &= vbTab
            Next
            ' remove the last vbTab & replace it with vbCrLf
            selectedtext = selectedtext.Substring(0, selectedtext.Length - 1)
            selectedtext &= Environment.NewLine
        Next

        dataObj = New DataObject
        dataObj.SetText(selectedtext)

        ' Passing True keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(dataObj, True)
        MsgBox("Copied to Clipboard!", MsgBoxStyle.Information, "Copy")
    End Function
End Module
