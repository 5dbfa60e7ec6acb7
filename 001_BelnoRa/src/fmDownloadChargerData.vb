' Keeps this window's position and open state across sessions: the location comes from settings on
' load and goes back to them on closing, while the read, write and binding overrides do nothing.
Imports BelnoRa.mdGlobals

Public Class fmDownloadChargerData

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saving only in the Normal state keeps minimized or maximized coordinates out of the
        ' stored location.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmDownloadChargerDataLocation = Me.Location
        My.Settings.fmDownloadChargerDataOpen = MAIN_FORM.DownloadChargerDataToolStripMenuItem.Checked
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = My.Settings.fmDownloadChargerDataLocation
    End Sub

    Public Overrides Sub BindControls()
    End Sub

    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Overrides Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
