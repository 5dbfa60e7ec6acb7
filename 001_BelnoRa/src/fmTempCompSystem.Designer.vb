<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmTempCompSystem
    Inherits SettingsTemplate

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
        Me.chkEnTempComp = New System.Windows.Forms.CheckBox()
        Me.RemoteTemperatureSensor = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.VoltPerCellTempCoefficient = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.VoltPerCellTempCoefficient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkEnTempComp
        '
        Me.chkEnTempComp.AutoSize = True
        Me.chkEnTempComp.Location = New System.Drawing.Point(12, 10)
        Me.chkEnTempComp.Name = "chkEnTempComp"
        Me.chkEnTempComp.Size = New System.Drawing.Size(119, 17)
        Me.chkEnTempComp.TabIndex = 8
        Me.chkEnTempComp.Text = "Enable Temp Comp"
        Me.chkEnTempComp.UseVisualStyleBackColor = True
        '
        'RemoteTemperatureSensor
        '
        Me.RemoteTemperatureSensor.Enabled = False
        Me.RemoteTemperatureSensor.Location = New System.Drawing.Point(12, 52)
        Me.RemoteTemperatureSensor.Name = "RemoteTemperatureSensor"
        Me.RemoteTemperatureSensor.ReadOnly = True
        Me.RemoteTemperatureSensor.Size = New System.Drawing.Size(100, 20)
        Me.RemoteTemperatureSensor.TabIndex = 21
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(9, 37)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 13)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "Battery Temperature (°C) "
        '
        'VoltPerCellTempCoefficient
        '
        Me.VoltPerCellTempCoefficient.DecimalPlaces = 2
        Me.VoltPerCellTempCoefficient.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.VoltPerCellTempCoefficient.Location = New System.Drawing.Point(12, 91)
        Me.VoltPerCellTempCoefficient.Maximum = New Decimal(New Integer() {100, 0, 0, -2147352576})
        Me.VoltPerCellTempCoefficient.Minimum = New Decimal(New Integer() {550, 0, 0, -2147352576})
        Me.VoltPerCellTempCoefficient.Name = "VoltPerCellTempCoefficient"
        Me.VoltPerCellTempCoefficient.Size = New System.Drawing.Size(116, 20)
        Me.VoltPerCellTempCoefficient.TabIndex = 95
        Me.VoltPerCellTempCoefficient.Value = New Decimal(New Integer() {400, 0, 0, -2147352576})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(161, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "Temp Comp Setting (mV/cell/°C)"
        '
        'fmTempCompSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(211, 123)
        Me.Controls.Add(Me.VoltPerCellTempCoefficient)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RemoteTemperatureSensor)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.chkEnTempComp)
        Me.Name = "fmTempCompSystem"
        Me.Text = "fmTempCompSystem"
        CType(Me.VoltPerCellTempCoefficient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkEnTempComp As System.Windows.Forms.CheckBox
    Friend WithEvents RemoteTemperatureSensor As mdGlobals.MyTextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents VoltPerCellTempCoefficient As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
