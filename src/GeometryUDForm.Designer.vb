<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeometryUDForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeometryUDForm))
        Me.CalculateTIDCheckBox = New System.Windows.Forms.CheckBox()
        Me.TubeSpiralPitchCalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumberofTurnsTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.SpiralTotalTubeLenghtLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CoreTubeDiameterUnitLabel = New System.Windows.Forms.Label()
        Me.SpiralTotalTubeLengthTextBox = New System.Windows.Forms.TextBox()
        Me.DKTextBox = New System.Windows.Forms.TextBox()
        Me.HelixDiameterUnitLabel = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DHTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CrossSecPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.InsideDOuterCylTextBox = New System.Windows.Forms.TextBox()
        Me.ThicknessTextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.InsideDOuterCylLabel = New System.Windows.Forms.Label()
        Me.PitchUnitLabel = New System.Windows.Forms.Label()
        Me.IDUnitLabel = New System.Windows.Forms.Label()
        Me.ODUnitLabel = New System.Windows.Forms.Label()
        Me.PitchTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ODTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.USRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.SIRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.IDtxtFields = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LoadModeButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DemoLabel = New System.Windows.Forms.Label()
        CType(Me.CrossSecPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CalculateTIDCheckBox
        '
        Me.CalculateTIDCheckBox.AutoSize = True
        Me.CalculateTIDCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalculateTIDCheckBox.Location = New System.Drawing.Point(405, 136)
        Me.CalculateTIDCheckBox.Name = "CalculateTIDCheckBox"
        Me.CalculateTIDCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.CalculateTIDCheckBox.TabIndex = 131
        Me.CalculateTIDCheckBox.Text = "Calculate"
        Me.CalculateTIDCheckBox.UseVisualStyleBackColor = True
        '
        'TubeSpiralPitchCalculateCheckBox
        '
        Me.TubeSpiralPitchCalculateCheckBox.AutoSize = True
        Me.TubeSpiralPitchCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TubeSpiralPitchCalculateCheckBox.Location = New System.Drawing.Point(405, 167)
        Me.TubeSpiralPitchCalculateCheckBox.Name = "TubeSpiralPitchCalculateCheckBox"
        Me.TubeSpiralPitchCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.TubeSpiralPitchCalculateCheckBox.TabIndex = 129
        Me.TubeSpiralPitchCalculateCheckBox.Text = "Calculate"
        Me.TubeSpiralPitchCalculateCheckBox.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(492, 298)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 117
        Me.Label19.Text = "(Nn)"
        '
        'NumberofTurnsTextBox
        '
        Me.NumberofTurnsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberofTurnsTextBox.Enabled = False
        Me.NumberofTurnsTextBox.Location = New System.Drawing.Point(527, 295)
        Me.NumberofTurnsTextBox.Name = "NumberofTurnsTextBox"
        Me.NumberofTurnsTextBox.Size = New System.Drawing.Size(91, 20)
        Me.NumberofTurnsTextBox.TabIndex = 114
        Me.NumberofTurnsTextBox.Tag = "A"
        Me.NumberofTurnsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(492, 246)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 128
        Me.Label31.Text = "(ID)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(492, 220)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 13)
        Me.Label29.TabIndex = 127
        Me.Label29.Text = "(DK)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(492, 194)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 126
        Me.Label28.Text = "(DH)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(492, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 125
        Me.Label27.Text = "(Pt)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(492, 139)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 124
        Me.Label22.Text = "(Di)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(492, 113)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 123
        Me.Label20.Text = "(Tt)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(492, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 106
        Me.Label24.Text = "(L)"
        '
        'SpiralTotalTubeLenghtLabel
        '
        Me.SpiralTotalTubeLenghtLabel.AutoSize = True
        Me.SpiralTotalTubeLenghtLabel.Location = New System.Drawing.Point(624, 272)
        Me.SpiralTotalTubeLenghtLabel.Name = "SpiralTotalTubeLenghtLabel"
        Me.SpiralTotalTubeLenghtLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpiralTotalTubeLenghtLabel.TabIndex = 107
        Me.SpiralTotalTubeLenghtLabel.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(492, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "(OD)"
        '
        'CoreTubeDiameterUnitLabel
        '
        Me.CoreTubeDiameterUnitLabel.AutoSize = True
        Me.CoreTubeDiameterUnitLabel.Location = New System.Drawing.Point(624, 220)
        Me.CoreTubeDiameterUnitLabel.Name = "CoreTubeDiameterUnitLabel"
        Me.CoreTubeDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CoreTubeDiameterUnitLabel.TabIndex = 121
        Me.CoreTubeDiameterUnitLabel.Text = "-"
        '
        'SpiralTotalTubeLengthTextBox
        '
        Me.SpiralTotalTubeLengthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpiralTotalTubeLengthTextBox.Location = New System.Drawing.Point(527, 269)
        Me.SpiralTotalTubeLengthTextBox.Name = "SpiralTotalTubeLengthTextBox"
        Me.SpiralTotalTubeLengthTextBox.Size = New System.Drawing.Size(91, 20)
        Me.SpiralTotalTubeLengthTextBox.TabIndex = 99
        Me.SpiralTotalTubeLengthTextBox.Tag = "A"
        Me.SpiralTotalTubeLengthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DKTextBox
        '
        Me.DKTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DKTextBox.Location = New System.Drawing.Point(527, 217)
        Me.DKTextBox.Name = "DKTextBox"
        Me.DKTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DKTextBox.TabIndex = 120
        Me.DKTextBox.Tag = "A"
        Me.DKTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HelixDiameterUnitLabel
        '
        Me.HelixDiameterUnitLabel.AutoSize = True
        Me.HelixDiameterUnitLabel.Location = New System.Drawing.Point(624, 194)
        Me.HelixDiameterUnitLabel.Name = "HelixDiameterUnitLabel"
        Me.HelixDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HelixDiameterUnitLabel.TabIndex = 119
        Me.HelixDiameterUnitLabel.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(299, 220)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(187, 13)
        Me.Label26.TabIndex = 118
        Me.Label26.Text = "Core Tube (Cylinder) Outside Diameter"
        '
        'DHTextBox
        '
        Me.DHTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DHTextBox.Location = New System.Drawing.Point(527, 191)
        Me.DHTextBox.Name = "DHTextBox"
        Me.DHTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DHTextBox.TabIndex = 116
        Me.DHTextBox.Tag = "A"
        Me.DHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(299, 194)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 13)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Average Diameter of Helix"
        '
        'CrossSecPictureBox
        '
        Me.CrossSecPictureBox.Image = CType(resources.GetObject("CrossSecPictureBox.Image"), System.Drawing.Image)
        Me.CrossSecPictureBox.Location = New System.Drawing.Point(4, 155)
        Me.CrossSecPictureBox.Name = "CrossSecPictureBox"
        Me.CrossSecPictureBox.Size = New System.Drawing.Size(292, 284)
        Me.CrossSecPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CrossSecPictureBox.TabIndex = 113
        Me.CrossSecPictureBox.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(299, 246)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(161, 13)
        Me.Label34.TabIndex = 93
        Me.Label34.Text = "Inside Diameter of Outer Cylinder"
        '
        'ThicknessUnitLabel
        '
        Me.ThicknessUnitLabel.AutoSize = True
        Me.ThicknessUnitLabel.Location = New System.Drawing.Point(624, 113)
        Me.ThicknessUnitLabel.Name = "ThicknessUnitLabel"
        Me.ThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThicknessUnitLabel.TabIndex = 112
        Me.ThicknessUnitLabel.Text = "-"
        '
        'InsideDOuterCylTextBox
        '
        Me.InsideDOuterCylTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideDOuterCylTextBox.Location = New System.Drawing.Point(527, 243)
        Me.InsideDOuterCylTextBox.Name = "InsideDOuterCylTextBox"
        Me.InsideDOuterCylTextBox.Size = New System.Drawing.Size(91, 20)
        Me.InsideDOuterCylTextBox.TabIndex = 97
        Me.InsideDOuterCylTextBox.Tag = "A"
        Me.InsideDOuterCylTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessTextBox
        '
        Me.ThicknessTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThicknessTextBox.Location = New System.Drawing.Point(527, 110)
        Me.ThicknessTextBox.Name = "ThicknessTextBox"
        Me.ThicknessTextBox.Size = New System.Drawing.Size(91, 20)
        Me.ThicknessTextBox.TabIndex = 111
        Me.ThicknessTextBox.Tag = "A"
        Me.ThicknessTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(299, 113)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 13)
        Me.Label17.TabIndex = 110
        Me.Label17.Text = "Tube Thickness"
        '
        'InsideDOuterCylLabel
        '
        Me.InsideDOuterCylLabel.AutoSize = True
        Me.InsideDOuterCylLabel.Location = New System.Drawing.Point(624, 246)
        Me.InsideDOuterCylLabel.Name = "InsideDOuterCylLabel"
        Me.InsideDOuterCylLabel.Size = New System.Drawing.Size(10, 13)
        Me.InsideDOuterCylLabel.TabIndex = 104
        Me.InsideDOuterCylLabel.Text = "-"
        '
        'PitchUnitLabel
        '
        Me.PitchUnitLabel.AutoSize = True
        Me.PitchUnitLabel.Enabled = False
        Me.PitchUnitLabel.Location = New System.Drawing.Point(624, 168)
        Me.PitchUnitLabel.Name = "PitchUnitLabel"
        Me.PitchUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PitchUnitLabel.TabIndex = 105
        Me.PitchUnitLabel.Text = "-"
        '
        'IDUnitLabel
        '
        Me.IDUnitLabel.AutoSize = True
        Me.IDUnitLabel.Enabled = False
        Me.IDUnitLabel.Location = New System.Drawing.Point(624, 139)
        Me.IDUnitLabel.Name = "IDUnitLabel"
        Me.IDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.IDUnitLabel.TabIndex = 103
        Me.IDUnitLabel.Text = "-"
        '
        'ODUnitLabel
        '
        Me.ODUnitLabel.AutoSize = True
        Me.ODUnitLabel.Location = New System.Drawing.Point(624, 87)
        Me.ODUnitLabel.Name = "ODUnitLabel"
        Me.ODUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ODUnitLabel.TabIndex = 102
        Me.ODUnitLabel.Text = "-"
        '
        'PitchTextBox
        '
        Me.PitchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PitchTextBox.Location = New System.Drawing.Point(527, 165)
        Me.PitchTextBox.Name = "PitchTextBox"
        Me.PitchTextBox.Size = New System.Drawing.Size(91, 20)
        Me.PitchTextBox.TabIndex = 98
        Me.PitchTextBox.Tag = "A"
        Me.PitchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDTextBox
        '
        Me.IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDTextBox.Location = New System.Drawing.Point(527, 136)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(91, 20)
        Me.IDTextBox.TabIndex = 96
        Me.IDTextBox.Tag = "A"
        Me.IDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ODTextBox
        '
        Me.ODTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ODTextBox.Location = New System.Drawing.Point(527, 84)
        Me.ODTextBox.Name = "ODTextBox"
        Me.ODTextBox.Size = New System.Drawing.Size(91, 20)
        Me.ODTextBox.TabIndex = 95
        Me.ODTextBox.Tag = "A"
        Me.ODTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(299, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "Spiral Pitch"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(299, 139)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 13)
        Me.Label21.TabIndex = 92
        Me.Label21.Text = "Tube Inner Diameter"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(299, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 91
        Me.Label18.Text = "Tube Outer Diameter"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(299, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 13)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Calculate Spiral Tube Length"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(299, 298)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 13)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "Calculate Number of Turns"
        '
        'USRadioButton1
        '
        Me.USRadioButton1.AutoSize = True
        Me.USRadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.USRadioButton1.Location = New System.Drawing.Point(567, 28)
        Me.USRadioButton1.Name = "USRadioButton1"
        Me.USRadioButton1.Size = New System.Drawing.Size(66, 17)
        Me.USRadioButton1.TabIndex = 169
        Me.USRadioButton1.TabStop = True
        Me.USRadioButton1.Text = "US Units"
        Me.USRadioButton1.UseVisualStyleBackColor = True
        '
        'SIRadioButton2
        '
        Me.SIRadioButton2.AutoSize = True
        Me.SIRadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SIRadioButton2.Location = New System.Drawing.Point(471, 28)
        Me.SIRadioButton2.Name = "SIRadioButton2"
        Me.SIRadioButton2.Size = New System.Drawing.Size(61, 17)
        Me.SIRadioButton2.TabIndex = 168
        Me.SIRadioButton2.TabStop = True
        Me.SIRadioButton2.Text = "SI Units"
        Me.SIRadioButton2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(299, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "Unit of Measurements:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(452, 17)
        Me.Label4.TabIndex = 184
        Me.Label4.Text = "User databases can be used to store data for simulation in projects (all Inputs ar" & _
    "e optional)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 186
        Me.Label6.Text = "ID:"
        '
        'IDtxtFields
        '
        Me.IDtxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDtxtFields.Location = New System.Drawing.Point(405, 58)
        Me.IDtxtFields.Name = "IDtxtFields"
        Me.IDtxtFields.Size = New System.Drawing.Size(213, 20)
        Me.IDtxtFields.TabIndex = 185
        Me.IDtxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LoadModeButton)
        Me.GroupBox3.Controls.Add(Me.DeleteButton)
        Me.GroupBox3.Controls.Add(Me.ClearButton)
        Me.GroupBox3.Controls.Add(Me.AddButton)
        Me.GroupBox3.Location = New System.Drawing.Point(303, 322)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(377, 65)
        Me.GroupBox3.TabIndex = 187
        Me.GroupBox3.TabStop = False
        '
        'LoadModeButton
        '
        Me.LoadModeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadModeButton.Image = My.Resources.Resources.application_view_list
        Me.LoadModeButton.Location = New System.Drawing.Point(319, 18)
        Me.LoadModeButton.Name = "LoadModeButton"
        Me.LoadModeButton.Size = New System.Drawing.Size(50, 39)
        Me.LoadModeButton.TabIndex = 47
        Me.LoadModeButton.Text = "Load"
        Me.LoadModeButton.UseVisualStyleBackColor = True
        '
        'DeleteButton
        '
        Me.DeleteButton.BackgroundImage = CType(resources.GetObject("DeleteButton.BackgroundImage"), System.Drawing.Image)
        Me.DeleteButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.Location = New System.Drawing.Point(90, 18)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(50, 40)
        Me.DeleteButton.TabIndex = 15
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearButton.Image = CType(resources.GetObject("ClearButton.Image"), System.Drawing.Image)
        Me.ClearButton.Location = New System.Drawing.Point(168, 18)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(50, 39)
        Me.ClearButton.TabIndex = 5
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddButton.Image = CType(resources.GetObject("AddButton.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(16, 18)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(50, 39)
        Me.AddButton.TabIndex = 1
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(622, 400)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(50, 39)
        Me.CloseButton.TabIndex = 186
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(4, 26)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(292, 119)
        Me.ListBox2.TabIndex = 188
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Snow
        Me.GroupBox2.Controls.Add(Me.SearchButton)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(302, 393)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(314, 46)
        Me.GroupBox2.TabIndex = 190
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search"
        '
        'SearchButton
        '
        Me.SearchButton.BackgroundImage = CType(resources.GetObject("SearchButton.BackgroundImage"), System.Drawing.Image)
        Me.SearchButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchButton.Location = New System.Drawing.Point(284, 17)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(24, 21)
        Me.SearchButton.TabIndex = 3
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(6, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        Me.TextBox1.TabIndex = 2
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(544, 4)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'GeometryUDForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(684, 443)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.IDtxtFields)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.USRadioButton1)
        Me.Controls.Add(Me.SIRadioButton2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CalculateTIDCheckBox)
        Me.Controls.Add(Me.TubeSpiralPitchCalculateCheckBox)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.NumberofTurnsTextBox)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.SpiralTotalTubeLenghtLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CoreTubeDiameterUnitLabel)
        Me.Controls.Add(Me.SpiralTotalTubeLengthTextBox)
        Me.Controls.Add(Me.DKTextBox)
        Me.Controls.Add(Me.HelixDiameterUnitLabel)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.DHTextBox)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.CrossSecPictureBox)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ThicknessUnitLabel)
        Me.Controls.Add(Me.InsideDOuterCylTextBox)
        Me.Controls.Add(Me.ThicknessTextBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.InsideDOuterCylLabel)
        Me.Controls.Add(Me.PitchUnitLabel)
        Me.Controls.Add(Me.IDUnitLabel)
        Me.Controls.Add(Me.ODUnitLabel)
        Me.Controls.Add(Me.PitchTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.ODTextBox)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GeometryUDForm"
        Me.Text = "Tube Geometry User Database"
        CType(Me.CrossSecPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CalculateTIDCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TubeSpiralPitchCalculateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NumberofTurnsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents SpiralTotalTubeLenghtLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CoreTubeDiameterUnitLabel As System.Windows.Forms.Label
    Friend WithEvents SpiralTotalTubeLengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HelixDiameterUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents DHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CrossSecPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ThicknessUnitLabel As System.Windows.Forms.Label
    Friend WithEvents InsideDOuterCylTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents InsideDOuterCylLabel As System.Windows.Forms.Label
    Friend WithEvents PitchUnitLabel As System.Windows.Forms.Label
    Friend WithEvents IDUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ODUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PitchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ODTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents USRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents SIRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents IDtxtFields As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents LoadModeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
