''' <summary>
''' Prints ResultsForm and DrawingSummary through PreviewPrintController, so pages are rendered
''' without a printer. Each form's private mRow field is read by reflection to see how far printing
''' got. Both tests first run an example and press Result so that the grids hold rows.
''' </summary>
<Collection("Program")>
Public Class PrintTests

    <Fact>
    Public Sub ResultsPrintOnSeveralPagesWithoutRepeatingARow()
        Ui.Run(Sub()
                   Ui.StartExample("Example 1 - SI UNITS")
                   Ui.Click(Forms.InputForm.ResultButton)
                   Dim results = Forms.ResultsForm
                   ' mRow is recorded on every page. Strictly rising values mean no page starts
                   ' again at an earlier row, and a last value equal to RowCount means every row
                   ' was printed.
                   Dim nextRow = GetType(HelicalCoilHex.ResultsForm).GetField("mRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   Dim pageEnds As New List(Of Integer)
                   AddHandler results.PrintDocument1.PrintPage, Sub(sender, e) pageEnds.Add(nextRow.GetValue(results))
                   results.PrintDocument1.PrintController = New Printing.PreviewPrintController()
                   results.PrintDocument1.Print()
                   Assert.True(pageEnds.Count > 1)
                   For page = 1 To pageEnds.Count - 1
                       Assert.True(pageEnds(page) > pageEnds(page - 1))
                   Next
                   Assert.Equal(results.DataGridView1.RowCount, pageEnds.Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub DrawingSummaryPrintsItsGridAndDrawing()
        Ui.Run(Sub()
                   Ui.StartExample("Example 4 - SI UNITS")
                   Ui.Click(Forms.InputForm.ResultButton)
                   Dim summary = Forms.DrawingSummary
                   Assert.True(summary.s_Hoz4_PictureBox.Visible)
                   Dim pages = 0
                   AddHandler summary.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
                   summary.PrintDocument1.PrintController = New Printing.PreviewPrintController()
                   summary.PrintDocument1.Print()
                   Assert.Equal(1, pages)
                   ' One page holds everything here, and mRow ends at RowCount, so every grid row
                   ' went onto it.
                   Assert.Equal(summary.DataGridView1.RowCount, GetType(HelicalCoilHex.DrawingSummary).GetField("mRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(summary))
               End Sub)
    End Sub

End Class
