''' <summary>
''' Shows a results summary in DataGridView1 and lets the user copy it, export it to CSV, print it
''' and pick a case in either grid. ReloadResultsButton reads the unit choice from InputForm and
''' calls Detect_Hot_Cold_Sides and Display_Results_Grid to refill the grid. It then colours rows by
''' the label in column 0 and refreshes the DrawingSummary grid. Printing uses the fields mRow and
''' newpage as shared state: PrintDocument1_BeginPrint resets them, and each PrintPage call resumes
''' drawing from where the previous page stopped. The CaseIDComboBox handler selects the matching
''' case row in both grids.
''' </summary>
Public Class ResultsForm

    ''' <summary>
    ''' Index of the next grid row to print. It carries over between PrintPage calls so each page
    ''' continues from the last drawn row, and BeginPrint sets it back to 0.
    ''' </summary>
    Private mRow As Integer = 0
    ''' <summary>
    ''' True when the next PrintPage call starts a fresh page, which triggers the measuring pass
    ''' that pushes the table down by one row height; PrintPage clears it and sets it again only
    ''' when a page overflows.
    ''' </summary>
    Private newpage As Boolean = True

#Region " FORM LOADING/CLOSING EVENTS "

    Private Sub ResultsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If setting MdiParent fails, that statement is skipped and the form opens without a
        ' parent window.
        On Error Resume Next

        Me.MdiParent = SoftwareMainForm

    End Sub

#End Region


