Partial Class InputForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InputForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDescTextBox = New System.Windows.Forms.TextBox()
        Me.ItemTagTextBox = New System.Windows.Forms.TextBox()
        Me.RevTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectNoTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectNameTextBox = New System.Windows.Forms.TextBox()
        Me.EngineerTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OutletTempUnitLabel = New System.Windows.Forms.TextBox()
        Me.InletTempUnitLabel = New System.Windows.Forms.TextBox()
        Me.T_T2CalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.T_T1CalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.S_T2CalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.S_T1CalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.HeatDutyTextBox = New System.Windows.Forms.TextBox()
        Me.HeatDutyUnitLabel = New System.Windows.Forms.Label()
        Me.EnterHeatDutyRadioButton = New System.Windows.Forms.RadioButton()
        Me.CalcDutyRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_MassFlowCalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.TubeMaxPressureDropTextBox = New System.Windows.Forms.TextBox()
        Me.T_T2TempTextBox = New System.Windows.Forms.TextBox()
        Me.T_T1TempTextBox = New System.Windows.Forms.TextBox()
        Me.TubeMassFlowTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TubeSideNameTextBox = New System.Windows.Forms.TextBox()
        Me.S_MassFlowCalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShellMaxPressureDropTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.S_T2TempTextBox = New System.Windows.Forms.TextBox()
        Me.MaxPressureUnitLabel = New System.Windows.Forms.Label()
        Me.S_T1TempTextBox = New System.Windows.Forms.TextBox()
        Me.ShellMassFlowTextBox = New System.Windows.Forms.TextBox()
        Me.ShellSideNameTextBox = New System.Windows.Forms.TextBox()
        Me.MassFlowUnitLabel = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LatentHeatUnitLabel = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.T_LatentHeatTextBox = New System.Windows.Forms.TextBox()
        Me.S_LatentHeatTextBox = New System.Windows.Forms.TextBox()
        Me.T_EnterLatentHeatCheckBox = New System.Windows.Forms.CheckBox()
        Me.S_EnterLatentHeatCheckBox = New System.Windows.Forms.CheckBox()
        Me.T_PrCalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.S_PrCalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.T_PrTextBox = New System.Windows.Forms.TextBox()
        Me.S_PrTextBox = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.T_ViscwTextBox = New System.Windows.Forms.TextBox()
        Me.TubeCpTextBox = New System.Windows.Forms.TextBox()
        Me.TubeThermalCondTextBox = New System.Windows.Forms.TextBox()
        Me.TubeFoulingTextBox = New System.Windows.Forms.TextBox()
        Me.TubeViscTextBox = New System.Windows.Forms.TextBox()
        Me.TubeDensityTextBox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.T_IgnoreViscwCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.S_IgnoreViscwCheckBox = New System.Windows.Forms.CheckBox()
        Me.S_ViscwTextBox = New System.Windows.Forms.TextBox()
        Me.ShellCpTextBox = New System.Windows.Forms.TextBox()
        Me.ShellThermalCondTextBox = New System.Windows.Forms.TextBox()
        Me.shellFoulingTextBox = New System.Windows.Forms.TextBox()
        Me.ShellViscTextBox = New System.Windows.Forms.TextBox()
        Me.ShellDensityTextBox = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.OpenFoulingFactorsLabel = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CpUnitLabel = New System.Windows.Forms.Label()
        Me.ThermalCondUnitLabel = New System.Windows.Forms.Label()
        Me.FoulingUnitLabel = New System.Windows.Forms.Label()
        Me.ViscUnitLabel = New System.Windows.Forms.Label()
        Me.DensityUnitLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CalculateTODCheckBox = New System.Windows.Forms.CheckBox()
        Me.CalculateTIDCheckBox = New System.Windows.Forms.CheckBox()
        Me.CalculateNCheckBox = New System.Windows.Forms.CheckBox()
        Me.CalculateLCheckBox = New System.Windows.Forms.CheckBox()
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
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.InsideDOuterCylTextBox = New System.Windows.Forms.TextBox()
        Me.ThicknessTextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OpenMaterialThermalConductivitiesLabel = New System.Windows.Forms.Label()
        Me.InsideDOuterCylLabel = New System.Windows.Forms.Label()
        Me.TubeThermalConductivityUnitLabel = New System.Windows.Forms.Label()
        Me.TubeMaterialKTextBox = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PitchUnitLabel = New System.Windows.Forms.Label()
        Me.IDUnitLabel = New System.Windows.Forms.Label()
        Me.ODUnitLabel = New System.Windows.Forms.Label()
        Me.TubesMaterialTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PitchTextBox = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ODTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CounterCurrentFlowRadioButton = New System.Windows.Forms.RadioButton()
        Me.CoCurrentFlowRadioButton = New System.Windows.Forms.RadioButton()
        Me.VerGroupBox = New System.Windows.Forms.GroupBox()
        Me.Vert4RadioButton = New System.Windows.Forms.RadioButton()
        Me.Vert3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Vert2RadioButton = New System.Windows.Forms.RadioButton()
        Me.Vert1RadioButton = New System.Windows.Forms.RadioButton()
        Me.HozGroupBox = New System.Windows.Forms.GroupBox()
        Me.Hoz4RadioButton = New System.Windows.Forms.RadioButton()
        Me.Hoz3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Hoz2RadioButton = New System.Windows.Forms.RadioButton()
        Me.Hoz1RadioButton = New System.Windows.Forms.RadioButton()
        Me.VerticalLayoutRadioButton = New System.Windows.Forms.RadioButton()
        Me.HozLayoutRadioButton = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SEHTCTextBox = New System.Windows.Forms.TextBox()
        Me.SHTC_UnitLabel = New System.Windows.Forms.Label()
        Me.EnterSHTCRadioButton = New System.Windows.Forms.RadioButton()
        Me.CalculateSHTCRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.S_Re_PrLabel = New System.Windows.Forms.Label()
        Me.UserCorRadioButton = New System.Windows.Forms.RadioButton()
        Me.SoftwareCorRadioButton = New System.Windows.Forms.RadioButton()
        Me.ShellNuTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.SDescLabel = New System.Windows.Forms.Label()
        Me.ShellSideCorrelationListBox = New System.Windows.Forms.ListBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.SUserNuLabelButton = New System.Windows.Forms.Label()
        Me.SCorr2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S_NuTextBox = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ETHTCTextBox = New System.Windows.Forms.TextBox()
        Me.THTC_UnitLabel = New System.Windows.Forms.Label()
        Me.EnterTHTCRadioButton = New System.Windows.Forms.RadioButton()
        Me.CalculateTHTCRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.UserCorTRadioButton = New System.Windows.Forms.RadioButton()
        Me.SoftwareCorTRadioButton = New System.Windows.Forms.RadioButton()
        Me.T_NuTextBox = New System.Windows.Forms.TextBox()
        Me.T_Re_PrLabel = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TubeNuTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.T_JhTextBox = New System.Windows.Forms.TextBox()
        Me.JhLabel = New System.Windows.Forms.Label()
        Me.TDescLabel = New System.Windows.Forms.Label()
        Me.TubeCorrelationsListBox = New System.Windows.Forms.ListBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TCorr2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TUserNuLabelButton = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.MSGLabel = New System.Windows.Forms.Label()
        Me.CaseIDTextBox = New System.Windows.Forms.TextBox()
        Me.CaseIDLabel = New System.Windows.Forms.Label()
        Me.MultiCaseCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.T_AddToUDButton = New System.Windows.Forms.Button()
        Me.S_AddToUDButton = New System.Windows.Forms.Button()
        Me.ViewTubesDBButton = New System.Windows.Forms.Button()
        Me.AddToTubeUserButton = New System.Windows.Forms.Button()
        Me.CrossSecPictureBox = New System.Windows.Forms.PictureBox()
        Me.ChartButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.s_Vert4_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Vert1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz4_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz3_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz1_PictureBox = New System.Windows.Forms.PictureBox()
        Me.s_Hoz2_PictureBox = New System.Windows.Forms.PictureBox()
        Me.S_RePrButton = New System.Windows.Forms.Button()
        Me.refreshShellUserNuPictureBox = New System.Windows.Forms.PictureBox()
        Me.T_RePrButton = New System.Windows.Forms.Button()
        Me.refreshTubeUserNuPictureBox = New System.Windows.Forms.PictureBox()
        Me.ResultButton = New System.Windows.Forms.Button()
        Me.ShellCorrMessageLabel = New System.Windows.Forms.Label()
        Me.TubeCorrMessageLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.VerGroupBox.SuspendLayout()
        Me.HozGroupBox.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ShellNuTabControl.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.SCorr2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TubeNuTabControl.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.TCorr2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.CrossSecPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert4_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Vert1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz4_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz3_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz1_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_Hoz2_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refreshTubeUserNuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Location = New System.Drawing.Point(7, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(711, 384)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.SIRadioButton)
        Me.TabPage1.Controls.Add(Me.USRadioButton)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.RemarksTextBox)
        Me.TabPage1.Controls.Add(Me.ItemDescTextBox)
        Me.TabPage1.Controls.Add(Me.ItemTagTextBox)
        Me.TabPage1.Controls.Add(Me.RevTextBox)
        Me.TabPage1.Controls.Add(Me.CompanyTextBox)
        Me.TabPage1.Controls.Add(Me.ProjectNoTextBox)
        Me.TabPage1.Controls.Add(Me.ProjectNameTextBox)
        Me.TabPage1.Controls.Add(Me.EngineerTextBox)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(703, 355)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Project Info"
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoCheck = False
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SIRadioButton.Location = New System.Drawing.Point(137, 27)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.Size = New System.Drawing.Size(34, 17)
        Me.SIRadioButton.TabIndex = 65
        Me.SIRadioButton.TabStop = True
        Me.SIRadioButton.Text = "SI"
        Me.SIRadioButton.UseVisualStyleBackColor = True
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoCheck = False
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.USRadioButton.Location = New System.Drawing.Point(249, 27)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Size = New System.Drawing.Size(78, 17)
        Me.USRadioButton.TabIndex = 66
        Me.USRadioButton.TabStop = True
        Me.USRadioButton.Text = "US/English"
        Me.USRadioButton.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(507, 76)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(190, 20)
        Me.DateTimePicker1.TabIndex = 64
        '
        'RemarksTextBox
        '
        Me.RemarksTextBox.BackColor = System.Drawing.Color.White
        Me.RemarksTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemarksTextBox.Location = New System.Drawing.Point(137, 238)
        Me.RemarksTextBox.Multiline = True
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.ReadOnly = True
        Me.RemarksTextBox.Size = New System.Drawing.Size(190, 61)
        Me.RemarksTextBox.TabIndex = 63
        '
        'ItemDescTextBox
        '
        Me.ItemDescTextBox.BackColor = System.Drawing.Color.White
        Me.ItemDescTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemDescTextBox.Location = New System.Drawing.Point(137, 194)
        Me.ItemDescTextBox.Name = "ItemDescTextBox"
        Me.ItemDescTextBox.ReadOnly = True
        Me.ItemDescTextBox.Size = New System.Drawing.Size(190, 20)
        Me.ItemDescTextBox.TabIndex = 62
        '
        'ItemTagTextBox
        '
        Me.ItemTagTextBox.BackColor = System.Drawing.Color.White
        Me.ItemTagTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemTagTextBox.Location = New System.Drawing.Point(137, 154)
        Me.ItemTagTextBox.Name = "ItemTagTextBox"
        Me.ItemTagTextBox.ReadOnly = True
        Me.ItemTagTextBox.Size = New System.Drawing.Size(190, 20)
        Me.ItemTagTextBox.TabIndex = 61
        '
        'RevTextBox
        '
        Me.RevTextBox.BackColor = System.Drawing.Color.White
        Me.RevTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RevTextBox.Location = New System.Drawing.Point(507, 194)
        Me.RevTextBox.Name = "RevTextBox"
        Me.RevTextBox.ReadOnly = True
        Me.RevTextBox.Size = New System.Drawing.Size(190, 20)
        Me.RevTextBox.TabIndex = 60
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.BackColor = System.Drawing.Color.White
        Me.CompanyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyTextBox.Location = New System.Drawing.Point(137, 80)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.ReadOnly = True
        Me.CompanyTextBox.Size = New System.Drawing.Size(190, 20)
        Me.CompanyTextBox.TabIndex = 56
        '
        'ProjectNoTextBox
        '
        Me.ProjectNoTextBox.BackColor = System.Drawing.Color.White
        Me.ProjectNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProjectNoTextBox.Location = New System.Drawing.Point(507, 154)
        Me.ProjectNoTextBox.Name = "ProjectNoTextBox"
        Me.ProjectNoTextBox.ReadOnly = True
        Me.ProjectNoTextBox.Size = New System.Drawing.Size(190, 20)
        Me.ProjectNoTextBox.TabIndex = 57
        '
        'ProjectNameTextBox
        '
        Me.ProjectNameTextBox.BackColor = System.Drawing.Color.White
        Me.ProjectNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProjectNameTextBox.Location = New System.Drawing.Point(507, 116)
        Me.ProjectNameTextBox.Name = "ProjectNameTextBox"
        Me.ProjectNameTextBox.ReadOnly = True
        Me.ProjectNameTextBox.Size = New System.Drawing.Size(190, 20)
        Me.ProjectNameTextBox.TabIndex = 58
        '
        'EngineerTextBox
        '
        Me.EngineerTextBox.BackColor = System.Drawing.Color.White
        Me.EngineerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EngineerTextBox.Location = New System.Drawing.Point(137, 116)
        Me.EngineerTextBox.Name = "EngineerTextBox"
        Me.EngineerTextBox.ReadOnly = True
        Me.EngineerTextBox.Size = New System.Drawing.Size(190, 20)
        Me.EngineerTextBox.TabIndex = 59
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(17, 29)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(101, 13)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "Measurement Units:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(17, 82)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 13)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Company:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(400, 82)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 13)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "Date:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(17, 196)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(86, 13)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "Item Description:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(400, 196)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 50
        Me.Label38.Text = "Revision"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(17, 260)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 13)
        Me.Label39.TabIndex = 53
        Me.Label39.Text = "Remarks"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(17, 156)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 13)
        Me.Label40.TabIndex = 51
        Me.Label40.Text = "Item Tag"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(17, 118)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(49, 13)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "Engineer"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(400, 118)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 48
        Me.Label42.Text = "Project Name:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(400, 156)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(83, 13)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "Project Number:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(703, 355)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Process Info"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OutletTempUnitLabel)
        Me.GroupBox1.Controls.Add(Me.InletTempUnitLabel)
        Me.GroupBox1.Controls.Add(Me.T_T2CalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.T_T1CalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.S_T2CalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.S_T1CalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.GroupBox22)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_MassFlowCalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.TubeMaxPressureDropTextBox)
        Me.GroupBox1.Controls.Add(Me.T_T2TempTextBox)
        Me.GroupBox1.Controls.Add(Me.T_T1TempTextBox)
        Me.GroupBox1.Controls.Add(Me.TubeMassFlowTextBox)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TubeSideNameTextBox)
        Me.GroupBox1.Controls.Add(Me.S_MassFlowCalculateCheckBox)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ShellMaxPressureDropTextBox)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.S_T2TempTextBox)
        Me.GroupBox1.Controls.Add(Me.MaxPressureUnitLabel)
        Me.GroupBox1.Controls.Add(Me.S_T1TempTextBox)
        Me.GroupBox1.Controls.Add(Me.ShellMassFlowTextBox)
        Me.GroupBox1.Controls.Add(Me.ShellSideNameTextBox)
        Me.GroupBox1.Controls.Add(Me.MassFlowUnitLabel)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(690, 342)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Process Information"
        '
        'OutletTempUnitLabel
        '
        Me.OutletTempUnitLabel.BackColor = System.Drawing.Color.Black
        Me.OutletTempUnitLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OutletTempUnitLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OutletTempUnitLabel.Enabled = False
        Me.OutletTempUnitLabel.ForeColor = System.Drawing.Color.White
        Me.OutletTempUnitLabel.Location = New System.Drawing.Point(146, 123)
        Me.OutletTempUnitLabel.Name = "OutletTempUnitLabel"
        Me.OutletTempUnitLabel.Size = New System.Drawing.Size(43, 13)
        Me.OutletTempUnitLabel.TabIndex = 84
        Me.OutletTempUnitLabel.Text = "-"
        Me.OutletTempUnitLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InletTempUnitLabel
        '
        Me.InletTempUnitLabel.BackColor = System.Drawing.Color.Black
        Me.InletTempUnitLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InletTempUnitLabel.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.InletTempUnitLabel.Enabled = False
        Me.InletTempUnitLabel.ForeColor = System.Drawing.Color.White
        Me.InletTempUnitLabel.Location = New System.Drawing.Point(146, 99)
        Me.InletTempUnitLabel.Name = "InletTempUnitLabel"
        Me.InletTempUnitLabel.Size = New System.Drawing.Size(43, 13)
        Me.InletTempUnitLabel.TabIndex = 83
        Me.InletTempUnitLabel.Text = "-"
        Me.InletTempUnitLabel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_T2CalculateCheckBox
        '
        Me.T_T2CalculateCheckBox.AutoCheck = False
        Me.T_T2CalculateCheckBox.AutoSize = True
        Me.T_T2CalculateCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_T2CalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_T2CalculateCheckBox.Location = New System.Drawing.Point(615, 124)
        Me.T_T2CalculateCheckBox.Name = "T_T2CalculateCheckBox"
        Me.T_T2CalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.T_T2CalculateCheckBox.TabIndex = 82
        Me.T_T2CalculateCheckBox.Text = "Calculate"
        Me.T_T2CalculateCheckBox.UseVisualStyleBackColor = False
        '
        'T_T1CalculateCheckBox
        '
        Me.T_T1CalculateCheckBox.AutoCheck = False
        Me.T_T1CalculateCheckBox.AutoSize = True
        Me.T_T1CalculateCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_T1CalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_T1CalculateCheckBox.Location = New System.Drawing.Point(615, 97)
        Me.T_T1CalculateCheckBox.Name = "T_T1CalculateCheckBox"
        Me.T_T1CalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.T_T1CalculateCheckBox.TabIndex = 81
        Me.T_T1CalculateCheckBox.Text = "Calculate"
        Me.T_T1CalculateCheckBox.UseVisualStyleBackColor = False
        '
        'S_T2CalculateCheckBox
        '
        Me.S_T2CalculateCheckBox.AutoCheck = False
        Me.S_T2CalculateCheckBox.AutoSize = True
        Me.S_T2CalculateCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_T2CalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_T2CalculateCheckBox.Location = New System.Drawing.Point(355, 121)
        Me.S_T2CalculateCheckBox.Name = "S_T2CalculateCheckBox"
        Me.S_T2CalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.S_T2CalculateCheckBox.TabIndex = 80
        Me.S_T2CalculateCheckBox.Text = "Calculate"
        Me.S_T2CalculateCheckBox.UseVisualStyleBackColor = False
        '
        'S_T1CalculateCheckBox
        '
        Me.S_T1CalculateCheckBox.AutoCheck = False
        Me.S_T1CalculateCheckBox.AutoSize = True
        Me.S_T1CalculateCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_T1CalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_T1CalculateCheckBox.Location = New System.Drawing.Point(355, 96)
        Me.S_T1CalculateCheckBox.Name = "S_T1CalculateCheckBox"
        Me.S_T1CalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.S_T1CalculateCheckBox.TabIndex = 79
        Me.S_T1CalculateCheckBox.Text = "Calculate"
        Me.S_T1CalculateCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.HeatDutyTextBox)
        Me.GroupBox22.Controls.Add(Me.HeatDutyUnitLabel)
        Me.GroupBox22.Controls.Add(Me.EnterHeatDutyRadioButton)
        Me.GroupBox22.Controls.Add(Me.CalcDutyRadioButton)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox22.Location = New System.Drawing.Point(6, 286)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(678, 47)
        Me.GroupBox22.TabIndex = 78
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Exchanger Heat Duty settings"
        '
        'HeatDutyTextBox
        '
        Me.HeatDutyTextBox.BackColor = System.Drawing.Color.White
        Me.HeatDutyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeatDutyTextBox.Enabled = False
        Me.HeatDutyTextBox.Location = New System.Drawing.Point(474, 19)
        Me.HeatDutyTextBox.Name = "HeatDutyTextBox"
        Me.HeatDutyTextBox.ReadOnly = True
        Me.HeatDutyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HeatDutyTextBox.TabIndex = 3
        Me.HeatDutyTextBox.Tag = "A"
        Me.HeatDutyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HeatDutyUnitLabel
        '
        Me.HeatDutyUnitLabel.AutoSize = True
        Me.HeatDutyUnitLabel.Enabled = False
        Me.HeatDutyUnitLabel.Location = New System.Drawing.Point(580, 21)
        Me.HeatDutyUnitLabel.Name = "HeatDutyUnitLabel"
        Me.HeatDutyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HeatDutyUnitLabel.TabIndex = 2
        Me.HeatDutyUnitLabel.Text = "-"
        '
        'EnterHeatDutyRadioButton
        '
        Me.EnterHeatDutyRadioButton.AutoCheck = False
        Me.EnterHeatDutyRadioButton.AutoSize = True
        Me.EnterHeatDutyRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnterHeatDutyRadioButton.Location = New System.Drawing.Point(322, 19)
        Me.EnterHeatDutyRadioButton.Name = "EnterHeatDutyRadioButton"
        Me.EnterHeatDutyRadioButton.Size = New System.Drawing.Size(106, 17)
        Me.EnterHeatDutyRadioButton.TabIndex = 1
        Me.EnterHeatDutyRadioButton.Text = "Define Heat Duty"
        Me.EnterHeatDutyRadioButton.UseVisualStyleBackColor = True
        '
        'CalcDutyRadioButton
        '
        Me.CalcDutyRadioButton.AutoCheck = False
        Me.CalcDutyRadioButton.AutoSize = True
        Me.CalcDutyRadioButton.Checked = True
        Me.CalcDutyRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalcDutyRadioButton.Location = New System.Drawing.Point(9, 17)
        Me.CalcDutyRadioButton.Name = "CalcDutyRadioButton"
        Me.CalcDutyRadioButton.Size = New System.Drawing.Size(119, 17)
        Me.CalcDutyRadioButton.TabIndex = 0
        Me.CalcDutyRadioButton.TabStop = True
        Me.CalcDutyRadioButton.Text = "Calculate Heat Duty"
        Me.CalcDutyRadioButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Outlet Temperature"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Mass Flow rate"
        '
        'T_MassFlowCalculateCheckBox
        '
        Me.T_MassFlowCalculateCheckBox.AutoCheck = False
        Me.T_MassFlowCalculateCheckBox.AutoSize = True
        Me.T_MassFlowCalculateCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_MassFlowCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_MassFlowCalculateCheckBox.Location = New System.Drawing.Point(615, 71)
        Me.T_MassFlowCalculateCheckBox.Name = "T_MassFlowCalculateCheckBox"
        Me.T_MassFlowCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.T_MassFlowCalculateCheckBox.TabIndex = 74
        Me.T_MassFlowCalculateCheckBox.Text = "Calculate"
        Me.T_MassFlowCalculateCheckBox.UseVisualStyleBackColor = False
        '
        'TubeMaxPressureDropTextBox
        '
        Me.TubeMaxPressureDropTextBox.BackColor = System.Drawing.Color.White
        Me.TubeMaxPressureDropTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeMaxPressureDropTextBox.Location = New System.Drawing.Point(494, 146)
        Me.TubeMaxPressureDropTextBox.Name = "TubeMaxPressureDropTextBox"
        Me.TubeMaxPressureDropTextBox.ReadOnly = True
        Me.TubeMaxPressureDropTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeMaxPressureDropTextBox.TabIndex = 72
        Me.TubeMaxPressureDropTextBox.Tag = "A"
        Me.TubeMaxPressureDropTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_T2TempTextBox
        '
        Me.T_T2TempTextBox.BackColor = System.Drawing.Color.White
        Me.T_T2TempTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_T2TempTextBox.Location = New System.Drawing.Point(494, 120)
        Me.T_T2TempTextBox.Name = "T_T2TempTextBox"
        Me.T_T2TempTextBox.ReadOnly = True
        Me.T_T2TempTextBox.Size = New System.Drawing.Size(100, 20)
        Me.T_T2TempTextBox.TabIndex = 71
        Me.T_T2TempTextBox.Tag = "A"
        Me.T_T2TempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_T1TempTextBox
        '
        Me.T_T1TempTextBox.BackColor = System.Drawing.Color.White
        Me.T_T1TempTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_T1TempTextBox.Location = New System.Drawing.Point(494, 94)
        Me.T_T1TempTextBox.Name = "T_T1TempTextBox"
        Me.T_T1TempTextBox.ReadOnly = True
        Me.T_T1TempTextBox.Size = New System.Drawing.Size(100, 20)
        Me.T_T1TempTextBox.TabIndex = 70
        Me.T_T1TempTextBox.Tag = "A"
        Me.T_T1TempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeMassFlowTextBox
        '
        Me.TubeMassFlowTextBox.BackColor = System.Drawing.Color.White
        Me.TubeMassFlowTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeMassFlowTextBox.Location = New System.Drawing.Point(494, 68)
        Me.TubeMassFlowTextBox.Name = "TubeMassFlowTextBox"
        Me.TubeMassFlowTextBox.ReadOnly = True
        Me.TubeMassFlowTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeMassFlowTextBox.TabIndex = 69
        Me.TubeMassFlowTextBox.Tag = "A"
        Me.TubeMassFlowTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(455, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 23)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "Tube Side"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TubeSideNameTextBox
        '
        Me.TubeSideNameTextBox.BackColor = System.Drawing.Color.White
        Me.TubeSideNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeSideNameTextBox.Location = New System.Drawing.Point(494, 42)
        Me.TubeSideNameTextBox.Name = "TubeSideNameTextBox"
        Me.TubeSideNameTextBox.ReadOnly = True
        Me.TubeSideNameTextBox.Size = New System.Drawing.Size(164, 20)
        Me.TubeSideNameTextBox.TabIndex = 67
        Me.TubeSideNameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_MassFlowCalculateCheckBox
        '
        Me.S_MassFlowCalculateCheckBox.AutoCheck = False
        Me.S_MassFlowCalculateCheckBox.AutoSize = True
        Me.S_MassFlowCalculateCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_MassFlowCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_MassFlowCalculateCheckBox.Location = New System.Drawing.Point(355, 70)
        Me.S_MassFlowCalculateCheckBox.Name = "S_MassFlowCalculateCheckBox"
        Me.S_MassFlowCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.S_MassFlowCalculateCheckBox.TabIndex = 66
        Me.S_MassFlowCalculateCheckBox.Text = "Calculate"
        Me.S_MassFlowCalculateCheckBox.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Chocolate
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(6, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 23)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Description"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.IndianRed
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(219, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 23)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Shell Side"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShellMaxPressureDropTextBox
        '
        Me.ShellMaxPressureDropTextBox.BackColor = System.Drawing.Color.White
        Me.ShellMaxPressureDropTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellMaxPressureDropTextBox.Location = New System.Drawing.Point(249, 146)
        Me.ShellMaxPressureDropTextBox.Name = "ShellMaxPressureDropTextBox"
        Me.ShellMaxPressureDropTextBox.ReadOnly = True
        Me.ShellMaxPressureDropTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellMaxPressureDropTextBox.TabIndex = 63
        Me.ShellMaxPressureDropTextBox.Tag = "A"
        Me.ShellMaxPressureDropTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Chocolate
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(143, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 23)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Units"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_T2TempTextBox
        '
        Me.S_T2TempTextBox.BackColor = System.Drawing.Color.White
        Me.S_T2TempTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_T2TempTextBox.Location = New System.Drawing.Point(249, 120)
        Me.S_T2TempTextBox.Name = "S_T2TempTextBox"
        Me.S_T2TempTextBox.ReadOnly = True
        Me.S_T2TempTextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_T2TempTextBox.TabIndex = 62
        Me.S_T2TempTextBox.Tag = "A"
        Me.S_T2TempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxPressureUnitLabel
        '
        Me.MaxPressureUnitLabel.AutoSize = True
        Me.MaxPressureUnitLabel.BackColor = System.Drawing.Color.Black
        Me.MaxPressureUnitLabel.ForeColor = System.Drawing.Color.White
        Me.MaxPressureUnitLabel.Location = New System.Drawing.Point(163, 151)
        Me.MaxPressureUnitLabel.Name = "MaxPressureUnitLabel"
        Me.MaxPressureUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MaxPressureUnitLabel.TabIndex = 50
        Me.MaxPressureUnitLabel.Text = "-"
        '
        'S_T1TempTextBox
        '
        Me.S_T1TempTextBox.BackColor = System.Drawing.Color.White
        Me.S_T1TempTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_T1TempTextBox.Location = New System.Drawing.Point(249, 94)
        Me.S_T1TempTextBox.Name = "S_T1TempTextBox"
        Me.S_T1TempTextBox.ReadOnly = True
        Me.S_T1TempTextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_T1TempTextBox.TabIndex = 61
        Me.S_T1TempTextBox.Tag = "A"
        Me.S_T1TempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellMassFlowTextBox
        '
        Me.ShellMassFlowTextBox.BackColor = System.Drawing.Color.White
        Me.ShellMassFlowTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellMassFlowTextBox.Location = New System.Drawing.Point(249, 68)
        Me.ShellMassFlowTextBox.Name = "ShellMassFlowTextBox"
        Me.ShellMassFlowTextBox.ReadOnly = True
        Me.ShellMassFlowTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellMassFlowTextBox.TabIndex = 60
        Me.ShellMassFlowTextBox.Tag = "A"
        Me.ShellMassFlowTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellSideNameTextBox
        '
        Me.ShellSideNameTextBox.BackColor = System.Drawing.Color.White
        Me.ShellSideNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellSideNameTextBox.Location = New System.Drawing.Point(249, 42)
        Me.ShellSideNameTextBox.Name = "ShellSideNameTextBox"
        Me.ShellSideNameTextBox.ReadOnly = True
        Me.ShellSideNameTextBox.Size = New System.Drawing.Size(164, 20)
        Me.ShellSideNameTextBox.TabIndex = 59
        Me.ShellSideNameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MassFlowUnitLabel
        '
        Me.MassFlowUnitLabel.AutoSize = True
        Me.MassFlowUnitLabel.BackColor = System.Drawing.Color.Black
        Me.MassFlowUnitLabel.ForeColor = System.Drawing.Color.White
        Me.MassFlowUnitLabel.Location = New System.Drawing.Point(163, 71)
        Me.MassFlowUnitLabel.Name = "MassFlowUnitLabel"
        Me.MassFlowUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.MassFlowUnitLabel.TabIndex = 47
        Me.MassFlowUnitLabel.Text = "-"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Bisque
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(219, 39)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(230, 237)
        Me.Label49.TabIndex = 65
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(6, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 13)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Maximum Pressure Drop"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(6, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Inlet Temperature"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Name"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Black
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(6, 39)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(207, 237)
        Me.Label43.TabIndex = 53
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(455, 36)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(230, 237)
        Me.Label50.TabIndex = 75
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage3.Controls.Add(Me.T_AddToUDButton)
        Me.TabPage3.Controls.Add(Me.S_AddToUDButton)
        Me.TabPage3.Controls.Add(Me.LatentHeatUnitLabel)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.T_LatentHeatTextBox)
        Me.TabPage3.Controls.Add(Me.S_LatentHeatTextBox)
        Me.TabPage3.Controls.Add(Me.T_EnterLatentHeatCheckBox)
        Me.TabPage3.Controls.Add(Me.S_EnterLatentHeatCheckBox)
        Me.TabPage3.Controls.Add(Me.T_PrCalculateCheckBox)
        Me.TabPage3.Controls.Add(Me.S_PrCalculateCheckBox)
        Me.TabPage3.Controls.Add(Me.T_PrTextBox)
        Me.TabPage3.Controls.Add(Me.S_PrTextBox)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.T_ViscwTextBox)
        Me.TabPage3.Controls.Add(Me.TubeCpTextBox)
        Me.TabPage3.Controls.Add(Me.TubeThermalCondTextBox)
        Me.TabPage3.Controls.Add(Me.TubeFoulingTextBox)
        Me.TabPage3.Controls.Add(Me.TubeViscTextBox)
        Me.TabPage3.Controls.Add(Me.TubeDensityTextBox)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.T_IgnoreViscwCheckBox)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.S_IgnoreViscwCheckBox)
        Me.TabPage3.Controls.Add(Me.S_ViscwTextBox)
        Me.TabPage3.Controls.Add(Me.ShellCpTextBox)
        Me.TabPage3.Controls.Add(Me.ShellThermalCondTextBox)
        Me.TabPage3.Controls.Add(Me.shellFoulingTextBox)
        Me.TabPage3.Controls.Add(Me.ShellViscTextBox)
        Me.TabPage3.Controls.Add(Me.ShellDensityTextBox)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.OpenFoulingFactorsLabel)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.CpUnitLabel)
        Me.TabPage3.Controls.Add(Me.ThermalCondUnitLabel)
        Me.TabPage3.Controls.Add(Me.FoulingUnitLabel)
        Me.TabPage3.Controls.Add(Me.ViscUnitLabel)
        Me.TabPage3.Controls.Add(Me.DensityUnitLabel)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(703, 355)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Physical Properties"
        '
        'LatentHeatUnitLabel
        '
        Me.LatentHeatUnitLabel.AutoSize = True
        Me.LatentHeatUnitLabel.BackColor = System.Drawing.Color.Black
        Me.LatentHeatUnitLabel.ForeColor = System.Drawing.Color.White
        Me.LatentHeatUnitLabel.Location = New System.Drawing.Point(133, 227)
        Me.LatentHeatUnitLabel.Name = "LatentHeatUnitLabel"
        Me.LatentHeatUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LatentHeatUnitLabel.TabIndex = 103
        Me.LatentHeatUnitLabel.Text = "-"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 227)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 13)
        Me.Label56.TabIndex = 102
        Me.Label56.Text = "Latent Heat"
        '
        'T_LatentHeatTextBox
        '
        Me.T_LatentHeatTextBox.BackColor = System.Drawing.Color.White
        Me.T_LatentHeatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_LatentHeatTextBox.Enabled = False
        Me.T_LatentHeatTextBox.Location = New System.Drawing.Point(525, 225)
        Me.T_LatentHeatTextBox.Name = "T_LatentHeatTextBox"
        Me.T_LatentHeatTextBox.ReadOnly = True
        Me.T_LatentHeatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.T_LatentHeatTextBox.TabIndex = 101
        Me.T_LatentHeatTextBox.Tag = "A"
        Me.T_LatentHeatTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_LatentHeatTextBox
        '
        Me.S_LatentHeatTextBox.BackColor = System.Drawing.Color.White
        Me.S_LatentHeatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_LatentHeatTextBox.Enabled = False
        Me.S_LatentHeatTextBox.Location = New System.Drawing.Point(288, 225)
        Me.S_LatentHeatTextBox.Name = "S_LatentHeatTextBox"
        Me.S_LatentHeatTextBox.ReadOnly = True
        Me.S_LatentHeatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_LatentHeatTextBox.TabIndex = 100
        Me.S_LatentHeatTextBox.Tag = "A"
        Me.S_LatentHeatTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_EnterLatentHeatCheckBox
        '
        Me.T_EnterLatentHeatCheckBox.AutoCheck = False
        Me.T_EnterLatentHeatCheckBox.AutoSize = True
        Me.T_EnterLatentHeatCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_EnterLatentHeatCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_EnterLatentHeatCheckBox.Location = New System.Drawing.Point(631, 228)
        Me.T_EnterLatentHeatCheckBox.Name = "T_EnterLatentHeatCheckBox"
        Me.T_EnterLatentHeatCheckBox.Size = New System.Drawing.Size(48, 17)
        Me.T_EnterLatentHeatCheckBox.TabIndex = 99
        Me.T_EnterLatentHeatCheckBox.Text = "Enter"
        Me.T_EnterLatentHeatCheckBox.UseVisualStyleBackColor = False
        '
        'S_EnterLatentHeatCheckBox
        '
        Me.S_EnterLatentHeatCheckBox.AutoCheck = False
        Me.S_EnterLatentHeatCheckBox.AutoSize = True
        Me.S_EnterLatentHeatCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_EnterLatentHeatCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_EnterLatentHeatCheckBox.Location = New System.Drawing.Point(394, 228)
        Me.S_EnterLatentHeatCheckBox.Name = "S_EnterLatentHeatCheckBox"
        Me.S_EnterLatentHeatCheckBox.Size = New System.Drawing.Size(48, 17)
        Me.S_EnterLatentHeatCheckBox.TabIndex = 98
        Me.S_EnterLatentHeatCheckBox.Text = "Enter"
        Me.S_EnterLatentHeatCheckBox.UseVisualStyleBackColor = False
        '
        'T_PrCalculateCheckBox
        '
        Me.T_PrCalculateCheckBox.AutoCheck = False
        Me.T_PrCalculateCheckBox.AutoSize = True
        Me.T_PrCalculateCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_PrCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_PrCalculateCheckBox.Location = New System.Drawing.Point(631, 199)
        Me.T_PrCalculateCheckBox.Name = "T_PrCalculateCheckBox"
        Me.T_PrCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.T_PrCalculateCheckBox.TabIndex = 97
        Me.T_PrCalculateCheckBox.Text = "Calculate"
        Me.T_PrCalculateCheckBox.UseVisualStyleBackColor = False
        '
        'S_PrCalculateCheckBox
        '
        Me.S_PrCalculateCheckBox.AutoCheck = False
        Me.S_PrCalculateCheckBox.AutoSize = True
        Me.S_PrCalculateCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_PrCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_PrCalculateCheckBox.Location = New System.Drawing.Point(393, 199)
        Me.S_PrCalculateCheckBox.Name = "S_PrCalculateCheckBox"
        Me.S_PrCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.S_PrCalculateCheckBox.TabIndex = 96
        Me.S_PrCalculateCheckBox.Text = "Calculate"
        Me.S_PrCalculateCheckBox.UseVisualStyleBackColor = False
        '
        'T_PrTextBox
        '
        Me.T_PrTextBox.BackColor = System.Drawing.Color.White
        Me.T_PrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_PrTextBox.Location = New System.Drawing.Point(525, 199)
        Me.T_PrTextBox.Name = "T_PrTextBox"
        Me.T_PrTextBox.ReadOnly = True
        Me.T_PrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.T_PrTextBox.TabIndex = 95
        Me.T_PrTextBox.Tag = "A"
        Me.T_PrTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_PrTextBox
        '
        Me.S_PrTextBox.BackColor = System.Drawing.Color.White
        Me.S_PrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_PrTextBox.Location = New System.Drawing.Point(288, 199)
        Me.S_PrTextBox.Name = "S_PrTextBox"
        Me.S_PrTextBox.ReadOnly = True
        Me.S_PrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_PrTextBox.TabIndex = 94
        Me.S_PrTextBox.Tag = "A"
        Me.S_PrTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(6, 201)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 13)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "Prandtl Number"
        '
        'T_ViscwTextBox
        '
        Me.T_ViscwTextBox.BackColor = System.Drawing.Color.White
        Me.T_ViscwTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_ViscwTextBox.Enabled = False
        Me.T_ViscwTextBox.Location = New System.Drawing.Point(526, 95)
        Me.T_ViscwTextBox.Name = "T_ViscwTextBox"
        Me.T_ViscwTextBox.ReadOnly = True
        Me.T_ViscwTextBox.Size = New System.Drawing.Size(100, 20)
        Me.T_ViscwTextBox.TabIndex = 92
        Me.T_ViscwTextBox.Tag = "A"
        Me.T_ViscwTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeCpTextBox
        '
        Me.TubeCpTextBox.BackColor = System.Drawing.Color.White
        Me.TubeCpTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeCpTextBox.Location = New System.Drawing.Point(525, 173)
        Me.TubeCpTextBox.Name = "TubeCpTextBox"
        Me.TubeCpTextBox.ReadOnly = True
        Me.TubeCpTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeCpTextBox.TabIndex = 89
        Me.TubeCpTextBox.Tag = "A"
        Me.TubeCpTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeThermalCondTextBox
        '
        Me.TubeThermalCondTextBox.BackColor = System.Drawing.Color.White
        Me.TubeThermalCondTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeThermalCondTextBox.Location = New System.Drawing.Point(525, 147)
        Me.TubeThermalCondTextBox.Name = "TubeThermalCondTextBox"
        Me.TubeThermalCondTextBox.ReadOnly = True
        Me.TubeThermalCondTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeThermalCondTextBox.TabIndex = 88
        Me.TubeThermalCondTextBox.Tag = "A"
        Me.TubeThermalCondTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeFoulingTextBox
        '
        Me.TubeFoulingTextBox.BackColor = System.Drawing.Color.White
        Me.TubeFoulingTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeFoulingTextBox.Location = New System.Drawing.Point(525, 121)
        Me.TubeFoulingTextBox.Name = "TubeFoulingTextBox"
        Me.TubeFoulingTextBox.ReadOnly = True
        Me.TubeFoulingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeFoulingTextBox.TabIndex = 87
        Me.TubeFoulingTextBox.Tag = "A"
        Me.TubeFoulingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeViscTextBox
        '
        Me.TubeViscTextBox.BackColor = System.Drawing.Color.White
        Me.TubeViscTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeViscTextBox.Location = New System.Drawing.Point(526, 69)
        Me.TubeViscTextBox.Name = "TubeViscTextBox"
        Me.TubeViscTextBox.ReadOnly = True
        Me.TubeViscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeViscTextBox.TabIndex = 86
        Me.TubeViscTextBox.Tag = "A"
        Me.TubeViscTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeDensityTextBox
        '
        Me.TubeDensityTextBox.BackColor = System.Drawing.Color.White
        Me.TubeDensityTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeDensityTextBox.Location = New System.Drawing.Point(525, 43)
        Me.TubeDensityTextBox.Name = "TubeDensityTextBox"
        Me.TubeDensityTextBox.ReadOnly = True
        Me.TubeDensityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TubeDensityTextBox.TabIndex = 85
        Me.TubeDensityTextBox.Tag = "A"
        Me.TubeDensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(467, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(230, 23)
        Me.Label44.TabIndex = 90
        Me.Label44.Text = "Tube Side"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_IgnoreViscwCheckBox
        '
        Me.T_IgnoreViscwCheckBox.AutoCheck = False
        Me.T_IgnoreViscwCheckBox.AutoSize = True
        Me.T_IgnoreViscwCheckBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_IgnoreViscwCheckBox.Checked = True
        Me.T_IgnoreViscwCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_IgnoreViscwCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_IgnoreViscwCheckBox.Location = New System.Drawing.Point(631, 98)
        Me.T_IgnoreViscwCheckBox.Name = "T_IgnoreViscwCheckBox"
        Me.T_IgnoreViscwCheckBox.Size = New System.Drawing.Size(53, 17)
        Me.T_IgnoreViscwCheckBox.TabIndex = 84
        Me.T_IgnoreViscwCheckBox.Text = "Ignore"
        Me.T_IgnoreViscwCheckBox.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(466, 26)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(231, 317)
        Me.Label48.TabIndex = 91
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'S_IgnoreViscwCheckBox
        '
        Me.S_IgnoreViscwCheckBox.AutoCheck = False
        Me.S_IgnoreViscwCheckBox.AutoSize = True
        Me.S_IgnoreViscwCheckBox.BackColor = System.Drawing.Color.Bisque
        Me.S_IgnoreViscwCheckBox.Checked = True
        Me.S_IgnoreViscwCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.S_IgnoreViscwCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_IgnoreViscwCheckBox.Location = New System.Drawing.Point(393, 98)
        Me.S_IgnoreViscwCheckBox.Name = "S_IgnoreViscwCheckBox"
        Me.S_IgnoreViscwCheckBox.Size = New System.Drawing.Size(53, 17)
        Me.S_IgnoreViscwCheckBox.TabIndex = 83
        Me.S_IgnoreViscwCheckBox.Text = "Ignore"
        Me.S_IgnoreViscwCheckBox.UseVisualStyleBackColor = False
        '
        'S_ViscwTextBox
        '
        Me.S_ViscwTextBox.BackColor = System.Drawing.Color.White
        Me.S_ViscwTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_ViscwTextBox.Enabled = False
        Me.S_ViscwTextBox.Location = New System.Drawing.Point(288, 95)
        Me.S_ViscwTextBox.Name = "S_ViscwTextBox"
        Me.S_ViscwTextBox.ReadOnly = True
        Me.S_ViscwTextBox.Size = New System.Drawing.Size(100, 20)
        Me.S_ViscwTextBox.TabIndex = 82
        Me.S_ViscwTextBox.Tag = "A"
        Me.S_ViscwTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellCpTextBox
        '
        Me.ShellCpTextBox.BackColor = System.Drawing.Color.White
        Me.ShellCpTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellCpTextBox.Location = New System.Drawing.Point(288, 173)
        Me.ShellCpTextBox.Name = "ShellCpTextBox"
        Me.ShellCpTextBox.ReadOnly = True
        Me.ShellCpTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellCpTextBox.TabIndex = 79
        Me.ShellCpTextBox.Tag = "A"
        Me.ShellCpTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellThermalCondTextBox
        '
        Me.ShellThermalCondTextBox.BackColor = System.Drawing.Color.White
        Me.ShellThermalCondTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellThermalCondTextBox.Location = New System.Drawing.Point(288, 147)
        Me.ShellThermalCondTextBox.Name = "ShellThermalCondTextBox"
        Me.ShellThermalCondTextBox.ReadOnly = True
        Me.ShellThermalCondTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellThermalCondTextBox.TabIndex = 78
        Me.ShellThermalCondTextBox.Tag = "A"
        Me.ShellThermalCondTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'shellFoulingTextBox
        '
        Me.shellFoulingTextBox.BackColor = System.Drawing.Color.White
        Me.shellFoulingTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shellFoulingTextBox.Location = New System.Drawing.Point(288, 121)
        Me.shellFoulingTextBox.Name = "shellFoulingTextBox"
        Me.shellFoulingTextBox.ReadOnly = True
        Me.shellFoulingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.shellFoulingTextBox.TabIndex = 77
        Me.shellFoulingTextBox.Tag = "A"
        Me.shellFoulingTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellViscTextBox
        '
        Me.ShellViscTextBox.BackColor = System.Drawing.Color.White
        Me.ShellViscTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellViscTextBox.Location = New System.Drawing.Point(288, 69)
        Me.ShellViscTextBox.Name = "ShellViscTextBox"
        Me.ShellViscTextBox.ReadOnly = True
        Me.ShellViscTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellViscTextBox.TabIndex = 76
        Me.ShellViscTextBox.Tag = "A"
        Me.ShellViscTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShellDensityTextBox
        '
        Me.ShellDensityTextBox.BackColor = System.Drawing.Color.White
        Me.ShellDensityTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShellDensityTextBox.Location = New System.Drawing.Point(288, 43)
        Me.ShellDensityTextBox.Name = "ShellDensityTextBox"
        Me.ShellDensityTextBox.ReadOnly = True
        Me.ShellDensityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ShellDensityTextBox.TabIndex = 75
        Me.ShellDensityTextBox.Tag = "A"
        Me.ShellDensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.IndianRed
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(230, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(230, 23)
        Me.Label45.TabIndex = 80
        Me.Label45.Text = "Shell Side"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Bisque
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(230, 26)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(230, 317)
        Me.Label47.TabIndex = 81
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFoulingFactorsLabel
        '
        Me.OpenFoulingFactorsLabel.AutoSize = True
        Me.OpenFoulingFactorsLabel.BackColor = System.Drawing.Color.Crimson
        Me.OpenFoulingFactorsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OpenFoulingFactorsLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenFoulingFactorsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OpenFoulingFactorsLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenFoulingFactorsLabel.Location = New System.Drawing.Point(201, 123)
        Me.OpenFoulingFactorsLabel.Name = "OpenFoulingFactorsLabel"
        Me.OpenFoulingFactorsLabel.Size = New System.Drawing.Size(15, 15)
        Me.OpenFoulingFactorsLabel.TabIndex = 74
        Me.OpenFoulingFactorsLabel.Text = "F"
        Me.ToolTip1.SetToolTip(Me.OpenFoulingFactorsLabel, "Open Fouling factors")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Black
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(6, 97)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(89, 13)
        Me.Label51.TabIndex = 73
        Me.Label51.Text = "Viscosity (@ wall)"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Chocolate
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(221, 23)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Physical Properties"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CpUnitLabel
        '
        Me.CpUnitLabel.AutoSize = True
        Me.CpUnitLabel.BackColor = System.Drawing.Color.Black
        Me.CpUnitLabel.ForeColor = System.Drawing.Color.White
        Me.CpUnitLabel.Location = New System.Drawing.Point(133, 178)
        Me.CpUnitLabel.Name = "CpUnitLabel"
        Me.CpUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CpUnitLabel.TabIndex = 70
        Me.CpUnitLabel.Text = "-"
        '
        'ThermalCondUnitLabel
        '
        Me.ThermalCondUnitLabel.AutoSize = True
        Me.ThermalCondUnitLabel.BackColor = System.Drawing.Color.Black
        Me.ThermalCondUnitLabel.ForeColor = System.Drawing.Color.White
        Me.ThermalCondUnitLabel.Location = New System.Drawing.Point(133, 149)
        Me.ThermalCondUnitLabel.Name = "ThermalCondUnitLabel"
        Me.ThermalCondUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThermalCondUnitLabel.TabIndex = 69
        Me.ThermalCondUnitLabel.Text = "-"
        '
        'FoulingUnitLabel
        '
        Me.FoulingUnitLabel.AutoSize = True
        Me.FoulingUnitLabel.BackColor = System.Drawing.Color.Black
        Me.FoulingUnitLabel.ForeColor = System.Drawing.Color.White
        Me.FoulingUnitLabel.Location = New System.Drawing.Point(133, 123)
        Me.FoulingUnitLabel.Name = "FoulingUnitLabel"
        Me.FoulingUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FoulingUnitLabel.TabIndex = 68
        Me.FoulingUnitLabel.Text = "-"
        '
        'ViscUnitLabel
        '
        Me.ViscUnitLabel.AutoSize = True
        Me.ViscUnitLabel.BackColor = System.Drawing.Color.Black
        Me.ViscUnitLabel.ForeColor = System.Drawing.Color.White
        Me.ViscUnitLabel.Location = New System.Drawing.Point(133, 71)
        Me.ViscUnitLabel.Name = "ViscUnitLabel"
        Me.ViscUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ViscUnitLabel.TabIndex = 67
        Me.ViscUnitLabel.Text = "-"
        '
        'DensityUnitLabel
        '
        Me.DensityUnitLabel.AutoSize = True
        Me.DensityUnitLabel.BackColor = System.Drawing.Color.Black
        Me.DensityUnitLabel.ForeColor = System.Drawing.Color.White
        Me.DensityUnitLabel.Location = New System.Drawing.Point(133, 45)
        Me.DensityUnitLabel.Name = "DensityUnitLabel"
        Me.DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitLabel.TabIndex = 66
        Me.DensityUnitLabel.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(6, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Specific Heat Capacity"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Thermal Conductivity"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(6, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Fouling factor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Viscosity"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(6, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "Density"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(3, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(221, 317)
        Me.Label46.TabIndex = 72
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(703, 355)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Geometry"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.CalculateTODCheckBox)
        Me.GroupBox5.Controls.Add(Me.CalculateTIDCheckBox)
        Me.GroupBox5.Controls.Add(Me.CalculateNCheckBox)
        Me.GroupBox5.Controls.Add(Me.CalculateLCheckBox)
        Me.GroupBox5.Controls.Add(Me.TubeSpiralPitchCalculateCheckBox)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.ViewTubesDBButton)
        Me.GroupBox5.Controls.Add(Me.NumberofTurnsTextBox)
        Me.GroupBox5.Controls.Add(Me.AddToTubeUserButton)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.SpiralTotalTubeLenghtLabel)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.CoreTubeDiameterUnitLabel)
        Me.GroupBox5.Controls.Add(Me.SpiralTotalTubeLengthTextBox)
        Me.GroupBox5.Controls.Add(Me.DKTextBox)
        Me.GroupBox5.Controls.Add(Me.HelixDiameterUnitLabel)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.DHTextBox)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.CrossSecPictureBox)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.ThicknessUnitLabel)
        Me.GroupBox5.Controls.Add(Me.InsideDOuterCylTextBox)
        Me.GroupBox5.Controls.Add(Me.ThicknessTextBox)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.OpenMaterialThermalConductivitiesLabel)
        Me.GroupBox5.Controls.Add(Me.InsideDOuterCylLabel)
        Me.GroupBox5.Controls.Add(Me.TubeThermalConductivityUnitLabel)
        Me.GroupBox5.Controls.Add(Me.TubeMaterialKTextBox)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.PitchUnitLabel)
        Me.GroupBox5.Controls.Add(Me.IDUnitLabel)
        Me.GroupBox5.Controls.Add(Me.ODUnitLabel)
        Me.GroupBox5.Controls.Add(Me.TubesMaterialTextBox)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.PitchTextBox)
        Me.GroupBox5.Controls.Add(Me.IDTextBox)
        Me.GroupBox5.Controls.Add(Me.ODTextBox)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(691, 342)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Exchanger Geometry"
        '
        'CalculateTODCheckBox
        '
        Me.CalculateTODCheckBox.AutoCheck = False
        Me.CalculateTODCheckBox.AutoSize = True
        Me.CalculateTODCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalculateTODCheckBox.Location = New System.Drawing.Point(123, 23)
        Me.CalculateTODCheckBox.Name = "CalculateTODCheckBox"
        Me.CalculateTODCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.CalculateTODCheckBox.TabIndex = 91
        Me.CalculateTODCheckBox.Text = "Calculate"
        Me.CalculateTODCheckBox.UseVisualStyleBackColor = True
        '
        'CalculateTIDCheckBox
        '
        Me.CalculateTIDCheckBox.AutoCheck = False
        Me.CalculateTIDCheckBox.AutoSize = True
        Me.CalculateTIDCheckBox.Checked = True
        Me.CalculateTIDCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CalculateTIDCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CalculateTIDCheckBox.Location = New System.Drawing.Point(123, 74)
        Me.CalculateTIDCheckBox.Name = "CalculateTIDCheckBox"
        Me.CalculateTIDCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.CalculateTIDCheckBox.TabIndex = 90
        Me.CalculateTIDCheckBox.Text = "Calculate"
        Me.CalculateTIDCheckBox.UseVisualStyleBackColor = True
        '
        'CalculateNCheckBox
        '
        Me.CalculateNCheckBox.AutoCheck = False
        Me.CalculateNCheckBox.AutoSize = True
        Me.CalculateNCheckBox.Checked = True
        Me.CalculateNCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CalculateNCheckBox.Location = New System.Drawing.Point(6, 234)
        Me.CalculateNCheckBox.Name = "CalculateNCheckBox"
        Me.CalculateNCheckBox.Size = New System.Drawing.Size(152, 17)
        Me.CalculateNCheckBox.TabIndex = 40
        Me.CalculateNCheckBox.Text = "Calculate Number of Turns"
        Me.CalculateNCheckBox.UseVisualStyleBackColor = True
        '
        'CalculateLCheckBox
        '
        Me.CalculateLCheckBox.AutoCheck = False
        Me.CalculateLCheckBox.AutoSize = True
        Me.CalculateLCheckBox.Checked = True
        Me.CalculateLCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CalculateLCheckBox.Location = New System.Drawing.Point(6, 208)
        Me.CalculateLCheckBox.Name = "CalculateLCheckBox"
        Me.CalculateLCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.CalculateLCheckBox.TabIndex = 89
        Me.CalculateLCheckBox.Text = "Calculate Helical Tube Length"
        Me.CalculateLCheckBox.UseVisualStyleBackColor = True
        '
        'TubeSpiralPitchCalculateCheckBox
        '
        Me.TubeSpiralPitchCalculateCheckBox.AutoCheck = False
        Me.TubeSpiralPitchCalculateCheckBox.AutoSize = True
        Me.TubeSpiralPitchCalculateCheckBox.Checked = True
        Me.TubeSpiralPitchCalculateCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TubeSpiralPitchCalculateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TubeSpiralPitchCalculateCheckBox.Location = New System.Drawing.Point(123, 104)
        Me.TubeSpiralPitchCalculateCheckBox.Name = "TubeSpiralPitchCalculateCheckBox"
        Me.TubeSpiralPitchCalculateCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.TubeSpiralPitchCalculateCheckBox.TabIndex = 88
        Me.TubeSpiralPitchCalculateCheckBox.Text = "Calculate"
        Me.TubeSpiralPitchCalculateCheckBox.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(204, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 13)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "(Nn)"
        '
        'NumberofTurnsTextBox
        '
        Me.NumberofTurnsTextBox.BackColor = System.Drawing.Color.White
        Me.NumberofTurnsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberofTurnsTextBox.Enabled = False
        Me.NumberofTurnsTextBox.Location = New System.Drawing.Point(239, 233)
        Me.NumberofTurnsTextBox.Name = "NumberofTurnsTextBox"
        Me.NumberofTurnsTextBox.ReadOnly = True
        Me.NumberofTurnsTextBox.Size = New System.Drawing.Size(91, 20)
        Me.NumberofTurnsTextBox.TabIndex = 75
        Me.NumberofTurnsTextBox.Tag = "A"
        Me.NumberofTurnsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(204, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 87
        Me.Label31.Text = "(ID)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(204, 158)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 13)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "(DK)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(204, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "(DH)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(204, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "(Pt)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(204, 77)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "(Di)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "(Tt)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(204, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "(L)"
        '
        'SpiralTotalTubeLenghtLabel
        '
        Me.SpiralTotalTubeLenghtLabel.AutoSize = True
        Me.SpiralTotalTubeLenghtLabel.Location = New System.Drawing.Point(336, 210)
        Me.SpiralTotalTubeLenghtLabel.Name = "SpiralTotalTubeLenghtLabel"
        Me.SpiralTotalTubeLenghtLabel.Size = New System.Drawing.Size(10, 13)
        Me.SpiralTotalTubeLenghtLabel.TabIndex = 23
        Me.SpiralTotalTubeLenghtLabel.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(204, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "(OD)"
        '
        'CoreTubeDiameterUnitLabel
        '
        Me.CoreTubeDiameterUnitLabel.AutoSize = True
        Me.CoreTubeDiameterUnitLabel.Location = New System.Drawing.Point(336, 158)
        Me.CoreTubeDiameterUnitLabel.Name = "CoreTubeDiameterUnitLabel"
        Me.CoreTubeDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.CoreTubeDiameterUnitLabel.TabIndex = 80
        Me.CoreTubeDiameterUnitLabel.Text = "-"
        '
        'SpiralTotalTubeLengthTextBox
        '
        Me.SpiralTotalTubeLengthTextBox.BackColor = System.Drawing.Color.White
        Me.SpiralTotalTubeLengthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpiralTotalTubeLengthTextBox.Location = New System.Drawing.Point(239, 207)
        Me.SpiralTotalTubeLengthTextBox.Name = "SpiralTotalTubeLengthTextBox"
        Me.SpiralTotalTubeLengthTextBox.ReadOnly = True
        Me.SpiralTotalTubeLengthTextBox.Size = New System.Drawing.Size(91, 20)
        Me.SpiralTotalTubeLengthTextBox.TabIndex = 6
        Me.SpiralTotalTubeLengthTextBox.Tag = "A"
        Me.SpiralTotalTubeLengthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DKTextBox
        '
        Me.DKTextBox.BackColor = System.Drawing.Color.White
        Me.DKTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DKTextBox.Location = New System.Drawing.Point(239, 155)
        Me.DKTextBox.Name = "DKTextBox"
        Me.DKTextBox.ReadOnly = True
        Me.DKTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DKTextBox.TabIndex = 79
        Me.DKTextBox.Tag = "A"
        Me.DKTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HelixDiameterUnitLabel
        '
        Me.HelixDiameterUnitLabel.AutoSize = True
        Me.HelixDiameterUnitLabel.Location = New System.Drawing.Point(336, 132)
        Me.HelixDiameterUnitLabel.Name = "HelixDiameterUnitLabel"
        Me.HelixDiameterUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.HelixDiameterUnitLabel.TabIndex = 78
        Me.HelixDiameterUnitLabel.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(11, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(187, 13)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Core Tube (Cylinder) Outside Diameter"
        '
        'DHTextBox
        '
        Me.DHTextBox.BackColor = System.Drawing.Color.White
        Me.DHTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DHTextBox.Location = New System.Drawing.Point(239, 129)
        Me.DHTextBox.Name = "DHTextBox"
        Me.DHTextBox.ReadOnly = True
        Me.DHTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DHTextBox.TabIndex = 76
        Me.DHTextBox.Tag = "A"
        Me.DHTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(11, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 13)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "Average Diameter of Helix"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(11, 184)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(161, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Inside Diameter of Outer Cylinder"
        '
        'ThicknessUnitLabel
        '
        Me.ThicknessUnitLabel.AutoSize = True
        Me.ThicknessUnitLabel.Location = New System.Drawing.Point(336, 51)
        Me.ThicknessUnitLabel.Name = "ThicknessUnitLabel"
        Me.ThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThicknessUnitLabel.TabIndex = 73
        Me.ThicknessUnitLabel.Text = "-"
        '
        'InsideDOuterCylTextBox
        '
        Me.InsideDOuterCylTextBox.BackColor = System.Drawing.Color.White
        Me.InsideDOuterCylTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideDOuterCylTextBox.Location = New System.Drawing.Point(239, 181)
        Me.InsideDOuterCylTextBox.Name = "InsideDOuterCylTextBox"
        Me.InsideDOuterCylTextBox.ReadOnly = True
        Me.InsideDOuterCylTextBox.Size = New System.Drawing.Size(91, 20)
        Me.InsideDOuterCylTextBox.TabIndex = 5
        Me.InsideDOuterCylTextBox.Tag = "A"
        Me.InsideDOuterCylTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessTextBox
        '
        Me.ThicknessTextBox.BackColor = System.Drawing.Color.White
        Me.ThicknessTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThicknessTextBox.Location = New System.Drawing.Point(239, 48)
        Me.ThicknessTextBox.Name = "ThicknessTextBox"
        Me.ThicknessTextBox.ReadOnly = True
        Me.ThicknessTextBox.Size = New System.Drawing.Size(91, 20)
        Me.ThicknessTextBox.TabIndex = 72
        Me.ThicknessTextBox.Tag = "A"
        Me.ThicknessTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 51)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 13)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Tube Thickness"
        '
        'OpenMaterialThermalConductivitiesLabel
        '
        Me.OpenMaterialThermalConductivitiesLabel.AutoSize = True
        Me.OpenMaterialThermalConductivitiesLabel.BackColor = System.Drawing.Color.Crimson
        Me.OpenMaterialThermalConductivitiesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OpenMaterialThermalConductivitiesLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenMaterialThermalConductivitiesLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OpenMaterialThermalConductivitiesLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.OpenMaterialThermalConductivitiesLabel.Location = New System.Drawing.Point(182, 262)
        Me.OpenMaterialThermalConductivitiesLabel.Name = "OpenMaterialThermalConductivitiesLabel"
        Me.OpenMaterialThermalConductivitiesLabel.Size = New System.Drawing.Size(16, 15)
        Me.OpenMaterialThermalConductivitiesLabel.TabIndex = 61
        Me.OpenMaterialThermalConductivitiesLabel.Text = "K"
        Me.ToolTip1.SetToolTip(Me.OpenMaterialThermalConductivitiesLabel, "Open thermal conductivities database")
        '
        'InsideDOuterCylLabel
        '
        Me.InsideDOuterCylLabel.AutoSize = True
        Me.InsideDOuterCylLabel.Location = New System.Drawing.Point(336, 184)
        Me.InsideDOuterCylLabel.Name = "InsideDOuterCylLabel"
        Me.InsideDOuterCylLabel.Size = New System.Drawing.Size(10, 13)
        Me.InsideDOuterCylLabel.TabIndex = 16
        Me.InsideDOuterCylLabel.Text = "-"
        '
        'TubeThermalConductivityUnitLabel
        '
        Me.TubeThermalConductivityUnitLabel.AutoSize = True
        Me.TubeThermalConductivityUnitLabel.Location = New System.Drawing.Point(336, 288)
        Me.TubeThermalConductivityUnitLabel.Name = "TubeThermalConductivityUnitLabel"
        Me.TubeThermalConductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeThermalConductivityUnitLabel.TabIndex = 26
        Me.TubeThermalConductivityUnitLabel.Text = "-"
        '
        'TubeMaterialKTextBox
        '
        Me.TubeMaterialKTextBox.BackColor = System.Drawing.Color.White
        Me.TubeMaterialKTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubeMaterialKTextBox.Location = New System.Drawing.Point(239, 285)
        Me.TubeMaterialKTextBox.Name = "TubeMaterialKTextBox"
        Me.TubeMaterialKTextBox.ReadOnly = True
        Me.TubeMaterialKTextBox.Size = New System.Drawing.Size(91, 20)
        Me.TubeMaterialKTextBox.TabIndex = 25
        Me.TubeMaterialKTextBox.Tag = "A"
        Me.TubeMaterialKTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(11, 288)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(106, 13)
        Me.Label62.TabIndex = 24
        Me.Label62.Text = "Thermal Conductivity"
        '
        'PitchUnitLabel
        '
        Me.PitchUnitLabel.AutoSize = True
        Me.PitchUnitLabel.Enabled = False
        Me.PitchUnitLabel.Location = New System.Drawing.Point(336, 106)
        Me.PitchUnitLabel.Name = "PitchUnitLabel"
        Me.PitchUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PitchUnitLabel.TabIndex = 17
        Me.PitchUnitLabel.Text = "-"
        '
        'IDUnitLabel
        '
        Me.IDUnitLabel.AutoSize = True
        Me.IDUnitLabel.Enabled = False
        Me.IDUnitLabel.Location = New System.Drawing.Point(336, 77)
        Me.IDUnitLabel.Name = "IDUnitLabel"
        Me.IDUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.IDUnitLabel.TabIndex = 16
        Me.IDUnitLabel.Text = "-"
        '
        'ODUnitLabel
        '
        Me.ODUnitLabel.AutoSize = True
        Me.ODUnitLabel.Location = New System.Drawing.Point(336, 25)
        Me.ODUnitLabel.Name = "ODUnitLabel"
        Me.ODUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ODUnitLabel.TabIndex = 15
        Me.ODUnitLabel.Text = "-"
        '
        'TubesMaterialTextBox
        '
        Me.TubesMaterialTextBox.BackColor = System.Drawing.Color.White
        Me.TubesMaterialTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TubesMaterialTextBox.Location = New System.Drawing.Point(207, 259)
        Me.TubesMaterialTextBox.Name = "TubesMaterialTextBox"
        Me.TubesMaterialTextBox.ReadOnly = True
        Me.TubesMaterialTextBox.Size = New System.Drawing.Size(123, 20)
        Me.TubesMaterialTextBox.TabIndex = 14
        Me.TubesMaterialTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(11, 262)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 13)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Material of Construction"
        '
        'PitchTextBox
        '
        Me.PitchTextBox.BackColor = System.Drawing.Color.White
        Me.PitchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PitchTextBox.Enabled = False
        Me.PitchTextBox.Location = New System.Drawing.Point(239, 103)
        Me.PitchTextBox.Name = "PitchTextBox"
        Me.PitchTextBox.ReadOnly = True
        Me.PitchTextBox.Size = New System.Drawing.Size(91, 20)
        Me.PitchTextBox.TabIndex = 6
        Me.PitchTextBox.Tag = "A"
        Me.PitchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDTextBox
        '
        Me.IDTextBox.BackColor = System.Drawing.Color.White
        Me.IDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(239, 74)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(91, 20)
        Me.IDTextBox.TabIndex = 5
        Me.IDTextBox.Tag = "A"
        Me.IDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ODTextBox
        '
        Me.ODTextBox.BackColor = System.Drawing.Color.White
        Me.ODTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ODTextBox.Location = New System.Drawing.Point(239, 22)
        Me.ODTextBox.Name = "ODTextBox"
        Me.ODTextBox.ReadOnly = True
        Me.ODTextBox.Size = New System.Drawing.Size(91, 20)
        Me.ODTextBox.TabIndex = 4
        Me.ODTextBox.Tag = "A"
        Me.ODTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Spiral Pitch"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Tube Inner Diameter"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Tube Outer Diameter"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.VerGroupBox)
        Me.TabPage5.Controls.Add(Me.HozGroupBox)
        Me.TabPage5.Controls.Add(Me.VerticalLayoutRadioButton)
        Me.TabPage5.Controls.Add(Me.HozLayoutRadioButton)
        Me.TabPage5.Controls.Add(Me.PictureBox2)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Controls.Add(Me.s_Vert4_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Vert3_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Vert2_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Vert1_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Hoz4_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Hoz3_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Hoz1_PictureBox)
        Me.TabPage5.Controls.Add(Me.s_Hoz2_PictureBox)
        Me.TabPage5.ForeColor = System.Drawing.Color.Black
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(703, 355)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Layout"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ChartButton)
        Me.GroupBox4.Controls.Add(Me.CounterCurrentFlowRadioButton)
        Me.GroupBox4.Controls.Add(Me.CoCurrentFlowRadioButton)
        Me.GroupBox4.Location = New System.Drawing.Point(24, 164)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 54)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Flow Arrangement"
        '
        'CounterCurrentFlowRadioButton
        '
        Me.CounterCurrentFlowRadioButton.AutoCheck = False
        Me.CounterCurrentFlowRadioButton.AutoSize = True
        Me.CounterCurrentFlowRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CounterCurrentFlowRadioButton.Location = New System.Drawing.Point(172, 19)
        Me.CounterCurrentFlowRadioButton.Name = "CounterCurrentFlowRadioButton"
        Me.CounterCurrentFlowRadioButton.Size = New System.Drawing.Size(123, 17)
        Me.CounterCurrentFlowRadioButton.TabIndex = 1
        Me.CounterCurrentFlowRadioButton.TabStop = True
        Me.CounterCurrentFlowRadioButton.Text = "Counter Current Flow"
        Me.CounterCurrentFlowRadioButton.UseVisualStyleBackColor = True
        '
        'CoCurrentFlowRadioButton
        '
        Me.CoCurrentFlowRadioButton.AutoCheck = False
        Me.CoCurrentFlowRadioButton.AutoSize = True
        Me.CoCurrentFlowRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoCurrentFlowRadioButton.Location = New System.Drawing.Point(16, 19)
        Me.CoCurrentFlowRadioButton.Name = "CoCurrentFlowRadioButton"
        Me.CoCurrentFlowRadioButton.Size = New System.Drawing.Size(99, 17)
        Me.CoCurrentFlowRadioButton.TabIndex = 0
        Me.CoCurrentFlowRadioButton.TabStop = True
        Me.CoCurrentFlowRadioButton.Text = "Co-Current Flow"
        Me.CoCurrentFlowRadioButton.UseVisualStyleBackColor = True
        '
        'VerGroupBox
        '
        Me.VerGroupBox.Controls.Add(Me.Vert4RadioButton)
        Me.VerGroupBox.Controls.Add(Me.Vert3RadioButton)
        Me.VerGroupBox.Controls.Add(Me.Vert2RadioButton)
        Me.VerGroupBox.Controls.Add(Me.Vert1RadioButton)
        Me.VerGroupBox.Enabled = False
        Me.VerGroupBox.Location = New System.Drawing.Point(142, 19)
        Me.VerGroupBox.Name = "VerGroupBox"
        Me.VerGroupBox.Size = New System.Drawing.Size(250, 43)
        Me.VerGroupBox.TabIndex = 13
        Me.VerGroupBox.TabStop = False
        Me.VerGroupBox.Text = "Select Layout"
        '
        'Vert4RadioButton
        '
        Me.Vert4RadioButton.AutoSize = True
        Me.Vert4RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vert4RadioButton.Location = New System.Drawing.Point(135, 19)
        Me.Vert4RadioButton.Name = "Vert4RadioButton"
        Me.Vert4RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Vert4RadioButton.TabIndex = 7
        Me.Vert4RadioButton.Text = "4"
        Me.Vert4RadioButton.UseVisualStyleBackColor = True
        '
        'Vert3RadioButton
        '
        Me.Vert3RadioButton.AutoSize = True
        Me.Vert3RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vert3RadioButton.Location = New System.Drawing.Point(91, 19)
        Me.Vert3RadioButton.Name = "Vert3RadioButton"
        Me.Vert3RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Vert3RadioButton.TabIndex = 6
        Me.Vert3RadioButton.Text = "3"
        Me.Vert3RadioButton.UseVisualStyleBackColor = True
        '
        'Vert2RadioButton
        '
        Me.Vert2RadioButton.AutoSize = True
        Me.Vert2RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vert2RadioButton.Location = New System.Drawing.Point(48, 19)
        Me.Vert2RadioButton.Name = "Vert2RadioButton"
        Me.Vert2RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Vert2RadioButton.TabIndex = 5
        Me.Vert2RadioButton.Text = "2"
        Me.Vert2RadioButton.UseVisualStyleBackColor = True
        '
        'Vert1RadioButton
        '
        Me.Vert1RadioButton.AutoSize = True
        Me.Vert1RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Vert1RadioButton.Location = New System.Drawing.Point(6, 19)
        Me.Vert1RadioButton.Name = "Vert1RadioButton"
        Me.Vert1RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Vert1RadioButton.TabIndex = 4
        Me.Vert1RadioButton.Text = "1"
        Me.Vert1RadioButton.UseVisualStyleBackColor = True
        '
        'HozGroupBox
        '
        Me.HozGroupBox.Controls.Add(Me.Hoz4RadioButton)
        Me.HozGroupBox.Controls.Add(Me.Hoz3RadioButton)
        Me.HozGroupBox.Controls.Add(Me.Hoz2RadioButton)
        Me.HozGroupBox.Controls.Add(Me.Hoz1RadioButton)
        Me.HozGroupBox.Enabled = False
        Me.HozGroupBox.Location = New System.Drawing.Point(142, 91)
        Me.HozGroupBox.Name = "HozGroupBox"
        Me.HozGroupBox.Size = New System.Drawing.Size(250, 43)
        Me.HozGroupBox.TabIndex = 12
        Me.HozGroupBox.TabStop = False
        Me.HozGroupBox.Text = "Select Layout"
        '
        'Hoz4RadioButton
        '
        Me.Hoz4RadioButton.AutoSize = True
        Me.Hoz4RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hoz4RadioButton.Location = New System.Drawing.Point(135, 19)
        Me.Hoz4RadioButton.Name = "Hoz4RadioButton"
        Me.Hoz4RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Hoz4RadioButton.TabIndex = 3
        Me.Hoz4RadioButton.Text = "4"
        Me.Hoz4RadioButton.UseVisualStyleBackColor = True
        '
        'Hoz3RadioButton
        '
        Me.Hoz3RadioButton.AutoSize = True
        Me.Hoz3RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hoz3RadioButton.Location = New System.Drawing.Point(91, 19)
        Me.Hoz3RadioButton.Name = "Hoz3RadioButton"
        Me.Hoz3RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Hoz3RadioButton.TabIndex = 2
        Me.Hoz3RadioButton.Text = "3"
        Me.Hoz3RadioButton.UseVisualStyleBackColor = True
        '
        'Hoz2RadioButton
        '
        Me.Hoz2RadioButton.AutoSize = True
        Me.Hoz2RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hoz2RadioButton.Location = New System.Drawing.Point(48, 19)
        Me.Hoz2RadioButton.Name = "Hoz2RadioButton"
        Me.Hoz2RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Hoz2RadioButton.TabIndex = 1
        Me.Hoz2RadioButton.Text = "2"
        Me.Hoz2RadioButton.UseVisualStyleBackColor = True
        '
        'Hoz1RadioButton
        '
        Me.Hoz1RadioButton.AutoSize = True
        Me.Hoz1RadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Hoz1RadioButton.Location = New System.Drawing.Point(6, 19)
        Me.Hoz1RadioButton.Name = "Hoz1RadioButton"
        Me.Hoz1RadioButton.Size = New System.Drawing.Size(30, 17)
        Me.Hoz1RadioButton.TabIndex = 0
        Me.Hoz1RadioButton.Text = "1"
        Me.Hoz1RadioButton.UseVisualStyleBackColor = True
        '
        'VerticalLayoutRadioButton
        '
        Me.VerticalLayoutRadioButton.AutoSize = True
        Me.VerticalLayoutRadioButton.Checked = True
        Me.VerticalLayoutRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VerticalLayoutRadioButton.Location = New System.Drawing.Point(24, 19)
        Me.VerticalLayoutRadioButton.Name = "VerticalLayoutRadioButton"
        Me.VerticalLayoutRadioButton.Size = New System.Drawing.Size(94, 17)
        Me.VerticalLayoutRadioButton.TabIndex = 1
        Me.VerticalLayoutRadioButton.TabStop = True
        Me.VerticalLayoutRadioButton.Text = "Vertical Layout"
        Me.VerticalLayoutRadioButton.UseVisualStyleBackColor = True
        '
        'HozLayoutRadioButton
        '
        Me.HozLayoutRadioButton.AutoSize = True
        Me.HozLayoutRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HozLayoutRadioButton.Location = New System.Drawing.Point(24, 91)
        Me.HozLayoutRadioButton.Name = "HozLayoutRadioButton"
        Me.HozLayoutRadioButton.Size = New System.Drawing.Size(106, 17)
        Me.HozLayoutRadioButton.TabIndex = 0
        Me.HozLayoutRadioButton.Text = "Horizontal Layout"
        Me.HozLayoutRadioButton.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.GroupBox6)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(703, 355)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Correlations (Shell)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SEHTCTextBox)
        Me.GroupBox6.Controls.Add(Me.SHTC_UnitLabel)
        Me.GroupBox6.Controls.Add(Me.EnterSHTCRadioButton)
        Me.GroupBox6.Controls.Add(Me.CalculateSHTCRadioButton)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 256)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(690, 84)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Heat Transfer Coefficient"
        '
        'SEHTCTextBox
        '
        Me.SEHTCTextBox.Enabled = False
        Me.SEHTCTextBox.ForeColor = System.Drawing.Color.Black
        Me.SEHTCTextBox.Location = New System.Drawing.Point(296, 51)
        Me.SEHTCTextBox.Name = "SEHTCTextBox"
        Me.SEHTCTextBox.Size = New System.Drawing.Size(72, 20)
        Me.SEHTCTextBox.TabIndex = 6
        Me.SEHTCTextBox.Tag = "A"
        Me.SEHTCTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SHTC_UnitLabel
        '
        Me.SHTC_UnitLabel.AutoSize = True
        Me.SHTC_UnitLabel.Enabled = False
        Me.SHTC_UnitLabel.Location = New System.Drawing.Point(374, 54)
        Me.SHTC_UnitLabel.Name = "SHTC_UnitLabel"
        Me.SHTC_UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SHTC_UnitLabel.TabIndex = 2
        Me.SHTC_UnitLabel.Text = "-"
        '
        'EnterSHTCRadioButton
        '
        Me.EnterSHTCRadioButton.AutoSize = True
        Me.EnterSHTCRadioButton.Location = New System.Drawing.Point(20, 52)
        Me.EnterSHTCRadioButton.Name = "EnterSHTCRadioButton"
        Me.EnterSHTCRadioButton.Size = New System.Drawing.Size(166, 17)
        Me.EnterSHTCRadioButton.TabIndex = 1
        Me.EnterSHTCRadioButton.Text = "Enter Heat transfer coefficient"
        Me.EnterSHTCRadioButton.UseVisualStyleBackColor = True
        '
        'CalculateSHTCRadioButton
        '
        Me.CalculateSHTCRadioButton.AutoSize = True
        Me.CalculateSHTCRadioButton.Checked = True
        Me.CalculateSHTCRadioButton.Location = New System.Drawing.Point(20, 24)
        Me.CalculateSHTCRadioButton.Name = "CalculateSHTCRadioButton"
        Me.CalculateSHTCRadioButton.Size = New System.Drawing.Size(185, 17)
        Me.CalculateSHTCRadioButton.TabIndex = 0
        Me.CalculateSHTCRadioButton.TabStop = True
        Me.CalculateSHTCRadioButton.Text = "Calculate Heat transfer coefficient"
        Me.CalculateSHTCRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.S_Re_PrLabel)
        Me.GroupBox2.Controls.Add(Me.S_RePrButton)
        Me.GroupBox2.Controls.Add(Me.UserCorRadioButton)
        Me.GroupBox2.Controls.Add(Me.SoftwareCorRadioButton)
        Me.GroupBox2.Controls.Add(Me.ShellNuTabControl)
        Me.GroupBox2.Controls.Add(Me.S_NuTextBox)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(691, 244)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nusselt Number Correlation"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(629, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(54, 15)
        Me.Label57.TabIndex = 11
        Me.Label57.Text = "?Symbols"
        '
        'S_Re_PrLabel
        '
        Me.S_Re_PrLabel.AutoSize = True
        Me.S_Re_PrLabel.Location = New System.Drawing.Point(572, 152)
        Me.S_Re_PrLabel.Name = "S_Re_PrLabel"
        Me.S_Re_PrLabel.Size = New System.Drawing.Size(10, 13)
        Me.S_Re_PrLabel.TabIndex = 7
        Me.S_Re_PrLabel.Text = "-"
        '
        'UserCorRadioButton
        '
        Me.UserCorRadioButton.AutoCheck = False
        Me.UserCorRadioButton.AutoSize = True
        Me.UserCorRadioButton.Location = New System.Drawing.Point(305, 19)
        Me.UserCorRadioButton.Name = "UserCorRadioButton"
        Me.UserCorRadioButton.Size = New System.Drawing.Size(131, 17)
        Me.UserCorRadioButton.TabIndex = 10
        Me.UserCorRadioButton.Text = "Use Other Correlations"
        Me.UserCorRadioButton.UseVisualStyleBackColor = True
        '
        'SoftwareCorRadioButton
        '
        Me.SoftwareCorRadioButton.AutoCheck = False
        Me.SoftwareCorRadioButton.AutoSize = True
        Me.SoftwareCorRadioButton.Checked = True
        Me.SoftwareCorRadioButton.Location = New System.Drawing.Point(10, 19)
        Me.SoftwareCorRadioButton.Name = "SoftwareCorRadioButton"
        Me.SoftwareCorRadioButton.Size = New System.Drawing.Size(147, 17)
        Me.SoftwareCorRadioButton.TabIndex = 9
        Me.SoftwareCorRadioButton.TabStop = True
        Me.SoftwareCorRadioButton.Text = "Use Software Correlations"
        Me.SoftwareCorRadioButton.UseVisualStyleBackColor = True
        '
        'ShellNuTabControl
        '
        Me.ShellNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.ShellNuTabControl.Controls.Add(Me.TabPage7)
        Me.ShellNuTabControl.Controls.Add(Me.TabPage8)
        Me.ShellNuTabControl.Location = New System.Drawing.Point(6, 46)
        Me.ShellNuTabControl.Name = "ShellNuTabControl"
        Me.ShellNuTabControl.SelectedIndex = 0
        Me.ShellNuTabControl.Size = New System.Drawing.Size(560, 190)
        Me.ShellNuTabControl.TabIndex = 8
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.SDescLabel)
        Me.TabPage7.Controls.Add(Me.ShellSideCorrelationListBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(552, 161)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Software Correlations"
        '
        'SDescLabel
        '
        Me.SDescLabel.AutoSize = True
        Me.SDescLabel.Location = New System.Drawing.Point(6, 9)
        Me.SDescLabel.Name = "SDescLabel"
        Me.SDescLabel.Size = New System.Drawing.Size(10, 13)
        Me.SDescLabel.TabIndex = 6
        Me.SDescLabel.Text = "-"
        '
        'ShellSideCorrelationListBox
        '
        Me.ShellSideCorrelationListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShellSideCorrelationListBox.FormattingEnabled = True
        Me.ShellSideCorrelationListBox.ItemHeight = 24
        Me.ShellSideCorrelationListBox.Items.AddRange(New Object() {"Nu = 0.196 * [Re^0.6] * [Pr^0.33]", "Nu = 0.6 * [Re^0.5] * [Pr^0.31]", "Nu = 0.36 * [Re^0.55] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.332 * [Re^0.6] * [Pr^0.36]", "Nu = 0.123 * [Re^0.7] * [Pr^0.36]", "Nu = 0.036 * [Re^0.8] * [Pr^0.36]", "Nu = Enter Your Own Calculated Value", "Heat transfer coefficient is defined"})
        Me.ShellSideCorrelationListBox.Location = New System.Drawing.Point(6, 43)
        Me.ShellSideCorrelationListBox.Name = "ShellSideCorrelationListBox"
        Me.ShellSideCorrelationListBox.Size = New System.Drawing.Size(540, 100)
        Me.ShellSideCorrelationListBox.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage8.Controls.Add(Me.ShellCorrMessageLabel)
        Me.TabPage8.Controls.Add(Me.refreshShellUserNuPictureBox)
        Me.TabPage8.Controls.Add(Me.Label53)
        Me.TabPage8.Controls.Add(Me.SUserNuLabelButton)
        Me.TabPage8.Controls.Add(Me.SCorr2DataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(552, 161)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "User Correlations"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 139)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 13)
        Me.Label53.TabIndex = 29
        Me.Label53.Text = "Add a Correlation"
        '
        'SUserNuLabelButton
        '
        Me.SUserNuLabelButton.AutoSize = True
        Me.SUserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.SUserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SUserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SUserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.SUserNuLabelButton.Location = New System.Drawing.Point(100, 139)
        Me.SUserNuLabelButton.Name = "SUserNuLabelButton"
        Me.SUserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.SUserNuLabelButton.TabIndex = 28
        Me.SUserNuLabelButton.Text = "Nu"
        Me.SUserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SUserNuLabelButton, "Open User correlations database")
        '
        'SCorr2DataGridView
        '
        Me.SCorr2DataGridView.AllowUserToAddRows = False
        Me.SCorr2DataGridView.AllowUserToDeleteRows = False
        Me.SCorr2DataGridView.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.SCorr2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SCorr2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column8, Me.DataGridViewTextBoxColumn7})
        Me.SCorr2DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.SCorr2DataGridView.Name = "SCorr2DataGridView"
        Me.SCorr2DataGridView.ReadOnly = True
        Me.SCorr2DataGridView.Size = New System.Drawing.Size(540, 122)
        Me.SCorr2DataGridView.TabIndex = 25
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.HeaderText = "C"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 39
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.HeaderText = "n"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 38
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.HeaderText = "m"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 40
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.HeaderText = "k"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 38
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.HeaderText = "Correlation"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 82
        '
        'Column8
        '
        Me.Column8.HeaderText = "Format"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Side"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'S_NuTextBox
        '
        Me.S_NuTextBox.Enabled = False
        Me.S_NuTextBox.ForeColor = System.Drawing.Color.Black
        Me.S_NuTextBox.Location = New System.Drawing.Point(572, 110)
        Me.S_NuTextBox.Name = "S_NuTextBox"
        Me.S_NuTextBox.Size = New System.Drawing.Size(72, 20)
        Me.S_NuTextBox.TabIndex = 5
        Me.S_NuTextBox.Tag = "A"
        Me.S_NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(572, 71)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(82, 26)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "Nusselt Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) = "
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.GroupBox7)
        Me.TabPage9.Controls.Add(Me.GroupBox3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(703, 355)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "Correlations (Tube)"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ETHTCTextBox)
        Me.GroupBox7.Controls.Add(Me.THTC_UnitLabel)
        Me.GroupBox7.Controls.Add(Me.EnterTHTCRadioButton)
        Me.GroupBox7.Controls.Add(Me.CalculateTHTCRadioButton)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 241)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(697, 102)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Heat Transfer Coefficient"
        '
        'ETHTCTextBox
        '
        Me.ETHTCTextBox.Enabled = False
        Me.ETHTCTextBox.ForeColor = System.Drawing.Color.Black
        Me.ETHTCTextBox.Location = New System.Drawing.Point(290, 58)
        Me.ETHTCTextBox.Name = "ETHTCTextBox"
        Me.ETHTCTextBox.Size = New System.Drawing.Size(72, 20)
        Me.ETHTCTextBox.TabIndex = 10
        Me.ETHTCTextBox.Tag = "A"
        Me.ETHTCTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'THTC_UnitLabel
        '
        Me.THTC_UnitLabel.AutoSize = True
        Me.THTC_UnitLabel.Enabled = False
        Me.THTC_UnitLabel.Location = New System.Drawing.Point(368, 61)
        Me.THTC_UnitLabel.Name = "THTC_UnitLabel"
        Me.THTC_UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.THTC_UnitLabel.TabIndex = 9
        Me.THTC_UnitLabel.Text = "-"
        '
        'EnterTHTCRadioButton
        '
        Me.EnterTHTCRadioButton.AutoSize = True
        Me.EnterTHTCRadioButton.Location = New System.Drawing.Point(14, 59)
        Me.EnterTHTCRadioButton.Name = "EnterTHTCRadioButton"
        Me.EnterTHTCRadioButton.Size = New System.Drawing.Size(166, 17)
        Me.EnterTHTCRadioButton.TabIndex = 8
        Me.EnterTHTCRadioButton.Text = "Enter Heat transfer coefficient"
        Me.EnterTHTCRadioButton.UseVisualStyleBackColor = True
        '
        'CalculateTHTCRadioButton
        '
        Me.CalculateTHTCRadioButton.AutoSize = True
        Me.CalculateTHTCRadioButton.Checked = True
        Me.CalculateTHTCRadioButton.Location = New System.Drawing.Point(14, 31)
        Me.CalculateTHTCRadioButton.Name = "CalculateTHTCRadioButton"
        Me.CalculateTHTCRadioButton.Size = New System.Drawing.Size(185, 17)
        Me.CalculateTHTCRadioButton.TabIndex = 7
        Me.CalculateTHTCRadioButton.TabStop = True
        Me.CalculateTHTCRadioButton.Text = "Calculate Heat transfer coefficient"
        Me.CalculateTHTCRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.UserCorTRadioButton)
        Me.GroupBox3.Controls.Add(Me.SoftwareCorTRadioButton)
        Me.GroupBox3.Controls.Add(Me.T_NuTextBox)
        Me.GroupBox3.Controls.Add(Me.T_Re_PrLabel)
        Me.GroupBox3.Controls.Add(Me.T_RePrButton)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.TubeNuTabControl)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(697, 232)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Nusselt Number Correlation"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(635, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(54, 15)
        Me.Label58.TabIndex = 13
        Me.Label58.Text = "?Symbols"
        '
        'UserCorTRadioButton
        '
        Me.UserCorTRadioButton.AutoCheck = False
        Me.UserCorTRadioButton.AutoSize = True
        Me.UserCorTRadioButton.Location = New System.Drawing.Point(305, 19)
        Me.UserCorTRadioButton.Name = "UserCorTRadioButton"
        Me.UserCorTRadioButton.Size = New System.Drawing.Size(131, 17)
        Me.UserCorTRadioButton.TabIndex = 12
        Me.UserCorTRadioButton.Text = "Use Other Correlations"
        Me.UserCorTRadioButton.UseVisualStyleBackColor = True
        '
        'SoftwareCorTRadioButton
        '
        Me.SoftwareCorTRadioButton.AutoCheck = False
        Me.SoftwareCorTRadioButton.AutoSize = True
        Me.SoftwareCorTRadioButton.Checked = True
        Me.SoftwareCorTRadioButton.Location = New System.Drawing.Point(10, 19)
        Me.SoftwareCorTRadioButton.Name = "SoftwareCorTRadioButton"
        Me.SoftwareCorTRadioButton.Size = New System.Drawing.Size(147, 17)
        Me.SoftwareCorTRadioButton.TabIndex = 11
        Me.SoftwareCorTRadioButton.TabStop = True
        Me.SoftwareCorTRadioButton.Text = "Use Software Correlations"
        Me.SoftwareCorTRadioButton.UseVisualStyleBackColor = True
        '
        'T_NuTextBox
        '
        Me.T_NuTextBox.Enabled = False
        Me.T_NuTextBox.Location = New System.Drawing.Point(575, 109)
        Me.T_NuTextBox.Name = "T_NuTextBox"
        Me.T_NuTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_NuTextBox.TabIndex = 10
        Me.T_NuTextBox.Tag = "A"
        Me.T_NuTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Re_PrLabel
        '
        Me.T_Re_PrLabel.AutoSize = True
        Me.T_Re_PrLabel.Location = New System.Drawing.Point(572, 148)
        Me.T_Re_PrLabel.Name = "T_Re_PrLabel"
        Me.T_Re_PrLabel.Size = New System.Drawing.Size(10, 13)
        Me.T_Re_PrLabel.TabIndex = 11
        Me.T_Re_PrLabel.Text = "-"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(572, 67)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 26)
        Me.Label55.TabIndex = 9
        Me.Label55.Text = "Nusselt Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nu) ="
        '
        'TubeNuTabControl
        '
        Me.TubeNuTabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TubeNuTabControl.Controls.Add(Me.TabPage10)
        Me.TubeNuTabControl.Controls.Add(Me.TabPage11)
        Me.TubeNuTabControl.Location = New System.Drawing.Point(10, 42)
        Me.TubeNuTabControl.Name = "TubeNuTabControl"
        Me.TubeNuTabControl.SelectedIndex = 0
        Me.TubeNuTabControl.Size = New System.Drawing.Size(556, 184)
        Me.TubeNuTabControl.TabIndex = 8
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.Controls.Add(Me.T_JhTextBox)
        Me.TabPage10.Controls.Add(Me.JhLabel)
        Me.TabPage10.Controls.Add(Me.TDescLabel)
        Me.TabPage10.Controls.Add(Me.TubeCorrelationsListBox)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(548, 155)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Software Correlations"
        '
        'T_JhTextBox
        '
        Me.T_JhTextBox.Enabled = False
        Me.T_JhTextBox.Location = New System.Drawing.Point(42, 159)
        Me.T_JhTextBox.Name = "T_JhTextBox"
        Me.T_JhTextBox.Size = New System.Drawing.Size(72, 20)
        Me.T_JhTextBox.TabIndex = 12
        Me.T_JhTextBox.Tag = "x"
        Me.T_JhTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_JhTextBox.Visible = False
        '
        'JhLabel
        '
        Me.JhLabel.AutoSize = True
        Me.JhLabel.Location = New System.Drawing.Point(9, 162)
        Me.JhLabel.Name = "JhLabel"
        Me.JhLabel.Size = New System.Drawing.Size(27, 13)
        Me.JhLabel.TabIndex = 11
        Me.JhLabel.Text = "Jh ="
        Me.JhLabel.Visible = False
        '
        'TDescLabel
        '
        Me.TDescLabel.AutoSize = True
        Me.TDescLabel.Location = New System.Drawing.Point(9, 14)
        Me.TDescLabel.Name = "TDescLabel"
        Me.TDescLabel.Size = New System.Drawing.Size(10, 13)
        Me.TDescLabel.TabIndex = 13
        Me.TDescLabel.Text = "-"
        '
        'TubeCorrelationsListBox
        '
        Me.TubeCorrelationsListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TubeCorrelationsListBox.FormattingEnabled = True
        Me.TubeCorrelationsListBox.ItemHeight = 24
        Me.TubeCorrelationsListBox.Items.AddRange(New Object() {"Nu = 0.023 * [Re^0.8] * [Pr^0.33] * [u/u wall]^0.14", "Nu = 0.023 * [Re^0.8] * [Pr^0.4] * [u/u wall]^0.14", "Nu = Jh * Re * [Pr^0.33] * [u/u wall]^0.14", "Nu = (0.037 * [Re^0.75] - 6.66) * [Pr^0.42]", "Nu = Enter Your Own Calculated Value", "Heat transfer coefficient is defined"})
        Me.TubeCorrelationsListBox.Location = New System.Drawing.Point(6, 51)
        Me.TubeCorrelationsListBox.Name = "TubeCorrelationsListBox"
        Me.TubeCorrelationsListBox.Size = New System.Drawing.Size(536, 100)
        Me.TubeCorrelationsListBox.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage11.Controls.Add(Me.TubeCorrMessageLabel)
        Me.TabPage11.Controls.Add(Me.Label54)
        Me.TabPage11.Controls.Add(Me.TCorr2DataGridView)
        Me.TabPage11.Controls.Add(Me.TUserNuLabelButton)
        Me.TabPage11.Controls.Add(Me.refreshTubeUserNuPictureBox)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(548, 155)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "User Correlations"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(9, 132)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 13)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Add a Correlation"
        '
        'TCorr2DataGridView
        '
        Me.TCorr2DataGridView.AllowUserToAddRows = False
        Me.TCorr2DataGridView.AllowUserToDeleteRows = False
        Me.TCorr2DataGridView.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.TCorr2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TCorr2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column9})
        Me.TCorr2DataGridView.Location = New System.Drawing.Point(9, 6)
        Me.TCorr2DataGridView.Name = "TCorr2DataGridView"
        Me.TCorr2DataGridView.ReadOnly = True
        Me.TCorr2DataGridView.Size = New System.Drawing.Size(533, 117)
        Me.TCorr2DataGridView.TabIndex = 24
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column2.HeaderText = "C"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 39
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column3.HeaderText = "n"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 38
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column4.HeaderText = "m"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 40
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column5.HeaderText = "k"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 38
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column6.HeaderText = "Correlation"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 82
        '
        'Column7
        '
        Me.Column7.HeaderText = "Format"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.HeaderText = "Side"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'TUserNuLabelButton
        '
        Me.TUserNuLabelButton.AutoSize = True
        Me.TUserNuLabelButton.BackColor = System.Drawing.Color.Purple
        Me.TUserNuLabelButton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TUserNuLabelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TUserNuLabelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUserNuLabelButton.ForeColor = System.Drawing.Color.White
        Me.TUserNuLabelButton.Location = New System.Drawing.Point(103, 132)
        Me.TUserNuLabelButton.Name = "TUserNuLabelButton"
        Me.TUserNuLabelButton.Size = New System.Drawing.Size(23, 15)
        Me.TUserNuLabelButton.TabIndex = 25
        Me.TUserNuLabelButton.Text = "Nu"
        Me.TUserNuLabelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.TUserNuLabelButton, "Open User correlations database")
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.Controls.Add(Me.MSGLabel)
        Me.TabPage12.Controls.Add(Me.CaseIDTextBox)
        Me.TabPage12.Controls.Add(Me.CaseIDLabel)
        Me.TabPage12.Controls.Add(Me.MultiCaseCheckBox)
        Me.TabPage12.Controls.Add(Me.Label59)
        Me.TabPage12.Controls.Add(Me.ResultButton)
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(703, 355)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = "Results setup"
        '
        'MSGLabel
        '
        Me.MSGLabel.AutoSize = True
        Me.MSGLabel.Enabled = False
        Me.MSGLabel.Location = New System.Drawing.Point(75, 118)
        Me.MSGLabel.Name = "MSGLabel"
        Me.MSGLabel.Size = New System.Drawing.Size(10, 13)
        Me.MSGLabel.TabIndex = 63
        Me.MSGLabel.Text = "."
        '
        'CaseIDTextBox
        '
        Me.CaseIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CaseIDTextBox.Enabled = False
        Me.CaseIDTextBox.Location = New System.Drawing.Point(154, 80)
        Me.CaseIDTextBox.Name = "CaseIDTextBox"
        Me.CaseIDTextBox.Size = New System.Drawing.Size(192, 20)
        Me.CaseIDTextBox.TabIndex = 62
        Me.CaseIDTextBox.Tag = "A"
        Me.CaseIDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CaseIDLabel
        '
        Me.CaseIDLabel.AutoSize = True
        Me.CaseIDLabel.Enabled = False
        Me.CaseIDLabel.Location = New System.Drawing.Point(75, 82)
        Me.CaseIDLabel.Name = "CaseIDLabel"
        Me.CaseIDLabel.Size = New System.Drawing.Size(73, 13)
        Me.CaseIDLabel.TabIndex = 42
        Me.CaseIDLabel.Text = "Enter Case ID"
        '
        'MultiCaseCheckBox
        '
        Me.MultiCaseCheckBox.AutoCheck = False
        Me.MultiCaseCheckBox.AutoSize = True
        Me.MultiCaseCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiCaseCheckBox.Location = New System.Drawing.Point(78, 45)
        Me.MultiCaseCheckBox.Name = "MultiCaseCheckBox"
        Me.MultiCaseCheckBox.Size = New System.Drawing.Size(161, 17)
        Me.MultiCaseCheckBox.TabIndex = 41
        Me.MultiCaseCheckBox.Text = "Create Multi case results grid"
        Me.MultiCaseCheckBox.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(608, 300)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(89, 13)
        Me.Label59.TabIndex = 40
        Me.Label59.Text = "Calculate Results"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DemoLabel.Location = New System.Drawing.Point(0, 425)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(136, 18)
        Me.DemoLabel.TabIndex = 355
        Me.DemoLabel.Text = "DEMO VERSION"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Firebrick
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(0, 446)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(726, 29)
        Me.Label60.TabIndex = 356
        Me.Label60.Text = "THIS DEMO VERSION WILL ONLY WORK WITH THE ANY OF THE EXAMPLES ON MAIN SCREEN. TEXT B" &
    "OXES HAVE BEEN LOCKED AND ANY CHANGES WILL NOT HAVE ANY EFFECT ON FINAL RESULTS."
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.Color.White
        Me.NextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextButton.Image = My.Resources.Resources.document_page_next
        Me.NextButton.Location = New System.Drawing.Point(395, 402)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(58, 33)
        Me.NextButton.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.NextButton, "Next")
        Me.NextButton.UseVisualStyleBackColor = False
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.White
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackButton.Image = My.Resources.Resources.document_page_previous
        Me.BackButton.Location = New System.Drawing.Point(214, 402)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(58, 33)
        Me.BackButton.TabIndex = 37
        Me.BackButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BackButton, "Back")
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'T_AddToUDButton
        '
        Me.T_AddToUDButton.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.T_AddToUDButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.T_AddToUDButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_AddToUDButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.T_AddToUDButton.ForeColor = System.Drawing.Color.Black
        Me.T_AddToUDButton.Image = My.Resources.Resources.database_black
        Me.T_AddToUDButton.Location = New System.Drawing.Point(563, 304)
        Me.T_AddToUDButton.Name = "T_AddToUDButton"
        Me.T_AddToUDButton.Size = New System.Drawing.Size(39, 39)
        Me.T_AddToUDButton.TabIndex = 105
        Me.T_AddToUDButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.T_AddToUDButton, "Add to User database")
        Me.T_AddToUDButton.UseVisualStyleBackColor = False
        '
        'S_AddToUDButton
        '
        Me.S_AddToUDButton.BackColor = System.Drawing.Color.Bisque
        Me.S_AddToUDButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.S_AddToUDButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_AddToUDButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.S_AddToUDButton.ForeColor = System.Drawing.Color.Black
        Me.S_AddToUDButton.Image = My.Resources.Resources.database_black
        Me.S_AddToUDButton.Location = New System.Drawing.Point(322, 304)
        Me.S_AddToUDButton.Name = "S_AddToUDButton"
        Me.S_AddToUDButton.Size = New System.Drawing.Size(39, 39)
        Me.S_AddToUDButton.TabIndex = 104
        Me.S_AddToUDButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.S_AddToUDButton, "Add to User database")
        Me.S_AddToUDButton.UseVisualStyleBackColor = False
        '
        'ViewTubesDBButton
        '
        Me.ViewTubesDBButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewTubesDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewTubesDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold)
        Me.ViewTubesDBButton.ForeColor = System.Drawing.Color.Black
        Me.ViewTubesDBButton.Image = My.Resources.Resources.database_black
        Me.ViewTubesDBButton.Location = New System.Drawing.Point(646, 299)
        Me.ViewTubesDBButton.Name = "ViewTubesDBButton"
        Me.ViewTubesDBButton.Size = New System.Drawing.Size(39, 39)
        Me.ViewTubesDBButton.TabIndex = 66
        Me.ViewTubesDBButton.Text = "View"
        Me.ToolTip1.SetToolTip(Me.ViewTubesDBButton, "View Geometry database")
        Me.ViewTubesDBButton.UseVisualStyleBackColor = True
        '
        'AddToTubeUserButton
        '
        Me.AddToTubeUserButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddToTubeUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddToTubeUserButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.AddToTubeUserButton.ForeColor = System.Drawing.Color.Black
        Me.AddToTubeUserButton.Image = My.Resources.Resources.database_black
        Me.AddToTubeUserButton.Location = New System.Drawing.Point(601, 299)
        Me.AddToTubeUserButton.Name = "AddToTubeUserButton"
        Me.AddToTubeUserButton.Size = New System.Drawing.Size(39, 39)
        Me.AddToTubeUserButton.TabIndex = 65
        Me.AddToTubeUserButton.Text = "+"
        Me.ToolTip1.SetToolTip(Me.AddToTubeUserButton, "Add to User database")
        Me.AddToTubeUserButton.UseVisualStyleBackColor = True
        '
        'CrossSecPictureBox
        '
        Me.CrossSecPictureBox.Image = CType(resources.GetObject("CrossSecPictureBox.Image"), System.Drawing.Image)
        Me.CrossSecPictureBox.Location = New System.Drawing.Point(395, 13)
        Me.CrossSecPictureBox.Name = "CrossSecPictureBox"
        Me.CrossSecPictureBox.Size = New System.Drawing.Size(292, 284)
        Me.CrossSecPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CrossSecPictureBox.TabIndex = 74
        Me.CrossSecPictureBox.TabStop = False
        '
        'ChartButton
        '
        Me.ChartButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartButton.BackColor = System.Drawing.Color.White
        Me.ChartButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChartButton.ForeColor = System.Drawing.Color.White
        Me.ChartButton.Image = My.Resources.Resources.chart_curve_go
        Me.ChartButton.Location = New System.Drawing.Point(326, 10)
        Me.ChartButton.Name = "ChartButton"
        Me.ChartButton.Size = New System.Drawing.Size(36, 38)
        Me.ChartButton.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.ChartButton, "Draw Chart")
        Me.ChartButton.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Shell_nozzle
        Me.PictureBox2.Location = New System.Drawing.Point(6, 299)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(269, 49)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Tube_nozzle
        Me.PictureBox1.Location = New System.Drawing.Point(6, 244)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(267, 49)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        's_Vert4_PictureBox
        '
        Me.s_Vert4_PictureBox.Image = My.Resources.Resources.s_vert_4
        Me.s_Vert4_PictureBox.Location = New System.Drawing.Point(481, 6)
        Me.s_Vert4_PictureBox.Name = "s_Vert4_PictureBox"
        Me.s_Vert4_PictureBox.Size = New System.Drawing.Size(126, 246)
        Me.s_Vert4_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert4_PictureBox.TabIndex = 9
        Me.s_Vert4_PictureBox.TabStop = False
        Me.s_Vert4_PictureBox.Visible = False
        '
        's_Vert3_PictureBox
        '
        Me.s_Vert3_PictureBox.Image = My.Resources.Resources.s_vert_3
        Me.s_Vert3_PictureBox.Location = New System.Drawing.Point(473, 6)
        Me.s_Vert3_PictureBox.Name = "s_Vert3_PictureBox"
        Me.s_Vert3_PictureBox.Size = New System.Drawing.Size(134, 246)
        Me.s_Vert3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert3_PictureBox.TabIndex = 8
        Me.s_Vert3_PictureBox.TabStop = False
        Me.s_Vert3_PictureBox.Visible = False
        '
        's_Vert2_PictureBox
        '
        Me.s_Vert2_PictureBox.Image = My.Resources.Resources.s_vert_2
        Me.s_Vert2_PictureBox.Location = New System.Drawing.Point(473, 8)
        Me.s_Vert2_PictureBox.Name = "s_Vert2_PictureBox"
        Me.s_Vert2_PictureBox.Size = New System.Drawing.Size(137, 230)
        Me.s_Vert2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert2_PictureBox.TabIndex = 7
        Me.s_Vert2_PictureBox.TabStop = False
        '
        's_Vert1_PictureBox
        '
        Me.s_Vert1_PictureBox.Image = My.Resources.Resources.s_vert_1
        Me.s_Vert1_PictureBox.Location = New System.Drawing.Point(471, 6)
        Me.s_Vert1_PictureBox.Name = "s_Vert1_PictureBox"
        Me.s_Vert1_PictureBox.Size = New System.Drawing.Size(136, 232)
        Me.s_Vert1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Vert1_PictureBox.TabIndex = 6
        Me.s_Vert1_PictureBox.TabStop = False
        Me.s_Vert1_PictureBox.Visible = False
        '
        's_Hoz4_PictureBox
        '
        Me.s_Hoz4_PictureBox.Image = My.Resources.Resources.s_hoz_4
        Me.s_Hoz4_PictureBox.Location = New System.Drawing.Point(409, 68)
        Me.s_Hoz4_PictureBox.Name = "s_Hoz4_PictureBox"
        Me.s_Hoz4_PictureBox.Size = New System.Drawing.Size(245, 125)
        Me.s_Hoz4_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz4_PictureBox.TabIndex = 5
        Me.s_Hoz4_PictureBox.TabStop = False
        Me.s_Hoz4_PictureBox.Visible = False
        '
        's_Hoz3_PictureBox
        '
        Me.s_Hoz3_PictureBox.Image = My.Resources.Resources.s_hoz_3
        Me.s_Hoz3_PictureBox.Location = New System.Drawing.Point(407, 69)
        Me.s_Hoz3_PictureBox.Name = "s_Hoz3_PictureBox"
        Me.s_Hoz3_PictureBox.Size = New System.Drawing.Size(245, 138)
        Me.s_Hoz3_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz3_PictureBox.TabIndex = 4
        Me.s_Hoz3_PictureBox.TabStop = False
        Me.s_Hoz3_PictureBox.Visible = False
        '
        's_Hoz1_PictureBox
        '
        Me.s_Hoz1_PictureBox.Image = My.Resources.Resources.s_hoz_1
        Me.s_Hoz1_PictureBox.Location = New System.Drawing.Point(407, 68)
        Me.s_Hoz1_PictureBox.Name = "s_Hoz1_PictureBox"
        Me.s_Hoz1_PictureBox.Size = New System.Drawing.Size(231, 139)
        Me.s_Hoz1_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz1_PictureBox.TabIndex = 3
        Me.s_Hoz1_PictureBox.TabStop = False
        Me.s_Hoz1_PictureBox.Visible = False
        '
        's_Hoz2_PictureBox
        '
        Me.s_Hoz2_PictureBox.Image = My.Resources.Resources.s_hoz_2
        Me.s_Hoz2_PictureBox.Location = New System.Drawing.Point(409, 68)
        Me.s_Hoz2_PictureBox.Name = "s_Hoz2_PictureBox"
        Me.s_Hoz2_PictureBox.Size = New System.Drawing.Size(229, 139)
        Me.s_Hoz2_PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.s_Hoz2_PictureBox.TabIndex = 2
        Me.s_Hoz2_PictureBox.TabStop = False
        Me.s_Hoz2_PictureBox.Visible = False
        '
        'S_RePrButton
        '
        Me.S_RePrButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_RePrButton.Image = My.Resources.Resources.calculator
        Me.S_RePrButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_RePrButton.Location = New System.Drawing.Point(572, 210)
        Me.S_RePrButton.Name = "S_RePrButton"
        Me.S_RePrButton.Size = New System.Drawing.Size(94, 23)
        Me.S_RePrButton.TabIndex = 8
        Me.S_RePrButton.Text = "Reynolds No"
        Me.S_RePrButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.S_RePrButton, "Calculate")
        Me.S_RePrButton.UseVisualStyleBackColor = True
        '
        'refreshShellUserNuPictureBox
        '
        Me.refreshShellUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshShellUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshShellUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshShellUserNuPictureBox.Location = New System.Drawing.Point(519, 134)
        Me.refreshShellUserNuPictureBox.Name = "refreshShellUserNuPictureBox"
        Me.refreshShellUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshShellUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshShellUserNuPictureBox.TabIndex = 30
        Me.refreshShellUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshShellUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'T_RePrButton
        '
        Me.T_RePrButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_RePrButton.Image = My.Resources.Resources.calculator
        Me.T_RePrButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.T_RePrButton.Location = New System.Drawing.Point(575, 199)
        Me.T_RePrButton.Name = "T_RePrButton"
        Me.T_RePrButton.Size = New System.Drawing.Size(94, 23)
        Me.T_RePrButton.TabIndex = 12
        Me.T_RePrButton.Text = "Reynolds No"
        Me.T_RePrButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.T_RePrButton, "Calculate")
        Me.T_RePrButton.UseVisualStyleBackColor = True
        '
        'refreshTubeUserNuPictureBox
        '
        Me.refreshTubeUserNuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.refreshTubeUserNuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.refreshTubeUserNuPictureBox.Image = My.Resources.Resources.arrow_refresh
        Me.refreshTubeUserNuPictureBox.Location = New System.Drawing.Point(519, 129)
        Me.refreshTubeUserNuPictureBox.Name = "refreshTubeUserNuPictureBox"
        Me.refreshTubeUserNuPictureBox.Size = New System.Drawing.Size(23, 18)
        Me.refreshTubeUserNuPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.refreshTubeUserNuPictureBox.TabIndex = 26
        Me.refreshTubeUserNuPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.refreshTubeUserNuPictureBox, "Refresh User Correlations Grid")
        '
        'ResultButton
        '
        Me.ResultButton.BackColor = System.Drawing.Color.White
        Me.ResultButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResultButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultButton.ForeColor = System.Drawing.Color.Black
        Me.ResultButton.Image = My.Resources.Resources.application_view_list
        Me.ResultButton.Location = New System.Drawing.Point(624, 316)
        Me.ResultButton.Name = "ResultButton"
        Me.ResultButton.Size = New System.Drawing.Size(58, 33)
        Me.ResultButton.TabIndex = 39
        Me.ResultButton.Text = "R"
        Me.ToolTip1.SetToolTip(Me.ResultButton, "Display results")
        Me.ResultButton.UseVisualStyleBackColor = False
        '
        'ShellCorrMessageLabel
        '
        Me.ShellCorrMessageLabel.AutoSize = True
        Me.ShellCorrMessageLabel.ForeColor = System.Drawing.Color.Blue
        Me.ShellCorrMessageLabel.Location = New System.Drawing.Point(292, 139)
        Me.ShellCorrMessageLabel.Name = "ShellCorrMessageLabel"
        Me.ShellCorrMessageLabel.Size = New System.Drawing.Size(209, 13)
        Me.ShellCorrMessageLabel.TabIndex = 32
        Me.ShellCorrMessageLabel.Text = "Select a valid correlation for phase change"
        Me.ShellCorrMessageLabel.Visible = False
        '
        'TubeCorrMessageLabel
        '
        Me.TubeCorrMessageLabel.AutoSize = True
        Me.TubeCorrMessageLabel.ForeColor = System.Drawing.Color.Blue
        Me.TubeCorrMessageLabel.Location = New System.Drawing.Point(304, 132)
        Me.TubeCorrMessageLabel.Name = "TubeCorrMessageLabel"
        Me.TubeCorrMessageLabel.Size = New System.Drawing.Size(209, 13)
        Me.TubeCorrMessageLabel.TabIndex = 29
        Me.TubeCorrMessageLabel.Text = "Select a valid correlation for phase change"
        Me.TubeCorrMessageLabel.Visible = False
        '
        'InputForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.ClientSize = New System.Drawing.Size(726, 475)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InputForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Problem Specification "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.VerGroupBox.ResumeLayout(False)
        Me.VerGroupBox.PerformLayout()
        Me.HozGroupBox.ResumeLayout(False)
        Me.HozGroupBox.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ShellNuTabControl.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.SCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TubeNuTabControl.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.TCorr2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.CrossSecPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert4_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Vert1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz4_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz3_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz1_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_Hoz2_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refreshShellUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refreshTubeUserNuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
