''' <summary>
''' A settings form that restores its saved screen position on load and, on closing, saves that
''' position along with the checked state of the main form's clock menu item. The read and write
''' buttons call CG.SystemClock with False and True respectively. The overrides and the
''' Handles-wired handlers make the same calls.
''' </summary>
Public Class fmClock
    Inherits SettingsTemplate

    Private Sub fmClock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The location is saved only in the Normal state, so a minimized or maximized window's
        ' position is not restored next time.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmClockLocation = Me.Location
        My.Settings.fmClockOpon = mdGlobals.MAIN_FORM.ClockToolStripMenuItem.Checked
    End Sub


    Private Sub fmClock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.fmClockLocation
    End Sub

    Public Overrides Sub btnRead_Click(sender As Object, e As System.EventArgs)
        CG.SystemClock(False)
    End Sub

    Public Overrides Sub btnWrite_Click(sender As Object, e As System.EventArgs)
        CG.SystemClock(True)
    End Sub

    Public Overrides Sub BindControls()
        ' Binds the control's value property to the SC01RealTime column of dvSystemData.
        Me.RealTime.DataBindings.Add("value", dvSystemData, "SC01RealTime")
    End Sub


    Private Sub btnRead_Click_1(sender As System.Object, e As System.EventArgs) Handles btnRead.Click
        CG.SystemClock(False)
    End Sub

    Private Sub BtnWrite_Click_1(sender As System.Object, e As System.EventArgs) Handles BtnWrite.Click
        CG.SystemClock(True)
    End Sub

    Private Sub btnWriteSystemTime_Click(sender As System.Object, e As System.EventArgs) Handles btnWriteSystemTime.Click
        CG.WriteSystemTime()
    End Sub
End Class
