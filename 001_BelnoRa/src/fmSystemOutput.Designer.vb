<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmSystemOutput
    Inherits SettingsTemplate

    'Description: Contains the definitions of the screen elements within the System Output Generic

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
        Me.FloatSetpoint = New BelnoRa.mdGlobals.MyTextBox
        Me.FloatSetpointPerCell = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.EqualizeSetpoint = New BelnoRa.mdGlobals.MyTextBox
        Me.EqualizeSetpointPerCell = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.CurrentLimitSetpoint1 = New BelnoRa.mdGlobals.MyTextBox
        Me.CurrentLimitSetpointPercentage = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CurrentLimitSetpoint2 = New BelnoRa.mdGlobals.MyTextBox
        Me.gbCurrentLimit = New System.Windows.Forms.GroupBox
        Me.chkDualChargers = New System.Windows.Forms.CheckBox
        Me.CurRating2 = New System.Windows.Forms.TextBox
        Me.CurRating1 = New System.Windows.Forms.TextBox
        Me.CellCount = New System.Windows.Forms.TextBox
        CType(Me.FloatSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EqualizeSetpointPerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLimitSetpointPercentage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCurrentLimit.SuspendLayout()
        Me.SuspendLayout()
        '
        'FloatSetpoint
        '
        Me.FloatSetpoint.Enabled = False
        Me.FloatSetpoint.Location = New System.Drawing.Point(20, 24)
        Me.FloatSetpoint.Name = "FloatSetpoint"
        Me.FloatSetpoint.ReadOnly = True
        Me.FloatSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.FloatSetpoint.TabIndex = 93
        '
        'FloatSetpointPerCell
        '
        Me.FloatSetpointPerCell.DecimalPlaces = 3
        Me.FloatSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.FloatSetpointPerCell.Location = New System.Drawing.Point(72, 25)
        Me.FloatSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.FloatSetpointPerCell.Minimum = New Decimal(New Integer() {2000, 0, 0, 196608})
        Me.FloatSetpointPerCell.Name = "FloatSetpointPerCell"
        Me.FloatSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.FloatSetpointPerCell.TabIndex = 92
        Me.FloatSetpointPerCell.Value = New Decimal(New Integer() {2345, 0, 0, 196608})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Float Setting (Volts/Cell)"
        '
        'EqualizeSetpoint
        '
        Me.EqualizeSetpoint.Enabled = False
        Me.EqualizeSetpoint.Location = New System.Drawing.Point(20, 70)
        Me.EqualizeSetpoint.Name = "EqualizeSetpoint"
        Me.EqualizeSetpoint.ReadOnly = True
        Me.EqualizeSetpoint.Size = New System.Drawing.Size(46, 20)
        Me.EqualizeSetpoint.TabIndex = 121
        '
        'EqualizeSetpointPerCell
        '
        Me.EqualizeSetpointPerCell.DecimalPlaces = 3
        Me.EqualizeSetpointPerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.EqualizeSetpointPerCell.Location = New System.Drawing.Point(72, 70)
        Me.EqualizeSetpointPerCell.Maximum = New Decimal(New Integer() {3000, 0, 0, 196608})
        Me.EqualizeSetpointPerCell.Minimum = New Decimal(New Integer() {2000, 0, 0, 196608})
        Me.EqualizeSetpointPerCell.Name = "EqualizeSetpointPerCell"
        Me.EqualizeSetpointPerCell.Size = New System.Drawing.Size(64, 20)
        Me.EqualizeSetpointPerCell.TabIndex = 120
        Me.EqualizeSetpointPerCell.Value = New Decimal(New Integer() {2350, 0, 0, 196608})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Equalize Setting (Volts/Cell)"
        '
        'CurrentLimitSetpoint1
        '
        Me.CurrentLimitSetpoint1.Enabled = False
        Me.CurrentLimitSetpoint1.Location = New System.Drawing.Point(34, 110)
        Me.CurrentLimitSetpoint1.Name = "CurrentLimitSetpoint1"
        Me.CurrentLimitSetpoint1.ReadOnly = True
        Me.CurrentLimitSetpoint1.Size = New System.Drawing.Size(46, 20)
        Me.CurrentLimitSetpoint1.TabIndex = 124
        '
        'CurrentLimitSetpointPercentage
        '
        Me.CurrentLimitSetpointPercentage.Location = New System.Drawing.Point(53, 42)
        Me.CurrentLimitSetpointPercentage.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.CurrentLimitSetpointPercentage.Name = "CurrentLimitSetpointPercentage"
        Me.CurrentLimitSetpointPercentage.Size = New System.Drawing.Size(64, 20)
        Me.CurrentLimitSetpointPercentage.TabIndex = 123
        Me.CurrentLimitSetpointPercentage.Value = New Decimal(New Integer() {105, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 13)
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "Current Limit Setting (%)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Charger Current Limits  (Amps)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(83, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "Remote"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 16)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "Local"
        '
        'CurrentLimitSetpoint2
        '
        Me.CurrentLimitSetpoint2.Enabled = False
        Me.CurrentLimitSetpoint2.Location = New System.Drawing.Point(86, 110)
        Me.CurrentLimitSetpoint2.Name = "CurrentLimitSetpoint2"
        Me.CurrentLimitSetpoint2.ReadOnly = True
        Me.CurrentLimitSetpoint2.Size = New System.Drawing.Size(46, 20)
        Me.CurrentLimitSetpoint2.TabIndex = 128
        '
        'gbCurrentLimit
        '
        Me.gbCurrentLimit.Controls.Add(Me.CurrentLimitSetpoint1)
        Me.gbCurrentLimit.Controls.Add(Me.CurrentLimitSetpointPercentage)
        Me.gbCurrentLimit.Controls.Add(Me.CurrentLimitSetpoint2)
        Me.gbCurrentLimit.Controls.Add(Me.Label10)
        Me.gbCurrentLimit.Controls.Add(Me.Label1)
        Me.gbCurrentLimit.Controls.Add(Me.Label3)
        Me.gbCurrentLimit.Controls.Add(Me.Label5)
        Me.gbCurrentLimit.Location = New System.Drawing.Point(12, 105)
        Me.gbCurrentLimit.Name = "gbCurrentLimit"
        Me.gbCurrentLimit.Size = New System.Drawing.Size(201, 144)
        Me.gbCurrentLimit.TabIndex = 129
        Me.gbCurrentLimit.TabStop = False
        Me.gbCurrentLimit.Text = "Current Limits"
        '
        'chkDualChargers
        '
        Me.chkDualChargers.AutoSize = True
        Me.chkDualChargers.Location = New System.Drawing.Point(50, 141)
        Me.chkDualChargers.Name = "chkDualChargers"
        Me.chkDualChargers.Size = New System.Drawing.Size(81, 17)
        Me.chkDualChargers.TabIndex = 130
        Me.chkDualChargers.Text = "CheckBox1"
        Me.chkDualChargers.UseVisualStyleBackColor = True
        '
        'CurRating2
        '
        Me.CurRating2.Location = New System.Drawing.Point(121, 115)
        Me.CurRating2.Name = "CurRating2"
        Me.CurRating2.Size = New System.Drawing.Size(10, 20)
        Me.CurRating2.TabIndex = 151
        '
        'CurRating1
        '
        Me.CurRating1.Location = New System.Drawing.Point(72, 115)
        Me.CurRating1.Name = "CurRating1"
        Me.CurRating1.Size = New System.Drawing.Size(10, 20)
        Me.CurRating1.TabIndex = 150
        '
        'CellCount
        '
        Me.CellCount.Location = New System.Drawing.Point(23, 115)
        Me.CellCount.Name = "CellCount"
        Me.CellCount.Size = New System.Drawing.Size(10, 20)
        Me.CellCount.TabIndex = 149
        '
        'fmSystemOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(225, 259)
        Me.Controls.Add(Me.gbCurrentLimit)
        Me.Controls.Add(Me.CurRating2)
        Me.Controls.Add(Me.CurRating1)
        Me.Controls.Add(Me.CellCount)
        Me.Controls.Add(Me.EqualizeSetpoint)
        Me.Controls.Add(Me.EqualizeSetpointPerCell)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FloatSetpoint)
        Me.Controls.Add(Me.FloatSetpointPerCell)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkDualChargers)
        Me.Name = "fmSystemOutput"
        Me.Text = "fmSystemOutput"
        CType(Me.FloatSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EqualizeSetpointPerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLimitSetpointPercentage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCurrentLimit.ResumeLayout(False)
        Me.gbCurrentLimit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FloatSetpoint As mdGlobals.MyTextBox
    Friend WithEvents FloatSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EqualizeSetpoint As mdGlobals.MyTextBox
    Friend WithEvents EqualizeSetpointPerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CurrentLimitSetpoint1 As BelnoRa.mdGlobals.MyTextBox
    Friend WithEvents CurrentLimitSetpointPercentage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CurrentLimitSetpoint2 As BelnoRa.mdGlobals.MyTextBox
    Friend WithEvents gbCurrentLimit As System.Windows.Forms.GroupBox
    Friend WithEvents chkDualChargers As System.Windows.Forms.CheckBox
    Friend WithEvents CurRating2 As System.Windows.Forms.TextBox
    Friend WithEvents CurRating1 As System.Windows.Forms.TextBox
    Friend WithEvents CellCount As System.Windows.Forms.TextBox

End Class
