' Shows readings for up to two chargers by binding each text box to a column of dvCharger1 or
' dvCharger2, and the dual-charger check box to SW1DualChargers in dvSystemData. A read asks CG
' for both chargers' values, which reach the controls through those bindings. The check box
' decides whether the second charger's controls are shown. The window position and open state are
' kept in settings.
Imports BelnoRa.mdGlobals

Public Class fmMeters

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmMetersLocation = Me.Location
        My.Settings.fmMetersOpen = MAIN_FORM.MetersToolStripMenuItem.Checked
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = My.Settings.fmMetersLocation
        ' Run on load so the second charger's controls start with visibility matching the check
        ' box before any CheckedChanged event.
        UpdateDualChargers()
    End Sub

    Public Overrides Sub BindControls()
        ' Because the check box is bound, a change in SW1DualChargers also raises CheckedChanged,
        ' so the second column's visibility follows the data as well as user clicks.
        chkDualChargers.DataBindings.Add("checked", dvSystemData, "SW1DualChargers")

        Dim b As Binding
        ' Voltage and current pass through the Format100 and Parse100 handlers, so both the text
        ' shown and the value written back are converted by those helpers rather than copied raw.
        b = New Binding("Text", dvCharger1, "CVOutputVoltage")
        AddHandler b.Format, AddressOf Format100
        AddHandler b.Parse, AddressOf Parse100
        ChargerOutVoltage.DataBindings.Add(b)
        b = New Binding("Text", dvCharger1, "CVOutputCurrent")
        AddHandler b.Format, AddressOf Format100
        AddHandler b.Parse, AddressOf Parse100
        ChargerOutCurrent.DataBindings.Add(b)
        ' Input voltage percentage and the temperatures use the Format10 and Parse10 pair instead.
        b = New Binding("Text", dvCharger1, "CVPercentInputVoltage")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerPercentInputVolt.DataBindings.Add(b)
        b = New Binding("Text", dvCharger1, "CVInternalTemp")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerInternalTemp.DataBindings.Add(b)
        b = New Binding("Text", dvCharger1, "CVHeakSinkTemp")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerHeatSinkTemp.DataBindings.Add(b)
        ' Elapsed months has no handlers, so the column value is shown as it is.
        ChargerElapsedMonths.DataBindings.Add("Text", dvCharger1, "CVElapsedMonths")

        ' The second charger's controls repeat the same columns and handler pairs against
        ' dvCharger2.
        b = New Binding("Text", dvCharger2, "CVOutputVoltage")
        AddHandler b.Format, AddressOf Format100
        AddHandler b.Parse, AddressOf Parse100
        ChargerOutVoltage2.DataBindings.Add(b)
        b = New Binding("Text", dvCharger2, "CVOutputCurrent")
        AddHandler b.Format, AddressOf Format100
        AddHandler b.Parse, AddressOf Parse100
        ChargerOutCurrent2.DataBindings.Add(b)
        b = New Binding("Text", dvCharger2, "CVPercentInputVoltage")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerPercentInputVolt2.DataBindings.Add(b)
        b = New Binding("Text", dvCharger2, "CVInternalTemp")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerInternalTemp2.DataBindings.Add(b)
        b = New Binding("Text", dvCharger2, "CVHeakSinkTemp")
        AddHandler b.Format, AddressOf Format10
        AddHandler b.Parse, AddressOf Parse10
        ChargerHeatSinkTemp2.DataBindings.Add(b)
        ChargerElapsedMonths2.DataBindings.Add("Text", dvCharger2, "CVElapsedMonths")


    End Sub

    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both chargers are read on every click, even when the dual-charger box is clear and the
        ' second set of controls is hidden.
        CG.ReadChargerValues(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)
        CG.ReadChargerValues(WelvoTix.CommsGenius.ChargerIDEnum.Charger2)
    End Sub

    Public Overrides Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkDualChargers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDualChargers.CheckedChanged
        UpdateDualChargers()
    End Sub

    Private Sub UpdateDualChargers()

        ' Only visibility changes here; the hidden controls stay bound to dvCharger2.
        Me.Label3.Visible = chkDualChargers.Checked
        Me.Label4.Visible = chkDualChargers.Checked
        Me.ChargerOutVoltage2.Visible = chkDualChargers.Checked
        Me.ChargerOutCurrent2.Visible = chkDualChargers.Checked
        Me.ChargerPercentInputVolt2.Visible = chkDualChargers.Checked
        Me.ChargerInternalTemp2.Visible = chkDualChargers.Checked
        Me.ChargerHeatSinkTemp2.Visible = chkDualChargers.Checked
        Me.ChargerElapsedMonths2.Visible = chkDualChargers.Checked

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
