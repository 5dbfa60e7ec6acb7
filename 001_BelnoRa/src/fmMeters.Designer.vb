<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMeters
    Inherits BelnoRa.SettingsTemplate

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
        Me.ChargerOutVoltage = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ChargerOutCurrent = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerPercentInputVolt = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ChargerInternalTemp = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ChargerHeatSinkTemp = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ChargerElapsedMonths = New BelnoRa.mdGlobals.MyTextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ChargerElapsedMonths2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerHeatSinkTemp2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerInternalTemp2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerPercentInputVolt2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerOutCurrent2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.ChargerOutVoltage2 = New BelnoRa.mdGlobals.MyTextBox()
        Me.chkDualChargers = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ChargerOutVoltage
        '
        Me.ChargerOutVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerOutVoltage.Enabled = False
        Me.ChargerOutVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ChargerOutVoltage.Location = New System.Drawing.Point(15, 55)
        Me.ChargerOutVoltage.Name = "ChargerOutVoltage"
        Me.ChargerOutVoltage.ReadOnly = True
        Me.ChargerOutVoltage.Size = New System.Drawing.Size(72, 20)
        Me.ChargerOutVoltage.TabIndex = 66
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(193, 55)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(105, 13)
        Me.Label79.TabIndex = 67
        Me.Label79.Text = "DC Volt Meter (Volts)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(193, 81)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(101, 13)
        Me.Label78.TabIndex = 68
        Me.Label78.Text = "DC Ammeter (Amps)"
        '
        'ChargerOutCurrent
        '
        Me.ChargerOutCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerOutCurrent.Enabled = False
        Me.ChargerOutCurrent.Location = New System.Drawing.Point(15, 81)
        Me.ChargerOutCurrent.Name = "ChargerOutCurrent"
        Me.ChargerOutCurrent.ReadOnly = True
        Me.ChargerOutCurrent.Size = New System.Drawing.Size(72, 20)
        Me.ChargerOutCurrent.TabIndex = 69
        '
        'ChargerPercentInputVolt
        '
        Me.ChargerPercentInputVolt.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerPercentInputVolt.Enabled = False
        Me.ChargerPercentInputVolt.Location = New System.Drawing.Point(15, 107)
        Me.ChargerPercentInputVolt.Name = "ChargerPercentInputVolt"
        Me.ChargerPercentInputVolt.ReadOnly = True
        Me.ChargerPercentInputVolt.Size = New System.Drawing.Size(72, 20)
        Me.ChargerPercentInputVolt.TabIndex = 70
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(193, 107)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 13)
        Me.Label72.TabIndex = 71
        Me.Label72.Text = "AC Voltage (%)"
        '
        'ChargerInternalTemp
        '
        Me.ChargerInternalTemp.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerInternalTemp.Enabled = False
        Me.ChargerInternalTemp.Location = New System.Drawing.Point(15, 133)
        Me.ChargerInternalTemp.Name = "ChargerInternalTemp"
        Me.ChargerInternalTemp.ReadOnly = True
        Me.ChargerInternalTemp.Size = New System.Drawing.Size(72, 20)
        Me.ChargerInternalTemp.TabIndex = 73
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(193, 133)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(132, 13)
        Me.Label71.TabIndex = 72
        Me.Label71.Text = "Charger Internal Temp (°C)"
        '
        'ChargerHeatSinkTemp
        '
        Me.ChargerHeatSinkTemp.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerHeatSinkTemp.Enabled = False
        Me.ChargerHeatSinkTemp.Location = New System.Drawing.Point(15, 159)
        Me.ChargerHeatSinkTemp.Name = "ChargerHeatSinkTemp"
        Me.ChargerHeatSinkTemp.ReadOnly = True
        Me.ChargerHeatSinkTemp.Size = New System.Drawing.Size(72, 20)
        Me.ChargerHeatSinkTemp.TabIndex = 75
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(193, 159)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(144, 13)
        Me.Label70.TabIndex = 74
        Me.Label70.Text = "Charger Heat Sink Temp (°C)"
        '
        'ChargerElapsedMonths
        '
        Me.ChargerElapsedMonths.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerElapsedMonths.Enabled = False
        Me.ChargerElapsedMonths.Location = New System.Drawing.Point(15, 185)
        Me.ChargerElapsedMonths.Name = "ChargerElapsedMonths"
        Me.ChargerElapsedMonths.ReadOnly = True
        Me.ChargerElapsedMonths.Size = New System.Drawing.Size(72, 20)
        Me.ChargerElapsedMonths.TabIndex = 77
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(193, 185)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(138, 13)
        Me.Label85.TabIndex = 76
        Me.Label85.Text = "Elapsed Operation (Months)"
        '
        'ChargerElapsedMonths2
        '
        Me.ChargerElapsedMonths2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerElapsedMonths2.Enabled = False
        Me.ChargerElapsedMonths2.Location = New System.Drawing.Point(105, 185)
        Me.ChargerElapsedMonths2.Name = "ChargerElapsedMonths2"
        Me.ChargerElapsedMonths2.ReadOnly = True
        Me.ChargerElapsedMonths2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerElapsedMonths2.TabIndex = 83
        '
        'ChargerHeatSinkTemp2
        '
        Me.ChargerHeatSinkTemp2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerHeatSinkTemp2.Enabled = False
        Me.ChargerHeatSinkTemp2.Location = New System.Drawing.Point(105, 159)
        Me.ChargerHeatSinkTemp2.Name = "ChargerHeatSinkTemp2"
        Me.ChargerHeatSinkTemp2.ReadOnly = True
        Me.ChargerHeatSinkTemp2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerHeatSinkTemp2.TabIndex = 82
        '
        'ChargerInternalTemp2
        '
        Me.ChargerInternalTemp2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerInternalTemp2.Enabled = False
        Me.ChargerInternalTemp2.Location = New System.Drawing.Point(105, 133)
        Me.ChargerInternalTemp2.Name = "ChargerInternalTemp2"
        Me.ChargerInternalTemp2.ReadOnly = True
        Me.ChargerInternalTemp2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerInternalTemp2.TabIndex = 81
        '
        'ChargerPercentInputVolt2
        '
        Me.ChargerPercentInputVolt2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerPercentInputVolt2.Enabled = False
        Me.ChargerPercentInputVolt2.Location = New System.Drawing.Point(105, 107)
        Me.ChargerPercentInputVolt2.Name = "ChargerPercentInputVolt2"
        Me.ChargerPercentInputVolt2.ReadOnly = True
        Me.ChargerPercentInputVolt2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerPercentInputVolt2.TabIndex = 80
        '
        'ChargerOutCurrent2
        '
        Me.ChargerOutCurrent2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerOutCurrent2.Enabled = False
        Me.ChargerOutCurrent2.Location = New System.Drawing.Point(105, 81)
        Me.ChargerOutCurrent2.Name = "ChargerOutCurrent2"
        Me.ChargerOutCurrent2.ReadOnly = True
        Me.ChargerOutCurrent2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerOutCurrent2.TabIndex = 79
        '
        'ChargerOutVoltage2
        '
        Me.ChargerOutVoltage2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerOutVoltage2.Enabled = False
        Me.ChargerOutVoltage2.Location = New System.Drawing.Point(105, 55)
        Me.ChargerOutVoltage2.Name = "ChargerOutVoltage2"
        Me.ChargerOutVoltage2.ReadOnly = True
        Me.ChargerOutVoltage2.Size = New System.Drawing.Size(72, 20)
        Me.ChargerOutVoltage2.TabIndex = 78
        '
        'chkDualChargers
        '
        Me.chkDualChargers.AutoSize = True
        Me.chkDualChargers.BackColor = System.Drawing.SystemColors.Control
        Me.chkDualChargers.Enabled = False
        Me.chkDualChargers.Location = New System.Drawing.Point(28, 61)
        Me.chkDualChargers.Name = "chkDualChargers"
        Me.chkDualChargers.Size = New System.Drawing.Size(15, 14)
        Me.chkDualChargers.TabIndex = 84
        Me.chkDualChargers.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "Charger"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "Local"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(102, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Remote"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(102, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 16)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Charger"
        '
        'fmMeters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(371, 217)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChargerElapsedMonths2)
        Me.Controls.Add(Me.ChargerHeatSinkTemp2)
        Me.Controls.Add(Me.ChargerInternalTemp2)
        Me.Controls.Add(Me.ChargerPercentInputVolt2)
        Me.Controls.Add(Me.ChargerOutCurrent2)
        Me.Controls.Add(Me.ChargerOutVoltage2)
        Me.Controls.Add(Me.ChargerElapsedMonths)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.ChargerHeatSinkTemp)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.ChargerInternalTemp)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.ChargerPercentInputVolt)
        Me.Controls.Add(Me.ChargerOutCurrent)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.ChargerOutVoltage)
        Me.Controls.Add(Me.chkDualChargers)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "fmMeters"
        Me.Text = "fmMeters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents chkDualChargers As System.Windows.Forms.CheckBox
    Friend ChargerOutVoltage As mdGlobals.MyTextBox
    Friend ChargerOutCurrent As mdGlobals.MyTextBox
    Friend ChargerPercentInputVolt As mdGlobals.MyTextBox
    Friend ChargerInternalTemp As mdGlobals.MyTextBox
    Friend ChargerHeatSinkTemp As mdGlobals.MyTextBox
    Friend ChargerElapsedMonths As mdGlobals.MyTextBox
    Friend ChargerElapsedMonths2 As mdGlobals.MyTextBox
    Friend ChargerHeatSinkTemp2 As mdGlobals.MyTextBox
    Friend ChargerInternalTemp2 As mdGlobals.MyTextBox
    Friend ChargerPercentInputVolt2 As mdGlobals.MyTextBox
    Friend ChargerOutCurrent2 As mdGlobals.MyTextBox
    Friend ChargerOutVoltage2 As mdGlobals.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
