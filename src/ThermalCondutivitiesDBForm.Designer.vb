<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThermalCondutivitiesDBForm
    Inherits System.Windows.Forms.Form

    'Le formulaire remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ThermalCondutivitiesDBForm))
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.SeaShell
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"111", "202", "100", "99", "45", "43", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo"})
        Me.ListBox4.Location = New System.Drawing.Point(312, 39)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(51, 277)
        Me.ListBox4.TabIndex = 27
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.SeaShell
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"64", "117", "58", "57", "26", "25", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo", "Demo"})
        Me.ListBox3.Location = New System.Drawing.Point(255, 39)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(51, 277)
        Me.ListBox3.TabIndex = 26
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.SeaShell
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {"71 Cu / 28 Zn / 1 Sn", "-", "76 Cu / 22 Zn / 2 Al", "70 Cu / 30 Zn", "-", "0.5 Mo", "-", "90 Cu / 10 Ni", "70 Cu / 30 Ni", "1 Cr / 0.5 Mo", "2.25 Cr / 0.5 Mo", "5 Cr / 0.5 Mo", "12 Cr / 1 Mo", "-", "-", "67 Ni / 30 Cu / 1.4 Fe", "-", "85 Cu / 15 Zn", "17 Cr / 12 Ni / 2 Mo", "18 Cr / 8 Ni", "-"})
        Me.ListBox2.Location = New System.Drawing.Point(128, 39)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(116, 277)
        Me.ListBox2.TabIndex = 25
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.SeaShell
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Admiralty" & Global.Microsoft.VisualBasic.ChrW(9), "Aluminum" & Global.Microsoft.VisualBasic.ChrW(9), "Aluminum Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Carbon Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Carbon-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Copper" & Global.Microsoft.VisualBasic.ChrW(9), "Cupro-Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Cupro-Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Chrome-Moly Steel" & Global.Microsoft.VisualBasic.ChrW(9), "Inconel" & Global.Microsoft.VisualBasic.ChrW(9), "Lead" & Global.Microsoft.VisualBasic.ChrW(9), "Monel" & Global.Microsoft.VisualBasic.ChrW(9), "Nickel" & Global.Microsoft.VisualBasic.ChrW(9), "Red Brass" & Global.Microsoft.VisualBasic.ChrW(9), "Stainless Steel (316) " & Global.Microsoft.VisualBasic.ChrW(9), "Stainless Steel (304)" & Global.Microsoft.VisualBasic.ChrW(9), "Titanium"})
        Me.ListBox1.Location = New System.Drawing.Point(12, 39)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(110, 277)
        Me.ListBox1.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(307, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "W/m 'K"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(247, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Btu/ft h 'F"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(247, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Thermal Conductivity"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(145, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Composition"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Material"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(164, 322)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(56, 39)
        Me.CloseButton.TabIndex = 187
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(9, 343)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'ThermalCondutivitiesDBForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(371, 364)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.DarkRed
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ThermalCondutivitiesDBForm"
        Me.Text = "Material Thermal Condutivity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
