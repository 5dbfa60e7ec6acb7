<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmQuickStart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.chkShowQuickStart = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RichTextBox1.Location = New System.Drawing.Point(-5, 0)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(10)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.ShowSelectionMargin = True
        Me.RichTextBox1.Size = New System.Drawing.Size(706, 475)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'chkShowQuickStart
        '
        Me.chkShowQuickStart.AutoSize = True
        Me.chkShowQuickStart.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.chkShowQuickStart.Location = New System.Drawing.Point(0, 481)
        Me.chkShowQuickStart.Margin = New System.Windows.Forms.Padding(0)
        Me.chkShowQuickStart.Name = "chkShowQuickStart"
        Me.chkShowQuickStart.Padding = New System.Windows.Forms.Padding(7, 0, 0, 3)
        Me.chkShowQuickStart.Size = New System.Drawing.Size(703, 20)
        Me.chkShowQuickStart.TabIndex = 1
        Me.chkShowQuickStart.Text = "Show Quick Start Guide Upon Start"
        Me.chkShowQuickStart.UseVisualStyleBackColor = True
        '
        'fmQuickStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(703, 501)
        Me.Controls.Add(Me.chkShowQuickStart)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "fmQuickStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Start Guide"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents chkShowQuickStart As System.Windows.Forms.CheckBox
End Class
