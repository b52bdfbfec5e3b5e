<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ChartForm))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CounterCurrPictureBox = New System.Windows.Forms.PictureBox()
        Me.CoCurrentPictureBox = New System.Windows.Forms.PictureBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.PlotButton = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DemoLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CounterCurrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoCurrentPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.CounterCurrPictureBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CoCurrentPictureBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PlotButton)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DemoLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Chart1)
        Me.SplitContainer1.Size = New System.Drawing.Size(569, 450)
        Me.SplitContainer1.SplitterDistance = 100
        Me.SplitContainer1.TabIndex = 0
        '
        'CounterCurrPictureBox
        '
        Me.CounterCurrPictureBox.Image = My.Resources.Resources.counter_current
        Me.CounterCurrPictureBox.Location = New System.Drawing.Point(0, 4)
        Me.CounterCurrPictureBox.Name = "CounterCurrPictureBox"
        Me.CounterCurrPictureBox.Size = New System.Drawing.Size(98, 156)
        Me.CounterCurrPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CounterCurrPictureBox.TabIndex = 64
        Me.CounterCurrPictureBox.TabStop = False
        Me.CounterCurrPictureBox.Visible = False
        '
        'CoCurrentPictureBox
        '
        Me.CoCurrentPictureBox.Image = My.Resources.Resources.cocurrent
        Me.CoCurrentPictureBox.Location = New System.Drawing.Point(0, 3)
        Me.CoCurrentPictureBox.Name = "CoCurrentPictureBox"
        Me.CoCurrentPictureBox.Size = New System.Drawing.Size(98, 158)
        Me.CoCurrentPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CoCurrentPictureBox.TabIndex = 63
        Me.CoCurrentPictureBox.TabStop = False
        Me.CoCurrentPictureBox.Visible = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(12, 397)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(65, 41)
        Me.CloseButton.TabIndex = 62
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'PlotButton
        '
        Me.PlotButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlotButton.Image = My.Resources.Resources.chart_curve_go
        Me.PlotButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PlotButton.Location = New System.Drawing.Point(12, 311)
        Me.PlotButton.Name = "PlotButton"
        Me.PlotButton.Size = New System.Drawing.Size(65, 41)
        Me.PlotButton.TabIndex = 0
        Me.PlotButton.Text = "Plot"
        Me.PlotButton.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.PlotButton.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.AxisY.MajorGrid.Enabled = False
        ChartArea1.AxisY2.MajorGrid.Enabled = False
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.DimGray
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.BorderWidth = 2
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Row
        Legend1.Name = "Legend1"
        Legend1.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Wide
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Berry
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Color = System.Drawing.Color.Blue
        Series9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Series9.LabelBackColor = System.Drawing.Color.Blue
        Series9.LabelBorderColor = System.Drawing.Color.Black
        Series9.LabelForeColor = System.Drawing.Color.White
        Series9.Legend = "Legend1"
        Series9.LegendText = "Cold Side"
        Series9.MarkerColor = System.Drawing.Color.Blue
        Series9.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series9.Name = "C"
        Series9.SmartLabelStyle.CalloutStyle = System.Windows.Forms.DataVisualization.Charting.LabelCalloutStyle.Box
        Series9.SmartLabelStyle.Enabled = False
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Color = System.Drawing.Color.Red
        Series10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Series10.LabelBackColor = System.Drawing.Color.Red
        Series10.LabelBorderColor = System.Drawing.Color.Black
        Series10.LabelForeColor = System.Drawing.Color.White
        Series10.Legend = "Legend1"
        Series10.LegendText = "Hot Side"
        Series10.MarkerColor = System.Drawing.Color.Red
        Series10.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series10.Name = "H"
        Series10.SmartLabelStyle.Enabled = False
        Series10.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.Chart1.Series.Add(Series9)
        Me.Chart1.Series.Add(Series10)
        Me.Chart1.Size = New System.Drawing.Size(465, 450)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(329, 432)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'ChartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 450)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ChartForm"
        Me.Text = "Temprature Profile"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CounterCurrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoCurrentPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PlotButton As System.Windows.Forms.Button
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents CoCurrentPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CounterCurrentPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CounterCurrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
