<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoftwareMainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SoftwareMainForm))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserDefinedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FluidsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeometryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialThermalConductivitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoulingFactorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUYNOWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarreTorComToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarreTorNetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeatExchangersSoftwarecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearLogToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.UnitsButton = New System.Windows.Forms.Button()
        Me.UserCorrelationsButton = New System.Windows.Forms.Button()
        Me.FoulingButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.Help1Button = New System.Windows.Forms.Button()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.UnitConverterButton = New System.Windows.Forms.Button()
        Me.AutoSaveButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.PhysDBButton = New System.Windows.Forms.Button()
        Me.xml_importButton = New System.Windows.Forms.Button()
        Me.FluidsUserDBButton = New System.Windows.Forms.Button()
        Me.ThermalConductivityButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SoftwareDbButton = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckVersionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Tan
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.DatabaseToolStripMenuItem, Me.ViewMenu, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu, Me.BUYNOWToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(587, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftwareToolStripMenuItem, Me.UserDefinedToolStripMenuItem, Me.MaterialThermalConductivitiesToolStripMenuItem, Me.FoulingFactorsToolStripMenuItem, Me.ImportPropertiesToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.DatabaseToolStripMenuItem.Text = "Database"
        '
        'SoftwareToolStripMenuItem
        '
        Me.SoftwareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadEToolStripMenuItem, Me.LocationSettingsToolStripMenuItem})
        Me.SoftwareToolStripMenuItem.Name = "SoftwareToolStripMenuItem"
        Me.SoftwareToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SoftwareToolStripMenuItem.Text = "Software"
        '
        'LoadEToolStripMenuItem
        '
        Me.LoadEToolStripMenuItem.Name = "LoadEToolStripMenuItem"
        Me.LoadEToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.LoadEToolStripMenuItem.Text = "Load External Application"
        '
        'LocationSettingsToolStripMenuItem
        '
        Me.LocationSettingsToolStripMenuItem.Name = "LocationSettingsToolStripMenuItem"
        Me.LocationSettingsToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.LocationSettingsToolStripMenuItem.Text = "Location Settings"
        '
        'UserDefinedToolStripMenuItem
        '
        Me.UserDefinedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FluidsToolStripMenuItem, Me.GeometryToolStripMenuItem})
        Me.UserDefinedToolStripMenuItem.Name = "UserDefinedToolStripMenuItem"
        Me.UserDefinedToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.UserDefinedToolStripMenuItem.Text = "User Defined"
        '
        'FluidsToolStripMenuItem
        '
        Me.FluidsToolStripMenuItem.Name = "FluidsToolStripMenuItem"
        Me.FluidsToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.FluidsToolStripMenuItem.Text = "Fluids"
        '
        'GeometryToolStripMenuItem
        '
        Me.GeometryToolStripMenuItem.Name = "GeometryToolStripMenuItem"
        Me.GeometryToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.GeometryToolStripMenuItem.Text = "Geometry"
        '
        'MaterialThermalConductivitiesToolStripMenuItem
        '
        Me.MaterialThermalConductivitiesToolStripMenuItem.Name = "MaterialThermalConductivitiesToolStripMenuItem"
        Me.MaterialThermalConductivitiesToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.MaterialThermalConductivitiesToolStripMenuItem.Text = "Material Thermal Conductivities"
        '
        'FoulingFactorsToolStripMenuItem
        '
        Me.FoulingFactorsToolStripMenuItem.Name = "FoulingFactorsToolStripMenuItem"
        Me.FoulingFactorsToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.FoulingFactorsToolStripMenuItem.Text = "Fouling Factors"
        '
        'ImportPropertiesToolStripMenuItem
        '
        Me.ImportPropertiesToolStripMenuItem.Name = "ImportPropertiesToolStripMenuItem"
        Me.ImportPropertiesToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ImportPropertiesToolStripMenuItem.Text = "Import Properties"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorLogToolStripMenuItem, Me.RightToolbarToolStripMenuItem, Me.TopToolbarToolStripMenuItem, Me.LeftToolbarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(44, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ErrorLogToolStripMenuItem
        '
        Me.ErrorLogToolStripMenuItem.Checked = True
        Me.ErrorLogToolStripMenuItem.CheckOnClick = True
        Me.ErrorLogToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ErrorLogToolStripMenuItem.Name = "ErrorLogToolStripMenuItem"
        Me.ErrorLogToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ErrorLogToolStripMenuItem.Text = "Error Log"
        '
        'RightToolbarToolStripMenuItem
        '
        Me.RightToolbarToolStripMenuItem.Checked = True
        Me.RightToolbarToolStripMenuItem.CheckOnClick = True
        Me.RightToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RightToolbarToolStripMenuItem.Name = "RightToolbarToolStripMenuItem"
        Me.RightToolbarToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.RightToolbarToolStripMenuItem.Text = "Right Toolbar"
        '
        'TopToolbarToolStripMenuItem
        '
        Me.TopToolbarToolStripMenuItem.Checked = True
        Me.TopToolbarToolStripMenuItem.CheckOnClick = True
        Me.TopToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TopToolbarToolStripMenuItem.Name = "TopToolbarToolStripMenuItem"
        Me.TopToolbarToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.TopToolbarToolStripMenuItem.Text = "Top Toolbar"
        '
        'LeftToolbarToolStripMenuItem
        '
        Me.LeftToolbarToolStripMenuItem.Checked = True
        Me.LeftToolbarToolStripMenuItem.CheckOnClick = True
        Me.LeftToolbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LeftToolbarToolStripMenuItem.Name = "LeftToolbarToolStripMenuItem"
        Me.LeftToolbarToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.LeftToolbarToolStripMenuItem.Text = "Left Toolbar"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.UnitsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(46, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.OptionsToolStripMenuItem.Text = "&Default Settings"
        '
        'UnitsToolStripMenuItem
        '
        Me.UnitsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetToolStripMenuItem, Me.UnitsConverterToolStripMenuItem})
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.UnitsToolStripMenuItem.Text = "Units"
        '
        'SetToolStripMenuItem
        '
        Me.SetToolStripMenuItem.Name = "SetToolStripMenuItem"
        Me.SetToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SetToolStripMenuItem.Text = "Set"
        '
        'UnitsConverterToolStripMenuItem
        '
        Me.UnitsConverterToolStripMenuItem.Name = "UnitsConverterToolStripMenuItem"
        Me.UnitsConverterToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UnitsConverterToolStripMenuItem.Text = "Units Converter"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(68, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndexToolStripMenuItem, Me.AboutToolStripMenuItem, Me.CheckVersionHistoryToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.IndexToolStripMenuItem.Text = "&Help File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'BUYNOWToolStripMenuItem
        '
        Me.BUYNOWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GarreTorComToolStripMenuItem, Me.GarreTorNetToolStripMenuItem, Me.HeatExchangersSoftwarecomToolStripMenuItem})
        Me.BUYNOWToolStripMenuItem.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.BUYNOWToolStripMenuItem.Name = "BUYNOWToolStripMenuItem"
        Me.BUYNOWToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.BUYNOWToolStripMenuItem.Text = "BUY NOW"
        '
        'GarreTorComToolStripMenuItem
        '
        Me.GarreTorComToolStripMenuItem.Name = "GarreTorComToolStripMenuItem"
        Me.GarreTorComToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GarreTorComToolStripMenuItem.Text = "coil-store.example"
        '
        'GarreTorNetToolStripMenuItem
        '
        Me.GarreTorNetToolStripMenuItem.Name = "GarreTorNetToolStripMenuItem"
        Me.GarreTorNetToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GarreTorNetToolStripMenuItem.Text = "coil-store-net.example"
        '
        'HeatExchangersSoftwarecomToolStripMenuItem
        '
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Name = "HeatExchangersSoftwarecomToolStripMenuItem"
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.HeatExchangersSoftwarecomToolStripMenuItem.Text = "hex-design-store.example"
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.Tan
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.ClearLogToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(587, 23)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'ClearLogToolStripButton
        '
        Me.ClearLogToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClearLogToolStripButton.Image = My.Resources.Resources.draw_eraser
        Me.ClearLogToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClearLogToolStripButton.Name = "ClearLogToolStripButton"
        Me.ClearLogToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.ClearLogToolStripButton.ToolTipText = "Clear Error Log"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 20)
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.Tan
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 478)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(587, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusLabel.Text = "-"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusLabel1.Text = "-"
        '
        'UnitsButton
        '
        Me.UnitsButton.BackColor = System.Drawing.Color.White
        Me.UnitsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsButton.ForeColor = System.Drawing.Color.Black
        Me.UnitsButton.Location = New System.Drawing.Point(6, 196)
        Me.UnitsButton.Name = "UnitsButton"
        Me.UnitsButton.Size = New System.Drawing.Size(50, 41)
        Me.UnitsButton.TabIndex = 33
        Me.UnitsButton.Text = "Unit"
        Me.ToolTip.SetToolTip(Me.UnitsButton, "Units of measurements")
        Me.UnitsButton.UseVisualStyleBackColor = False
        '
        'UserCorrelationsButton
        '
        Me.UserCorrelationsButton.BackColor = System.Drawing.Color.Purple
        Me.UserCorrelationsButton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UserCorrelationsButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.UserCorrelationsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserCorrelationsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserCorrelationsButton.ForeColor = System.Drawing.Color.White
        Me.UserCorrelationsButton.Location = New System.Drawing.Point(4, 3)
        Me.UserCorrelationsButton.Name = "UserCorrelationsButton"
        Me.UserCorrelationsButton.Size = New System.Drawing.Size(50, 39)
        Me.UserCorrelationsButton.TabIndex = 13
        Me.UserCorrelationsButton.Text = "Nu"
        Me.ToolTip.SetToolTip(Me.UserCorrelationsButton, "Add Nusselt Correlation")
        Me.UserCorrelationsButton.UseVisualStyleBackColor = False
        '
        'FoulingButton
        '
        Me.FoulingButton.BackColor = System.Drawing.Color.Black
        Me.FoulingButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FoulingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.25!, System.Drawing.FontStyle.Bold)
        Me.FoulingButton.ForeColor = System.Drawing.Color.White
        Me.FoulingButton.Location = New System.Drawing.Point(4, 97)
        Me.FoulingButton.Name = "FoulingButton"
        Me.FoulingButton.Size = New System.Drawing.Size(50, 41)
        Me.FoulingButton.TabIndex = 2
        Me.FoulingButton.Text = "F"
        Me.ToolTip.SetToolTip(Me.FoulingButton, "Fouling Factors")
        Me.FoulingButton.UseVisualStyleBackColor = False
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Snow
        Me.ExitButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ExitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitButton.Image = My.Resources.Resources.door_out
        Me.ExitButton.Location = New System.Drawing.Point(0, 390)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(63, 41)
        Me.ExitButton.TabIndex = 37
        Me.ToolTip.SetToolTip(Me.ExitButton, "Exit Software")
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'Help1Button
        '
        Me.Help1Button.BackColor = System.Drawing.Color.Snow
        Me.Help1Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Help1Button.Image = My.Resources.Resources.help
        Me.Help1Button.Location = New System.Drawing.Point(6, 337)
        Me.Help1Button.Name = "Help1Button"
        Me.Help1Button.Size = New System.Drawing.Size(50, 41)
        Me.Help1Button.TabIndex = 36
        Me.ToolTip.SetToolTip(Me.Help1Button, "Help")
        Me.Help1Button.UseVisualStyleBackColor = False
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.Color.Snow
        Me.AboutButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AboutButton.Image = My.Resources.Resources.mediaOpticalinfo
        Me.AboutButton.Location = New System.Drawing.Point(6, 290)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(50, 41)
        Me.AboutButton.TabIndex = 35
        Me.ToolTip.SetToolTip(Me.AboutButton, "About this software!")
        Me.AboutButton.UseVisualStyleBackColor = False
        '
        'UnitConverterButton
        '
        Me.UnitConverterButton.BackColor = System.Drawing.Color.Snow
        Me.UnitConverterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitConverterButton.Image = My.Resources.Resources.units_converter
        Me.UnitConverterButton.Location = New System.Drawing.Point(6, 149)
        Me.UnitConverterButton.Name = "UnitConverterButton"
        Me.UnitConverterButton.Size = New System.Drawing.Size(50, 41)
        Me.UnitConverterButton.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.UnitConverterButton, "Units Converter")
        Me.UnitConverterButton.UseVisualStyleBackColor = False
        '
        'AutoSaveButton
        '
        Me.AutoSaveButton.BackColor = System.Drawing.Color.Snow
        Me.AutoSaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoSaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoSaveButton.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AutoSaveButton.Image = My.Resources.Resources.disk
        Me.AutoSaveButton.Location = New System.Drawing.Point(6, 102)
        Me.AutoSaveButton.Name = "AutoSaveButton"
        Me.AutoSaveButton.Size = New System.Drawing.Size(50, 41)
        Me.AutoSaveButton.TabIndex = 3
        Me.AutoSaveButton.Text = "R"
        Me.ToolTip.SetToolTip(Me.AutoSaveButton, "Re-Save opened project")
        Me.AutoSaveButton.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Snow
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Image = My.Resources.Resources.disk
        Me.SaveButton.Location = New System.Drawing.Point(6, 55)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(50, 41)
        Me.SaveButton.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.SaveButton, "Save Project")
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Snow
        Me.LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadButton.Image = My.Resources.Resources.folder_page_white
        Me.LoadButton.Location = New System.Drawing.Point(6, 8)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(50, 41)
        Me.LoadButton.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.LoadButton, "Open saved project")
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'SettingsButton
        '
        Me.SettingsButton.BackColor = System.Drawing.Color.Snow
        Me.SettingsButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsButton.Image = My.Resources.Resources.gear_in
        Me.SettingsButton.Location = New System.Drawing.Point(0, 390)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(59, 41)
        Me.SettingsButton.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.SettingsButton, "Software Settings")
        Me.SettingsButton.UseVisualStyleBackColor = False
        '
        'PhysDBButton
        '
        Me.PhysDBButton.BackColor = System.Drawing.Color.Snow
        Me.PhysDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhysDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhysDBButton.ForeColor = System.Drawing.Color.Black
        Me.PhysDBButton.Image = My.Resources.Resources.flask
        Me.PhysDBButton.Location = New System.Drawing.Point(4, 285)
        Me.PhysDBButton.Name = "PhysDBButton"
        Me.PhysDBButton.Size = New System.Drawing.Size(50, 41)
        Me.PhysDBButton.TabIndex = 6
        Me.PhysDBButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.PhysDBButton, "Physical Properties Database (Link)")
        Me.PhysDBButton.UseVisualStyleBackColor = False
        '
        'xml_importButton
        '
        Me.xml_importButton.BackColor = System.Drawing.Color.Snow
        Me.xml_importButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.xml_importButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xml_importButton.Image = My.Resources.Resources.page
        Me.xml_importButton.Location = New System.Drawing.Point(4, 48)
        Me.xml_importButton.Name = "xml_importButton"
        Me.xml_importButton.Size = New System.Drawing.Size(50, 41)
        Me.xml_importButton.TabIndex = 34
        Me.xml_importButton.Text = "XML"
        Me.ToolTip.SetToolTip(Me.xml_importButton, "Import From Physical properties file")
        Me.xml_importButton.UseVisualStyleBackColor = False
        '
        'FluidsUserDBButton
        '
        Me.FluidsUserDBButton.BackColor = System.Drawing.Color.Snow
        Me.FluidsUserDBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FluidsUserDBButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidsUserDBButton.ForeColor = System.Drawing.Color.MediumBlue
        Me.FluidsUserDBButton.Image = My.Resources.Resources.database_black
        Me.FluidsUserDBButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FluidsUserDBButton.Location = New System.Drawing.Point(4, 238)
        Me.FluidsUserDBButton.Name = "FluidsUserDBButton"
        Me.FluidsUserDBButton.Size = New System.Drawing.Size(50, 41)
        Me.FluidsUserDBButton.TabIndex = 5
        Me.FluidsUserDBButton.Text = "Fluids"
        Me.FluidsUserDBButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip.SetToolTip(Me.FluidsUserDBButton, "Fluids database (User)")
        Me.FluidsUserDBButton.UseVisualStyleBackColor = False
        '
        'ThermalConductivityButton
        '
        Me.ThermalConductivityButton.BackColor = System.Drawing.Color.Snow
        Me.ThermalConductivityButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThermalConductivityButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThermalConductivityButton.Image = My.Resources.Resources.ThermalCond
        Me.ThermalConductivityButton.Location = New System.Drawing.Point(4, 144)
        Me.ThermalConductivityButton.Name = "ThermalConductivityButton"
        Me.ThermalConductivityButton.Size = New System.Drawing.Size(50, 41)
        Me.ThermalConductivityButton.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.ThermalConductivityButton, "Material Thermal Conductivities")
        Me.ThermalConductivityButton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Tan
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.Help1Button)
        Me.Panel1.Controls.Add(Me.AboutButton)
        Me.Panel1.Controls.Add(Me.UnitsButton)
        Me.Panel1.Controls.Add(Me.UnitConverterButton)
        Me.Panel1.Controls.Add(Me.AutoSaveButton)
        Me.Panel1.Controls.Add(Me.SaveButton)
        Me.Panel1.Controls.Add(Me.LoadButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(63, 431)
        Me.Panel1.TabIndex = 9
        '
        'LogListBox
        '
        Me.LogListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LogListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogListBox.FormattingEnabled = True
        Me.LogListBox.Location = New System.Drawing.Point(0, 0)
        Me.LogListBox.Name = "LogListBox"
        Me.LogListBox.Size = New System.Drawing.Size(394, 99)
        Me.LogListBox.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Tan
        Me.Panel2.Controls.Add(Me.UserCorrelationsButton)
        Me.Panel2.Controls.Add(Me.SettingsButton)
        Me.Panel2.Controls.Add(Me.PhysDBButton)
        Me.Panel2.Controls.Add(Me.xml_importButton)
        Me.Panel2.Controls.Add(Me.FluidsUserDBButton)
        Me.Panel2.Controls.Add(Me.SoftwareDbButton)
        Me.Panel2.Controls.Add(Me.ThermalConductivityButton)
        Me.Panel2.Controls.Add(Me.FoulingButton)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(528, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(59, 431)
        Me.Panel2.TabIndex = 10
        '
        'SoftwareDbButton
        '
        Me.SoftwareDbButton.BackColor = System.Drawing.Color.Snow
        Me.SoftwareDbButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SoftwareDbButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoftwareDbButton.ForeColor = System.Drawing.Color.MediumBlue
        Me.SoftwareDbButton.Image = My.Resources.Resources.database_black
        Me.SoftwareDbButton.Location = New System.Drawing.Point(4, 191)
        Me.SoftwareDbButton.Name = "SoftwareDbButton"
        Me.SoftwareDbButton.Size = New System.Drawing.Size(50, 41)
        Me.SoftwareDbButton.TabIndex = 4
        Me.SoftwareDbButton.Text = "Geo"
        Me.SoftwareDbButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SoftwareDbButton.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainer1.Location = New System.Drawing.Point(63, 379)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.LogListBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(465, 99)
        Me.SplitContainer1.SplitterDistance = 394
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 13
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'CheckVersionHistoryToolStripMenuItem
        '
        Me.CheckVersionHistoryToolStripMenuItem.Name = "CheckVersionHistoryToolStripMenuItem"
        Me.CheckVersionHistoryToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CheckVersionHistoryToolStripMenuItem.Text = "Check version history"
        '
        'SoftwareMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(587, 500)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "SoftwareMainForm"
        Me.Tag = "Start"
        Me.Text = "SoftwareMainForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ThermalConductivityButton As System.Windows.Forms.Button
    Friend WithEvents FoulingButton As System.Windows.Forms.Button
    Friend WithEvents PhysDBButton As System.Windows.Forms.Button
    Friend WithEvents FluidsUserDBButton As System.Windows.Forms.Button
    Friend WithEvents SoftwareDbButton As System.Windows.Forms.Button
    Friend WithEvents SettingsButton As System.Windows.Forms.Button
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents UnitConverterButton As System.Windows.Forms.Button
    Friend WithEvents AutoSaveButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents xml_importButton As System.Windows.Forms.Button
    Friend WithEvents UnitsButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents Help1Button As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents ErrorLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocationSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserDefinedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialThermalConductivitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoulingFactorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserCorrelationsButton As System.Windows.Forms.Button
    Friend WithEvents UnitsConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FluidsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeometryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearLogToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BUYNOWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarreTorComToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarreTorNetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatExchangersSoftwarecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckVersionHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
