<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmClock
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
        Me.RealTime = New System.Windows.Forms.DateTimePicker()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.BtnWrite = New System.Windows.Forms.Button()
        Me.btnWriteSystemTime = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RealTime
        '
        Me.RealTime.CustomFormat = "MMMM dd,  yyyy       hh : mm : ss   tt"
        Me.RealTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.RealTime.Location = New System.Drawing.Point(6, 38)
        Me.RealTime.Name = "RealTime"
        Me.RealTime.Size = New System.Drawing.Size(245, 20)
        Me.RealTime.TabIndex = 1
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(284, 19)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(160, 23)
        Me.btnRead.TabIndex = 2
        Me.btnRead.Text = "Read CommsGenius Time"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'BtnWrite
        '
        Me.BtnWrite.Location = New System.Drawing.Point(284, 51)
        Me.BtnWrite.Name = "BtnWrite"
        Me.BtnWrite.Size = New System.Drawing.Size(160, 23)
        Me.BtnWrite.TabIndex = 3
        Me.BtnWrite.Text = "Save Time to CommsGenius"
        Me.BtnWrite.UseVisualStyleBackColor = True
        '
        'btnWriteSystemTime
        '
        Me.btnWriteSystemTime.Location = New System.Drawing.Point(111, 17)
        Me.btnWriteSystemTime.Name = "btnWriteSystemTime"
        Me.btnWriteSystemTime.Size = New System.Drawing.Size(233, 23)
        Me.btnWriteSystemTime.TabIndex = 4
        Me.btnWriteSystemTime.Text = "Save PC System Time to CommsGenius"
        Me.btnWriteSystemTime.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnWriteSystemTime)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 49)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RealTime)
        Me.GroupBox2.Controls.Add(Me.btnRead)
        Me.GroupBox2.Controls.Add(Me.BtnWrite)
        Me.GroupBox2.Location = New System.Drawing.Point(2, -4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(458, 92)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'fmClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(464, 147)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fmClock"
        Me.Text = "fmClock"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RealTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents BtnWrite As System.Windows.Forms.Button
    Friend WithEvents btnWriteSystemTime As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
