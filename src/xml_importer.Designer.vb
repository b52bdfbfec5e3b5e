<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xml_importer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComponentListBox = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MolWtUnitLabel = New System.Windows.Forms.Label()
        Me.MolWtListBox = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DenLUnitLabel = New System.Windows.Forms.Label()
        Me.DenLListBox = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cpunitLabel = New System.Windows.Forms.Label()
        Me.CpListBox = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ViscLUnitLabel = New System.Windows.Forms.Label()
        Me.ViscLListBox = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.KUnitLabel = New System.Windows.Forms.Label()
        Me.KListBox = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ViscVUnitLabel = New System.Windows.Forms.Label()
        Me.ViscVListBox = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.STUnitLabel = New System.Windows.Forms.Label()
        Me.STListBox = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GCpUnitLabel = New System.Windows.Forms.Label()
        Me.GCpListBox = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KvUnitLabel = New System.Windows.Forms.Label()
        Me.KvListBox = New System.Windows.Forms.ListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HvUnitLabel = New System.Windows.Forms.Label()
        Me.HvListBox = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PcUnitLabel = New System.Windows.Forms.Label()
        Me.PcListBox = New System.Windows.Forms.ListBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TcUnitLabel = New System.Windows.Forms.Label()
        Me.TcListBox = New System.Windows.Forms.ListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VcUnitLabel = New System.Windows.Forms.Label()
        Me.VcListBox = New System.Windows.Forms.ListBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.KcListBox = New System.Windows.Forms.ListBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AcListBox = New System.Windows.Forms.ListBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BpUnitLabel = New System.Windows.Forms.Label()
        Me.BpListBox = New System.Windows.Forms.ListBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MpUnitLabel = New System.Windows.Forms.Label()
        Me.MpListBox = New System.Windows.Forms.ListBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.VPUnitLabel = New System.Windows.Forms.Label()
        Me.VPListBox = New System.Windows.Forms.ListBox()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 15)
        Me.Label1.Text = "Component"
        '
        'ComponentListBox
        '
        Me.ComponentListBox.Location = New System.Drawing.Point(12, 74)
        Me.ComponentListBox.Name = "ComponentListBox"
        Me.ComponentListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(124, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 15)
        Me.Label2.Text = "Molecular Weight"
        '
        'MolWtUnitLabel
        '
        Me.MolWtUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.MolWtUnitLabel.Location = New System.Drawing.Point(124, 56)
        Me.MolWtUnitLabel.Name = "MolWtUnitLabel"
        Me.MolWtUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.MolWtUnitLabel.Text = "-"
        '
        'MolWtListBox
        '
        Me.MolWtListBox.Location = New System.Drawing.Point(124, 74)
        Me.MolWtListBox.Name = "MolWtListBox"
        Me.MolWtListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(236, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 15)
        Me.Label3.Text = "Liquid Density"
        '
        'DenLUnitLabel
        '
        Me.DenLUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DenLUnitLabel.Location = New System.Drawing.Point(236, 56)
        Me.DenLUnitLabel.Name = "DenLUnitLabel"
        Me.DenLUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.DenLUnitLabel.Text = "-"
        '
        'DenLListBox
        '
        Me.DenLListBox.Location = New System.Drawing.Point(236, 74)
        Me.DenLListBox.Name = "DenLListBox"
        Me.DenLListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(348, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 15)
        Me.Label4.Text = "Heat Capacity"
        '
        'cpunitLabel
        '
        Me.cpunitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.cpunitLabel.Location = New System.Drawing.Point(348, 56)
        Me.cpunitLabel.Name = "cpunitLabel"
        Me.cpunitLabel.Size = New System.Drawing.Size(108, 15)
        Me.cpunitLabel.Text = "-"
        '
        'CpListBox
        '
        Me.CpListBox.Location = New System.Drawing.Point(348, 74)
        Me.CpListBox.Name = "CpListBox"
        Me.CpListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(460, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 15)
        Me.Label5.Text = "Liquid Viscosity"
        '
        'ViscLUnitLabel
        '
        Me.ViscLUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ViscLUnitLabel.Location = New System.Drawing.Point(460, 56)
        Me.ViscLUnitLabel.Name = "ViscLUnitLabel"
        Me.ViscLUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.ViscLUnitLabel.Text = "-"
        '
        'ViscLListBox
        '
        Me.ViscLListBox.Location = New System.Drawing.Point(460, 74)
        Me.ViscLListBox.Name = "ViscLListBox"
        Me.ViscLListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(572, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 15)
        Me.Label6.Text = "Liquid Thermal Cond."
        '
        'KUnitLabel
        '
        Me.KUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.KUnitLabel.Location = New System.Drawing.Point(572, 56)
        Me.KUnitLabel.Name = "KUnitLabel"
        Me.KUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.KUnitLabel.Text = "-"
        '
        'KListBox
        '
        Me.KListBox.Location = New System.Drawing.Point(572, 74)
        Me.KListBox.Name = "KListBox"
        Me.KListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(684, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 15)
        Me.Label7.Text = "Vapour Viscosity"
        '
        'ViscVUnitLabel
        '
        Me.ViscVUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ViscVUnitLabel.Location = New System.Drawing.Point(684, 56)
        Me.ViscVUnitLabel.Name = "ViscVUnitLabel"
        Me.ViscVUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.ViscVUnitLabel.Text = "-"
        '
        'ViscVListBox
        '
        Me.ViscVListBox.Location = New System.Drawing.Point(684, 74)
        Me.ViscVListBox.Name = "ViscVListBox"
        Me.ViscVListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(796, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 15)
        Me.Label8.Text = "Surface Tension"
        '
        'STUnitLabel
        '
        Me.STUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.STUnitLabel.Location = New System.Drawing.Point(796, 56)
        Me.STUnitLabel.Name = "STUnitLabel"
        Me.STUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.STUnitLabel.Text = "-"
        '
        'STListBox
        '
        Me.STListBox.Location = New System.Drawing.Point(796, 74)
        Me.STListBox.Name = "STListBox"
        Me.STListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(908, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 15)
        Me.Label9.Text = "Ideal Gas Cp"
        '
        'GCpUnitLabel
        '
        Me.GCpUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.GCpUnitLabel.Location = New System.Drawing.Point(908, 56)
        Me.GCpUnitLabel.Name = "GCpUnitLabel"
        Me.GCpUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.GCpUnitLabel.Text = "-"
        '
        'GCpListBox
        '
        Me.GCpListBox.Location = New System.Drawing.Point(908, 74)
        Me.GCpListBox.Name = "GCpListBox"
        Me.GCpListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(1020, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 15)
        Me.Label10.Text = "Vapour Thermal Cond."
        '
        'KvUnitLabel
        '
        Me.KvUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.KvUnitLabel.Location = New System.Drawing.Point(1020, 56)
        Me.KvUnitLabel.Name = "KvUnitLabel"
        Me.KvUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.KvUnitLabel.Text = "-"
        '
        'KvListBox
        '
        Me.KvListBox.Location = New System.Drawing.Point(1020, 74)
        Me.KvListBox.Name = "KvListBox"
        Me.KvListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 15)
        Me.Label11.Text = "Heat of Vaporization"
        '
        'HvUnitLabel
        '
        Me.HvUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HvUnitLabel.Location = New System.Drawing.Point(12, 286)
        Me.HvUnitLabel.Name = "HvUnitLabel"
        Me.HvUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.HvUnitLabel.Text = "-"
        '
        'HvListBox
        '
        Me.HvListBox.Location = New System.Drawing.Point(12, 304)
        Me.HvListBox.Name = "HvListBox"
        Me.HvListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(124, 270)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 15)
        Me.Label12.Text = "Critical Pressure"
        '
        'PcUnitLabel
        '
        Me.PcUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PcUnitLabel.Location = New System.Drawing.Point(124, 286)
        Me.PcUnitLabel.Name = "PcUnitLabel"
        Me.PcUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.PcUnitLabel.Text = "-"
        '
        'PcListBox
        '
        Me.PcListBox.Location = New System.Drawing.Point(124, 304)
        Me.PcListBox.Name = "PcListBox"
        Me.PcListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(236, 270)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 15)
        Me.Label13.Text = "Critical Temperature"
        '
        'TcUnitLabel
        '
        Me.TcUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TcUnitLabel.Location = New System.Drawing.Point(236, 286)
        Me.TcUnitLabel.Name = "TcUnitLabel"
        Me.TcUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.TcUnitLabel.Text = "-"
        '
        'TcListBox
        '
        Me.TcListBox.Location = New System.Drawing.Point(236, 304)
        Me.TcListBox.Name = "TcListBox"
        Me.TcListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(348, 270)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 15)
        Me.Label14.Text = "Critical Volume"
        '
        'VcUnitLabel
        '
        Me.VcUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.VcUnitLabel.Location = New System.Drawing.Point(348, 286)
        Me.VcUnitLabel.Name = "VcUnitLabel"
        Me.VcUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.VcUnitLabel.Text = "-"
        '
        'VcListBox
        '
        Me.VcListBox.Location = New System.Drawing.Point(348, 304)
        Me.VcListBox.Name = "VcListBox"
        Me.VcListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(460, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 15)
        Me.Label15.Text = "Compressibility Factor"
        '
        'KcListBox
        '
        Me.KcListBox.Location = New System.Drawing.Point(460, 304)
        Me.KcListBox.Name = "KcListBox"
        Me.KcListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(572, 270)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 15)
        Me.Label16.Text = "Acentric Factor"
        '
        'AcListBox
        '
        Me.AcListBox.Location = New System.Drawing.Point(572, 304)
        Me.AcListBox.Name = "AcListBox"
        Me.AcListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(684, 270)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 15)
        Me.Label17.Text = "Boiling Point"
        '
        'BpUnitLabel
        '
        Me.BpUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BpUnitLabel.Location = New System.Drawing.Point(684, 286)
        Me.BpUnitLabel.Name = "BpUnitLabel"
        Me.BpUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.BpUnitLabel.Text = "-"
        '
        'BpListBox
        '
        Me.BpListBox.Location = New System.Drawing.Point(684, 304)
        Me.BpListBox.Name = "BpListBox"
        Me.BpListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(796, 270)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 15)
        Me.Label18.Text = "Melting Point"
        '
        'MpUnitLabel
        '
        Me.MpUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.MpUnitLabel.Location = New System.Drawing.Point(796, 286)
        Me.MpUnitLabel.Name = "MpUnitLabel"
        Me.MpUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.MpUnitLabel.Text = "-"
        '
        'MpListBox
        '
        Me.MpListBox.Location = New System.Drawing.Point(796, 304)
        Me.MpListBox.Name = "MpListBox"
        Me.MpListBox.Size = New System.Drawing.Size(108, 186)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(908, 270)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 15)
        Me.Label19.Text = "Vapour Pressure"
        '
        'VPUnitLabel
        '
        Me.VPUnitLabel.ForeColor = System.Drawing.Color.Maroon
        Me.VPUnitLabel.Location = New System.Drawing.Point(908, 286)
        Me.VPUnitLabel.Name = "VPUnitLabel"
        Me.VPUnitLabel.Size = New System.Drawing.Size(108, 15)
        Me.VPUnitLabel.Text = "-"
        '
        'VPListBox
        '
        Me.VPListBox.Location = New System.Drawing.Point(908, 304)
        Me.VPListBox.Name = "VPListBox"
        Me.VPListBox.Size = New System.Drawing.Size(108, 186)
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoCheck = False
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.Location = New System.Drawing.Point(12, 8)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.Text = "SI Units"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoCheck = False
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(112, 8)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Text = "US (English) Units"
        '
        'ImportButton
        '
        Me.ImportButton.BackColor = System.Drawing.Color.White
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Size = New System.Drawing.Size(70, 26)
        Me.ImportButton.UseVisualStyleBackColor = False
        Me.ImportButton.Location = New System.Drawing.Point(980, 8)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Text = "Import"
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Size = New System.Drawing.Size(70, 26)
        Me.CloseButton.UseVisualStyleBackColor = False
        Me.CloseButton.Location = New System.Drawing.Point(1060, 8)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Text = "Close"
        '
        'xml_importer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1136, 500)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComponentListBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MolWtUnitLabel)
        Me.Controls.Add(Me.MolWtListBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DenLUnitLabel)
        Me.Controls.Add(Me.DenLListBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cpunitLabel)
        Me.Controls.Add(Me.CpListBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ViscLUnitLabel)
        Me.Controls.Add(Me.ViscLListBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.KUnitLabel)
        Me.Controls.Add(Me.KListBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ViscVUnitLabel)
        Me.Controls.Add(Me.ViscVListBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.STUnitLabel)
        Me.Controls.Add(Me.STListBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GCpUnitLabel)
        Me.Controls.Add(Me.GCpListBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KvUnitLabel)
        Me.Controls.Add(Me.KvListBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.HvUnitLabel)
        Me.Controls.Add(Me.HvListBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PcUnitLabel)
        Me.Controls.Add(Me.PcListBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TcUnitLabel)
        Me.Controls.Add(Me.TcListBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.VcUnitLabel)
        Me.Controls.Add(Me.VcListBox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.KcListBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.AcListBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.BpUnitLabel)
        Me.Controls.Add(Me.BpListBox)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.MpUnitLabel)
        Me.Controls.Add(Me.MpListBox)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.VPUnitLabel)
        Me.Controls.Add(Me.VPListBox)
        Me.Controls.Add(Me.SIRadioButton)
        Me.Controls.Add(Me.USRadioButton)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Name = "xml_importer"
        Me.Text = "Import Physical Properties"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComponentListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MolWtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MolWtListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DenLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DenLListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cpunitLabel As System.Windows.Forms.Label
    Friend WithEvents CpListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ViscLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscLListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents KUnitLabel As System.Windows.Forms.Label
    Friend WithEvents KListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ViscVUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscVListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents STUnitLabel As System.Windows.Forms.Label
    Friend WithEvents STListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GCpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GCpListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents KvListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HvListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PcListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TcListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents VcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VcListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents KcListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents AcListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BpListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MpListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents VPUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VPListBox As System.Windows.Forms.ListBox
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