#Region " DATAGRIDVIEW EVENTS "

    ''' <summary>
    ''' Refreshes the unit flags from InputForm, then refills the grid and styles it. Later colour
    ''' assignments replace earlier ones on the same row, so the order of the blocks below decides
    ''' what is shown.
    ''' </summary>
    Private Sub ReloadResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadResultsButton.Click

        ' Any failure below goes to the Catch, which shows it. The rest of the styling is then
        ' skipped, and DrawingSummary is not refreshed.
        Try
            ' If neither radio button is checked, SIUnits and USUnits keep whatever values they
            ' already had.
            If InputForm.SIRadioButton.Checked Then
                SIUnits = True
                USUnits = False
            End If

            If InputForm.USRadioButton.Checked Then
                SIUnits = False
                USUnits = True
            End If

            ' Runs before the grid is filled and styled, because every colouring branch below
            ' tests Hot_Side and Cold_Side.
            Call Detect_Hot_Cold_Sides(S_T1, S_T2, T_T1, T_T2, Hot_Side, Cold_Side)

            ' The styling below indexes columns 0 to 2 and rows 0 to 10 directly, so the filled
            ' grid needs at least 3 columns and 11 rows; with fewer, the index throws and the
            ' Catch reports it.
            Call Display_Results_Grid(DataGridView1)

            With DataGridView1
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = True ' this is in order to be able to delete a faulty case manually from the grid
                .AllowUserToOrderColumns = False
                ' Each reload picks a new colour for alternating rows. It only shows on rows that
                ' are not given their own DefaultCellStyle.BackColor below, because a row's own
                ' style takes precedence.
                .AlternatingRowsDefaultCellStyle.BackColor = randomcolor()
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersVisible = False
                .EnableHeadersVisualStyles = False
                .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Brown

                ' Column 0 grows to fit all its cells, column 1 fits only the rows on screen, and
                ' column 2 takes whatever width remains.
                .Columns.Item(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns.Item(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                .Columns.Item(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                .Columns.Item(0).Visible = True
                .Columns.Item(1).Visible = True
                .Columns.Item(2).Visible = True

                .Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable

                ' Rows 0 to 10 are styled by position, not by label. Row 10 becomes a brown bold
                ' band and rows 0 to 9 black; the label loops that follow can still recolour these
                ' rows.
                .Rows(10).DefaultCellStyle.BackColor = Color.Brown
                .Rows(10).DefaultCellStyle.ForeColor = Color.White
                .Rows(10).DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)

                For i As Integer = 0 To 9
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White
                Next i

                ' The hot side is always pink and the cold side blue, whichever physical side each
                ' is. If Hot_Side and Cold_Side hold any other pair of values, neither block runs
                ' and the section rows keep the colours set above.
                If Hot_Side = "Shell Side" And Cold_Side = "Tube Side" Then
                    For i As Integer = 0 To .Rows.Count - 1
                        If .Rows(i).Cells(0).Value = "Shell Side" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Tube Side" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Geometry & Layout" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Area & Thermal Design" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                    Next
                End If

                ' Same label scan as the block above with the pink and blue swapped, because here
                ' the tube side is hot.
                If Hot_Side = "Tube Side" And Cold_Side = "Shell Side" Then
                    For i As Integer = 0 To .Rows.Count - 1
                        If .Rows(i).Cells(0).Value = "Tube Side" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Shell Side" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Geometry & Layout" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                        If .Rows(i).Cells(0).Value = "Area & Thermal Design" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                            .Rows(i).Cells(0).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                    Next i
                End If

                ' Runs last, so in multi-case mode these colours replace any set above on rows
                ' with these labels. Header-label rows become black, Description brown, and Case
                ' ID bisque and bold.
                If InputForm.MultiCaseCheckBox.Checked = True Then
                    For i As Integer = 0 To .Rows.Count - 1

                        If .Rows(i).Cells(0).Value = "HCHex" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Company" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Project Name" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Project Number" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Engineer" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Revision" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Item Tag" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Item Description" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Remarks" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Date" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Black
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Description" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Brown
                            .Rows(i).DefaultCellStyle.ForeColor = Color.White
                        End If
                        If .Rows(i).Cells(0).Value = "Case ID" Then
                            .Rows(i).DefaultCellStyle.BackColor = Color.Bisque
                            .Rows(i).DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                        End If
                    Next i
                End If
            End With
            ' The summary window is made visible before it is filled, so a closed or hidden
            ' summary reappears on every reload.
            If DrawingSummary.Visible = False Then DrawingSummary.Visible = True
            Call DisplayDrawingSummary(DrawingSummary.DataGridView1)

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

#End Region

#Region " BUTTONS CLICK EVENTS "

    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click
        Try
            ' Any failure raised by CopyDataGridViewToClipboard is shown in a message box.
            Call CopyDataGridViewToClipboard(Me.DataGridView1)
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ExportCSVButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCSVButton.Click

        Try
            ' Random.Next(1, 999) excludes the upper bound, so the file suffix is 1 to 998, for
            ' example "HCHex Summary of results - 417.csv" on the desktop. Nothing prevents two
            ' exports from drawing the same number.
            Dim RandNumberGenerator = New Random(DateTime.Now.Millisecond)
            Dim FolderPath As String = Environment.GetFolderPath _
            (Environment.SpecialFolder.DesktopDirectory)
            Dim FileName As String = "HCHex Summary of results - " & RandNumberGenerator.Next(1, 999)

            ' The full path is the desktop folder, a backslash, the generated name and ".csv".
            Call subExportDGVToCSV(FolderPath + "\" + FileName + ".csv", DataGridView1, False, ",")
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        ' Any error raised while closing is ignored.
        Me.Close()
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' The preview fires BeginPrint and then PrintPage once per page. Printing from the preview
        ' dialog fires them again, which is why BeginPrint resets the row cursor.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

#End Region

#Region " PRINT DOCUMENT EVENTS "


    ''' <summary>
    ''' Draws one page: two title lines, then rows from mRow onward as bordered cells with the same
    ''' widths and heights as in the grid. It stops at the bottom margin and sets HasMorePages when
    ''' rows are left.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Any failing drawing statement is skipped and the page carries on with the next one.
        On Error Resume Next

        Dim g = e.Graphics

        ' LineLimit draws only whole lines that fit the cell height, and text that still does not
        ' fit ends in an ellipsis.
        Dim sf As New StringFormat(StringFormatFlags.LineLimit)
        sf.LineAlignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisCharacter

        Dim table As DataGridView = DataGridView1

        Dim topMargin As Integer = e.MarginBounds.Top
        Dim leftMargin As Integer = e.MarginBounds.Left
        Dim allColumnsWidth As Integer

        Dim cellBounds As Rectangle
        Dim maxCellHeight As Integer = 0

        ' The titles are drawn on every page at fixed page coordinates, independent of
        ' MarginBounds.
        g.DrawString("Summary of results", New Font("Arial", 16), Brushes.Black, 95, 70)
        g.DrawString("Helical Coil Heat Exchanger Design (HCHex)", New Font("Arial", 10), Brushes.Black, 95, 100)

        'calculate columns width

        If Me.newpage Then

            'calcolo le dimensioni delle colonne della griglia
            With table
                'ogni cella nella row attuale
                Dim Row = .Rows(Me.mRow)
                ' Measuring pass on a new page: it walks the visible cells of row mRow to find the
                ' tallest one. Nothing is drawn here; the only lasting effect is moving topMargin
                ' down.
                allColumnsWidth = leftMargin
                For Each Cell As DataGridViewCell In Row.Cells
                    If Cell.Visible Then

                        cellBounds = New Rectangle _
                        (allColumnsWidth, topMargin, Cell.Size.Width, Cell.Size.Height)

                        'impostazioni di formattazione
                        Select Case table.Columns(Cell.ColumnIndex).DefaultCellStyle.Alignment
                            Case DataGridViewContentAlignment.MiddleRight, _
                                DataGridViewContentAlignment.BottomRight

                                sf.Alignment = StringAlignment.Far

                                ' Offset moves the rectangle but keeps its width, so the column
                                ' advance below is unaffected by the alignment padding.
                                cellBounds.Offset(-1, 0)

                            Case DataGridViewContentAlignment.MiddleCenter, _
                                DataGridViewContentAlignment.BottomCenter

                                sf.Alignment = StringAlignment.Center

                            Case Else

                                sf.Alignment = StringAlignment.Near

                                cellBounds.Offset(2, 0)

                        End Select

                        allColumnsWidth += cellBounds.Width

                        maxCellHeight = Math.Max(maxCellHeight, cellBounds.Height)

                    End If
                Next

                ' The table starts one row height below the top margin. For example, with 22-unit
                ' rows the first printed row sits at MarginBounds.Top + 22.
                topMargin += maxCellHeight
            End With
        End If
        ' Cleared so that further rows on this page are not measured again; it is only set back to
        ' True when the page overflows.
        Me.newpage = False

        ' Resumes at mRow, so every page after the first starts with the first row that did not
        ' fit on the previous page.
        For rowCounter As Integer = Me.mRow To table.RowCount - 1

            'controllo se è l'ultima riga del Datagrid puoi anche non
            'visualizzarla nella stampa perchè è vuota!
            If table.Rows(rowCounter).IsNewRow Then
                ' Reaching the placeholder new row ends the document, because HasMorePages stays
                ' False.
                Return
            End If

            'disegno la selezione delle celle,gli sfondi e le cornici
            With table
                Dim Row = .Rows(rowCounter)
                allColumnsWidth = leftMargin
                ' Reset for each row so the page-bottom test uses this row's own height.
                maxCellHeight = 0
                allColumnsWidth = leftMargin

                For Each Cell As DataGridViewCell In Row.Cells
                    If Cell.Visible Then

                        cellBounds = New Rectangle _
                            (allColumnsWidth, topMargin, Cell.Size.Width, Cell.Size.Height)

                        ' Colouring goes by the row's column 0 label and fills every visible cell
                        ' of the row: MistyRose for the hot side and LightBlue for the cold side,
                        ' matching the pink and blue used on screen.
                        If Hot_Side = "Shell Side" And Cold_Side = "Tube Side" Then

                            If Row.Cells(0).Value = "Shell Side" Then

                                Using cellsFillBrush As New SolidBrush(Color.MistyRose)

                                    e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                                End Using

                            End If

                            If Row.Cells(0).Value = "Tube Side" Then

                                Using cellsFillBrush As New SolidBrush(Color.LightBlue)

                                    e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                                End Using

                            End If
                        End If

                        If Hot_Side = "Tube Side" And Cold_Side = "Shell Side" Then

                            If Row.Cells(0).Value = "Tube Side" Then

                                Using cellsFillBrush As New SolidBrush(Color.MistyRose)

                                    e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                                End Using

                            End If

                            If Row.Cells(0).Value = "Shell Side" Then

                                Using cellsFillBrush As New SolidBrush(Color.LightBlue)

                                    e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                                End Using

                            End If

                        End If

                        ' Fills are drawn before the border and the text so that both stay visible
                        ' on top of the background.
                        If Row.Cells(0).Value = "Description" Then

                            Using cellsFillBrush As New SolidBrush(Color.Gainsboro)

                                e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                            End Using

                        End If

                        If Row.Cells(0).Value = "Geometry & Layout" Then

                            Using cellsFillBrush As New SolidBrush(Color.LightYellow)

                                e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                            End Using

                        End If

                        If Row.Cells(0).Value = "Area & Thermal Design" Then

                            Using cellsFillBrush As New SolidBrush(Color.LightYellow)

                                e.Graphics.FillRectangle(cellsFillBrush, cellBounds)
                            End Using

                        End If

                        'disegno la cornice della cella
                        e.Graphics.DrawRectangle(Pens.Black, cellBounds)

                        'impostazioni di formattazione delle font
                        Select Case table.Columns(Cell.ColumnIndex).DefaultCellStyle.Alignment
                            ' The Offset happens after the border is drawn, so only the text
                            ' shifts: 1 unit left for right-aligned columns and 2 units right for
                            ' left-aligned ones.
                            Case DataGridViewContentAlignment.MiddleRight, _
                                DataGridViewContentAlignment.BottomRight

                                sf.Alignment = StringAlignment.Far

                                cellBounds.Offset(-1, 0)

                            Case DataGridViewContentAlignment.MiddleCenter, _
                                DataGridViewContentAlignment.BottomCenter

                                sf.Alignment = StringAlignment.Center

                            Case Else

                                sf.Alignment = StringAlignment.Near

                                cellBounds.Offset(2, 0)

                        End Select

                        ' FormattedValue prints the text as the grid formats it, not the raw cell
                        ' value.
                        e.Graphics.DrawString(Cell.FormattedValue.ToString, table.Font, _
                        Brushes.Black, cellBounds, sf)

                        'incremento la dimensione all orizontale cella completata
                        allColumnsWidth += cellBounds.Width

                        'memorizzo di volta in volta la dimensione massima in verticale
                        'delle celle
                        maxCellHeight = Math.Max(maxCellHeight, cellBounds.Height)

                    End If
                Next
                'incremento la dimensione all'ordinata
                topMargin += maxCellHeight
            End With

            ' The position advances before the page-bottom test, so the next page starts after the
            ' row just drawn and nothing prints twice. After the last row no page follows.
            Me.mRow = rowCounter + 1

            'controllo se sono arrivato al fondo pagina ne approfitto 
            'per cambiarla!
            If (topMargin + maxCellHeight) > e.MarginBounds.Bottom And Me.mRow < table.RowCount Then
                ' Breaks when one more row of the same height would pass the bottom margin. For
                ' example, with Bottom 1050, topMargin 1030 and height 22, 1052 > 1050, so it
                ' breaks. HasMorePages makes PrintDocument call PrintPage again, which resumes at
                ' mRow with the measuring pass.
                e.HasMorePages = True
                Me.newpage = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs before the first page of each preview or print run, so every run starts again from row
    ''' 0.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        mRow = 0
        newpage = True

        ' The preview opens on page 0 at 100% zoom.
        PrintPreviewDialog1.PrintPreviewControl.StartPage = 0
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
    End Sub


