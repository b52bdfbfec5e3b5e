<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitConverter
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
        Me.QuantityComboBox = New System.Windows.Forms.ComboBox()
        Me.SItoUSRadioButton = New System.Windows.Forms.RadioButton()
        Me.UStoSIRadioButton = New System.Windows.Forms.RadioButton()
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.FromUnitLabel = New System.Windows.Forms.Label()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.ToUnitLabel = New System.Windows.Forms.Label()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'QuantityComboBox
        '
        Me.QuantityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuantityComboBox.Location = New System.Drawing.Point(12, 12)
        Me.QuantityComboBox.Name = "QuantityComboBox"
        Me.QuantityComboBox.Size = New System.Drawing.Size(260, 21)
        Me.QuantityComboBox.TabIndex = 0
        '
        'SItoUSRadioButton
        '
        Me.SItoUSRadioButton.AutoSize = True
        Me.SItoUSRadioButton.Checked = True
        Me.SItoUSRadioButton.Location = New System.Drawing.Point(12, 42)
        Me.SItoUSRadioButton.Name = "SItoUSRadioButton"
        Me.SItoUSRadioButton.Text = "SI to US"
        '
        'UStoSIRadioButton
        '
        Me.UStoSIRadioButton.AutoSize = True
        Me.UStoSIRadioButton.Location = New System.Drawing.Point(140, 42)
        Me.UStoSIRadioButton.Name = "UStoSIRadioButton"
        Me.UStoSIRadioButton.Text = "US to SI"
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Location = New System.Drawing.Point(12, 72)
        Me.ValueTextBox.Name = "ValueTextBox"
        Me.ValueTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ValueTextBox.TabIndex = 1
        '
        'FromUnitLabel
        '
        Me.FromUnitLabel.AutoSize = True
        Me.FromUnitLabel.Location = New System.Drawing.Point(170, 75)
        Me.FromUnitLabel.Name = "FromUnitLabel"
        '
        'ResultTextBox
        '
        Me.ResultTextBox.Location = New System.Drawing.Point(12, 102)
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.ReadOnly = True
        Me.ResultTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'ToUnitLabel
        '
        Me.ToUnitLabel.AutoSize = True
        Me.ToUnitLabel.Location = New System.Drawing.Point(170, 105)
        Me.ToUnitLabel.Name = "ToUnitLabel"
        '
        'ConvertButton
        '
        Me.ConvertButton.BackColor = System.Drawing.Color.White
        Me.ConvertButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvertButton.Location = New System.Drawing.Point(12, 134)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(60, 30)
        Me.ConvertButton.TabIndex = 2
        Me.ConvertButton.Text = "Convert"
        Me.ConvertButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Location = New System.Drawing.Point(212, 134)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(60, 30)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'UnitConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(284, 176)
        Me.Controls.Add(Me.QuantityComboBox)
        Me.Controls.Add(Me.SItoUSRadioButton)
        Me.Controls.Add(Me.UStoSIRadioButton)
        Me.Controls.Add(Me.ValueTextBox)
        Me.Controls.Add(Me.FromUnitLabel)
        Me.Controls.Add(Me.ResultTextBox)
        Me.Controls.Add(Me.ToUnitLabel)
        Me.Controls.Add(Me.ConvertButton)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "UnitConverter"
        Me.Text = "Unit Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents QuantityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SItoUSRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UStoSIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
