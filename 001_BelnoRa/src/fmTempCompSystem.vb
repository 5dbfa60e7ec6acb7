' Binds three controls to columns of the shared dvSystemData view, scaling the two numeric ones
' through the module's Format/Parse pairs, and keeps the coefficient spinner editable only while
' the check box is ticked. The window position and the menu item's checked state persist in
' application settings.
Imports WelvoTix

Public Class fmTempCompSystem

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saved only in the Normal state, since a minimized or maximized window reports a location
        ' unsuited to restoring it on the next load.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmTempCompSystemLocation = Me.Location
        My.Settings.fmTempCompSystemOpen = MAIN_FORM.TempCompSystemToolStripMenuItem.Checked
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = My.Settings.fmTempCompSystemLocation
        ' Run here too, so the spinner's enabled state is set before any CheckedChanged fires.
        EvalTempCompEnabled()

    End Sub
    Public Overrides Sub SetMinMax()
        VoltPerCellTempCoefficient.Minimum = CG.MinMax.TempCompmin
        VoltPerCellTempCoefficient.Maximum = CG.MinMax.TempCompmax

    End Sub
    Public Overrides Sub BindControls()
        Dim newBinding As Binding

        chkEnTempComp.DataBindings.Add("checked", dvSystemData, "SC6TempCompensation")

        ' A stored 215 shows as 21.5, and typing 21.5 stores 215.
        newBinding = New System.Windows.Forms.Binding("Text", dvSystemData, "SV5RemoteTemperatureSensor")
        AddHandler newBinding.Format, AddressOf Format10
        AddHandler newBinding.Parse, AddressOf Parse10
        RemoteTemperatureSensor.DataBindings.Add(newBinding)

        ' The negative divisor flips the sign both ways: a stored -250 shows as 2.5, and 2.5 is
        ' written back as -250.
        newBinding = New System.Windows.Forms.Binding("Value", dvSystemData, "ST06VoltPerCellTempCoefficient")
        AddHandler newBinding.Format, AddressOf FormatN100
        AddHandler newBinding.Parse, AddressOf ParseN100
        VoltPerCellTempCoefficient.DataBindings.Add(newBinding)

    End Sub
    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemControl(False)
        CG.SystemValue(False)
        CG.SystemSettings(False)
    End Sub
    Public Overrides Sub btnWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CG.SystemControl(True)
        CG.SystemSettings(True)
    End Sub
    Private Sub chkEnTempComp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnTempComp.CheckedChanged
        EvalTempCompEnabled()
    End Sub

    Private Sub EvalTempCompEnabled()
        If chkEnTempComp.Checked = True Then
            VoltPerCellTempCoefficient.Enabled = True
        Else : VoltPerCellTempCoefficient.Enabled = False
        End If


    End Sub

    Private Sub RemoteTemperatureSensor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteTemperatureSensor.TextChanged

    End Sub
End Class