#End Region



    ''' <summary>
    ''' Selects the first row whose column 1 text matches the chosen case, with spaces trimmed on
    ''' both sides, in this grid and then in the drawing summary grid.
    ''' </summary>
    Private Sub CaseIDComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CaseIDComboBox.SelectedIndexChanged

        ' Any error in the search, such as an unreadable cell, skips that statement and the search
        ' continues.
        On Error Resume Next

        With DataGridView1
            ' Grids with 0 or 1 rows are not searched, so nothing gets selected in them.
            If .Rows.Count > 1 Then
                For j As Integer = 0 To .Rows.Count - 1
                    If Trim(.Rows(j).Cells(1).Value) = Trim(CaseIDComboBox.Text) Then
                        .Rows(j).Cells(1).Selected = True
                        Exit For
                    End If
                Next
            End If
        End With

        ' The summary grid is searched only while it is visible; the reload handler makes it
        ' visible.
        If DrawingSummary.Visible Then
            With DrawingSummary.DataGridView1
                If .Rows.Count > 1 Then
                    For j As Integer = 0 To .Rows.Count - 1
                        If Trim(.Rows(j).Cells(1).Value) = Trim(CaseIDComboBox.Text) Then
                            .Rows(j).Cells(1).Selected = True
                            Exit For
                        End If
                    Next
                End If
            End With
        End If


    End Sub
End Class
