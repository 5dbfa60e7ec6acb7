''' <summary>
''' Edits the battery-check and redundancy-check settings by binding check boxes, spins and text
''' boxes to the dvSystemData, dvCharger1 and dvCharger2 views, with spin limits taken from
''' CG.MinMax. The read and write buttons pass these settings through CG.SystemControl and
''' CG.SystemSettings. RefreshSpin is rerun on DcBusMinimumSetpointPerCell after loading, after a
''' read, and whenever the cell count or either charger rating text changes. On closing, the form
''' stores its location and open state in My.Settings.
''' </summary>
Public Class fmBatteryCheck
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
            Handles Me.FormClosing
        ' The location is saved only in the Normal state, so a minimized or maximized position
        ' never overwrites the stored one.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmBatteryRedundancyCheckLocation = Me.Location
        ' The menu item's check state is stored so the form's open state can be restored.
        My.Settings.fmBatteryRedundancyCheckOpen = MAIN_FORM.BatteryRedundancyCheckToolStripMenuItem.Checked

    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
           Handles MyBase.Load
        tbCellCount = CellCount
        ' The base Load ran this before tbCellCount was set, which left the totals at 0.
        RefreshSpins()
        Me.Location = My.Settings.fmBatteryRedundancyCheckLocation

    End Sub
    '
    ' must perform seperately as they are different
    '
    Public Overrides Sub SetMinMax()

        BatteryCheckInterval.Minimum = CG.MinMax.BatteryCheckIntervalmin
        BatteryCheckInterval.Maximum = CG.MinMax.BatteryCheckIntervalmax
        BatteryCheckDuration.Minimum = CG.MinMax.BatteryCheckDurationmin
        BatteryCheckDuration.Maximum = CG.MinMax.BatteryCheckDurationmax
        DcBusMinimumSetpointPerCell.Minimum = CG.MinMax.MinimumDCmin
        DcBusMinimumSetpointPerCell.Maximum = CG.MinMax.MinimumDCmax

    End Sub
    Public Overrides Sub BindControls()
        chkEnPerBattChk.DataBindings.Add("checked", dvSystemData, "SC4PerodicBatteryCheck")
        chkEnPerRedChk.DataBindings.Add("checked", dvSystemData, "SC5PeriodicRedundCheck")

        ' Battery Check Set Points
        BatteryCheckInterval.DataBindings.Add("Value", dvSystemData, "ST18BatteryCheckInterval")
        BatteryCheckDuration.DataBindings.Add("Value", dvSystemData, "ST17BatteryCheckDuration")


        ' The per-cell minimum goes through Format10K and Parse10k, so the spin shows and returns
        ' a converted value, not the raw column value.
        Dim NumBind As New Binding("Value", dvSystemData, "ST19DcBusMinimumPerCell")
        AddHandler NumBind.Format, AddressOf Format10K
        AddHandler NumBind.Parse, AddressOf Parse10k
        DcBusMinimumSetpointPerCell.DataBindings.Add(NumBind)
        AddHandler DcBusMinimumSetpointPerCell.ValueChanged, AddressOf PerCell_ValueChanged

        ' Changes to the cell count and to either charger's rated current call ConstChanged, so
        ' the dependent per-cell spin is refreshed.
        CellCount.DataBindings.Add("Text", dvSystemData, "ST23CellCount")
        AddHandler CellCount.TextChanged, AddressOf ConstChanged

        NumBind = New Binding("Text", dvCharger1, "CVRatedOutCurrent")
        CurRating1.DataBindings.Add(NumBind)
        AddHandler CurRating1.TextChanged, AddressOf ConstChanged
        NumBind = New Binding("Text", dvCharger2, "CVRatedOutCurrent")
        CurRating2.DataBindings.Add(NumBind)
        AddHandler CurRating2.TextChanged, AddressOf ConstChanged

        RefreshSpins()
    End Sub

    Private Sub ConstChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshSpins()
    End Sub

    ''' <summary>
    ''' The flag is False here and True in btnWrite_Click; after a read the spin is refreshed
    ''' against the newly loaded values.
    ''' </summary>
    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemControl(False)
        CG.SystemSettings(False)
        RefreshSpins()
    End Sub
    Public Overrides Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemControl(True)
        CG.SystemSettings(True)
    End Sub
    '
    ' no anti-lock required here
    '
    Public Overrides Sub RefreshSpins()
        RefreshSpin(DcBusMinimumSetpointPerCell)
    End Sub
    Private Sub Percentage_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If SpinLock = False Then
            SpinLock = True
            ' associated control for percentage
            Dim spin As NumericUpDown = sender
            Dim Suffix = "Percentage"
            Dim PartnerName As String
            If spin.Value <= spin.Maximum And spin.Value >= spin.Minimum Then
                spin.ForeColor = Color.Green
            Else
                spin.Value = spin.Minimum
                spin.ForeColor = Color.Red
            End If
            ' The partner control's name is the spin's name without the "Percentage" suffix, e.g.
            ' "LimitPercentage" gives "Limit".
            PartnerName = spin.Name.Substring(0, spin.Name.Length - Suffix.Length)
            ' Only direct children are searched, and indexing (0) throws if no control has that
            ' name.
            With Me.Controls.Find(PartnerName, False)(0)
                ' The partner shows the share of charger 1's rating, e.g. a rating of 50 at 20
                ' percent gives 10.
                .Text = CDbl(CurRating1.Text) * spin.Value / 100
            End With
            SpinLock = False
        End If
    End Sub

End Class
