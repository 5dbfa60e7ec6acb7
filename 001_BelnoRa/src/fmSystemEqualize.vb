''' <summary>
''' A form for editing system equalize settings. Its spin boxes and check boxes are bound to
''' dvSystemData, and it shows the cell count and both chargers' rated currents as text. A change to
''' any of those three texts reruns RefreshSpins so the spins recompute. Read pulls system settings
''' and control data through CG and then refreshes the spins, while Write pushes both back. On load
''' the form restores its saved position and syncs the interval spin with the periodic-equalize
''' check box.
''' </summary>
Public Class fmSystemEqualize
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        tbCellCount = Me.CellCount
        ' The base Load ran this before tbCellCount was set, which left the totals at 0.
        RefreshSpins()
        Me.Location = My.Settings.fmSystemEqualizeLocation
        ' Calling the handler directly sets the interval spin's Enabled state on load. The handler
        ' ignores its arguments, so passing Nothing works.
        chkEnPerEq_CheckedChanged(Nothing, Nothing)
    End Sub

    Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The position is saved only in the Normal state, so a minimized or maximized window does
        ' not overwrite the stored location.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmSystemEqualizeLocation = Me.Location
        My.Settings.fmSystemEqualizeOpen = MAIN_FORM.SystemEqualizeToolStripMenuItem.Checked
    End Sub

    Public Overrides Sub SetMinMax()
        EqualizeSetpoint2PerCell.Minimum = CG.MinMax.vEqualizeSetmin
        EqualizeSetpoint2PerCell.Maximum = CG.MinMax.vEqualizeSetmax
        EqualizeAcOnDelay.Minimum = CG.MinMax.TimeEqDelaymin
        EqualizeAcOnDelay.Maximum = CG.MinMax.TimeEqDelaymax
        EqualizeTimeLimit.Minimum = CG.MinMax.TimeEqmin
        EqualizeTimeLimit.Maximum = CG.MinMax.TimeEqmax
        EqualizeTimeInterval.Minimum = CG.MinMax.timeEqIntervalmin
        EqualizeTimeInterval.Maximum = CG.MinMax.timeEqIntervalmax
    End Sub

    Public Overrides Sub BindControls()
        Dim bind As System.Windows.Forms.Binding = New Binding("Value", dvSystemData, "ST02EqualizeSetpointPerCell")
        ' The Format and Parse handlers convert in both directions between the stored field and
        ' the spin's Value.
        AddHandler bind.Format, AddressOf Format10K
        AddHandler bind.Parse, AddressOf Parse10k
        Me.EqualizeSetpoint2PerCell.DataBindings.Add(bind)
        ' PerCell_ValueChanged is attached to the setpoint, time limit and interval spins, but not
        ' to the AC-on delay spin.
        AddHandler Me.EqualizeSetpoint2PerCell.ValueChanged, AddressOf Me.PerCell_ValueChanged
        Me.EqualizeAcOnDelay.DataBindings.Add("Value", dvSystemData, "ST03EqualizeAcOnDelay")
        Me.EqualizeTimeLimit.DataBindings.Add("Value", dvSystemData, "ST04EqualizeTimeLimit")
        AddHandler Me.EqualizeTimeLimit.ValueChanged, AddressOf Me.PerCell_ValueChanged
        Me.EqualizeTimeInterval.DataBindings.Add("Value", dvSystemData, "ST05EqualizeTimeInterval")
        AddHandler Me.EqualizeTimeInterval.ValueChanged, AddressOf Me.PerCell_ValueChanged
        Me.chkEnPerEq.DataBindings.Add("checked", dvSystemData, "SC1PeriodicEqualize")
        Me.chkEnableDemandEqual.DataBindings.Add("checked", dvSystemData, "SC10EnableDemandAutoEqualize")

        Me.CellCount.DataBindings.Add("Text", dvSystemData, "ST23CellCount")
        ' The cell count and both current ratings feed the spin totals, so any change to their
        ' text reruns RefreshSpins.
        AddHandler Me.CellCount.TextChanged, AddressOf Me.ConstChanged
        bind = New Binding("Text", dvCharger1, "CVRatedOutCurrent")
        Me.CurRating1.DataBindings.Add(bind)
        AddHandler Me.CurRating1.TextChanged, AddressOf Me.ConstChanged
        bind = New Binding("Text", dvCharger2, "CVRatedOutCurrent")
        Me.CurRating2.DataBindings.Add(bind)
        AddHandler Me.CurRating2.TextChanged, AddressOf Me.ConstChanged
        ' Refreshing after all bindings exist lets the spins reflect the bound values.
        RefreshSpins()
    End Sub

    Private Sub ConstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshSpins()
    End Sub

    Public Overrides Sub btnRead_Click(sender As System.Object, e As System.EventArgs)
        ' Read passes False to both CG calls, while Write passes True.
        CG.SystemSettings(False)
        CG.SystemControl(False)
        RefreshSpins()
    End Sub

    Public Overrides Sub RefreshSpins()
        RefreshSpin(Me.EqualizeSetpoint2PerCell)
        RefreshSpin(Me.EqualizeTimeLimit)
        RefreshSpin(Me.EqualizeTimeInterval)
    End Sub


    Public Overrides Sub btnWrite_Click(sender As System.Object, e As System.EventArgs)
        CG.SystemSettings(True)
        CG.SystemControl(True)
    End Sub

    Private Sub Percentage_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The SpinLock guard stops re-entry when setting Value or the partner's text raises
        ' another change event.
        If SpinLock Then Exit Sub
        SpinLock = True
        Dim PartnerName As String
        Dim Suffix As String
        Dim ctrlSpin As NumericUpDown

        Suffix = "Percentage"
        ctrlSpin = CType(sender, NumericUpDown)

        If ctrlSpin.Value <= ctrlSpin.Maximum And ctrlSpin.Value >= ctrlSpin.Minimum Then
            ctrlSpin.ForeColor = Color.Green
        Else
            ' An out-of-range value is forced to Minimum and shown in red.
            ctrlSpin.Value = ctrlSpin.Minimum
            ctrlSpin.ForeColor = Color.Red
        End If

        ' The partner control's name is this spin's name minus the "Percentage" suffix, for
        ' example "FloatPercentage" becomes "Float".
        PartnerName = ctrlSpin.Name.Substring(0, ctrlSpin.Name.Length - Suffix.Length)
        ' The partner shows the charger 1 rating times the percentage, for example a rating of 50
        ' at 20 gives 10. If no control has the partner name, Find returns an empty array and
        ' indexing it throws.
        Me.Controls.Find(PartnerName, False)(0).Text = CurRating1.Text * CDbl(ctrlSpin.Value) / 100
        SpinLock = False
    End Sub

    Private Sub chkEnPerEq_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkEnPerEq.CheckedChanged
        ' The interval is editable only while periodic equalize is checked.
        If chkEnPerEq.Checked Then
            EqualizeTimeInterval.Enabled = True
        Else
            EqualizeTimeInterval.Enabled = False
        End If
    End Sub

    Private Sub EqualizeSetpoint2PerCell_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EqualizeSetpoint2PerCell.Validated

    End Sub
End Class
