<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmAlarmStatus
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
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ckbCommFail2 = New System.Windows.Forms.CheckBox()
        Me.ckbCommFail1 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LowCurrentAlarmSetpoint2 = New BelnoRa.MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LowCurrentAlarmSetpoint1 = New BelnoRa.MyTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.LowDcAlarmSetpoint = New BelnoRa.MyTextBox()
        Me.LowDcAlarmSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HighDcAlarmSetpoint = New BelnoRa.MyTextBox()
        Me.HighDcAlarmSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BatteryDischargeAlarmSetpoint = New BelnoRa.MyTextBox()
        Me.BatteryDischargeAlarmSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.OvShutdownSetpoint = New BelnoRa.MyTextBox()
        Me.OvShutdownSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.AlarmRelayDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkDualChargers = New System.Windows.Forms.CheckBox()
        Me.GroundAlarmSensitivity = New System.Windows.Forms.ComboBox()
        Me.EndDischargeAlarmSetpoint = New BelnoRa.MyTextBox()
        Me.EndDischargeAlarmSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CellCount = New System.Windows.Forms.TextBox()
        Me.CurRating1 = New System.Windows.Forms.TextBox()
        Me.CurRating2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ckEnableLowCurrentAlarm = New System.Windows.Forms.CheckBox()
        Me.LowCurrentAlarmSetpointPercentage = New System.Windows.Forms.ListBox()
        Me.GroupBox8.SuspendLayout()
        CType(Me.LowDcAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HighDcAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryDischargeAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OvShutdownSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmRelayDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDischargeAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.CheckBox60)
        Me.GroupBox8.Controls.Add(Me.CheckBox59)
        Me.GroupBox8.Controls.Add(Me.CheckBox58)
        Me.GroupBox8.Controls.Add(Me.CheckBox21)
        Me.GroupBox8.Controls.Add(Me.CheckBox20)
        Me.GroupBox8.Controls.Add(Me.CheckBox19)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.ckbCommFail2)
        Me.GroupBox8.Controls.Add(Me.ckbCommFail1)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.LowCurrentAlarmSetpoint2)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.LowCurrentAlarmSetpoint1)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.CheckBox57)
        Me.GroupBox8.Controls.Add(Me.CheckBox56)
        Me.GroupBox8.Controls.Add(Me.CheckBox55)
        Me.GroupBox8.Controls.Add(Me.CheckBox54)
        Me.GroupBox8.Controls.Add(Me.CheckBox53)
        Me.GroupBox8.Controls.Add(Me.CheckBox52)
        Me.GroupBox8.Controls.Add(Me.CheckBox51)
        Me.GroupBox8.Controls.Add(Me.CheckBox50)
        Me.GroupBox8.Controls.Add(Me.CheckBox49)
        Me.GroupBox8.Controls.Add(Me.CheckBox48)
        Me.GroupBox8.Controls.Add(Me.CheckBox47)
        Me.GroupBox8.Controls.Add(Me.CheckBox46)
        Me.GroupBox8.Controls.Add(Me.CheckBox45)
        Me.GroupBox8.Controls.Add(Me.CheckBox44)
        Me.GroupBox8.Controls.Add(Me.CheckBox43)
        Me.GroupBox8.Controls.Add(Me.CheckBox42)
        Me.GroupBox8.Controls.Add(Me.CheckBox41)
        Me.GroupBox8.Controls.Add(Me.CheckBox40)
        Me.GroupBox8.Controls.Add(Me.CheckBox18)
        Me.GroupBox8.Controls.Add(Me.CheckBox17)
        Me.GroupBox8.Controls.Add(Me.CheckBox16)
        Me.GroupBox8.Controls.Add(Me.CheckBox15)
        Me.GroupBox8.Controls.Add(Me.CheckBox14)
        Me.GroupBox8.Controls.Add(Me.CheckBox13)
        Me.GroupBox8.Controls.Add(Me.CheckBox12)
        Me.GroupBox8.Controls.Add(Me.CheckBox11)
        Me.GroupBox8.Controls.Add(Me.CheckBox10)
        Me.GroupBox8.Controls.Add(Me.CheckBox9)
        Me.GroupBox8.Controls.Add(Me.CheckBox8)
        Me.GroupBox8.Controls.Add(Me.CheckBox7)
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Controls.Add(Me.CheckBox5)
        Me.GroupBox8.Controls.Add(Me.CheckBox4)
        Me.GroupBox8.Controls.Add(Me.CheckBox3)
        Me.GroupBox8.Controls.Add(Me.CheckBox2)
        Me.GroupBox8.Controls.Add(Me.CheckBox1)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(326, 440)
        Me.GroupBox8.TabIndex = 20
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Charger Status"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(45, 334)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(166, 13)
        Me.Label37.TabIndex = 153
        Me.Label37.Text = "Temperature Sensor Failure Alarm"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(45, 319)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(158, 13)
        Me.Label38.TabIndex = 152
        Me.Label38.Text = "Battery Over Temperature Alarm"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(45, 304)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(128, 13)
        Me.Label39.TabIndex = 151
        Me.Label39.Text = "Low Output Current Alarm"
        '
        'CheckBox60
        '
        Me.CheckBox60.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox60.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox60.Enabled = False
        Me.CheckBox60.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox60.Location = New System.Drawing.Point(32, 336)
        Me.CheckBox60.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox60.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox60.TabIndex = 150
        Me.CheckBox60.UseVisualStyleBackColor = False
        '
        'CheckBox59
        '
        Me.CheckBox59.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox59.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox59.Enabled = False
        Me.CheckBox59.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox59.Location = New System.Drawing.Point(32, 321)
        Me.CheckBox59.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox59.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox59.TabIndex = 149
        Me.CheckBox59.UseVisualStyleBackColor = False
        '
        'CheckBox58
        '
        Me.CheckBox58.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox58.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox58.Enabled = False
        Me.CheckBox58.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox58.Location = New System.Drawing.Point(32, 306)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox58.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox58.TabIndex = 148
        Me.CheckBox58.UseVisualStyleBackColor = False
        '
        'CheckBox21
        '
        Me.CheckBox21.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox21.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox21.Enabled = False
        Me.CheckBox21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox21.Location = New System.Drawing.Point(11, 336)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox21.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox21.TabIndex = 147
        Me.CheckBox21.UseVisualStyleBackColor = False
        '
        'CheckBox20
        '
        Me.CheckBox20.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox20.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox20.Enabled = False
        Me.CheckBox20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox20.Location = New System.Drawing.Point(11, 321)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox20.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox20.TabIndex = 146
        Me.CheckBox20.UseVisualStyleBackColor = False
        '
        'CheckBox19
        '
        Me.CheckBox19.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox19.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox19.Enabled = False
        Me.CheckBox19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox19.Location = New System.Drawing.Point(11, 306)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox19.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox19.TabIndex = 145
        Me.CheckBox19.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(45, 289)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 13)
        Me.Label32.TabIndex = 144
        Me.Label32.Text = "Overvolt Shutdown"
        '
        'ckbCommFail2
        '
        Me.ckbCommFail2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ckbCommFail2.BackColor = System.Drawing.SystemColors.Control
        Me.ckbCommFail2.Enabled = False
        Me.ckbCommFail2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.ckbCommFail2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ckbCommFail2.Location = New System.Drawing.Point(32, 351)
        Me.ckbCommFail2.Margin = New System.Windows.Forms.Padding(1)
        Me.ckbCommFail2.MaximumSize = New System.Drawing.Size(10, 10)
        Me.ckbCommFail2.Name = "ckbCommFail2"
        Me.ckbCommFail2.Size = New System.Drawing.Size(10, 10)
        Me.ckbCommFail2.TabIndex = 143
        Me.ckbCommFail2.UseVisualStyleBackColor = False
        '
        'ckbCommFail1
        '
        Me.ckbCommFail1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ckbCommFail1.BackColor = System.Drawing.SystemColors.Control
        Me.ckbCommFail1.Enabled = False
        Me.ckbCommFail1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.ckbCommFail1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ckbCommFail1.Location = New System.Drawing.Point(11, 351)
        Me.ckbCommFail1.Margin = New System.Windows.Forms.Padding(1)
        Me.ckbCommFail1.MaximumSize = New System.Drawing.Size(10, 10)
        Me.ckbCommFail1.Name = "ckbCommFail1"
        Me.ckbCommFail1.Size = New System.Drawing.Size(10, 10)
        Me.ckbCommFail1.TabIndex = 142
        Me.ckbCommFail1.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 375)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(135, 13)
        Me.Label31.TabIndex = 141
        Me.Label31.Text = "Low Current Setting (Amps)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(112, 388)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 16)
        Me.Label29.TabIndex = 140
        Me.Label29.Text = "2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(38, 388)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 16)
        Me.Label30.TabIndex = 139
        Me.Label30.Text = "1"
        '
        'LowCurrentAlarmSetpoint2
        '
        Me.LowCurrentAlarmSetpoint2.Enabled = False
        Me.LowCurrentAlarmSetpoint2.Location = New System.Drawing.Point(86, 404)
        Me.LowCurrentAlarmSetpoint2.Name = "LowCurrentAlarmSetpoint2"
        Me.LowCurrentAlarmSetpoint2.ReadOnly = True
        Me.LowCurrentAlarmSetpoint2.Size = New System.Drawing.Size(67, 20)
        Me.LowCurrentAlarmSetpoint2.TabIndex = 138
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(45, 349)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(233, 13)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "Charger/CommsGenius Communications Failure "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(45, 273)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 13)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "Redundancy Check"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(45, 258)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 13)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Battery On Discharge"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(45, 243)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(117, 13)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "Negative Ground Alarm"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(45, 228)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(114, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "Positive Ground Alarm "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(45, 213)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(175, 13)
        Me.Label22.TabIndex = 62
        Me.Label22.Text = "Battery Connected Reverse Polarity"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(45, 198)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(131, 13)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Charger DC Breaker Open"
        '
        'LowCurrentAlarmSetpoint1
        '
        Me.LowCurrentAlarmSetpoint1.Enabled = False
        Me.LowCurrentAlarmSetpoint1.Location = New System.Drawing.Point(12, 404)
        Me.LowCurrentAlarmSetpoint1.Name = "LowCurrentAlarmSetpoint1"
        Me.LowCurrentAlarmSetpoint1.ReadOnly = True
        Me.LowCurrentAlarmSetpoint1.Size = New System.Drawing.Size(67, 20)
        Me.LowCurrentAlarmSetpoint1.TabIndex = 137
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(45, 183)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 13)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Charger in Thermal Limit"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(45, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 13)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "Charger in Current Limit"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(45, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 13)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Charger in Equalize Mode"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(45, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(157, 13)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "End of Discharge Voltage Alarm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(45, 123)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Low DC Voltage Alarm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(45, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Battery Check Fail"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(45, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "Ground Fault Alarm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(45, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "High DC Voltage Alarm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(45, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "AC Fail Alarm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(45, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Charger Fail Alarm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(45, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Summary Alarm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "1"
        '
        'CheckBox57
        '
        Me.CheckBox57.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox57.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox57.Enabled = False
        Me.CheckBox57.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox57.Location = New System.Drawing.Point(32, 291)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox57.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox57.TabIndex = 46
        Me.CheckBox57.UseVisualStyleBackColor = False
        '
        'CheckBox56
        '
        Me.CheckBox56.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox56.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox56.Enabled = False
        Me.CheckBox56.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox56.Location = New System.Drawing.Point(32, 275)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox56.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox56.TabIndex = 45
        Me.CheckBox56.UseVisualStyleBackColor = False
        '
        'CheckBox55
        '
        Me.CheckBox55.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox55.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox55.Enabled = False
        Me.CheckBox55.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox55.Location = New System.Drawing.Point(32, 260)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox55.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox55.TabIndex = 44
        Me.CheckBox55.UseVisualStyleBackColor = False
        '
        'CheckBox54
        '
        Me.CheckBox54.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox54.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox54.Enabled = False
        Me.CheckBox54.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox54.Location = New System.Drawing.Point(32, 245)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox54.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox54.TabIndex = 43
        Me.CheckBox54.UseVisualStyleBackColor = False
        '
        'CheckBox53
        '
        Me.CheckBox53.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox53.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox53.Enabled = False
        Me.CheckBox53.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox53.Location = New System.Drawing.Point(32, 230)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox53.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox53.TabIndex = 42
        Me.CheckBox53.UseVisualStyleBackColor = False
        '
        'CheckBox52
        '
        Me.CheckBox52.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox52.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox52.Enabled = False
        Me.CheckBox52.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox52.Location = New System.Drawing.Point(32, 215)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox52.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox52.TabIndex = 41
        Me.CheckBox52.UseVisualStyleBackColor = False
        '
        'CheckBox51
        '
        Me.CheckBox51.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox51.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox51.Enabled = False
        Me.CheckBox51.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox51.Location = New System.Drawing.Point(32, 200)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox51.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox51.TabIndex = 40
        Me.CheckBox51.UseVisualStyleBackColor = False
        '
        'CheckBox50
        '
        Me.CheckBox50.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox50.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox50.Enabled = False
        Me.CheckBox50.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox50.Location = New System.Drawing.Point(32, 185)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox50.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox50.TabIndex = 39
        Me.CheckBox50.UseVisualStyleBackColor = False
        '
        'CheckBox49
        '
        Me.CheckBox49.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox49.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox49.Enabled = False
        Me.CheckBox49.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox49.Location = New System.Drawing.Point(32, 170)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox49.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox49.TabIndex = 38
        Me.CheckBox49.UseVisualStyleBackColor = False
        '
        'CheckBox48
        '
        Me.CheckBox48.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox48.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox48.Enabled = False
        Me.CheckBox48.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox48.Location = New System.Drawing.Point(32, 155)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox48.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox48.TabIndex = 37
        Me.CheckBox48.UseVisualStyleBackColor = False
        '
        'CheckBox47
        '
        Me.CheckBox47.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox47.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox47.Enabled = False
        Me.CheckBox47.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox47.Location = New System.Drawing.Point(32, 140)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox47.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox47.TabIndex = 36
        Me.CheckBox47.UseVisualStyleBackColor = False
        '
        'CheckBox46
        '
        Me.CheckBox46.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox46.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox46.Enabled = False
        Me.CheckBox46.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox46.Location = New System.Drawing.Point(32, 125)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox46.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox46.TabIndex = 35
        Me.CheckBox46.UseVisualStyleBackColor = False
        '
        'CheckBox45
        '
        Me.CheckBox45.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox45.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox45.Enabled = False
        Me.CheckBox45.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox45.Location = New System.Drawing.Point(32, 110)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox45.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox45.TabIndex = 34
        Me.CheckBox45.UseVisualStyleBackColor = False
        '
        'CheckBox44
        '
        Me.CheckBox44.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox44.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox44.Enabled = False
        Me.CheckBox44.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox44.Location = New System.Drawing.Point(32, 95)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox44.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox44.TabIndex = 33
        Me.CheckBox44.UseVisualStyleBackColor = False
        '
        'CheckBox43
        '
        Me.CheckBox43.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox43.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox43.Enabled = False
        Me.CheckBox43.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox43.Location = New System.Drawing.Point(32, 80)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox43.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox43.TabIndex = 32
        Me.CheckBox43.UseVisualStyleBackColor = False
        '
        'CheckBox42
        '
        Me.CheckBox42.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox42.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox42.Enabled = False
        Me.CheckBox42.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox42.Location = New System.Drawing.Point(32, 65)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox42.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox42.TabIndex = 31
        Me.CheckBox42.UseVisualStyleBackColor = False
        '
        'CheckBox41
        '
        Me.CheckBox41.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox41.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox41.Enabled = False
        Me.CheckBox41.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox41.Location = New System.Drawing.Point(32, 50)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox41.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox41.TabIndex = 30
        Me.CheckBox41.UseVisualStyleBackColor = False
        '
        'CheckBox40
        '
        Me.CheckBox40.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox40.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox40.Enabled = False
        Me.CheckBox40.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox40.Location = New System.Drawing.Point(32, 35)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox40.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox40.TabIndex = 29
        Me.CheckBox40.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox18.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox18.Enabled = False
        Me.CheckBox18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox18.Location = New System.Drawing.Point(11, 291)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox18.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox18.TabIndex = 28
        Me.CheckBox18.UseVisualStyleBackColor = False
        '
        'CheckBox17
        '
        Me.CheckBox17.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox17.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox17.Enabled = False
        Me.CheckBox17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox17.Location = New System.Drawing.Point(11, 275)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox17.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox17.TabIndex = 27
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox16.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox16.Enabled = False
        Me.CheckBox16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox16.Location = New System.Drawing.Point(11, 260)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox16.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox16.TabIndex = 26
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox15.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox15.Location = New System.Drawing.Point(11, 245)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox15.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox15.TabIndex = 25
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox14.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox14.Enabled = False
        Me.CheckBox14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox14.Location = New System.Drawing.Point(11, 230)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox14.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox14.TabIndex = 24
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox13.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox13.Enabled = False
        Me.CheckBox13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox13.Location = New System.Drawing.Point(11, 215)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox13.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox13.TabIndex = 23
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox12.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox12.Location = New System.Drawing.Point(11, 200)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox12.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox12.TabIndex = 22
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox11.Location = New System.Drawing.Point(11, 185)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox11.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox11.TabIndex = 21
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        Me.CheckBox10.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox10.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox10.Enabled = False
        Me.CheckBox10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox10.Location = New System.Drawing.Point(11, 170)
        Me.CheckBox10.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox10.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox10.TabIndex = 20
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox9.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox9.Location = New System.Drawing.Point(11, 155)
        Me.CheckBox9.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox9.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox9.TabIndex = 19
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox8.Location = New System.Drawing.Point(11, 140)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox8.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox8.TabIndex = 18
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox7.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox7.Location = New System.Drawing.Point(11, 125)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox7.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox7.TabIndex = 17
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox6.Location = New System.Drawing.Point(11, 110)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox6.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox6.TabIndex = 16
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox5.Location = New System.Drawing.Point(11, 95)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox5.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox4.Location = New System.Drawing.Point(11, 80)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox4.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox4.TabIndex = 14
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox3.Location = New System.Drawing.Point(11, 65)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox3.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox3.TabIndex = 13
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(11, 50)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox2.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(11, 35)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.CheckBox1.MaximumSize = New System.Drawing.Size(10, 10)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(10, 10)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'LowDcAlarmSetpoint
        '
        Me.LowDcAlarmSetpoint.Enabled = False
        Me.LowDcAlarmSetpoint.Location = New System.Drawing.Point(347, 95)
        Me.LowDcAlarmSetpoint.Name = "LowDcAlarmSetpoint"
        Me.LowDcAlarmSetpoint.ReadOnly = True
        Me.LowDcAlarmSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.LowDcAlarmSetpoint.TabIndex = 125
        '
        'LowDcAlarmSetpointPerCell
        '
        Me.LowDcAlarmSetpointPerCell.DecimalPlaces = 3
        Me.LowDcAlarmSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.LowDcAlarmSetpointPerCell.Location = New System.Drawing.Point(399, 95)
        Me.LowDcAlarmSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.LowDcAlarmSetpointPerCell.Minimum = New Decimal(New Integer() {1000, 0, 0, 196608})
        Me.LowDcAlarmSetpointPerCell.Name = "LowDcAlarmSetpointPerCell"
        Me.LowDcAlarmSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.LowDcAlarmSetpointPerCell.TabIndex = 124
        Me.LowDcAlarmSetpointPerCell.Value = New Decimal(New Integer() {185, 0, 0, 131072})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(344, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(164, 13)
        Me.Label16.TabIndex = 123
        Me.Label16.Text = "Low DC Alarm Setting (Volts/Cell)"
        '
        'HighDcAlarmSetpoint
        '
        Me.HighDcAlarmSetpoint.Enabled = False
        Me.HighDcAlarmSetpoint.Location = New System.Drawing.Point(347, 175)
        Me.HighDcAlarmSetpoint.Name = "HighDcAlarmSetpoint"
        Me.HighDcAlarmSetpoint.ReadOnly = True
        Me.HighDcAlarmSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.HighDcAlarmSetpoint.TabIndex = 128
        '
        'HighDcAlarmSetpointPerCell
        '
        Me.HighDcAlarmSetpointPerCell.DecimalPlaces = 3
        Me.HighDcAlarmSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.HighDcAlarmSetpointPerCell.Location = New System.Drawing.Point(399, 176)
        Me.HighDcAlarmSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.HighDcAlarmSetpointPerCell.Minimum = New Decimal(New Integer() {2000, 0, 0, 196608})
        Me.HighDcAlarmSetpointPerCell.Name = "HighDcAlarmSetpointPerCell"
        Me.HighDcAlarmSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.HighDcAlarmSetpointPerCell.TabIndex = 127
        Me.HighDcAlarmSetpointPerCell.Value = New Decimal(New Integer() {245, 0, 0, 131072})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(344, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 13)
        Me.Label12.TabIndex = 126
        Me.Label12.Text = "High DC Alarm Setting (Volts/Cell)"
        '
        'BatteryDischargeAlarmSetpoint
        '
        Me.BatteryDischargeAlarmSetpoint.Enabled = False
        Me.BatteryDischargeAlarmSetpoint.Location = New System.Drawing.Point(347, 135)
        Me.BatteryDischargeAlarmSetpoint.Name = "BatteryDischargeAlarmSetpoint"
        Me.BatteryDischargeAlarmSetpoint.ReadOnly = True
        Me.BatteryDischargeAlarmSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.BatteryDischargeAlarmSetpoint.TabIndex = 131
        '
        'BatteryDischargeAlarmSetpointPerCell
        '
        Me.BatteryDischargeAlarmSetpointPerCell.DecimalPlaces = 3
        Me.BatteryDischargeAlarmSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.BatteryDischargeAlarmSetpointPerCell.Location = New System.Drawing.Point(399, 134)
        Me.BatteryDischargeAlarmSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.BatteryDischargeAlarmSetpointPerCell.Minimum = New Decimal(New Integer() {1000, 0, 0, 196608})
        Me.BatteryDischargeAlarmSetpointPerCell.Name = "BatteryDischargeAlarmSetpointPerCell"
        Me.BatteryDischargeAlarmSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.BatteryDischargeAlarmSetpointPerCell.TabIndex = 130
        Me.BatteryDischargeAlarmSetpointPerCell.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(344, 119)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 13)
        Me.Label14.TabIndex = 129
        Me.Label14.Text = "Batt Dischg Alarm (Volts/Cell)"
        '
        'OvShutdownSetpoint
        '
        Me.OvShutdownSetpoint.Enabled = False
        Me.OvShutdownSetpoint.Location = New System.Drawing.Point(347, 215)
        Me.OvShutdownSetpoint.Name = "OvShutdownSetpoint"
        Me.OvShutdownSetpoint.ReadOnly = True
        Me.OvShutdownSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.OvShutdownSetpoint.TabIndex = 134
        '
        'OvShutdownSetpointPerCell
        '
        Me.OvShutdownSetpointPerCell.DecimalPlaces = 3
        Me.OvShutdownSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.OvShutdownSetpointPerCell.Location = New System.Drawing.Point(399, 215)
        Me.OvShutdownSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.OvShutdownSetpointPerCell.Minimum = New Decimal(New Integer() {1000, 0, 0, 196608})
        Me.OvShutdownSetpointPerCell.Name = "OvShutdownSetpointPerCell"
        Me.OvShutdownSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.OvShutdownSetpointPerCell.TabIndex = 133
        Me.OvShutdownSetpointPerCell.Value = New Decimal(New Integer() {2175, 0, 0, 196608})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(344, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Overvolt Shutdown (Volts/Cell)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(344, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Low Current Alarm (%)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(344, 245)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(154, 13)
        Me.Label19.TabIndex = 138
        Me.Label19.Text = "Ground Fault Sensitivity Setting"
        '
        'AlarmRelayDelay
        '
        Me.AlarmRelayDelay.Location = New System.Drawing.Point(347, 305)
        Me.AlarmRelayDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.AlarmRelayDelay.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.AlarmRelayDelay.Name = "AlarmRelayDelay"
        Me.AlarmRelayDelay.Size = New System.Drawing.Size(116, 20)
        Me.AlarmRelayDelay.TabIndex = 141
        Me.AlarmRelayDelay.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(344, 289)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 13)
        Me.Label20.TabIndex = 140
        Me.Label20.Text = "Alarm Relay Delay (Sec)"
        '
        'chkDualChargers
        '
        Me.chkDualChargers.AutoSize = True
        Me.chkDualChargers.Location = New System.Drawing.Point(120, 151)
        Me.chkDualChargers.Name = "chkDualChargers"
        Me.chkDualChargers.Size = New System.Drawing.Size(15, 14)
        Me.chkDualChargers.TabIndex = 142
        Me.chkDualChargers.UseVisualStyleBackColor = True
        '
        'GroundAlarmSensitivity
        '
        Me.GroundAlarmSensitivity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroundAlarmSensitivity.FormattingEnabled = True
        Me.GroundAlarmSensitivity.Items.AddRange(New Object() {"HIGH", "MED", "LOW", "OFF"})
        Me.GroundAlarmSensitivity.Location = New System.Drawing.Point(347, 262)
        Me.GroundAlarmSensitivity.Name = "GroundAlarmSensitivity"
        Me.GroundAlarmSensitivity.Size = New System.Drawing.Size(116, 21)
        Me.GroundAlarmSensitivity.TabIndex = 143
        '
        'EndDischargeAlarmSetpoint
        '
        Me.EndDischargeAlarmSetpoint.Enabled = False
        Me.EndDischargeAlarmSetpoint.Location = New System.Drawing.Point(347, 56)
        Me.EndDischargeAlarmSetpoint.Name = "EndDischargeAlarmSetpoint"
        Me.EndDischargeAlarmSetpoint.ReadOnly = True
        Me.EndDischargeAlarmSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.EndDischargeAlarmSetpoint.TabIndex = 146
        '
        'EndDischargeAlarmSetpointPerCell
        '
        Me.EndDischargeAlarmSetpointPerCell.DecimalPlaces = 3
        Me.EndDischargeAlarmSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.EndDischargeAlarmSetpointPerCell.Location = New System.Drawing.Point(399, 55)
        Me.EndDischargeAlarmSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.EndDischargeAlarmSetpointPerCell.Minimum = New Decimal(New Integer() {1000, 0, 0, 196608})
        Me.EndDischargeAlarmSetpointPerCell.Name = "EndDischargeAlarmSetpointPerCell"
        Me.EndDischargeAlarmSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.EndDischargeAlarmSetpointPerCell.TabIndex = 145
        Me.EndDischargeAlarmSetpointPerCell.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(344, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 13)
        Me.Label28.TabIndex = 144
        Me.Label28.Text = "End of Dischg Alarm (Volts/Cell)"
        '
        'CellCount
        '
        Me.CellCount.Location = New System.Drawing.Point(47, 199)
        Me.CellCount.Name = "CellCount"
        Me.CellCount.Size = New System.Drawing.Size(43, 20)
        Me.CellCount.TabIndex = 142
        '
        'CurRating1
        '
        Me.CurRating1.Location = New System.Drawing.Point(96, 199)
        Me.CurRating1.Name = "CurRating1"
        Me.CurRating1.Size = New System.Drawing.Size(43, 20)
        Me.CurRating1.TabIndex = 147
        '
        'CurRating2
        '
        Me.CurRating2.Location = New System.Drawing.Point(145, 199)
        Me.CurRating2.Name = "CurRating2"
        Me.CurRating2.Size = New System.Drawing.Size(43, 20)
        Me.CurRating2.TabIndex = 148
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(32, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(82, 13)
        Me.Label33.TabIndex = 145
        Me.Label33.Text = "= Local Charger"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(21, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 16)
        Me.Label34.TabIndex = 146
        Me.Label34.Text = "1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(21, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 16)
        Me.Label35.TabIndex = 147
        Me.Label35.Text = "2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(32, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(93, 13)
        Me.Label36.TabIndex = 148
        Me.Label36.Text = "= Remote Charger"
        '
        'ckEnableLowCurrentAlarm
        '
        Me.ckEnableLowCurrentAlarm.AutoSize = True
        Me.ckEnableLowCurrentAlarm.Location = New System.Drawing.Point(344, 338)
        Me.ckEnableLowCurrentAlarm.Name = "ckEnableLowCurrentAlarm"
        Me.ckEnableLowCurrentAlarm.Size = New System.Drawing.Size(148, 17)
        Me.ckEnableLowCurrentAlarm.TabIndex = 149
        Me.ckEnableLowCurrentAlarm.Text = "Enable Low Current Alarm"
        Me.ckEnableLowCurrentAlarm.UseVisualStyleBackColor = True
        Me.ckEnableLowCurrentAlarm.Visible = False
        '
        'LowCurrentAlarmSetpointPercentage
        '
        Me.LowCurrentAlarmSetpointPercentage.FormattingEnabled = True
        Me.LowCurrentAlarmSetpointPercentage.Items.AddRange(New Object() {"Disabled", "50", "49", "48", "47", "46", "45", "44", "43", "42", "41", "40", "39"})
        Me.LowCurrentAlarmSetpointPercentage.Location = New System.Drawing.Point(347, 396)
        Me.LowCurrentAlarmSetpointPercentage.Name = "LowCurrentAlarmSetpointPercentage"
        Me.LowCurrentAlarmSetpointPercentage.Size = New System.Drawing.Size(132, 82)
        Me.LowCurrentAlarmSetpointPercentage.TabIndex = 150
        '
        'fmAlarmStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(533, 490)
        Me.Controls.Add(Me.LowCurrentAlarmSetpointPercentage)
        Me.Controls.Add(Me.ckEnableLowCurrentAlarm)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.EndDischargeAlarmSetpoint)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.EndDischargeAlarmSetpointPerCell)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.GroundAlarmSensitivity)
        Me.Controls.Add(Me.AlarmRelayDelay)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.OvShutdownSetpoint)
        Me.Controls.Add(Me.OvShutdownSetpointPerCell)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BatteryDischargeAlarmSetpoint)
        Me.Controls.Add(Me.BatteryDischargeAlarmSetpointPerCell)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.HighDcAlarmSetpoint)
        Me.Controls.Add(Me.HighDcAlarmSetpointPerCell)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LowDcAlarmSetpoint)
        Me.Controls.Add(Me.LowDcAlarmSetpointPerCell)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.chkDualChargers)
        Me.Controls.Add(Me.CurRating2)
        Me.Controls.Add(Me.CurRating1)
        Me.Controls.Add(Me.CellCount)
        Me.Name = "fmAlarmStatus"
        Me.Text = "fmAlarmStatus"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.LowDcAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HighDcAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryDischargeAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OvShutdownSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmRelayDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDischargeAlarmSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LowDcAlarmSetpoint As BelnoRa.MyTextBox
    Friend WithEvents LowDcAlarmSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HighDcAlarmSetpoint As BelnoRa.MyTextBox
    Friend WithEvents HighDcAlarmSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BatteryDischargeAlarmSetpoint As BelnoRa.MyTextBox
    Friend WithEvents BatteryDischargeAlarmSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OvShutdownSetpoint As BelnoRa.MyTextBox
    Friend WithEvents OvShutdownSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LowCurrentAlarmSetpoint1 As BelnoRa.MyTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents AlarmRelayDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkDualChargers As System.Windows.Forms.CheckBox
    Friend WithEvents GroundAlarmSensitivity As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EndDischargeAlarmSetpoint As BelnoRa.MyTextBox
    Friend WithEvents EndDischargeAlarmSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LowCurrentAlarmSetpoint2 As BelnoRa.MyTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents CellCount As System.Windows.Forms.TextBox
    Friend WithEvents CurRating1 As System.Windows.Forms.TextBox
    Friend WithEvents CurRating2 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ckbCommFail2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbCommFail1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ckEnableLowCurrentAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents LowCurrentAlarmSetpointPercentage As System.Windows.Forms.ListBox
End Class
