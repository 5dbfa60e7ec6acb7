Imports BelnoRa.mdGlobals
Public Class fmSystemOutput
    Inherits SettingsTemplate

    'Description: Contains the code for the System Output Generic Form

#Region "Form Events"
    'Form Load Event
    Private Sub Form_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        'position form
        tbCellCount = CellCount 'set the tbCellCount to the control on the form since it is used by the formatting routines when inputs are parsed
        ' The base Load ran this before tbCellCount was set, which left the totals at 0.
        RefreshSpins()
        Me.Location = My.Settings.fmSystemOutputLocation
        'update the dualcharger status
        UpdateDualChargers()
    End Sub

    'Unload the form
    Private Sub Form_Closing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmSystemOutputLocation = Me.Location
        ' The menu item's check state is saved so the form's open state carries to the next run.
        My.Settings.fmSystemOutputOpen = MAIN_FORM.SystemOutputToolStripMenuItem.Checked
    End Sub
#End Region

#Region "Data Binding/Formatting/MinMaxing/Refreshing"
    'set the minimum/maximums for all the updownspin buttons
    Public Overrides Sub SetMinMax()
        ' Narrowing a range moves a current value that falls outside it to the nearest limit.
        FloatSetpointPerCell.Minimum = CG.MinMax.vFloatSetmin
        FloatSetpointPerCell.Maximum = CG.MinMax.vFloatSetmax
        EqualizeSetpointPerCell.Minimum = CG.MinMax.vEqualizeSetmin
        EqualizeSetpointPerCell.Maximum = CG.MinMax.vEqualizeSetmax
        CurrentLimitSetpointPercentage.Minimum = CG.MinMax.CurrentLimitmin
        CurrentLimitSetpointPercentage.Maximum = CG.MinMax.CurrentLimitmax
    End Sub

    'Bind the forms data
    Public Overrides Sub BindControls()
        'Dual Chargers
        chkDualChargers.DataBindings.Add("checked", dvSystemData, "SW1DualChargers")
        Dim Buf As Binding    'bind the data
        Buf = New Binding("Value", dvSystemData, "ST01FloatSetpointPerCell") : AddHandler Buf.Format, AddressOf Format10K : AddHandler Buf.Parse, AddressOf Parse10k : FloatSetpointPerCell.DataBindings.Add(Buf)
        AddHandler FloatSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        Buf = New Binding("Value", dvSystemData, "ST02EqualizeSetpointPerCell") : AddHandler Buf.Format, AddressOf Format10K : AddHandler Buf.Parse, AddressOf Parse10k : EqualizeSetpointPerCell.DataBindings.Add(Buf)
        AddHandler EqualizeSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        Buf = New Binding("Value", dvSystemData, "ST07CurrentLimitPercentage") : AddHandler Buf.Format, AddressOf Format100 : AddHandler Buf.Parse, AddressOf Parse100 : CurrentLimitSetpointPercentage.DataBindings.Add(Buf)
        'perform the updates when the text changes
        AddHandler CurrentLimitSetpointPercentage.ValueChanged, AddressOf Percentage_ValueChanged

        'bind text box constants
        CellCount.DataBindings.Add("Text", dvSystemData, "ST23CellCount") : AddHandler CellCount.TextChanged, AddressOf ConstChanged             'CellCount
        ' Each rating box is bound to its own charger view, and editing either recomputes the
        ' readouts.
        Buf = New Binding("Text", dvCharger1, "CVRatedOutCurrent") : CurRating1.DataBindings.Add(Buf) : AddHandler CurRating1.TextChanged, AddressOf ConstChanged      'CurRating1
        Buf = New Binding("Text", dvCharger2, "CVRatedOutCurrent") : CurRating2.DataBindings.Add(Buf) : AddHandler CurRating2.TextChanged, AddressOf ConstChanged      'CurRating2
    End Sub

    'perform when dual chargers is checked/unchecked
    Private Sub chkDualChargers_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDualChargers.CheckedChanged
        UpdateDualChargers()
    End Sub

    'perform when any constant changes
    Private Sub ConstChanged(sender As Object, e As System.EventArgs)
        RefreshSpins()
    End Sub

    'Toggle to show/hide the dual charger information
    Private Sub UpdateDualChargers()
        Dim isDual As Boolean = chkDualChargers.Checked
        ' Only the Remote label and second readout are hidden, so the second readout is still
        ' computed when single.
        Label3.Visible = isDual
        CurrentLimitSetpoint2.Visible = isDual
    End Sub

    'when the read button is clicked, do the read then refresh the controls
    Public Overrides Sub btnRead_Click(sender As System.Object, e As System.EventArgs)
        CG.ReadChargerValues(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)
        CG.SystemSettings(False)
        ' Refresh runs last so the readouts use the values just read.
        RefreshSpins()
    End Sub

    'refresh the controls
    Public Overrides Sub RefreshSpins()
        RefreshSpin(FloatSetpointPerCell)
        RefreshSpin(EqualizeSetpointPerCell)
        ' Called directly so the amp readouts are recomputed even when the percentage itself has
        ' not changed; e is not used.
        Percentage_ValueChanged(CurrentLimitSetpointPercentage, Nothing)
    End Sub

    'write the values to the panel
    Public Overrides Sub btnWrite_Click(sender As Object, e As System.EventArgs)
        CG.SystemSettings(True)
    End Sub

    'updates the current limit readouts to be accurate based on the values of the percentages selected
    Private Sub Percentage_ValueChanged(sender As Object, e As System.EventArgs)
        ' SpinLock stops this update from re-entering while the readouts are being written.
        If SpinLock Then Exit Sub
        SpinLock = True
        Dim ctlname1 As String, ctlname2 As String
        Dim Suffix As String = "Percentage"
        Dim ctl As NumericUpDown = sender
        If ctl.Value <= ctl.Maximum And ctl.Value >= ctl.Minimum Then
        End If
        ' The readout names come from the spin's name minus "Percentage", so
        ' "CurrentLimitSetpointPercentage" gives "CurrentLimitSetpoint1" and
        ' "CurrentLimitSetpoint2"; renaming either side makes Find return nothing and the (0)
        ' index throws.
        ctlname1 = ctl.Name.Substring(0, ctl.Name.Length - Suffix.Length) & "1"
        ctlname2 = ctl.Name.Substring(0, ctl.Name.Length - Suffix.Length) & "2"
        ' The rating text is converted to a number implicitly, so non-numeric text throws here,
        ' after which SpinLock is still released; a rating of 50 at 105% shows 52.5.
        Try
            gbCurrentLimit.Controls.Find(ctlname1, False)(0).Text = CurRating1.Text * Convert.ToDouble(ctl.Value) / 100
            gbCurrentLimit.Controls.Find(ctlname2, False)(0).Text = CurRating2.Text * Convert.ToDouble(ctl.Value) / 100
        Finally
            SpinLock = False
        End Try
    End Sub
#End Region

End Class
