''' <summary>
''' Calls the shared calculation and formatting helpers directly, without any form. The helpers are
''' hot and cold side detection, segment intersection, number formatting and CSV import. One test
''' runs Example 1 so that ResultsForm and DrawingSummary hold results, then checks the CSV export
''' and the tab-separated clipboard copy.
''' </summary>
<Collection("Program")>
Public Class RuleTests

    <Fact>
    Public Sub HotSideIsTheSideThatCools()
        Dim hot As String = Nothing, cold As String = Nothing
        ' The shell pair comes first: shell 150 to 100 falls, so shell is the hot side and tube,
        ' warming from 20 to 60, the cold side.
        HelicalCoilHex.Detect_Hot_Cold_Sides(150, 100, 20, 60, hot, cold)
        Assert.Equal({"Shell Side", "Tube Side"}, {hot, cold})
        HelicalCoilHex.Detect_Hot_Cold_Sides(20, 60, 150, 100, hot, cold)
        Assert.Equal({"Tube Side", "Shell Side"}, {hot, cold})
        ' A side whose two temperatures are equal is still the hot side when the other side warms
        ' (100, 100 against 20 to 60).
        HelicalCoilHex.Detect_Hot_Cold_Sides(100, 100, 20, 60, hot, cold)
        Assert.Equal("Shell Side", hot)
        HelicalCoilHex.Detect_Hot_Cold_Sides(20, 60, 100, 100, hot, cold)
        Assert.Equal("Tube Side", hot)
        HelicalCoilHex.Hot_Side = "Shell Side"
        ' With all four temperatures equal, both sides become "-", even when passed the shared
        ' fields ByRef, so the earlier Shell Side does not survive.
        HelicalCoilHex.Detect_Hot_Cold_Sides(50, 50, 50, 50, HelicalCoilHex.Hot_Side, HelicalCoilHex.Cold_Side)
        Assert.Equal({"-", "-"}, {HelicalCoilHex.Hot_Side, HelicalCoilHex.Cold_Side})
        HelicalCoilHex.Detect_Hot_Cold_Sides(50, 50, 50, 50, hot, cold)
        Assert.Equal({"-", "-"}, {hot, cold})
    End Sub

    <Fact>
    Public Sub SegmentsIntersectIncludingTheirEndsButNotWhenParallel()
        Dim point = "none"
        ' y = x and y = 2 - x cross at (1, 1), which is written to the optional last argument as
        ' text.
        Assert.True(HelicalCoilHex.SegmentsIntersect(0, 0, 2, 2, 0, 2, 2, 0, point))
        Assert.Equal("Point (1, 1)", point)
        ' Segments that touch only at the shared end (2, 2) count as intersecting; the point
        ' argument may be left out.
        Assert.True(HelicalCoilHex.SegmentsIntersect(0, 0, 2, 2, 2, 2, 4, 0))
        ' Parallel segments on y = x and y = x + 1 never meet.
        Assert.False(HelicalCoilHex.SegmentsIntersect(0, 0, 2, 2, 0, 1, 2, 3))
        ' The lines would cross at (1.5, 1.5), but that lies past the first segment's end at (1,
        ' 1), so the segments do not intersect.
        Assert.False(HelicalCoilHex.SegmentsIntersect(0, 0, 1, 1, 3, 0, 0, 3))
    End Sub

    <Fact>
    Public Sub FormatMyNumberUsesDecimalsFromOneUpAndScientificBelow()
        ' Values from 1 up use four decimals with grouping, the same as FormatNumber with 4 digits
        ' gives for 1234.5.
        Assert.Equal(FormatNumber(1234.5, 4), HelicalCoilHex.FormatMyNumber(1234.5))
        Assert.Equal("1.0000", HelicalCoilHex.FormatMyNumber(1))
        ' Below 1, including negatives such as -20, the helper switches to two-decimal scientific
        ' notation.
        Assert.Equal("5.00E-01", HelicalCoilHex.FormatMyNumber(0.5))
        Assert.Equal("-2.00E+01", HelicalCoilHex.FormatMyNumber(-20))
    End Sub

    <Fact>
    Public Sub ResultsAreExportedAsCsvAndCopiedAsTabbedText()
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Directory.CreateDirectory(desktop)
        Ui.Run(Sub()
                   Ui.StartExample("Example 1 - SI UNITS")
                   Ui.Click(Forms.InputForm.ResultButton)
                   Ui.Click(Forms.ResultsForm.ExportCSVButton)
                   ' Single needs exactly one export on the desktop with this prefix, so an export
                   ' left over from an earlier run fails the test.
                   Dim exported = Directory.GetFiles(desktop, "HCHex Summary of results - *.csv").Single()
                   Assert.StartsWith("Exported to: ", Messages.Single())
                   Dim lines = File.ReadAllLines(exported)
                   File.Delete(exported)
                   Assert.Equal("HCHex,Helical Coil Heat Exchanger Design - Demo version,", lines(0))
                   ' One CSV line per grid row, starting with the title line.
                   Assert.Equal(Forms.ResultsForm.DataGridView1.RowCount, lines.Length)

                   Ui.Click(Forms.DrawingSummary.CopyButton)
                   Assert.Equal("Copied to Clipboard!", Messages.Last())
                   ' Split on the platform newline. The first line is the tab-separated header and
                   ' the second is the OD row, 38.1000 mm, as on the summary grid.
                   Dim copied = Clipboard.GetText().Split({Environment.NewLine}, StringSplitOptions.None)
                   Assert.Equal({"Variable" & vbTab & "Value" & vbTab & "Unit", "OD" & vbTab & "38.1000" & vbTab & "mm"}, copied.Take(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultFilesAreReadAsUtf8AfterTheirHeaderLine()
        Dim file = Path.GetTempFileName()
        ' The header line is skipped and the accented text must come back unchanged, so the file
        ' is read as UTF-8 and data starts at grid row 0.
        IO.File.WriteAllText(file, "Variable,Value,Unit" & vbLf & "Température,20,°C" & vbLf)
        Dim grid As New DataGridView With {.ColumnCount = 3}
        HelicalCoilHex.ImportCsvToDataGrid(grid, file)
        IO.File.Delete(file)
        Assert.Equal({"Température", "20", "°C"}, grid.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
    End Sub

End Class
