<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimsForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SimsForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CasesListBox = New System.Windows.Forms.ListBox()
        Me.msgLabel = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.refreshShellUserNuPictureBox = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CasesListBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.refreshShellUserNuPictureBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.msgLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(333, 450)
        Me.SplitContainer1.SplitterDistance = 398
        Me.SplitContainer1.TabIndex = 0
        '
        'CasesListBox
        '
        Me.CasesListBox.BackColor = System.Drawing.Color.Gainsboro
        Me.CasesListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CasesListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CasesListBox.ForeColor = System.Drawing.Color.Blue
        Me.CasesListBox.FormattingEnabled = True
        Me.CasesListBox.ItemHeight = 16
        Me.CasesListBox.Location = New System.Drawing.Point(0, 0)
        Me.CasesListBox.Name = "CasesListBox"
        Me.CasesListBox.Size = New System.Drawing.Size(333, 398)
        Me.CasesListBox.TabIndex = 0
        '
        'msgLabel
        '
        Me.msgLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.msgLabel.ForeColor = System.Drawing.Color.Green
        Me.msgLabel.Location = New System.Drawing.Point(12, 9)
        Me.msgLabel.Name = "msgLabel"
        Me.msgLabel.Size = New System.Drawing.Size(236, 32)
        Me.msgLabel.TabIndex = 42
        Me.msgLabel.Visible = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(284, 7)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(46, 38)
        Me.CloseButton.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close and delete all cases")
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'refreshShellUserNuPictureBox
        '
        Me.refreshShellUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshShellUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshShellUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshShellUserNuPictureBox.Location = New System.Drawing.Point(254, 18)
        Me.refreshShellUserNuPictureBox.Name = "refreshShellUserNuPictureBox"
        Me.refreshShellUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshShellUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshShellUserNuPictureBox.TabIndex = 43
        Me.refreshShellUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshShellUserNuPictureBox, "Refresh case list")
        '
        'SimsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 450)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SimsForm"
        Me.Text = "Case List"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CasesListBox As System.Windows.Forms.ListBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents msgLabel As System.Windows.Forms.Label
    Friend WithEvents refreshShellUserNuPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
