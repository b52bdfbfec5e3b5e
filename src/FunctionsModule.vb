' Helpers for Windows Forms DataGridView grids. One picks a pale color at random. One writes a
' grid's column names and cells to a delimited text file. One reads a comma-separated file back
' into grid rows, discarding its first line, so a file exported with headers comes back as data
' rows only.
Imports System.IO
Imports System.Text

Module FunctionsModule
    'random color generator
    Function randomcolor() As Color
        Dim rand = New Random()
        Dim cs = New List(Of Color) From {
            Color.AliceBlue,
            Color.AntiqueWhite,
            Color.WhiteSmoke,
            Color.Lavender,
            Color.Beige
        }
        ' rand.Next(0, cs.Count) returns 0 to Count-1, so any of the five colors can be picked.
        Dim c As Color = cs(rand.Next(0, cs.Count))
        Return c
    End Function
    '.....................................................................

    Function subExportDGVToCSV(ByVal strExportFileName As String, ByVal DataGridView As DataGridView,
    Optional ByVal blnWriteColumnHeaderNames As Boolean = False,
    Optional ByVal strDelimiterType As String = ",")
        Dim sw As System.IO.StreamWriter
        Dim delim As String
        Dim textline As String
        Dim intLastPosColumn As Integer
        Dim intRow As Integer
        Dim intColumn As Integer

        sw = File.CreateText(strExportFileName)
        delim = strDelimiterType
        ' With 3 columns this is 2, so a delimiter follows columns 0 and 1 but not the last,
        ' giving "a,b,c".
        intLastPosColumn = DataGridView.Columns.Count - 1

        ' Write out header
        textline = ""
        If blnWriteColumnHeaderNames = True Then
            For intColumn = 0 To intLastPosColumn

                ' A delimiter inside a header name is deleted rather than quoted, which keeps one
                ' field per column.
                textline += Replace(DataGridView.Columns(intColumn).Name, delim, "", 1, -1, CompareMethod.Binary) & IIf(intColumn < intLastPosColumn, delim, "")
            Next intColumn
            sw.WriteLine(textline)
        End If

        ' Now write out data, one row at a time
        For intRow = 0 To DataGridView.Rows.Count - 1
            textline = ""
            For intColumn = 0 To intLastPosColumn
                ' Cell values get the same treatment: with delimiter "," the value "1,000" is
                ' written as "1000".
                textline += Replace(DataGridView.Rows(intRow).Cells(intColumn).Value, delim, "", 1, -1, CompareMethod.Binary) & IIf(intColumn < intLastPosColumn, delim, "")
            Next intColumn
            sw.WriteLine(textline)
        Next intRow

        ' Close the StreamWriter
        sw.Close()

        ' Finally, let the user know we have completed the export process
        MsgBox("Exported to: " & strExportFileName, MsgBoxStyle.Information)

    End Function
    '.......................................................................
    Public Function ImportCsvToDataGrid(ByVal dg As DataGridView, ByVal Fname As String)

        Dim sr As New StreamReader(Fname, Encoding.UTF8)
        Dim lineNum As Integer = 0
        Dim line As String = ""
        While sr.Peek <> -1
            If lineNum > 0 Then

                line = sr.ReadLine()
                ' Fields fill cells in column order, split on commas only, whatever delimiter the
                ' export used.
                Dim linearr() As String = Split(line, ",")
                dg.Rows.Add(linearr)
            Else
                line = sr.ReadLine()
            End If
            lineNum += 1
        End While
        sr.Close()

    End Function

End Module
