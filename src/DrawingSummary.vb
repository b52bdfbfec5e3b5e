''' <summary>
''' Shows a summary grid as a child window of SoftwareMainForm and lets the user copy it to the
''' clipboard, export it as a CSV file on the desktop, refill it through DisplayDrawingSummary, or
''' print it. Printing goes through the preview dialog. BeginPrint resets the shared mRow and
''' newpage fields, then PrintPage runs once per page. Each page gets a title, a cross-section
''' image, one layout image chosen by which picture box is visible, and as many grid rows as fit.
''' PrintPage stores in mRow the row the next page starts from and sets HasMorePages until the rows
''' are drawn. Button errors are reported in message boxes, while load, close and page drawing skip
''' errors silently.
''' </summary>
Public Class DrawingSummary
    Private Sub DrawingSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' On Error Resume Next skips each failing line, so the form still loads if the grid has
        ' fewer than three columns or the parent cannot be set.
        Me.MdiParent = SoftwareMainForm

        ' Header clicks on the first three columns can no longer re-sort the grid's rows.
        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click
        Try

            ' Any exception from the copy helper is caught and shown in a message box rather than
            ' ending the program.
            CopyDataGridViewToClipboard(DataGridView1)

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ExportCSVButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCSVButton.Click
        Try
            Dim fpath, fname As String
            'construct sample file name
            Dim rand As System.Random = New Random(DateTime.Now.Millisecond)
            ' The file goes to the current user's desktop folder.
            fpath = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            ' Random.Next excludes its upper bound, so the suffix runs from 1 to 998, giving a
            ' name such as "HCHex Geometry - 412". The seed is the current millisecond, 0 to 999.
            fname = "HCHex Geometry - " & rand.Next(1, 999)
            ' The full path joins the folder, the name and the .csv extension with a backslash.
            Call subExportDGVToCSV(fpath & "\" & fname & ".csv", DataGridView1, False, ",")

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ReloadResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadResultsButton.Click
        On Error GoTo LoadError
        ' Any error raised while refilling the grid jumps to LoadError.
        DisplayDrawingSummary(DataGridView1)
        ' Exit Sub keeps the success path from falling through into the error message below.
        Exit Sub
LoadError:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical, "Error")
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        ' Showing the preview renders the document, which raises BeginPrint and then PrintPage
        ' once per page.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both fields persist between PrintPage calls, so each page continues where the previous one
    ''' stopped. BeginPrint resets them before every run.
    ''' </summary>
    Dim mRow As Integer = 0         'The first row you want to start printing
    Dim newpage As Boolean = True   'True if printing on a new page
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        On Error Resume Next
        ' LineLimit keeps partly fitting lines out of a cell's rectangle, and EllipsisCharacter
        ' trims text too wide for the cell.
        Dim sf As New StringFormat(StringFormatFlags.LineLimit)
        sf.LineAlignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisCharacter

        Dim x_margin As Integer   'Left most place to start printing
        ' The table starts at the top margin on every page, not below the title and images.
        Dim y_margin As Integer = e.MarginBounds.Top
        Dim rect As Rectangle
        Dim maxheight As Integer = 0

        With DataGridView1

            ' The title, subtitle and images are drawn at fixed page coordinates on every page,
            ' not only the first.
            e.Graphics.DrawString("Summary of results", _
                                  New Font("Arial", 16), _
                                  Brushes.Black, _
                                  340, _
                                  70)
            e.Graphics.DrawString("Helical Coil Heat Exchanger Design (HCHex)", _
                                  New Font("Arial", 10), _
                                  Brushes.Black, _
                                  310, _
                                  100)

            e.Graphics.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality

            e.Graphics.DrawImage(My.Resources.cross_sec, _
                     280, _
                     150)

            ' Only the first visible picture box decides which layout image is printed, in the
            ' order vert 1 to 4, then hoz 1 to 4. If none is visible, no layout image is drawn.
            If s_Vert1_PictureBox.Visible Then

                e.Graphics.DrawImage(My.Resources.vert_1, _
                     180, _
                     550)

            Else

                If s_Vert2_PictureBox.Visible Then

                    e.Graphics.DrawImage(My.Resources.vert_2, _
                     180, _
                     550)

                Else

                    If s_Vert3_PictureBox.Visible Then

                        e.Graphics.DrawImage(My.Resources.vert_3, _
                         180, _
                         550)

                    Else

                        If s_Vert4_PictureBox.Visible Then

                            e.Graphics.DrawImage(My.Resources.vert_4, _
                             180, _
                             550)

                        Else

                            If s_Hoz1_PictureBox.Visible Then

                                e.Graphics.DrawImage(My.Resources.hoz_1, _
                             180, _
                             550)

                            Else

                                If s_Hoz2_PictureBox.Visible Then

                                    e.Graphics.DrawImage(My.Resources.hoz_2, _
                             180, _
                             550)

                                Else

                                    If s_Hoz3_PictureBox.Visible Then

                                        e.Graphics.DrawImage(My.Resources.hoz_3, _
                             180, _
                             550)

                                    Else

                                        If s_Hoz4_PictureBox.Visible Then

                                            e.Graphics.DrawImage(My.Resources.hoz_4, _
                             180, _
                             550)

                                        Else

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

            Dim iRow As DataGridViewRow
            Dim cell As DataGridViewCell
            'each new page, print the column headers
            If newpage Then
                'Print the column headers
                iRow = .Rows(mRow)
                x_margin = e.MarginBounds.Left  'x position to start printing
                ' Header cells take their width and height from the cells of row mRow, so the
                ' header columns line up with the data columns below.
                For Each cell In iRow.Cells
                    If cell.Visible Then
                        'Fill and draw the background for the headers
                        rect = New Rectangle(x_margin, y_margin, cell.Size.Width, cell.Size.Height)
                        e.Graphics.FillRectangle(Brushes.LightGray, rect)
                        e.Graphics.DrawRectangle(Pens.Black, rect)

                        'Print the headers with the default format
                        Select Case .Columns(cell.ColumnIndex).DefaultCellStyle.Alignment
                            ' Right-aligned columns draw at the far edge shifted 1 unit left,
                            ' centred ones unshifted, and all others at the near edge shifted 2
                            ' units right. The data cells use the same rule.
                            Case DataGridViewContentAlignment.BottomRight, DataGridViewContentAlignment.MiddleRight
                                sf.Alignment = StringAlignment.Far
                                rect.Offset(-1, 0)
                            Case DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.MiddleCenter
                                sf.Alignment = StringAlignment.Center
                            Case Else
                                sf.Alignment = StringAlignment.Near
                                rect.Offset(2, 0)
                        End Select
                        e.Graphics.DrawString(.Columns(cell.ColumnIndex).HeaderText, _
                                              .Font, _
                                              Brushes.Black, _
                                              rect, _
                                              sf)
                        x_margin += rect.Width  'Increment the starting margin to create a table look
                        maxheight = Math.Max(maxheight, rect.Height)
                    End If
                Next cell
                ' After the header row, drawing moves down by the height of its tallest cell.
                y_margin += maxheight
            End If
            ' Cleared here and set again only when a page fills, so the headers are drawn once at
            ' the top of each page.
            newpage = False


            'Print the Rows
            For i As Integer = mRow To .RowCount - 1
                ' Reaching the grid's blank new-row placeholder ends the page without setting
                ' HasMorePages, which ends the print job.
                If .Rows(i).IsNewRow Then Exit Sub
                iRow = .Rows(i)
                x_margin = e.MarginBounds.Left  'x position of the cell
                ' maxheight restarts at zero so each row advances by its own tallest cell.
                maxheight = 0
                'Set the x margin for every row so that your row will start in the correct column
                x_margin = e.MarginBounds.Left
                For Each cell In iRow.Cells
                    If cell.Visible Then
                        rect = New Rectangle(x_margin, y_margin, cell.Size.Width, cell.Size.Height)
                        e.Graphics.DrawRectangle(Pens.Black, rect)

                        'Print the cells with the default format
                        Select Case .Columns(cell.ColumnIndex).DefaultCellStyle.Alignment
                            Case DataGridViewContentAlignment.BottomRight, DataGridViewContentAlignment.MiddleRight
                                sf.Alignment = StringAlignment.Far
                                rect.Offset(-1, 0)
                            Case DataGridViewContentAlignment.BottomCenter, DataGridViewContentAlignment.MiddleCenter
                                sf.Alignment = StringAlignment.Center
                            Case Else
                                sf.Alignment = StringAlignment.Near
                                rect.Offset(2, 0)
                        End Select
                        ' FormattedValue gives the text as the grid displays it, including any
                        ' column formatting.
                        e.Graphics.DrawString(cell.FormattedValue.ToString(), _
                                              .Font, _
                                              Brushes.Black, _
                                              rect, _
                                              sf)

                        x_margin += rect.Width  'Increment the starting margin to create a table look
                        maxheight = Math.Max(maxheight, rect.Height)
                    End If
                Next cell
                y_margin += maxheight
                ' This is set before the page-full test so that the next page resumes at the row
                ' after the last one drawn. After the last row no page follows.
                mRow = i + 1

                'If we're past the bottom of the margin then we need to start printing on a new page
                'Set HasMorePages = True and exit this sub
                If y_margin + maxheight > e.MarginBounds.Bottom And mRow < .RowCount Then
                    ' The test assumes the next row is as tall as this one. With Bottom 1050 and
                    ' 25-unit rows, the rows ending at 1025 and 1050 still fit. After the row
                    ' ending at 1050, the check 1050 + 25 > 1050 starts a new page. The mRow <
                    ' RowCount part prevents a blank extra page after the last row.
                    e.HasMorePages = True
                    newpage = True
                    ' Leaving the loop with newpage True makes the next PrintPage call draw the
                    ' headers again and resume at row mRow.
                    Exit For
                End If
            Next i

        End With
        
    End Sub


    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resetting here makes each preview or print start from row 0 with headers. Without it, a
        ' second run would begin where the first ended and print nothing.
        mRow = 0
        newpage = True
        ' The preview opens on the first page at 100% zoom.
        PrintPreviewDialog1.PrintPreviewControl.StartPage = 0
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
    End Sub
End Class
