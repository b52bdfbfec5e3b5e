<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrawingSummary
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
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrawingSummary))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.s_Hoz4_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert4_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.ExportCSVButton = New System.Windows.Forms.Button()
        Me.CopyButton = New System.Windows.Forms.Button()
        Me.ReloadResultsButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DemoLabel = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.s_Hoz4_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert4_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.DemoLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PrintButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ExportCSVButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CopyButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReloadResultsButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(686, 371)
        Me.SplitContainer1.SplitterDistance = 306
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Hoz4_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Hoz3_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Vert4_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Hoz2_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Vert3_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Hoz1_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Vert2_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.s_Vert1_PictureBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer2.Size = New System.Drawing.Size(686, 306)
        Me.SplitContainer2.SplitterDistance = 476
        Me.SplitContainer2.TabIndex = 19
        '
        's_Hoz4_PictureBox
        '
        Me.s_Hoz4_PictureBox.Image = My.Resources.Resources.s_hoz_4
        Me.s_Hoz4_PictureBox.Location = New System.Drawing.Point(3, 3)
        Me.s_Hoz4_PictureBox.Name = "s_Hoz4_PictureBox"
        Me.s_Hoz4_PictureBox.Size = New System.Drawing.Size(245, 125)
        Me.s_Hoz4_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz4_PictureBox.TabIndex = 13
        Me.s_Hoz4_PictureBox.TabStop = False
        Me.s_Hoz4_PictureBox.Visible = False
        '
        's_Hoz3_PictureBox
        '
        Me.s_Hoz3_PictureBox.Image = My.Resources.Resources.s_hoz_3
        Me.s_Hoz3_PictureBox.Location = New System.Drawing.Point(1, 3)
        Me.s_Hoz3_PictureBox.Name = "s_Hoz3_PictureBox"
        Me.s_Hoz3_PictureBox.Size = New System.Drawing.Size(245, 138)
        Me.s_Hoz3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz3_PictureBox.TabIndex = 12
        Me.s_Hoz3_PictureBox.TabStop = False
        Me.s_Hoz3_PictureBox.Visible = False
        '
        's_Vert4_PictureBox
        '
        Me.s_Vert4_PictureBox.Image = My.Resources.Resources.s_vert_4
        Me.s_Vert4_PictureBox.Location = New System.Drawing.Point(3, 54)
        Me.s_Vert4_PictureBox.Name = "s_Vert4_PictureBox"
        Me.s_Vert4_PictureBox.Size = New System.Drawing.Size(126, 246)
        Me.s_Vert4_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert4_PictureBox.TabIndex = 17
        Me.s_Vert4_PictureBox.TabStop = False
        Me.s_Vert4_PictureBox.Visible = False
        '
        's_Hoz2_PictureBox
        '
        Me.s_Hoz2_PictureBox.Image = My.Resources.Resources.s_hoz_2
        Me.s_Hoz2_PictureBox.Location = New System.Drawing.Point(3, 3)
        Me.s_Hoz2_PictureBox.Name = "s_Hoz2_PictureBox"
        Me.s_Hoz2_PictureBox.Size = New System.Drawing.Size(229, 139)
        Me.s_Hoz2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz2_PictureBox.TabIndex = 10
        Me.s_Hoz2_PictureBox.TabStop = False
        Me.s_Hoz2_PictureBox.Visible = False
        '
        's_Vert3_PictureBox
        '
        Me.s_Vert3_PictureBox.Image = My.Resources.Resources.s_vert_3
        Me.s_Vert3_PictureBox.Location = New System.Drawing.Point(2, 52)
        Me.s_Vert3_PictureBox.Name = "s_Vert3_PictureBox"
        Me.s_Vert3_PictureBox.Size = New System.Drawing.Size(134, 246)
        Me.s_Vert3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert3_PictureBox.TabIndex = 16
        Me.s_Vert3_PictureBox.TabStop = False
        Me.s_Vert3_PictureBox.Visible = False
        '
        's_Hoz1_PictureBox
        '
        Me.s_Hoz1_PictureBox.Image = My.Resources.Resources.s_hoz_1
        Me.s_Hoz1_PictureBox.Location = New System.Drawing.Point(1, 3)
        Me.s_Hoz1_PictureBox.Name = "s_Hoz1_PictureBox"
        Me.s_Hoz1_PictureBox.Size = New System.Drawing.Size(231, 139)
        Me.s_Hoz1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz1_PictureBox.TabIndex = 11
        Me.s_Hoz1_PictureBox.TabStop = False
        Me.s_Hoz1_PictureBox.Visible = False
        '
        's_Vert2_PictureBox
        '
        Me.s_Vert2_PictureBox.Image = My.Resources.Resources.s_vert_2
        Me.s_Vert2_PictureBox.Location = New System.Drawing.Point(2, 54)
        Me.s_Vert2_PictureBox.Name = "s_Vert2_PictureBox"
        Me.s_Vert2_PictureBox.Size = New System.Drawing.Size(137, 230)
        Me.s_Vert2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert2_PictureBox.TabIndex = 15
        Me.s_Vert2_PictureBox.TabStop = False
        '
        's_Vert1_PictureBox
        '
        Me.s_Vert1_PictureBox.Image = My.Resources.Resources.s_vert_1
        Me.s_Vert1_PictureBox.Location = New System.Drawing.Point(0, 52)
        Me.s_Vert1_PictureBox.Name = "s_Vert1_PictureBox"
        Me.s_Vert1_PictureBox.Size = New System.Drawing.Size(136, 232)
        Me.s_Vert1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert1_PictureBox.TabIndex = 14
        Me.s_Vert1_PictureBox.TabStop = False
        Me.s_Vert1_PictureBox.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.cross_sec_small
        Me.PictureBox1.Location = New System.Drawing.Point(142, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(332, 233)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(206, 306)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Variable"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column2
        '
        Me.Column2.HeaderText = "Value"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 59
        '
        'Column3
        '
        Me.Column3.HeaderText = "Unit"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 51
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.ForeColor = System.Drawing.Color.Black
        Me.PrintButton.Image = My.Resources.Resources.printer
        Me.PrintButton.Location = New System.Drawing.Point(284, 11)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(63, 38)
        Me.PrintButton.TabIndex = 64
        Me.PrintButton.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.PrintButton, "Print")
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'ExportCSVButton
        '
        Me.ExportCSVButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExportCSVButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportCSVButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportCSVButton.Image = My.Resources.Resources.page_excel
        Me.ExportCSVButton.Location = New System.Drawing.Point(195, 11)
        Me.ExportCSVButton.Name = "ExportCSVButton"
        Me.ExportCSVButton.Size = New System.Drawing.Size(63, 38)
        Me.ExportCSVButton.TabIndex = 63
        Me.ExportCSVButton.Text = "CSV"
        Me.ToolTip1.SetToolTip(Me.ExportCSVButton, "Export grid to csv file")
        Me.ExportCSVButton.UseVisualStyleBackColor = False
        '
        'CopyButton
        '
        Me.CopyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CopyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CopyButton.Image = My.Resources.Resources.page_copy
        Me.CopyButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CopyButton.Location = New System.Drawing.Point(101, 11)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(63, 38)
        Me.CopyButton.TabIndex = 62
        Me.CopyButton.Text = "     Copy"
        Me.ToolTip1.SetToolTip(Me.CopyButton, "Copy grid to clipboard")
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'ReloadResultsButton
        '
        Me.ReloadResultsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ReloadResultsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReloadResultsButton.Image = My.Resources.Resources.arrow_refresh
        Me.ReloadResultsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ReloadResultsButton.Location = New System.Drawing.Point(12, 11)
        Me.ReloadResultsButton.Name = "ReloadResultsButton"
        Me.ReloadResultsButton.Size = New System.Drawing.Size(63, 38)
        Me.ReloadResultsButton.TabIndex = 61
        Me.ReloadResultsButton.Text = "   Results"
        Me.ToolTip1.SetToolTip(Me.ReloadResultsButton, "Re-Calculate results")
        Me.ReloadResultsButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(597, 11)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(63, 38)
        Me.CloseButton.TabIndex = 40
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(434, 31)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'DrawingSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(686, 371)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DrawingSummary"
        Me.Text = "Summary"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.s_Hoz4_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert4_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents s_Vert4_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Vert3_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Vert2_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Vert1_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Hoz4_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Hoz3_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Hoz1_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents s_Hoz2_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ExportCSVButton As System.Windows.Forms.Button
    Friend WithEvents CopyButton As System.Windows.Forms.Button
    Friend WithEvents ReloadResultsButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
