<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadForm))
        Me.Loadfile1RadioButton = New System.Windows.Forms.RadioButton()
        Me.Loadfile2RadioButton = New System.Windows.Forms.RadioButton()
        Me.projectsListBox = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DeleteProjectButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Loadfile1RadioButton
        '
        Me.Loadfile1RadioButton.AutoSize = True
        Me.Loadfile1RadioButton.Location = New System.Drawing.Point(12, 12)
        Me.Loadfile1RadioButton.Name = "Loadfile1RadioButton"
        Me.Loadfile1RadioButton.Size = New System.Drawing.Size(274, 17)
        Me.Loadfile1RadioButton.TabIndex = 40
        Me.Loadfile1RadioButton.Text = "List of Projects (Available under default saving folder)"
        Me.Loadfile1RadioButton.UseVisualStyleBackColor = True
        '
        'Loadfile2RadioButton
        '
        Me.Loadfile2RadioButton.AutoSize = True
        Me.Loadfile2RadioButton.Location = New System.Drawing.Point(12, 159)
        Me.Loadfile2RadioButton.Name = "Loadfile2RadioButton"
        Me.Loadfile2RadioButton.Size = New System.Drawing.Size(271, 17)
        Me.Loadfile2RadioButton.TabIndex = 39
        Me.Loadfile2RadioButton.Text = "Click below to load a project from a different location"
        Me.Loadfile2RadioButton.UseVisualStyleBackColor = True
        '
        'projectsListBox
        '
        Me.projectsListBox.BackColor = System.Drawing.Color.DarkRed
        Me.projectsListBox.Enabled = False
        Me.projectsListBox.ForeColor = System.Drawing.Color.White
        Me.projectsListBox.FormattingEnabled = True
        Me.projectsListBox.HorizontalScrollbar = True
        Me.projectsListBox.Location = New System.Drawing.Point(12, 35)
        Me.projectsListBox.Name = "projectsListBox"
        Me.projectsListBox.Size = New System.Drawing.Size(251, 108)
        Me.projectsListBox.TabIndex = 35
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(12, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 39)
        Me.Button1.TabIndex = 38
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DeleteProjectButton
        '
        Me.DeleteProjectButton.BackColor = System.Drawing.Color.White
        Me.DeleteProjectButton.Enabled = False
        Me.DeleteProjectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteProjectButton.Image = CType(resources.GetObject("DeleteProjectButton.Image"), System.Drawing.Image)
        Me.DeleteProjectButton.Location = New System.Drawing.Point(269, 104)
        Me.DeleteProjectButton.Name = "DeleteProjectButton"
        Me.DeleteProjectButton.Size = New System.Drawing.Size(48, 39)
        Me.DeleteProjectButton.TabIndex = 37
        Me.DeleteProjectButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(269, 182)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(48, 39)
        Me.CloseButton.TabIndex = 36
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.White
        Me.LoadButton.Enabled = False
        Me.LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadButton.Image = CType(resources.GetObject("LoadButton.Image"), System.Drawing.Image)
        Me.LoadButton.Location = New System.Drawing.Point(269, 35)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(48, 39)
        Me.LoadButton.TabIndex = 34
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(87, 230)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'LoadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(321, 246)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.Loadfile1RadioButton)
        Me.Controls.Add(Me.Loadfile2RadioButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DeleteProjectButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.projectsListBox)
        Me.Controls.Add(Me.LoadButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "LoadForm"
        Me.Text = "Load Project"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Loadfile1RadioButton As Windows.Forms.RadioButton
    Friend WithEvents Loadfile2RadioButton As Windows.Forms.RadioButton
    Friend WithEvents Button1 As Windows.Forms.Button
    Friend WithEvents DeleteProjectButton As Windows.Forms.Button
    Friend WithEvents CloseButton As Windows.Forms.Button
    Friend WithEvents projectsListBox As Windows.Forms.ListBox
    Friend WithEvents LoadButton As Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As Windows.Forms.OpenFileDialog
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
