''' <summary>
''' A window for viewing and editing charger alarm setpoints and status flags, bound to data views
''' for system data and for each of two chargers. BindControls ties each control to a column, adds
''' Format/Parse converters for the per-cell voltages and the low-current list, and hooks cell-count
''' and current-rating edits to RefreshSpins so that derived values follow. RefreshSpins passes each
''' per-cell spin to RefreshSpin and recomputes the low-current amounts for both chargers, with the
''' shared SpinLock flag blocking re-entry. Read pulls charger data and system settings from CG and
''' then refreshes, while Write only sends system settings back. The dual-charger checkbox shows or
''' hides the second charger's fields.
''' </summary>
Public Class fmAlarmStatus
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The position is saved only in the Normal state, so a minimized or maximized window does
        ' not overwrite the stored location.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmAlarmStatusLocation = Me.Location
        ' Whether the window was open is taken from the main form's menu check, not from this
        ' form.
        My.Settings.fmAlarmStatusOpen = MAIN_FORM.AlarmStatusToolStripMenuItem.Checked
    End Sub
    Private Sub Form_Load (ByVal sender As Object, ByVal e As System.EventArgs)  Handles MyBase.Load
        tbCellCount = Me.CellCount
        ' The base Load ran this before tbCellCount was set, which left the totals at 0.
        RefreshSpins()
        Me.Location = My.Settings.fmAlarmStatusLocation
        ' This applies the dual-charger visibility once at startup, because the CheckedChanged
        ' handler only fires on later changes.
        Call UpdateDualChargers()
    End Sub
    Public Overrides Sub SetMinMax()
        ' Each spin gets its range from CG.MinMax before binding, so bound values outside these
        ' limits would be rejected by the spin.
        LowDcAlarmSetpointPerCell.Minimum = CG.MinMax.vAlarmLowDCmin
        LowDcAlarmSetpointPerCell.Maximum = CG.MinMax.vAlarmLowDCmax

        HighDcAlarmSetpointPerCell.Minimum = CG.MinMax.vAlarmHighDCmin
        HighDcAlarmSetpointPerCell.Maximum = CG.MinMax.vAlarmHighDCmax

        BatteryDischargeAlarmSetpointPerCell.Minimum = CG.MinMax.vAlarmBattDischargemin
        BatteryDischargeAlarmSetpointPerCell.Maximum = CG.MinMax.vAlarmBattDischargemax

        EndDischargeAlarmSetpointPerCell.Minimum = CG.MinMax.vAlarmEndDischargemin
        EndDischargeAlarmSetpointPerCell.Maximum = CG.MinMax.vAlarmEndDischargemax

        OvShutdownSetpointPerCell.Minimum = CG.MinMax.vAlarmOverVoltmin
        OvShutdownSetpointPerCell.Maximum = CG.MinMax.vAlarmOverVoltmax

        AlarmRelayDelay.Minimum = CG.MinMax.timeAlarmRelayDelaymin
        AlarmRelayDelay.Maximum = CG.MinMax.timeAlarmRelayDelaymax
    End Sub
    Public Overrides Sub BindControls()
        Dim I As Integer

        Me.LowCurrentAlarmSetpointPercentage.Items.Clear()
        ' The numeric entries run from the minimum up to one below the maximum, and "Disabled" is
        ' appended after them, so it always takes the last index.
        For I = CG.MinMax.aAlarmLowCurrentmin To CG.MinMax.aAlarmLowCurrentmax - 1
            Me.LowCurrentAlarmSetpointPercentage.Items.Add(CStr(I))
        Next
        Me.LowCurrentAlarmSetpointPercentage.Items.Add("Disabled")

        Me.chkDualChargers.DataBindings.Add("checked", dvSystemData, "SW1DualChargers")

        ' Each checkbox is found by name in GroupBox8. A name with no matching control yields
        ' Nothing, and adding the binding then fails.
        For I = 1 To 21
            Me.GroupBox8.Controls("CheckBox" & CStr(I)).DataBindings.Add("Checked", dvCharger1, "CS" & CStr(I))
        Next

        ' Boxes 40 to 60 map to the second charger's CS1 to CS21, so for example CheckBox45 binds
        ' CS6.
        For I = 40 To 60
            Me.GroupBox8.Controls("CheckBox" & CStr(I)).DataBindings.Add("Checked", dvCharger2, "CS" & CStr(I - 39))
        Next

        Me.ckbCommFail1.DataBindings.Add("Checked", dvSystemData, "SS6Charger1CommFail")
        Me.ckbCommFail2.DataBindings.Add("Checked", dvSystemData, "SS7Charger2CommFail")

        Dim bind As Binding
        bind = New Binding("Value", dvSystemData, "ST09HighDcAlarmPerCell")
        ' The five per-cell voltage spins share the same Format10K/Parse10k pair and the same
        ' PerCell_ValueChanged handler.
        AddHandler bind.Format, AddressOf mdGlobals.Format10K
        AddHandler bind.Parse, AddressOf mdGlobals.Parse10k
        Me.HighDcAlarmSetpointPerCell.DataBindings.Add(bind)
        AddHandler Me.HighDcAlarmSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        bind = New Binding("Value", dvSystemData, "ST10OvShutdownPerCell")
        AddHandler bind.Format, AddressOf mdGlobals.Format10K
        AddHandler bind.Parse, AddressOf mdGlobals.Parse10k
        Me.OvShutdownSetpointPerCell.DataBindings.Add(bind)
        AddHandler Me.OvShutdownSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        bind = New Binding("Value", dvSystemData, "ST11BatteryDischargeAlarmPerCell")
        AddHandler bind.Format, AddressOf mdGlobals.Format10K
        AddHandler bind.Parse, AddressOf mdGlobals.Parse10k
        Me.BatteryDischargeAlarmSetpointPerCell.DataBindings.Add(bind)
        AddHandler Me.BatteryDischargeAlarmSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        bind = New Binding("Value", dvSystemData, "ST13EndDischargeAlarmPerCell")
        AddHandler bind.Format, AddressOf mdGlobals.Format10K
        AddHandler bind.Parse, AddressOf mdGlobals.Parse10k
        Me.EndDischargeAlarmSetpointPerCell.DataBindings.Add(bind)
        AddHandler Me.EndDischargeAlarmSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        bind = New Binding("Value", dvSystemData, "ST12LowDcAlarmPerCell")
        AddHandler bind.Format, AddressOf mdGlobals.Format10K
        AddHandler bind.Parse, AddressOf mdGlobals.Parse10k
        Me.LowDcAlarmSetpointPerCell.DataBindings.Add(bind)
        AddHandler Me.LowDcAlarmSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        ' The combo's SelectedIndex is stored through Parse100Enable and Format100Enable rather
        ' than as the item text.
        bind = New Binding("SelectedIndex", dvSystemData, "ST08LowCurrentAlarmPercentage")
        AddHandler bind.Format, AddressOf Format100Enable
        AddHandler bind.Parse, AddressOf Parse100Enable
        Me.LowCurrentAlarmSetpointPercentage.DataBindings.Add(bind)
        AddHandler Me.LowCurrentAlarmSetpointPercentage.SelectedIndexChanged, AddressOf LowCurrentAlarmSetpointPercentage_SelectedIndexChanged

        bind = New Binding("SelectedIndex", dvSystemData, "ST14GroundAlarmSensitivity")
        AddHandler bind.Format, AddressOf mdGlobals.FormatGroundSelmeza
        AddHandler bind.Parse, AddressOf mdGlobals.ParseGroundSelmeza
        Me.GroundAlarmSensitivity.DataBindings.Add(bind)

        Me.AlarmRelayDelay.DataBindings.Add("Value", dvSystemData, "ST15AlarmRelayDelay")
        Me.CellCount.DataBindings.Add("Text", dvSystemData, "ST23CellCount")
        ' Editing the cell count or either current rating reruns RefreshSpins, so the per-cell and
        ' amp values shown stay current.
        AddHandler Me.CellCount.TextChanged, AddressOf ConstChanged
        bind = New Binding("Text", dvCharger1, "CVRatedOutCurrent")
        Me.CurRating1.DataBindings.Add(bind)
        AddHandler Me.CurRating1.TextChanged, AddressOf ConstChanged
        bind = New Binding("Text", dvCharger2, "CVRatedOutCurrent")
        Me.CurRating2.DataBindings.Add(bind)
        AddHandler Me.CurRating2.TextChanged, AddressOf ConstChanged
        Call Me.RefreshSpins()
    End Sub
    Public Sub Parse100Enable(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' Maps a list index to the stored value. Index 3 gives (3 + 2) * 100 = 500.
        e.Value = (e.Value + 2) * 100
    End Sub
    Public Sub Format100Enable(sender As Object, e As System.Windows.Forms.ConvertEventArgs)
        ' This is the inverse of Parse100Enable: a stored 500 gives (500 - 200) / 100 = 3,
        ' converted to the type the binding expects.
        e.Value = Convert.ChangeType((e.Value - 200) / 100, e.DesiredType)
    End Sub

    Public Overrides Sub btnRead_Click(sender As Object, e As System.EventArgs)
        ' Values are read only for charger 1, but status is read for both chargers before the
        ' system settings are fetched.
        CG.ReadChargerValues(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)
        CG.ReadChargerStatus(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)
        CG.ReadChargerStatus(WelvoTix.CommsGenius.ChargerIDEnum.Charger2)
        CG.SystemSettings(False)
        ' Refreshing after the read recomputes the derived fields from the newly loaded data.
        Call Me.RefreshSpins()
    End Sub

    Public Overrides Sub btnWrite_Click(sender As Object, e As System.EventArgs)
        ' Only system settings are sent here, and no refresh follows.
        CG.SystemSettings(True)
    End Sub
    Private Sub ConstChanged(sender As Object, e As EventArgs)
        Call Me.RefreshSpins()
    End Sub
    Public Overrides Sub RefreshSpins()

        Call RefreshSpin(Me.LowDcAlarmSetpointPerCell)
        Call RefreshSpin(Me.HighDcAlarmSetpointPerCell)
        Call RefreshSpin(Me.BatteryDischargeAlarmSetpointPerCell)
        Call RefreshSpin(Me.OvShutdownSetpointPerCell)
        Call RefreshSpin(Me.EndDischargeAlarmSetpointPerCell)
        ' The handler is called directly to recompute the amp values, because no index change
        ' event fires when only a rating or the cell count changed.
        LowCurrentAlarmSetpointPercentage_SelectedIndexChanged(Me.LowCurrentAlarmSetpointPercentage, Nothing)

        Exit Sub
    End Sub
    Private Sub LowCurrentAlarmSetpointPercentage_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' SpinLock stops re-entry when this runs from RefreshSpins or when a change made here
        ' raises events again.
        If SpinLock Then Exit Sub
        Dim Suffix As String
        Dim ctlname1 As String
        Dim ctlname2 As String
        Suffix = "Percentage"
        SpinLock = True

        ' SpinLock is released even when a rating that is not a number makes the product throw.
        Try
            With sender
                .selectedindex = .selectedindex
                ' Removing the "Percentage" suffix from the sender's name and adding 1 or 2 gives
                ' the target names, here LowCurrentAlarmSetpoint1 and LowCurrentAlarmSetpoint2.
                ctlname1 = .name.Substring(0, .name.Length - Suffix.Length) & "1"
                ctlname2 = .name.Substring(0, .name.Length - Suffix.Length) & "2"
                ' Indexes below 49 are treated as numeric percentages. With a rating of 40 and the
                ' item "25", the text becomes 40 * 25 / 100 = 10.
                If .selectedindex < 49 Then
                    ' Find(...)(0) throws if no control has the derived name. The Finally block
                    ' still releases SpinLock, but the exception is not caught here.
                    Me.GroupBox8.Controls.Find(ctlname1, False)(0).Text = Me.CurRating1.Text * .selecteditem / 100
                    Me.GroupBox8.Controls.Find(ctlname2, False)(0).Text = Me.CurRating2.Text * .selecteditem / 100
                Else
                    Me.GroupBox8.Controls.Find(ctlname1, False)(0).Text = "Disabled"
                    Me.GroupBox8.Controls.Find(ctlname2, False)(0).Text = "Disabled"
                End If
            End With
        Finally
            SpinLock = False
        End Try
    End Sub
    Private Sub chkDualChargers_CheckedChanged(sender As Object, e As EventArgs) Handles chkDualChargers.CheckedChanged
        Call UpdateDualChargers()
    End Sub
    Private Sub UpdateDualChargers()
        Dim I As Integer
        Dim isDual As Boolean

        isDual = Me.chkDualChargers.Checked
        ' When the checkbox is cleared, only the second charger's labels, amp field, status boxes
        ' 40 to 60 and comm-fail box are hidden. CurRating2 stays visible.
        Me.Label3.Visible = isDual
        Me.Label29.Visible = isDual
        Me.LowCurrentAlarmSetpoint2.Visible = isDual

        For I = 40 To 60
            Me.GroupBox8.Controls("CheckBox" & CStr(I)).Visible = isDual
        Next

        Me.ckbCommFail2.Visible = isDual
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CheckBox1.Checked = True
    End Sub

    Private Sub GroupBox8_Enter(sender As Object, e As EventArgs) Handles GroupBox8.Enter

    End Sub
End Class
