<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmOperatingMode
    Inherits BelnoRa.SettingsTemplate

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnAuto = New System.Windows.Forms.Button()
        Me.btnFloat = New System.Windows.Forms.Button()
        Me.btnEqualize = New System.Windows.Forms.Button()
        Me.btnBattery = New System.Windows.Forms.Button()
        Me.chkBattCheck = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtEqlTimeElapsed = New System.Windows.Forms.TextBox()
        Me.txtEqlTimeRemain = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbFloatStatus = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbAutoStatus = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbEqualizeStatus = New System.Windows.Forms.RadioButton()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.btnAuto)
        Me.GroupBox11.Controls.Add(Me.btnFloat)
        Me.GroupBox11.Controls.Add(Me.btnEqualize)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(98, 89)
        Me.GroupBox11.TabIndex = 19
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Charge Mode"
        '
        'btnAuto
        '
        Me.btnAuto.Enabled = False
        Me.btnAuto.Location = New System.Drawing.Point(6, 39)
        Me.btnAuto.Name = "btnAuto"
        Me.btnAuto.Size = New System.Drawing.Size(75, 23)
        Me.btnAuto.TabIndex = 28
        Me.btnAuto.Text = "Auto"
        Me.btnAuto.UseVisualStyleBackColor = True
        '
        'btnFloat
        '
        Me.btnFloat.Location = New System.Drawing.Point(6, 63)
        Me.btnFloat.Name = "btnFloat"
        Me.btnFloat.Size = New System.Drawing.Size(75, 23)
        Me.btnFloat.TabIndex = 27
        Me.btnFloat.Text = "Float"
        Me.btnFloat.UseVisualStyleBackColor = True
        '
        'btnEqualize
        '
        Me.btnEqualize.Location = New System.Drawing.Point(6, 15)
        Me.btnEqualize.Name = "btnEqualize"
        Me.btnEqualize.Size = New System.Drawing.Size(75, 23)
        Me.btnEqualize.TabIndex = 26
        Me.btnEqualize.Text = "Equalize"
        Me.btnEqualize.UseVisualStyleBackColor = True
        '
        'btnBattery
        '
        Me.btnBattery.Location = New System.Drawing.Point(12, 12)
        Me.btnBattery.Name = "btnBattery"
        Me.btnBattery.Size = New System.Drawing.Size(203, 27)
        Me.btnBattery.TabIndex = 2
        Me.btnBattery.Text = "Start Battery Check"
        Me.btnBattery.UseVisualStyleBackColor = True
        '
        'chkBattCheck
        '
        Me.chkBattCheck.AutoSize = True
        Me.chkBattCheck.Location = New System.Drawing.Point(33, 12)
        Me.chkBattCheck.Name = "chkBattCheck"
        Me.chkBattCheck.Size = New System.Drawing.Size(15, 14)
        Me.chkBattCheck.TabIndex = 19
        Me.chkBattCheck.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Equalize Time Remaining (H:M)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Equalize Time Elapsed (H:M)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtEqlTimeElapsed)
        Me.GroupBox1.Controls.Add(Me.txtEqlTimeRemain)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 140)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 104)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Equalize Time"
        '
        'txtEqlTimeElapsed
        '
        Me.txtEqlTimeElapsed.Location = New System.Drawing.Point(10, 74)
        Me.txtEqlTimeElapsed.Name = "txtEqlTimeElapsed"
        Me.txtEqlTimeElapsed.ReadOnly = True
        Me.txtEqlTimeElapsed.Size = New System.Drawing.Size(116, 20)
        Me.txtEqlTimeElapsed.TabIndex = 26
        '
        'txtEqlTimeRemain
        '
        Me.txtEqlTimeRemain.Location = New System.Drawing.Point(10, 35)
        Me.txtEqlTimeRemain.Name = "txtEqlTimeRemain"
        Me.txtEqlTimeRemain.ReadOnly = True
        Me.txtEqlTimeRemain.Size = New System.Drawing.Size(116, 20)
        Me.txtEqlTimeRemain.TabIndex = 25
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Location = New System.Drawing.Point(116, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(99, 89)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status Mode"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbFloatStatus)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(6, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(86, 20)
        Me.Panel2.TabIndex = 4
        '
        'rbFloatStatus
        '
        Me.rbFloatStatus.AutoSize = True
        Me.rbFloatStatus.BackColor = System.Drawing.SystemColors.Control
        Me.rbFloatStatus.Enabled = False
        Me.rbFloatStatus.Location = New System.Drawing.Point(8, 2)
        Me.rbFloatStatus.Name = "rbFloatStatus"
        Me.rbFloatStatus.Size = New System.Drawing.Size(48, 17)
        Me.rbFloatStatus.TabIndex = 3
        Me.rbFloatStatus.Tag = "1"
        Me.rbFloatStatus.Text = "Float"
        Me.rbFloatStatus.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbAutoStatus)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(6, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(86, 20)
        Me.Panel3.TabIndex = 4
        '
        'rbAutoStatus
        '
        Me.rbAutoStatus.AutoSize = True
        Me.rbAutoStatus.Enabled = False
        Me.rbAutoStatus.Location = New System.Drawing.Point(8, 2)
        Me.rbAutoStatus.Name = "rbAutoStatus"
        Me.rbAutoStatus.Size = New System.Drawing.Size(47, 17)
        Me.rbAutoStatus.TabIndex = 2
        Me.rbAutoStatus.Tag = "1"
        Me.rbAutoStatus.Text = "Auto"
        Me.rbAutoStatus.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbEqualizeStatus)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(6, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(86, 20)
        Me.Panel1.TabIndex = 3
        '
        'rbEqualizeStatus
        '
        Me.rbEqualizeStatus.AutoSize = True
        Me.rbEqualizeStatus.Enabled = False
        Me.rbEqualizeStatus.Location = New System.Drawing.Point(8, 2)
        Me.rbEqualizeStatus.Name = "rbEqualizeStatus"
        Me.rbEqualizeStatus.Size = New System.Drawing.Size(65, 17)
        Me.rbEqualizeStatus.TabIndex = 1
        Me.rbEqualizeStatus.Tag = "1"
        Me.rbEqualizeStatus.Text = "Equalize"
        Me.rbEqualizeStatus.UseVisualStyleBackColor = True
        '
        'fmOperatingMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(229, 255)
        Me.Controls.Add(Me.btnBattery)
        Me.Controls.Add(Me.chkBattCheck)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox11)
        Me.Name = "fmOperatingMode"
        Me.Text = "fmOperatingMode"
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBattCheck As System.Windows.Forms.CheckBox
    Friend WithEvents btnBattery As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEqlTimeElapsed As System.Windows.Forms.TextBox
    Friend WithEvents txtEqlTimeRemain As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbFloatStatus As System.Windows.Forms.RadioButton
    Friend WithEvents rbAutoStatus As System.Windows.Forms.RadioButton
    Friend WithEvents rbEqualizeStatus As System.Windows.Forms.RadioButton
    Friend WithEvents btnEqualize As System.Windows.Forms.Button
    Friend WithEvents btnFloat As System.Windows.Forms.Button
    Friend WithEvents btnAuto As System.Windows.Forms.Button
End Class
