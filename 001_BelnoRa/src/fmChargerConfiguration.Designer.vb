<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmChargerConfiguration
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
        Me.ChargerCellChem = New BelnoRa.MyListBox()
        Me.ChargerCellCount = New BelnoRa.MyTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.ChargerBuildDate2 = New BelnoRa.MyTextBox()
        Me.ChargerSerialNumber2 = New BelnoRa.MyTextBox()
        Me.ChargerModelNumber2 = New BelnoRa.MyTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ChargerBuildDate = New BelnoRa.MyTextBox()
        Me.ChargerSerialNumber = New BelnoRa.MyTextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.ChargerModelNumber = New BelnoRa.MyTextBox()
        Me.chkDualChargers = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ChargerCellChem
        '
        Me.ChargerCellChem.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerCellChem.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ChargerCellChem.Enabled = False
        Me.ChargerCellChem.ItemHeight = 13
        Me.ChargerCellChem.Items.AddRange(New Object() {"NiCd", "VRLA", "Flooded Lead Acid"})
        Me.ChargerCellChem.Location = New System.Drawing.Point(147, 144)
        Me.ChargerCellChem.Name = "ChargerCellChem"
        Me.ChargerCellChem.Size = New System.Drawing.Size(134, 17)
        Me.ChargerCellChem.TabIndex = 144
        '
        'ChargerCellCount
        '
        Me.ChargerCellCount.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerCellCount.Enabled = False
        Me.ChargerCellCount.Location = New System.Drawing.Point(12, 143)
        Me.ChargerCellCount.Name = "ChargerCellCount"
        Me.ChargerCellCount.ReadOnly = True
        Me.ChargerCellCount.Size = New System.Drawing.Size(114, 20)
        Me.ChargerCellCount.TabIndex = 143
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Location = New System.Drawing.Point(144, 127)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(72, 13)
        Me.Label80.TabIndex = 142
        Me.Label80.Text = "Cell Chemistry"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.Control
        Me.Label86.Location = New System.Drawing.Point(9, 127)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 13)
        Me.Label86.TabIndex = 141
        Me.Label86.Text = "Cell Count"
        '
        'ChargerBuildDate2
        '
        Me.ChargerBuildDate2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerBuildDate2.Enabled = False
        Me.ChargerBuildDate2.Location = New System.Drawing.Point(147, 101)
        Me.ChargerBuildDate2.Name = "ChargerBuildDate2"
        Me.ChargerBuildDate2.ReadOnly = True
        Me.ChargerBuildDate2.Size = New System.Drawing.Size(114, 20)
        Me.ChargerBuildDate2.TabIndex = 155
        '
        'ChargerSerialNumber2
        '
        Me.ChargerSerialNumber2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerSerialNumber2.Enabled = False
        Me.ChargerSerialNumber2.Location = New System.Drawing.Point(147, 75)
        Me.ChargerSerialNumber2.Name = "ChargerSerialNumber2"
        Me.ChargerSerialNumber2.ReadOnly = True
        Me.ChargerSerialNumber2.Size = New System.Drawing.Size(114, 20)
        Me.ChargerSerialNumber2.TabIndex = 154
        '
        'ChargerModelNumber2
        '
        Me.ChargerModelNumber2.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerModelNumber2.Enabled = False
        Me.ChargerModelNumber2.Location = New System.Drawing.Point(147, 49)
        Me.ChargerModelNumber2.Name = "ChargerModelNumber2"
        Me.ChargerModelNumber2.ReadOnly = True
        Me.ChargerModelNumber2.Size = New System.Drawing.Size(114, 20)
        Me.ChargerModelNumber2.TabIndex = 153
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(276, 104)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(56, 13)
        Me.Label72.TabIndex = 152
        Me.Label72.Text = "Build Date"
        '
        'ChargerBuildDate
        '
        Me.ChargerBuildDate.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerBuildDate.Enabled = False
        Me.ChargerBuildDate.Location = New System.Drawing.Point(12, 101)
        Me.ChargerBuildDate.Name = "ChargerBuildDate"
        Me.ChargerBuildDate.ReadOnly = True
        Me.ChargerBuildDate.Size = New System.Drawing.Size(114, 20)
        Me.ChargerBuildDate.TabIndex = 151
        '
        'ChargerSerialNumber
        '
        Me.ChargerSerialNumber.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerSerialNumber.Enabled = False
        Me.ChargerSerialNumber.Location = New System.Drawing.Point(12, 75)
        Me.ChargerSerialNumber.Name = "ChargerSerialNumber"
        Me.ChargerSerialNumber.ReadOnly = True
        Me.ChargerSerialNumber.Size = New System.Drawing.Size(114, 20)
        Me.ChargerSerialNumber.TabIndex = 150
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(276, 78)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(73, 13)
        Me.Label78.TabIndex = 149
        Me.Label78.Text = "Serial Number"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(276, 52)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(76, 13)
        Me.Label79.TabIndex = 148
        Me.Label79.Text = "Model Number"
        '
        'ChargerModelNumber
        '
        Me.ChargerModelNumber.BackColor = System.Drawing.SystemColors.Control
        Me.ChargerModelNumber.Enabled = False
        Me.ChargerModelNumber.Location = New System.Drawing.Point(12, 49)
        Me.ChargerModelNumber.Name = "ChargerModelNumber"
        Me.ChargerModelNumber.ReadOnly = True
        Me.ChargerModelNumber.Size = New System.Drawing.Size(114, 20)
        Me.ChargerModelNumber.TabIndex = 147
        '
        'chkDualChargers
        '
        Me.chkDualChargers.AutoSize = True
        Me.chkDualChargers.BackColor = System.Drawing.SystemColors.Control
        Me.chkDualChargers.Location = New System.Drawing.Point(41, 52)
        Me.chkDualChargers.Name = "chkDualChargers"
        Me.chkDualChargers.Size = New System.Drawing.Size(15, 14)
        Me.chkDualChargers.TabIndex = 156
        Me.chkDualChargers.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(144, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 160
        Me.Label3.Text = "Remote"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(144, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 16)
        Me.Label4.TabIndex = 159
        Me.Label4.Text = "Charger"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "Local"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "Charger"
        '
        'fmChargerConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(380, 177)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChargerBuildDate2)
        Me.Controls.Add(Me.ChargerSerialNumber2)
        Me.Controls.Add(Me.ChargerModelNumber2)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.ChargerBuildDate)
        Me.Controls.Add(Me.ChargerSerialNumber)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.ChargerModelNumber)
        Me.Controls.Add(Me.ChargerCellChem)
        Me.Controls.Add(Me.ChargerCellCount)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.chkDualChargers)
        Me.Name = "fmChargerConfiguration"
        Me.Text = "fmChargerConfig"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChargerCellChem As BelnoRa.MyListBox
    Friend WithEvents ChargerCellCount As BelnoRa.MyTextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents ChargerBuildDate2 As BelnoRa.MyTextBox
    Friend WithEvents ChargerSerialNumber2 As BelnoRa.MyTextBox
    Friend WithEvents ChargerModelNumber2 As BelnoRa.MyTextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents ChargerBuildDate As BelnoRa.MyTextBox
    Friend WithEvents ChargerSerialNumber As BelnoRa.MyTextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents ChargerModelNumber As BelnoRa.MyTextBox
    Friend WithEvents chkDualChargers As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
