''' <summary>
''' Edits charger setup through data binding: the dual-charger flag, cell count and chemistry bind
''' to dvSystemData, and serial, model and build-date text for two chargers binds to dvCharger1 and
''' dvCharger2. Read calls CG.SystemSettings with False and then fetches info strings for charger 1,
''' and for charger 2 only when the dual box is checked. Write calls CG.SystemSettings with True.
''' The dual box shows or hides the second charger's fields. Window position is saved on close and
''' restored on load.
''' </summary>
Public Class fmChargerConfiguration
#Region "Form Event Handlers"
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a normal-state position is stored, so closing while minimized or maximized keeps
        ' the last remembered location.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmChargerConfigLocation = Me.Location
        ' The open flag is taken from the main form's menu check, not from this form.
        My.Settings.fmChargerConfigOpen = MAIN_FORM.ChargerConfigToolStripMenuItem.Checked
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.fmChargerConfigLocation
        ' Sets the second charger's field visibility once at load; later changes come through
        ' CheckedChanged.
        Call UpdateDualChargers()
        Me.ChargerCellChem.ClearSelected()
    End Sub
#End Region
#Region "Overrides"
    Public Overrides Sub BindControls()
        Me.chkDualChargers.DataBindings.Add("checked", dvSystemData, "SW1DualChargers")
        Me.ChargerCellCount.DataBindings.Add("Text", dvSystemData, "ST23CellCount")
        ' Chemistry is stored as the list position, so the item order must match the stored codes.
        Me.ChargerCellChem.DataBindings.Add("SelectedIndex", dvSystemData, "ST24BattChemistry")
        Me.ChargerSerialNumber.DataBindings.Add("Text", dvCharger1, "CISSerialNum")
        Me.ChargerModelNumber.DataBindings.Add("Text", dvCharger1, "CISModelNum")
        Me.ChargerBuildDate.DataBindings.Add("Text", dvCharger1, "CISBuildDate")
        Me.ChargerSerialNumber2.DataBindings.Add("Text", dvCharger2, "CISSerialNum")
        Me.ChargerModelNumber2.DataBindings.Add("Text", dvCharger2, "CISModelNum")
        Me.ChargerBuildDate2.DataBindings.Add("Text", dvCharger2, "CISBuildDate")
    End Sub

    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemSettings(False)
        CG.ReadChargerInfoStrings(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)
        If Me.chkDualChargers.Checked Then CG.ReadChargerInfoStrings(WelvoTix.CommsGenius.ChargerIDEnum.Charger2)
    End Sub

    Public Overrides Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemSettings(True)
    End Sub
#End Region
    Private Sub chkDualChargers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDualChargers.CheckedChanged
        Call UpdateDualChargers()
    End Sub
    Private Sub UpdateDualChargers()
        Dim isDual = Me.chkDualChargers.Checked
        Me.Label3.Visible = isDual
        Me.Label4.Visible = isDual
        Me.ChargerModelNumber2.Visible = isDual
        Me.ChargerSerialNumber2.Visible = isDual
        Me.ChargerBuildDate2.Visible = isDual
    End Sub

    Private Sub ChargerCellChem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerCellChem.SelectedIndexChanged

    End Sub

    Private Sub ChargerCellChem_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ChargerCellChem.DrawItem
        ' Each item is drawn as plain black text inside its own bounds.
        e.Graphics.DrawString(ChargerCellChem.Items(e.Index).ToString, e.Font, Brushes.Black, e.Bounds, StringFormat.GenericDefault)
    End Sub

End Class
