<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluidsDBForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluidsDBForm))
        Me.TemperatureComboBox = New System.Windows.Forms.ComboBox()
        Me.massflowrateunitLabel = New System.Windows.Forms.Label()
        Me.LatentHtUnitLabel = New System.Windows.Forms.Label()
        Me.MassFlowRateTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LatentHtTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ViscocityWallUnitLabel = New System.Windows.Forms.Label()
        Me.FoulingFactorUnitLabel = New System.Windows.Forms.Label()
        Me.DensityUnitLabel = New System.Windows.Forms.Label()
        Me.ViscocityUnitLabel = New System.Windows.Forms.Label()
        Me.USRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.SIRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label1_10 = New System.Windows.Forms.Label()
        Me.SpecificHeatUnitLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LoadModeButton = New System.Windows.Forms.Button()
        Me.LoadtoShellSideRadioButton = New System.Windows.Forms.RadioButton()
        Me.LoadtoTubeSideButton = New System.Windows.Forms.RadioButton()
        Me.ViscocityWalltxtFields = New System.Windows.Forms.TextBox()
        Me.PrandtlNotxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_13 = New System.Windows.Forms.Label()
        Me.Label1_12 = New System.Windows.Forms.Label()
        Me.ThermalConductivitytxtFields = New System.Windows.Forms.TextBox()
        Me.OutletTemptxtFields = New System.Windows.Forms.TextBox()
        Me.NametxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FoulingFactortxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_6 = New System.Windows.Forms.Label()
        Me.Label1_11 = New System.Windows.Forms.Label()
        Me.DensitytxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_5 = New System.Windows.Forms.Label()
        Me.ViscocitytxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_4 = New System.Windows.Forms.Label()
        Me.SpecificHeattxtFields = New System.Windows.Forms.TextBox()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.InletTemptxtFields = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.IDtxtFields = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TemperatureComboBox
        '
        Me.TemperatureComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TemperatureComboBox.FormattingEnabled = True
        Me.TemperatureComboBox.Location = New System.Drawing.Point(253, 94)
        Me.TemperatureComboBox.Name = "TemperatureComboBox"
        Me.TemperatureComboBox.Size = New System.Drawing.Size(42, 21)
        Me.TemperatureComboBox.TabIndex = 182
        '
        'massflowrateunitLabel
        '
        Me.massflowrateunitLabel.AutoSize = True
        Me.massflowrateunitLabel.Location = New System.Drawing.Point(253, 293)
        Me.massflowrateunitLabel.Name = "massflowrateunitLabel"
        Me.massflowrateunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.massflowrateunitLabel.TabIndex = 181
        Me.massflowrateunitLabel.Text = "-"
        '
        'LatentHtUnitLabel
        '
        Me.LatentHtUnitLabel.AutoSize = True
        Me.LatentHtUnitLabel.Location = New System.Drawing.Point(253, 345)
        Me.LatentHtUnitLabel.Name = "LatentHtUnitLabel"
        Me.LatentHtUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LatentHtUnitLabel.TabIndex = 180
        Me.LatentHtUnitLabel.Text = "-"
        '
        'MassFlowRateTextBox
        '
        Me.MassFlowRateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MassFlowRateTextBox.Location = New System.Drawing.Point(177, 290)
        Me.MassFlowRateTextBox.Name = "MassFlowRateTextBox"
        Me.MassFlowRateTextBox.Size = New System.Drawing.Size(70, 20)
        Me.MassFlowRateTextBox.TabIndex = 179
        Me.MassFlowRateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(11, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 17)
        Me.Label8.TabIndex = 178
        Me.Label8.Text = "Mass Flow rate:"
        '
        'LatentHtTextBox
        '
        Me.LatentHtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LatentHtTextBox.Location = New System.Drawing.Point(177, 342)
        Me.LatentHtTextBox.Name = "LatentHtTextBox"
        Me.LatentHtTextBox.Size = New System.Drawing.Size(70, 20)
        Me.LatentHtTextBox.TabIndex = 177
        Me.LatentHtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(12, 345)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 17)
        Me.Label7.TabIndex = 176
        Me.Label7.Text = "Latent Heat:"
        '
        'ViscocityWallUnitLabel
        '
        Me.ViscocityWallUnitLabel.AutoSize = True
        Me.ViscocityWallUnitLabel.Location = New System.Drawing.Point(253, 212)
        Me.ViscocityWallUnitLabel.Name = "ViscocityWallUnitLabel"
        Me.ViscocityWallUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscocityWallUnitLabel.TabIndex = 173
        Me.ViscocityWallUnitLabel.Text = "-"
        '
        'FoulingFactorUnitLabel
        '
        Me.FoulingFactorUnitLabel.AutoSize = True
        Me.FoulingFactorUnitLabel.Location = New System.Drawing.Point(253, 264)
        Me.FoulingFactorUnitLabel.Name = "FoulingFactorUnitLabel"
        Me.FoulingFactorUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FoulingFactorUnitLabel.TabIndex = 172
        Me.FoulingFactorUnitLabel.Text = "-"
        '
        'DensityUnitLabel
        '
        Me.DensityUnitLabel.AutoSize = True
        Me.DensityUnitLabel.Location = New System.Drawing.Point(253, 238)
        Me.DensityUnitLabel.Name = "DensityUnitLabel"
        Me.DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitLabel.TabIndex = 171
        Me.DensityUnitLabel.Text = "-"
        '
        'ViscocityUnitLabel
        '
        Me.ViscocityUnitLabel.AutoSize = True
        Me.ViscocityUnitLabel.Location = New System.Drawing.Point(253, 186)
        Me.ViscocityUnitLabel.Name = "ViscocityUnitLabel"
        Me.ViscocityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscocityUnitLabel.TabIndex = 170
        Me.ViscocityUnitLabel.Text = "-"
        '
        'USRadioButton1
        '
        Me.USRadioButton1.AutoSize = True
        Me.USRadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.USRadioButton1.Location = New System.Drawing.Point(501, 49)
        Me.USRadioButton1.Name = "USRadioButton1"
        Me.USRadioButton1.Size = New System.Drawing.Size(66, 17)
        Me.USRadioButton1.TabIndex = 166
        Me.USRadioButton1.TabStop = True
        Me.USRadioButton1.Text = "US Units"
        Me.USRadioButton1.UseVisualStyleBackColor = True
        '
        'SIRadioButton2
        '
        Me.SIRadioButton2.AutoSize = True
        Me.SIRadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SIRadioButton2.Location = New System.Drawing.Point(501, 26)
        Me.SIRadioButton2.Name = "SIRadioButton2"
        Me.SIRadioButton2.Size = New System.Drawing.Size(61, 17)
        Me.SIRadioButton2.TabIndex = 165
        Me.SIRadioButton2.TabStop = True
        Me.SIRadioButton2.Text = "SI Units"
        Me.SIRadioButton2.UseVisualStyleBackColor = True
        '
        'Label1_10
        '
        Me.Label1_10.AutoSize = True
        Me.Label1_10.Location = New System.Drawing.Point(12, 109)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(101, 13)
        Me.Label1_10.TabIndex = 153
        Me.Label1_10.Text = "Outlet Temperature:"
        '
        'SpecificHeatUnitLabel
        '
        Me.SpecificHeatUnitLabel.AutoSize = True
        Me.SpecificHeatUnitLabel.Location = New System.Drawing.Point(253, 160)
        Me.SpecificHeatUnitLabel.Name = "SpecificHeatUnitLabel"
        Me.SpecificHeatUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpecificHeatUnitLabel.TabIndex = 169
        Me.SpecificHeatUnitLabel.Text = "-"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Snow
        Me.GroupBox2.Controls.Add(Me.SearchButton)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(317, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 60)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search"
        '
        'SearchButton
        '
        Me.SearchButton.BackgroundImage = CType(resources.GetObject("SearchButton.BackgroundImage"), System.Drawing.Image)
        Me.SearchButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchButton.Location = New System.Drawing.Point(220, 23)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(24, 21)
        Me.SearchButton.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.SearchButton, "Search")
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(19, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(189, 20)
        Me.TextBox1.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CloseButton)
        Me.GroupBox3.Controls.Add(Me.DeleteButton)
        Me.GroupBox3.Controls.Add(Me.ClearButton)
        Me.GroupBox3.Controls.Add(Me.AddButton)
        Me.GroupBox3.Location = New System.Drawing.Point(517, 145)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(50, 287)
        Me.GroupBox3.TabIndex = 167
        Me.GroupBox3.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(6, 242)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(38, 39)
        Me.CloseButton.TabIndex = 186
        Me.ToolTip1.SetToolTip(Me.CloseButton, "Close")
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'DeleteButton
        '
        Me.DeleteButton.BackgroundImage = CType(resources.GetObject("DeleteButton.BackgroundImage"), System.Drawing.Image)
        Me.DeleteButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.Location = New System.Drawing.Point(6, 55)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(37, 39)
        Me.DeleteButton.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DeleteButton, "Delete Selected Fluid")
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearButton.Image = CType(resources.GetObject("ClearButton.Image"), System.Drawing.Image)
        Me.ClearButton.Location = New System.Drawing.Point(6, 100)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(37, 38)
        Me.ClearButton.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ClearButton, "Clear all input")
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddButton.Image = CType(resources.GetObject("AddButton.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(6, 11)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(37, 38)
        Me.AddButton.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.AddButton, "Add to Database")
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'ThermalConductivityUnitLabel
        '
        Me.ThermalConductivityUnitLabel.AutoSize = True
        Me.ThermalConductivityUnitLabel.Location = New System.Drawing.Point(253, 134)
        Me.ThermalConductivityUnitLabel.Name = "ThermalConductivityUnitLabel"
        Me.ThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalConductivityUnitLabel.TabIndex = 174
        Me.ThermalConductivityUnitLabel.Text = "-"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(317, 145)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(194, 262)
        Me.ListBox2.TabIndex = 164
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LoadModeButton)
        Me.GroupBox5.Controls.Add(Me.LoadtoShellSideRadioButton)
        Me.GroupBox5.Controls.Add(Me.LoadtoTubeSideButton)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 365)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(296, 67)
        Me.GroupBox5.TabIndex = 163
        Me.GroupBox5.TabStop = False
        '
        'LoadModeButton
        '
        Me.LoadModeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadModeButton.Image = Global.HelicalCoilHex.My.Resources.Resources.application_view_list
        Me.LoadModeButton.Location = New System.Drawing.Point(219, 18)
        Me.LoadModeButton.Name = "LoadModeButton"
        Me.LoadModeButton.Size = New System.Drawing.Size(44, 39)
        Me.LoadModeButton.TabIndex = 47
        Me.LoadModeButton.Text = "Load"
        Me.LoadModeButton.UseVisualStyleBackColor = True
        '
        'LoadtoShellSideRadioButton
        '
        Me.LoadtoShellSideRadioButton.AutoSize = True
        Me.LoadtoShellSideRadioButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadtoShellSideRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadtoShellSideRadioButton.ForeColor = System.Drawing.Color.IndianRed
        Me.LoadtoShellSideRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.LoadtoShellSideRadioButton.Name = "LoadtoShellSideRadioButton"
        Me.LoadtoShellSideRadioButton.Size = New System.Drawing.Size(108, 17)
        Me.LoadtoShellSideRadioButton.TabIndex = 45
        Me.LoadtoShellSideRadioButton.TabStop = True
        Me.LoadtoShellSideRadioButton.Text = "Load to Shell side"
        Me.LoadtoShellSideRadioButton.UseVisualStyleBackColor = False
        '
        'LoadtoTubeSideButton
        '
        Me.LoadtoTubeSideButton.AutoSize = True
        Me.LoadtoTubeSideButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadtoTubeSideButton.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LoadtoTubeSideButton.Location = New System.Drawing.Point(6, 44)
        Me.LoadtoTubeSideButton.Name = "LoadtoTubeSideButton"
        Me.LoadtoTubeSideButton.Size = New System.Drawing.Size(112, 17)
        Me.LoadtoTubeSideButton.TabIndex = 46
        Me.LoadtoTubeSideButton.TabStop = True
        Me.LoadtoTubeSideButton.Text = "Load to Tube Side"
        Me.LoadtoTubeSideButton.UseVisualStyleBackColor = True
        '
        'ViscocityWalltxtFields
        '
        Me.ViscocityWalltxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ViscocityWalltxtFields.Location = New System.Drawing.Point(177, 209)
        Me.ViscocityWalltxtFields.Name = "ViscocityWalltxtFields"
        Me.ViscocityWalltxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ViscocityWalltxtFields.TabIndex = 158
        Me.ViscocityWalltxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrandtlNotxtFields
        '
        Me.PrandtlNotxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrandtlNotxtFields.Location = New System.Drawing.Point(177, 316)
        Me.PrandtlNotxtFields.Name = "PrandtlNotxtFields"
        Me.PrandtlNotxtFields.Size = New System.Drawing.Size(70, 20)
        Me.PrandtlNotxtFields.TabIndex = 160
        Me.PrandtlNotxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_13
        '
        Me.Label1_13.AutoSize = True
        Me.Label1_13.Location = New System.Drawing.Point(12, 319)
        Me.Label1_13.Name = "Label1_13"
        Me.Label1_13.Size = New System.Drawing.Size(60, 13)
        Me.Label1_13.TabIndex = 159
        Me.Label1_13.Text = "Prandtl No:"
        '
        'Label1_12
        '
        Me.Label1_12.AutoSize = True
        Me.Label1_12.Location = New System.Drawing.Point(12, 213)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(87, 13)
        Me.Label1_12.TabIndex = 157
        Me.Label1_12.Text = "Viscosity at Wall:"
        '
        'ThermalConductivitytxtFields
        '
        Me.ThermalConductivitytxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThermalConductivitytxtFields.Location = New System.Drawing.Point(177, 131)
        Me.ThermalConductivitytxtFields.Name = "ThermalConductivitytxtFields"
        Me.ThermalConductivitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ThermalConductivitytxtFields.TabIndex = 156
        Me.ThermalConductivitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OutletTemptxtFields
        '
        Me.OutletTemptxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutletTemptxtFields.Location = New System.Drawing.Point(177, 105)
        Me.OutletTemptxtFields.Name = "OutletTemptxtFields"
        Me.OutletTemptxtFields.Size = New System.Drawing.Size(70, 20)
        Me.OutletTemptxtFields.TabIndex = 154
        Me.OutletTemptxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NametxtFields
        '
        Me.NametxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NametxtFields.Location = New System.Drawing.Point(136, 50)
        Me.NametxtFields.Name = "NametxtFields"
        Me.NametxtFields.Size = New System.Drawing.Size(175, 20)
        Me.NametxtFields.TabIndex = 152
        Me.NametxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_9
        '
        Me.Label1_9.AutoSize = True
        Me.Label1_9.Location = New System.Drawing.Point(12, 53)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(38, 13)
        Me.Label1_9.TabIndex = 151
        Me.Label1_9.Text = "Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(377, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Unit of Measurements:"
        '
        'FoulingFactortxtFields
        '
        Me.FoulingFactortxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FoulingFactortxtFields.Location = New System.Drawing.Point(177, 261)
        Me.FoulingFactortxtFields.Name = "FoulingFactortxtFields"
        Me.FoulingFactortxtFields.Size = New System.Drawing.Size(70, 20)
        Me.FoulingFactortxtFields.TabIndex = 149
        Me.FoulingFactortxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_6
        '
        Me.Label1_6.AutoSize = True
        Me.Label1_6.Location = New System.Drawing.Point(12, 265)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(77, 13)
        Me.Label1_6.TabIndex = 148
        Me.Label1_6.Text = "Fouling Factor:"
        '
        'Label1_11
        '
        Me.Label1_11.AutoSize = True
        Me.Label1_11.Location = New System.Drawing.Point(12, 135)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(109, 13)
        Me.Label1_11.TabIndex = 155
        Me.Label1_11.Text = "Thermal Conductivity:"
        '
        'DensitytxtFields
        '
        Me.DensitytxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DensitytxtFields.Location = New System.Drawing.Point(177, 235)
        Me.DensitytxtFields.Name = "DensitytxtFields"
        Me.DensitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.DensitytxtFields.TabIndex = 147
        Me.DensitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_5
        '
        Me.Label1_5.AutoSize = True
        Me.Label1_5.Location = New System.Drawing.Point(12, 239)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(45, 13)
        Me.Label1_5.TabIndex = 146
        Me.Label1_5.Text = "Density:"
        '
        'ViscocitytxtFields
        '
        Me.ViscocitytxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ViscocitytxtFields.Location = New System.Drawing.Point(177, 183)
        Me.ViscocitytxtFields.Name = "ViscocitytxtFields"
        Me.ViscocitytxtFields.Size = New System.Drawing.Size(70, 20)
        Me.ViscocitytxtFields.TabIndex = 145
        Me.ViscocitytxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_4
        '
        Me.Label1_4.AutoSize = True
        Me.Label1_4.Location = New System.Drawing.Point(12, 187)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(51, 13)
        Me.Label1_4.TabIndex = 144
        Me.Label1_4.Text = "Viscosity:"
        '
        'SpecificHeattxtFields
        '
        Me.SpecificHeattxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpecificHeattxtFields.Location = New System.Drawing.Point(177, 157)
        Me.SpecificHeattxtFields.Name = "SpecificHeattxtFields"
        Me.SpecificHeattxtFields.Size = New System.Drawing.Size(70, 20)
        Me.SpecificHeattxtFields.TabIndex = 143
        Me.SpecificHeattxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1_3
        '
        Me.Label1_3.AutoSize = True
        Me.Label1_3.Location = New System.Drawing.Point(12, 161)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(74, 13)
        Me.Label1_3.TabIndex = 142
        Me.Label1_3.Text = "Specific Heat:"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Location = New System.Drawing.Point(12, 83)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(93, 13)
        Me.Label1_2.TabIndex = 141
        Me.Label1_2.Text = "Inlet Temperature:"
        '
        'InletTemptxtFields
        '
        Me.InletTemptxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InletTemptxtFields.Location = New System.Drawing.Point(177, 79)
        Me.InletTemptxtFields.Name = "InletTemptxtFields"
        Me.InletTemptxtFields.Size = New System.Drawing.Size(70, 20)
        Me.InletTemptxtFields.TabIndex = 140
        Me.InletTemptxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "ID:"
        '
        'IDtxtFields
        '
        Me.IDtxtFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDtxtFields.Location = New System.Drawing.Point(136, 24)
        Me.IDtxtFields.Name = "IDtxtFields"
        Me.IDtxtFields.Size = New System.Drawing.Size(175, 20)
        Me.IDtxtFields.TabIndex = 138
        Me.IDtxtFields.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(452, 17)
        Me.Label1.TabIndex = 183
        Me.Label1.Text = "User databases can be used to store data for simulation in projects (all Inputs a" & _
    "re optional)"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(354, 414)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'FluidsDBForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(571, 438)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TemperatureComboBox)
        Me.Controls.Add(Me.massflowrateunitLabel)
        Me.Controls.Add(Me.LatentHtUnitLabel)
        Me.Controls.Add(Me.MassFlowRateTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LatentHtTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ViscocityWallUnitLabel)
        Me.Controls.Add(Me.FoulingFactorUnitLabel)
        Me.Controls.Add(Me.DensityUnitLabel)
        Me.Controls.Add(Me.ViscocityUnitLabel)
        Me.Controls.Add(Me.USRadioButton1)
        Me.Controls.Add(Me.SIRadioButton2)
        Me.Controls.Add(Me.Label1_10)
        Me.Controls.Add(Me.SpecificHeatUnitLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ThermalConductivityUnitLabel)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.ViscocityWalltxtFields)
        Me.Controls.Add(Me.PrandtlNotxtFields)
        Me.Controls.Add(Me.Label1_13)
        Me.Controls.Add(Me.Label1_12)
        Me.Controls.Add(Me.ThermalConductivitytxtFields)
        Me.Controls.Add(Me.OutletTemptxtFields)
        Me.Controls.Add(Me.NametxtFields)
        Me.Controls.Add(Me.Label1_9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FoulingFactortxtFields)
        Me.Controls.Add(Me.Label1_6)
        Me.Controls.Add(Me.Label1_11)
        Me.Controls.Add(Me.DensitytxtFields)
        Me.Controls.Add(Me.Label1_5)
        Me.Controls.Add(Me.ViscocitytxtFields)
        Me.Controls.Add(Me.Label1_4)
        Me.Controls.Add(Me.SpecificHeattxtFields)
        Me.Controls.Add(Me.Label1_3)
        Me.Controls.Add(Me.Label1_2)
        Me.Controls.Add(Me.InletTemptxtFields)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.IDtxtFields)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FluidsDBForm"
        Me.Text = "Fluids Database"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TemperatureComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents massflowrateunitLabel As System.Windows.Forms.Label
    Friend WithEvents LatentHtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MassFlowRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LatentHtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ViscocityWallUnitLabel As System.Windows.Forms.Label
    Friend WithEvents FoulingFactorUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DensityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscocityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents USRadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents SIRadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1_10 As System.Windows.Forms.Label
    Friend WithEvents SpecificHeatUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ThermalConductivityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LoadModeButton As System.Windows.Forms.Button
    Friend WithEvents LoadtoShellSideRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LoadtoTubeSideButton As System.Windows.Forms.RadioButton
    Friend WithEvents ViscocityWalltxtFields As System.Windows.Forms.TextBox
    Friend WithEvents PrandtlNotxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_13 As System.Windows.Forms.Label
    Friend WithEvents Label1_12 As System.Windows.Forms.Label
    Friend WithEvents ThermalConductivitytxtFields As System.Windows.Forms.TextBox
    Friend WithEvents OutletTemptxtFields As System.Windows.Forms.TextBox
    Friend WithEvents NametxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FoulingFactortxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_6 As System.Windows.Forms.Label
    Friend WithEvents Label1_11 As System.Windows.Forms.Label
    Friend WithEvents DensitytxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_5 As System.Windows.Forms.Label
    Friend WithEvents ViscocitytxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Friend WithEvents SpecificHeattxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents InletTemptxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IDtxtFields As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
