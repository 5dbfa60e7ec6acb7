''' <summary>
''' A help window that shows the quick-start text as RTF and binds its checkbox to the
''' ShowQuickStart setting. It clears the shared QuickStartForm reference when closing and restores
''' its saved location.
''' </summary>
Public Class fmQuickStart
    Private Sub fmQuickStart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        QuickStartForm = Nothing
        ' Saving only in the normal state keeps a minimized or maximized position from overwriting
        ' the stored location.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmQuickStartLocation = Me.Location
    End Sub

    Private Sub fmQuickStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.SELMEZA
        chkShowQuickStart.DataBindings.Add("Checked", My.Settings, "ShowQuickStart")

        RichTextBox1.Rtf = My.Resources.QuickStart

        ' A stored point of (10, 10) is treated as no saved location, so the form keeps its
        ' default position.
        If My.Settings.fmQuickStartLocation <> New System.Drawing.Point(10, 10) Then
            Me.Location = My.Settings.fmQuickStartLocation
        End If

    End Sub
End Class
