<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmSystemEqualize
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
        Me.EqualizeTimeLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EqualizeSetpoint2 = New BelnoRa.MyTextBox()
        Me.EqualizeSetpoint2PerCell = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EqualizeTimeInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkEnPerEq = New System.Windows.Forms.CheckBox()
        Me.EqualizeAcOnDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkEnableDemandEqual = New System.Windows.Forms.CheckBox()
        Me.CurRating2 = New System.Windows.Forms.TextBox()
        Me.CurRating1 = New System.Windows.Forms.TextBox()
        Me.CellCount = New System.Windows.Forms.TextBox()
        CType(Me.EqualizeTimeLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EqualizeSetpoint2PerCell, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EqualizeTimeInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EqualizeAcOnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EqualizeTimeLimit
        '
        Me.EqualizeTimeLimit.Location = New System.Drawing.Point(12, 25)
        Me.EqualizeTimeLimit.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.EqualizeTimeLimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EqualizeTimeLimit.Name = "EqualizeTimeLimit"
        Me.EqualizeTimeLimit.Size = New System.Drawing.Size(116, 20)
        Me.EqualizeTimeLimit.TabIndex = 90
        Me.EqualizeTimeLimit.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 13)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Equalize Time Limit Adjust (Hrs)"
        '
        'EqualizeSetpoint2
        '
        Me.EqualizeSetpoint2.Enabled = False
        Me.EqualizeSetpoint2.Location = New System.Drawing.Point(12, 114)
        Me.EqualizeSetpoint2.Name = "EqualizeSetpoint2"
        Me.EqualizeSetpoint2.ReadOnly = True
        Me.EqualizeSetpoint2.Size = New System.Drawing.Size(46, 20)
        Me.EqualizeSetpoint2.TabIndex = 121
        '
        'EqualizeSetpoint2PerCell
        '
        Me.EqualizeSetpoint2PerCell.DecimalPlaces = 3
        Me.EqualizeSetpoint2PerCell.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.EqualizeSetpoint2PerCell.Location = New System.Drawing.Point(64, 114)
        Me.EqualizeSetpoint2PerCell.Maximum = New Decimal(New Integer() {2450, 0, 0, 196608})
        Me.EqualizeSetpoint2PerCell.Minimum = New Decimal(New Integer() {2200, 0, 0, 196608})
        Me.EqualizeSetpoint2PerCell.Name = "EqualizeSetpoint2PerCell"
        Me.EqualizeSetpoint2PerCell.Size = New System.Drawing.Size(64, 20)
        Me.EqualizeSetpoint2PerCell.TabIndex = 120
        Me.EqualizeSetpoint2PerCell.Value = New Decimal(New Integer() {2350, 0, 0, 196608})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Equalize Setting (Volts/Cell)"
        '
        'EqualizeTimeInterval
        '
        Me.EqualizeTimeInterval.Location = New System.Drawing.Point(11, 80)
        Me.EqualizeTimeInterval.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.EqualizeTimeInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.EqualizeTimeInterval.Name = "EqualizeTimeInterval"
        Me.EqualizeTimeInterval.Size = New System.Drawing.Size(116, 20)
        Me.EqualizeTimeInterval.TabIndex = 123
        Me.EqualizeTimeInterval.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 13)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "Equalize Time Interval (Days)"
        '
        'chkEnPerEq
        '
        Me.chkEnPerEq.AutoSize = True
        Me.chkEnPerEq.Location = New System.Drawing.Point(11, 19)
        Me.chkEnPerEq.Name = "chkEnPerEq"
        Me.chkEnPerEq.Size = New System.Drawing.Size(193, 17)
        Me.chkEnPerEq.TabIndex = 124
        Me.chkEnPerEq.Text = "Enable Periodic Automatic Equalize"
        Me.chkEnPerEq.UseVisualStyleBackColor = True
        '
        'EqualizeAcOnDelay
        '
        Me.EqualizeAcOnDelay.Location = New System.Drawing.Point(12, 69)
        Me.EqualizeAcOnDelay.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EqualizeAcOnDelay.Name = "EqualizeAcOnDelay"
        Me.EqualizeAcOnDelay.Size = New System.Drawing.Size(116, 20)
        Me.EqualizeAcOnDelay.TabIndex = 126
        Me.EqualizeAcOnDelay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "Delay after AC On To Equalize (Min.)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkEnableDemandEqual)
        Me.GroupBox1.Controls.Add(Me.EqualizeTimeInterval)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.chkEnPerEq)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 112)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Equalize"
        '
        'chkEnableDemandEqual
        '
        Me.chkEnableDemandEqual.AutoSize = True
        Me.chkEnableDemandEqual.Location = New System.Drawing.Point(11, 42)
        Me.chkEnableDemandEqual.Name = "chkEnableDemandEqual"
        Me.chkEnableDemandEqual.Size = New System.Drawing.Size(228, 17)
        Me.chkEnableDemandEqual.TabIndex = 125
        Me.chkEnableDemandEqual.Text = "Enable Demand-Based Automatic Equalize"
        Me.chkEnableDemandEqual.UseVisualStyleBackColor = True
        '
        'CurRating2
        '
        Me.CurRating2.Location = New System.Drawing.Point(162, 204)
        Me.CurRating2.Name = "CurRating2"
        Me.CurRating2.Size = New System.Drawing.Size(43, 20)
        Me.CurRating2.TabIndex = 151
        '
        'CurRating1
        '
        Me.CurRating1.Location = New System.Drawing.Point(113, 204)
        Me.CurRating1.Name = "CurRating1"
        Me.CurRating1.Size = New System.Drawing.Size(43, 20)
        Me.CurRating1.TabIndex = 150
        '
        'CellCount
        '
        Me.CellCount.Location = New System.Drawing.Point(64, 204)
        Me.CellCount.Name = "CellCount"
        Me.CellCount.Size = New System.Drawing.Size(43, 20)
        Me.CellCount.TabIndex = 149
        '
        'fmSystemEqualize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(303, 282)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EqualizeAcOnDelay)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EqualizeSetpoint2)
        Me.Controls.Add(Me.EqualizeSetpoint2PerCell)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EqualizeTimeLimit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CurRating2)
        Me.Controls.Add(Me.CurRating1)
        Me.Controls.Add(Me.CellCount)
        Me.Name = "fmSystemEqualize"
        Me.Text = "fmSystemEqualize"
        CType(Me.EqualizeTimeLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EqualizeSetpoint2PerCell, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EqualizeTimeInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EqualizeAcOnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EqualizeTimeLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EqualizeSetpoint2 As MyTextBox
    Friend WithEvents EqualizeSetpoint2PerCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EqualizeTimeInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkEnPerEq As System.Windows.Forms.CheckBox
    Friend WithEvents EqualizeAcOnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkEnableDemandEqual As System.Windows.Forms.CheckBox
    Friend WithEvents CurRating2 As System.Windows.Forms.TextBox
    Friend WithEvents CurRating1 As System.Windows.Forms.TextBox
    Friend WithEvents CellCount As System.Windows.Forms.TextBox
End Class
