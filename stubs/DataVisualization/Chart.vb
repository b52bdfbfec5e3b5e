' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build throws
' NotImplementedException: the members ChartForm uses, and a plain line chart drawn with GDI+.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartDashStyle : NotSet : Solid : End Enum
    Public Enum Docking : Bottom : End Enum
    Public Enum LegendStyle : Row : End Enum
    Public Enum LegendTableStyle : Wide : End Enum
    Public Enum ChartColorPalette : None : Berry : End Enum
    Public Enum SeriesChartType : Line : End Enum
    Public Enum MarkerStyle : None : Cross : End Enum
    Public Enum LabelCalloutStyle : Box : End Enum
    Public Enum AxisType : Primary : Secondary : End Enum
    Public Enum LabelOutsidePlotAreaStyle : Yes : End Enum
    Public Enum LabelAlignmentStyles : Bottom : End Enum
    Public Enum AxisEnabled : [Auto] : [True] : End Enum

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Private ReadOnly AreaList As New ChartAreaCollection
        Private ReadOnly LegendList As New List(Of Legend)
        Private ReadOnly SeriesList As New List(Of Series)
        Private ReadOnly TitleList As New TitleCollection
        Public Property Palette As ChartColorPalette

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ' The collections are changed in place, so each access asks for a repaint.
        Public ReadOnly Property ChartAreas As ChartAreaCollection
            Get
                Invalidate()
                Return AreaList
            End Get
        End Property
        Public ReadOnly Property Legends As List(Of Legend)
            Get
                Invalidate()
                Return LegendList
            End Get
        End Property
        Public ReadOnly Property Series As List(Of Series)
            Get
                Invalidate()
                Return SeriesList
            End Get
        End Property
        Public ReadOnly Property Titles As TitleCollection
            Get
                Invalidate()
                Return TitleList
            End Get
        End Property

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(Color.White)
            Dim top = 8
            For Each t In TitleList
                Dim size = g.MeasureString(t.Text, t.Font)
                g.DrawString(t.Text, t.Font, New SolidBrush(t.ForeColor), (Width - size.Width) / 2, top)
                top += CInt(size.Height) + 4
            Next
            Dim plot As New Rectangle(50, top + 10, Width - 100, Height - top - 80)
            If plot.Width < 10 OrElse plot.Height < 10 OrElse AreaList.Count = 0 Then Exit Sub
            Dim area = AreaList(0)
            ' Unlike the real control, every series is scaled against one shared pair of axes
            ' taken from the first chart area, so each series' ChartArea and YAxisType are ignored
            ' and a Secondary series is drawn on the primary scale.
            Dim points = SeriesList.SelectMany(Function(s) s.Points).ToList()
            If points.Count = 0 Then Exit Sub
            Dim xMin = Limit(area.AxisX.Minimum, points.Min(Function(p) p.XValue))
            Dim xMax = Limit(area.AxisX.Maximum, points.Max(Function(p) p.XValue))
            Dim yMin = Limit(area.AxisY.Minimum, points.Min(Function(p) p.YValues(0)))
            Dim yMax = Limit(area.AxisY.Maximum, points.Max(Function(p) p.YValues(0)))
            If xMax = xMin Then xMax = xMin + 1
            If yMax = yMin Then yMax = yMin + 1
            Dim place = Function(p As DataPoint) New PointF(CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                                                           CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height))
            ' No grid lines, tick marks, markers or dash styles are drawn, whatever MajorGrid,
            ' MarkerStyle or BorderDashStyle say, unlike the real control.
            g.FillRectangle(New SolidBrush(area.BackColor), plot)
            g.DrawRectangle(New Pen(area.BorderColor, Math.Max(1, area.BorderWidth)), plot)
            If area.AxisY.LabelStyle.Enabled Then
                g.DrawString(yMax.ToString("G5"), Font, Brushes.Black, 2, plot.Top)
                g.DrawString(yMin.ToString("G5"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            End If
            If area.AxisX.Title <> "" Then g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.Left, plot.Bottom + 6)
            Dim legendX = plot.Left
            For Each s In SeriesList
                Dim colour = If(s.Color.IsEmpty, Color.Gray, s.Color)
                Dim line = s.Points.Select(place).ToArray()
                If line.Length > 1 Then g.DrawLines(New Pen(colour, Math.Max(1, s.BorderWidth)), line)
                If s.IsValueShownAsLabel Then
                    For i = 0 To line.Length - 1
                        Dim text = s.Points(i).YValues(0).ToString("G5")
                        Dim box As New RectangleF(line(i).X, line(i).Y + 4, g.MeasureString(text, Font).Width, Font.Height)
                        g.FillRectangle(New SolidBrush(If(s.LabelBackColor.IsEmpty, Color.White, s.LabelBackColor)), box)
                        g.DrawString(text, Font, New SolidBrush(If(s.LabelForeColor.IsEmpty, Color.Black, s.LabelForeColor)), box.Location)
                    Next
                End If
                ' Only the first legend's Enabled is read, and each entry shows the series Name
                ' rather than LegendText, unlike the real control.
                If LegendList.Count > 0 AndAlso LegendList(0).Enabled Then
                    g.FillRectangle(New SolidBrush(colour), legendX, Height - 20, 12, 12)
                    g.DrawString(s.Name, Font, Brushes.Black, legendX + 16, Height - 21)
                    legendX += CInt(g.MeasureString(s.Name, Font).Width) + 40
                End If
            Next
        End Sub

        ' A Minimum or Maximum left unset (NaN) follows the data, as the real control's Auto does.
        Private Shared Function Limit(setting As Double, data As Double) As Double
            Return If(Double.IsNaN(setting), data, setting)
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits List(Of ChartArea)
        Default Public Overloads ReadOnly Property Item(name As String) As ChartArea
            Get
                ' A name with no matching area throws InvalidOperationException here, where the
                ' real collection throws ArgumentException.
                Return Me.First(Function(a) a.Name = name)
            End Get
        End Property
    End Class

    Public Class TitleCollection
        Inherits List(Of Title)
        ''' <summary>
        ''' The string becomes the title's Text here, whereas the real TitleCollection.Add(String)
        ''' uses it as the new title's Name and leaves Text empty.
        ''' </summary>
        Public Overloads Function Add(text As String) As Title
            Dim title As New Title With {.Text = text}
            Add(title)
            Return title
        End Function
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property AxisY2 As New Axis
        Public Property BackColor As Color = Color.White
        Public Property BorderColor As Color = Color.Black
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer = 1
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Title As String = ""
        Public Property IsMarginVisible As Boolean = True
        Public Property Enabled As AxisEnabled
        Public Property MajorGrid As New Grid
        Public Property MinorGrid As New Grid
        Public Property LabelStyle As New LabelStyle
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Enabled As Boolean = True
        Public Property Alignment As StringAlignment
        Public Property Docking As Docking
        Public Property LegendStyle As LegendStyle
        Public Property TableStyle As LegendTableStyle
    End Class

    Public Class Title
        Public Property Text As String = ""
        Public Property Font As New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelBackColor As Color
        Public Property LabelForeColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelBorderWidth As Integer
        Public Property Legend As String
        Public Property LegendText As String
        Public Property MarkerColor As Color
        Public Property MarkerStyle As MarkerStyle
        Public Property YAxisType As AxisType
        Public Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
        Public Property CalloutStyle As LabelCalloutStyle
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
        Public Property IsMarkerOverlappingAllowed As Boolean
        Public Property MovingDirection As LabelAlignmentStyles
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
        Public Function AddXY(x As Double, y As Double) As Integer
            Add(New DataPoint With {.XValue = x, .YValues = {y}})
            Return Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

End Namespace
