Option Strict On

Public Class fmOperatingMode

    'Private Variables
    Dim Loading As Boolean
    Dim EqTimeRemain As Integer
    Dim ReadOn As Boolean
    Dim WriteOn As Boolean
    Dim timestart1 As DateTime
    Dim timeelap As TimeSpan


#Region "Form Loading and Closing"
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Deactivate Timers
        ReadTimer.Enabled = False

        'Save form location in global settings
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmOperatingModeLocation = Me.Location

        'Save if the form was open closed the last time the program was running
        My.Settings.fmOperatingModeOpen = MAIN_FORM.OperatingModeToolStripMenuItem.Checked

        'Enable Disbaled Buttons
        MAIN_FORM.FileToolStripMenuItem.Enabled = True
        MAIN_FORM.ClockToolStripMenuItem.Enabled = True
        MAIN_FORM.ViewToolStripMenuItem.Enabled = True

        'Set Global Variable used to determine if form is open
        OperatingModeOpen = False

        'Load Child Forms
        MAIN_FORM.LoadChildForms()

    End Sub

    ''' <summary>
    ''' Other child forms are closed and their menus disabled while this form is open, and
    ''' Form_Closing undoes both.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Close all child forms
        MAIN_FORM.CloseChildForms()

        'Set Global Variable used to determine if form is open
        OperatingModeOpen = True

        'Disable other Main Form Menu Items
        MAIN_FORM.FileToolStripMenuItem.Enabled = False
        MAIN_FORM.ClockToolStripMenuItem.Enabled = False
        MAIN_FORM.ViewToolStripMenuItem.Enabled = False

        'Restore form location from global settings
        Me.Location = My.Settings.fmOperatingModeLocation

        'Set up read timer
        ReadTimer.Enabled = True
        ReadTimer.Interval = 2500

        'Initialize reading and writing to false
        ReadOn = False
        WriteOn = False

        'Initialize loading indicator
        Loading = False

    End Sub

#End Region

#Region "Bind Controls"

    Public Overrides Sub BindControls()

        'Bind View
        chkBattCheck.DataBindings.Add("checked", dvSystemData, "SC8BatteryCheck")

        'Bind equalize timer and format as H:M
        Dim FormatTimeBinding As Binding
        ' Shown only: the H:M text does not parse back into the timer, and the failed parse would
        ' cancel validation, which under Mono keeps the window from closing.
        FormatTimeBinding = New Binding("Text", dvSystemData, "SV2EqualizeTimer", False, DataSourceUpdateMode.Never)
        AddHandler FormatTimeBinding.Format, AddressOf FormatTime
        txtEqlTimeRemain.DataBindings.Add(FormatTimeBinding)

    End Sub

    Public Sub FormatTime(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' The minutes are also kept in EqTimeRemain, because txtEqlTimeRemain_TextChanged computes
        ' the elapsed time from this value rather than from the H:M text. Example: 135 shows as
        ' "2:15".
        EqTimeRemain = CInt(e.Value)
        e.Value = CStr(EqTimeRemain \ 60) & ":" & Format(EqTimeRemain Mod 60, "00")
    End Sub

    Public Sub ParseTime(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        e.Value = 0
    End Sub

    Public Overrides Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemControl(False)
    End Sub

    Public Overrides Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CG.SystemControl(True)
    End Sub

#End Region

#Region "Read Timer Function"

    Private WithEvents ReadTimer As New Timer

    ''' <summary>
    ''' ReadOn and WriteOn keep reads and writes apart, so a tick is skipped while a write is in
    ''' progress and a button press is ignored while a read is in progress.
    ''' </summary>
    Private Sub ReadTimer_Tick(sender As Object, e As EventArgs) Handles ReadTimer.Tick
        'Read modbus every 2.5 seconds
        If WriteOn = False And ReadOn = False Then
            'Set Read Indicator
            ReadOn = True

            ' ReadOn is cleared before leaving so the next tick can try the read again.
            If CG.Cancel Then
                ReadOn = False
                Exit Sub
            End If

            'Read Modbus values

            CG.SystemControl(False)
            CG.SystemValue(False)
            CG.ReadChargerStatus(WelvoTix.CommsGenius.ChargerIDEnum.Charger1)

            'Display if read is relevant
            If CG.SystemRecord.SC1PeriodicEqualize = True Or CG.SystemRecord.SC10EnableDemandAutoEqualize = True Then
                btnAuto.Enabled = True
            Else
                btnAuto.Enabled = False
            End If

            ' While a battery check is running, no status mode is shown as selected.
            If CG.SystemRecord.SC2AutomaticEqualize = True And chkBattCheck.Checked = False Then
                rbAutoStatus.Checked = True
            Else
                rbAutoStatus.Checked = False
            End If

            ' CS9 set means the charger is equalizing, otherwise it is floating.
            If CG.Charger1Record.CS9 = True And chkBattCheck.Checked = False Then
                rbEqualizeStatus.Checked = True
                rbFloatStatus.Checked = False
            ElseIf CG.Charger1Record.CS9 = False And chkBattCheck.Checked = False Then
                rbEqualizeStatus.Checked = False
                rbFloatStatus.Checked = True
            Else
                rbEqualizeStatus.Checked = False
                rbFloatStatus.Checked = False
            End If


            ValidateChildren()

            'Turn off read indicator
            ReadOn = False

            'If reading is being turned off
        ElseIf ReadOn = True Then

            ' A tick that finds ReadOn still set clears it, so the following tick can read again.
            ReadOn = False

        End If
    End Sub

#End Region

#Region "Battery Check"

    Private Sub chkBattCheck_CheckedChanged(sender As Object, e As EventArgs) Handles chkBattCheck.CheckedChanged
        If chkBattCheck.Checked = True Then
            btnBattery.Text = "Terminate Battery Check"
        Else
            btnBattery.Text = "Start Battery Check"
        End If
    End Sub

    Private Sub btnBattery_Click(sender As Object, e As EventArgs) Handles btnBattery.Click
        If WriteOn = False And ReadOn = False Then
            ' A checked box means a check is running, so False ends it and True starts one,
            ' matching the button text.
            If chkBattCheck.Checked = True Then
                WriteOn = True
                CG.BatteryCheck(TriState.False)
                WriteOn = False
            Else
                WriteOn = True
                CG.BatteryCheck(TriState.True)
                WriteOn = False
            End If

        End If
    End Sub

#End Region

#Region "Equalize Time"

    Private Sub txtEqlTimeRemain_TextChanged(sender As Object, e As EventArgs) Handles txtEqlTimeRemain.TextChanged
        ' The text "0:00" means no equalize is running, so the elapsed time is also shown as zero
        ' instead of the full limit.
        If txtEqlTimeRemain.Text = "0:00" Then
            txtEqlTimeElapsed.Text = "0:00"
        Else
            ' The limit is multiplied by 60 to give minutes, the same unit as EqTimeRemain.
            ' Example: a limit of 8 gives 480, and with 135 remaining the elapsed time is 345,
            ' shown as "5:45".
            Dim eqtime As Integer = CG.SystemRecord.ST04EqualizeTimeLimit * 60
            Dim elaptime As Integer = eqtime - EqTimeRemain
            Dim elaphr As Integer = elaptime \ 60
            Dim elapmin As Integer = elaptime Mod 60
            txtEqlTimeElapsed.Text = CStr(elaphr) & ":" & Format(elapmin, "00")
        End If
    End Sub

#End Region

#Region "Timed Control Functions"

    Private Sub btnEqualize_Click(sender As Object, e As EventArgs) Handles btnEqualize.Click

        If WriteOn = False And ReadOn = False Then
            WriteOn = True
            timestart1 = Now
            CG.Equalize()
            WriteOn = False
        End If

    End Sub

    Private Sub btnAuto_Click(sender As Object, e As EventArgs) Handles btnAuto.Click

        If WriteOn = False And ReadOn = False Then
            WriteOn = True
            CG.AutoMode()
            WriteOn = False
        End If

    End Sub

    Private Sub btnFloat_Click(sender As Object, e As EventArgs) Handles btnFloat.Click

        If WriteOn = False And ReadOn = False Then
            WriteOn = True
            CG.FloatMode()
            WriteOn = False
        End If

    End Sub

#End Region

End Class
