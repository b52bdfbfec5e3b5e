<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitsofMeasurement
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
        Me.SystemGroupBox = New System.Windows.Forms.GroupBox()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.TemperatureGroupBox = New System.Windows.Forms.GroupBox()
        Me.DegreesCRadioButton = New System.Windows.Forms.RadioButton()
        Me.DegreesKRadioButton = New System.Windows.Forms.RadioButton()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SystemGroupBox.SuspendLayout()
        Me.TemperatureGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'SystemGroupBox
        '
        Me.SystemGroupBox.Controls.Add(Me.SIRadioButton)
        Me.SystemGroupBox.Controls.Add(Me.USRadioButton)
        Me.SystemGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.SystemGroupBox.Name = "SystemGroupBox"
        Me.SystemGroupBox.Size = New System.Drawing.Size(260, 50)
        Me.SystemGroupBox.Text = "Unit of Measurements"
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.Location = New System.Drawing.Point(15, 20)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.Text = "SI Units"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(120, 20)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Text = "US (English) Units"
        '
        'TemperatureGroupBox
        '
        Me.TemperatureGroupBox.Controls.Add(Me.DegreesCRadioButton)
        Me.TemperatureGroupBox.Controls.Add(Me.DegreesKRadioButton)
        Me.TemperatureGroupBox.Location = New System.Drawing.Point(12, 70)
        Me.TemperatureGroupBox.Name = "TemperatureGroupBox"
        Me.TemperatureGroupBox.Size = New System.Drawing.Size(260, 50)
        Me.TemperatureGroupBox.Text = "SI Temperature"
        '
        'DegreesCRadioButton
        '
        Me.DegreesCRadioButton.AutoSize = True
        Me.DegreesCRadioButton.Location = New System.Drawing.Point(15, 20)
        Me.DegreesCRadioButton.Name = "DegreesCRadioButton"
        Me.DegreesCRadioButton.Text = "'C"
        '
        'DegreesKRadioButton
        '
        Me.DegreesKRadioButton.AutoSize = True
        Me.DegreesKRadioButton.Location = New System.Drawing.Point(120, 20)
        Me.DegreesKRadioButton.Name = "DegreesKRadioButton"
        Me.DegreesKRadioButton.Text = "'K"
        '
        'ApplyButton
        '
        Me.ApplyButton.BackColor = System.Drawing.Color.White
        Me.ApplyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyButton.Location = New System.Drawing.Point(12, 130)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(60, 30)
        Me.ApplyButton.Text = "Apply"
        Me.ApplyButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.White
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Location = New System.Drawing.Point(212, 130)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(60, 30)
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'UnitsofMeasurement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(284, 172)
        Me.Controls.Add(Me.SystemGroupBox)
        Me.Controls.Add(Me.TemperatureGroupBox)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "UnitsofMeasurement"
        Me.Text = "Units of Measurement"
        Me.SystemGroupBox.ResumeLayout(False)
        Me.SystemGroupBox.PerformLayout()
        Me.TemperatureGroupBox.ResumeLayout(False)
        Me.TemperatureGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SystemGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TemperatureGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DegreesCRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DegreesKRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
