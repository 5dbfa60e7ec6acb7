<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmBatteryCheck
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
        Me.chkEnPerBattChk = New System.Windows.Forms.CheckBox()
        Me.BatteryCheckInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BatteryCheckDuration = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DcBusMinimumSetpoint = New BelnoRa.MyTextBox()
        Me.DcBusMinimumSetpointPerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkEnPerRedChk = New System.Windows.Forms.CheckBox()
        Me.CurRating2 = New System.Windows.Forms.TextBox()
        Me.CurRating1 = New System.Windows.Forms.TextBox()
        Me.CellCount = New System.Windows.Forms.TextBox()
        CType(Me.BatteryCheckInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryCheckDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DcBusMinimumSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkEnPerBattChk
        '
        Me.chkEnPerBattChk.AutoSize = True
        Me.chkEnPerBattChk.Location = New System.Drawing.Point(9, 11)
        Me.chkEnPerBattChk.Name = "chkEnPerBattChk"
        Me.chkEnPerBattChk.Size = New System.Drawing.Size(184, 17)
        Me.chkEnPerBattChk.TabIndex = 6
        Me.chkEnPerBattChk.Text = "Enable Auto Periodic Batt. Check"
        Me.chkEnPerBattChk.UseVisualStyleBackColor = True
        '
        'BatteryCheckInterval
        '
        Me.BatteryCheckInterval.Location = New System.Drawing.Point(9, 71)
        Me.BatteryCheckInterval.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.BatteryCheckInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BatteryCheckInterval.Name = "BatteryCheckInterval"
        Me.BatteryCheckInterval.Size = New System.Drawing.Size(116, 20)
        Me.BatteryCheckInterval.TabIndex = 115
        Me.BatteryCheckInterval.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(140, 13)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "Battery Check Interval (Day)"
        '
        'BatteryCheckDuration
        '
        Me.BatteryCheckDuration.Location = New System.Drawing.Point(9, 114)
        Me.BatteryCheckDuration.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.BatteryCheckDuration.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BatteryCheckDuration.Name = "BatteryCheckDuration"
        Me.BatteryCheckDuration.Size = New System.Drawing.Size(116, 20)
        Me.BatteryCheckDuration.TabIndex = 117
        Me.BatteryCheckDuration.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 98)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(146, 13)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Battery Check Duration (Min.)"
        '
        'DcBusMinimumSetpoint
        '
        Me.DcBusMinimumSetpoint.Enabled = False
        Me.DcBusMinimumSetpoint.Location = New System.Drawing.Point(9, 157)
        Me.DcBusMinimumSetpoint.Name = "DcBusMinimumSetpoint"
        Me.DcBusMinimumSetpoint.ReadOnly = True
        Me.DcBusMinimumSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.DcBusMinimumSetpoint.TabIndex = 137
        '
        'DcBusMinimumSetpointPerCell
        '
        Me.DcBusMinimumSetpointPerCell.DecimalPlaces = 3
        Me.DcBusMinimumSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.DcBusMinimumSetpointPerCell.Location = New System.Drawing.Point(61, 157)
        Me.DcBusMinimumSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.DcBusMinimumSetpointPerCell.Minimum = New Decimal(New Integer() {1000, 0, 0, 196608})
        Me.DcBusMinimumSetpointPerCell.Name = "DcBusMinimumSetpointPerCell"
        Me.DcBusMinimumSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.DcBusMinimumSetpointPerCell.TabIndex = 136
        Me.DcBusMinimumSetpointPerCell.Value = New Decimal(New Integer() {2175, 0, 0, 196608})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 141)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(141, 13)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "DC Bus Minimum (Volts/Cell)"
        '
        'chkEnPerRedChk
        '
        Me.chkEnPerRedChk.AutoSize = True
        Me.chkEnPerRedChk.Location = New System.Drawing.Point(9, 30)
        Me.chkEnPerRedChk.Name = "chkEnPerRedChk"
        Me.chkEnPerRedChk.Size = New System.Drawing.Size(192, 17)
        Me.chkEnPerRedChk.TabIndex = 138
        Me.chkEnPerRedChk.Text = "Enable Periodic Redunancy Check"
        Me.chkEnPerRedChk.UseVisualStyleBackColor = True
        Me.chkEnPerRedChk.Visible = False
        '
        'CurRating2
        '
        Me.CurRating2.Location = New System.Drawing.Point(95, 71)
        Me.CurRating2.Name = "CurRating2"
        Me.CurRating2.Size = New System.Drawing.Size(21, 20)
        Me.CurRating2.TabIndex = 151
        '
        'CurRating1
        '
        Me.CurRating1.Location = New System.Drawing.Point(54, 71)
        Me.CurRating1.Name = "CurRating1"
        Me.CurRating1.Size = New System.Drawing.Size(21, 20)
        Me.CurRating1.TabIndex = 150
        '
        'CellCount
        '
        Me.CellCount.Location = New System.Drawing.Point(13, 71)
        Me.CellCount.Name = "CellCount"
        Me.CellCount.Size = New System.Drawing.Size(21, 20)
        Me.CellCount.TabIndex = 149
        Me.CellCount.Text = "0"
        '
        'fmBatteryCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(223, 197)
        Me.Controls.Add(Me.chkEnPerRedChk)
        Me.Controls.Add(Me.DcBusMinimumSetpoint)
        Me.Controls.Add(Me.DcBusMinimumSetpointPerCell)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BatteryCheckDuration)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.BatteryCheckInterval)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.chkEnPerBattChk)
        Me.Controls.Add(Me.CurRating2)
        Me.Controls.Add(Me.CurRating1)
        Me.Controls.Add(Me.CellCount)
        Me.Name = "fmBatteryCheck"
        Me.Text = "fmBatteryRedundancyCheck"
        CType(Me.BatteryCheckInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryCheckDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DcBusMinimumSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkEnPerBattChk As System.Windows.Forms.CheckBox
    Friend WithEvents BatteryCheckInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BatteryCheckDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DcBusMinimumSetpoint As BelnoRa.MyTextBox
    Friend WithEvents DcBusMinimumSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkEnPerRedChk As System.Windows.Forms.CheckBox
    Friend WithEvents CurRating2 As System.Windows.Forms.TextBox
    Friend WithEvents CurRating1 As System.Windows.Forms.TextBox
    Friend WithEvents CellCount As System.Windows.Forms.TextBox
End Class
