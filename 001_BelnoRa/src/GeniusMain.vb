''' <summary>
''' Main MDI window that hosts the settings child windows, opens and saves setting files, and starts
''' whole-record reads and writes through CG.ReadAll and CG.WriteAll. Each menu item that shows a
''' settings window carries a FormEnum tag. One shared click handler uses that tag to create, reuse
''' or close the window, and keeps created windows in FormCollection keyed by the tag's name. Bulk
''' data changes follow a fixed order: validate, clear spin limits, suspend child bindings, change
''' the data, resume bindings, then reapply limits and revalidate spins. While the operating mode
''' window is open, the file and device actions return early and the other settings windows stay
''' disabled.
''' </summary>
Public Class GeniusMain

    ''' <summary>
    ''' File name handed to Help.ShowHelpIndex by the help menu item.
    ''' </summary>
    Private HelpFile As String = "CG Setup Help.pdf"
    Dim helpProvider1 As HelpProvider
    Dim helpNavigator1 As HelpNavigator
    ''' <summary>
    ''' Flipped by BtnDetails_Click; nothing in this class reads it.
    ''' </summary>
    Dim ProFormVisible As Boolean = False
    Dim clBorder As Integer = 10
    ''' <summary>
    ''' Makes the off-line notice in Load appear only once per window instance: it is shown while
    ''' the counter is 0 and then set to 1.
    ''' </summary>
    Dim ShowCounter As Integer = 0
    Dim test As Boolean = False
    Dim myCurrencyManager As CurrencyManager
    ''' <summary>
    ''' Re-entry guard shared by the device read and device write handlers. Each handler sets it on
    ''' entry and clears it at the end, and a second click while it is True returns at once.
    ''' </summary>
    Dim ReadWrite As Boolean = False


#Region " Form Functions        "
    Private Sub GeniusMain_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub GeniusMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the main window first closes the communication progress window and drops the
        ' shared StatusBar reference, so nothing writes to the progress bar of a form that is
        ' going away.
        CloseCommProgressForm()
        StatusBar = Nothing
    End Sub

    Private Sub GeniusMain_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus


    End Sub

    Private Sub GeniusMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ApplicationTitle
        ' The settings dialog must return Yes or End stops the whole application at once. Nothing
        ' past this point runs without a confirmed setting choice.
        SetForm = New fmSettings
        If SetForm.ShowDialog = Windows.Forms.DialogResult.Yes Then
        Else
            End
        End If

        MAIN_FORM = Me

        ' In file-only mode, every menu path that talks to a charger is disabled. The saved open
        ' flag for the operating mode window is also forced off, so LoadChildForms never reopens
        ' it.
        If My.Settings.FileOnlyMode Then
            OperatingModeToolStripMenuItem.Enabled = False
            My.Settings.fmOperatingModeOpen = False
            LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.Enabled = False
            SaveNonVolatileToolStripMenuItem.Enabled = False
        End If

        'Hook up dataviews to cg records;
        dvSystemData = CG.dvSystemData
        dvCharger1 = CG.dvCharger1
        dvCharger2 = CG.dvCharger2

        StatusBar = ToolStripProgressBar1

        'associate Toolstrip status text with status text object
        StatusText = StatusLabel


        ' Each Tag names the window its item opens. LoadFormMenuItem_Click uses the Tag both to
        ' build the window and as its key in FormCollection. Because all these items share one
        ' handler, a new settings window needs only a Tag, a handler hookup, and an entry in
        ' LoadChildForms.
        ClockToolStripMenuItem.Tag = FormEnum.fmClock
        AddHandler ClockToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        OperatingModeToolStripMenuItem.Tag = FormEnum.fmOperatingMode
        AddHandler OperatingModeToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        MetersToolStripMenuItem.Tag = FormEnum.fmMeters
        AddHandler MetersToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        SystemEqualizeToolStripMenuItem.Tag = FormEnum.fmSystemEqualize
        AddHandler SystemEqualizeToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        SystemOutputToolStripMenuItem.Tag = FormEnum.fmSystemOutput
        AddHandler SystemOutputToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        AlarmStatusToolStripMenuItem.Tag = FormEnum.fmAlarmStatus
        AddHandler AlarmStatusToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        BatteryRedundancyCheckToolStripMenuItem.Tag = FormEnum.fmBatteryCheck
        AddHandler BatteryRedundancyCheckToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        TempCompSystemToolStripMenuItem.Tag = FormEnum.fmTempCompSystem
        AddHandler TempCompSystemToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        CommunicationToolStripMenuItem.Tag = FormEnum.fmCommunication
        AddHandler CommunicationToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        ChargerConfigToolStripMenuItem.Tag = FormEnum.fmChargerConfiguration
        AddHandler ChargerConfigToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        DownloadChargerDataToolStripMenuItem.Tag = FormEnum.fmDownloadChargerData ' NOT USED
        AddHandler DownloadChargerDataToolStripMenuItem.Click, AddressOf LoadFormMenuItem_Click
        ' Layout stays suspended while the default file loads and the child windows are rebuilt,
        ' so the MDI area is laid out once at ResumeLayout rather than once per child.
        Me.SuspendLayout()

        ' now check for  default settings file and load it if not "".
        If My.Settings.DefaultSaveFile <> "" Then
            ' The default file loads before LoadChildForms, so reopened windows bind to the loaded
            ' values rather than to the initial ones.
            LoadCalFile(My.Settings.DefaultSaveFile)
        End If
        LoadChildForms()
        Me.ResumeLayout()
        If ShowCounter = 0 And My.Settings.FileOnlyMode Then
            ShowCounter = 1
            MsgBox("NOTE: You have opened the SELMEZA IQ & CommsGenius Setup Utility in Off-line mode. " & vbCrLf & _
            "No communication with a CommsGenius IQ Charger will be possible. " & vbCrLf & _
            "Restart the Setup Utility and select the On-Line mode from the Options menu " & vbCrLf & _
            "when you are ready to connect to a CommsGenius IQ charger.")
        End If
        ' The menu check marks are copied from the system record only after any default file has
        ' loaded, so they reflect that file's switches.
        DualChargersToolStripMenuItem.Checked = CG.SystemRecord.SW1DualChargers
        AllowNetworkAccessToolStripMenuItem.Checked = CG.SystemRecord.SW2NetworkAccess
        If My.Settings.ShowQuickStart Then
            QuickStartForm = New fmQuickStart
            QuickStartForm.MdiParent = MAIN_FORM
            QuickStartForm.Show()
        End If
        ' Runs last because it reads the battery chemistry from the system record, which the
        ' default file may have just replaced.
        SetRevertOptions()
    End Sub
    ' Procedure used to Close active child forms.
    Public Sub CloseChildForms()
        ' Operating mode is excluded here and in the enable/disable loops below. That window
        ' drives the others, so it must stay open and usable while they are shut or greyed out.
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                If SettingsForm.FormID <> FormEnum.fmOperatingMode Then
                    ' NonUserClose is raised only for the length of each Close call, marking the
                    ' close as program-driven rather than the user's.
                    NonUserClose = True
                    SettingsForm.Close()
                    NonUserClose = False
                End If
            End If
        Next
    End Sub
    ' Procedure used to Disable active child forms.
    Public Sub DisableChildForms()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                If SettingsForm.FormID <> FormEnum.fmOperatingMode Then
                    ' Same NonUserClose bracketing as CloseChildForms, here around a change to
                    ' Enabled only; windows stay open and keep their bindings.
                    NonUserClose = True
                    SettingsForm.Enabled = False
                    NonUserClose = False
                End If
            End If
        Next
    End Sub
    ' Procedure used to Enable active child forms.
    Public Sub EnableChildForms()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                If SettingsForm.FormID <> FormEnum.fmOperatingMode Then
                    NonUserClose = True
                    SettingsForm.Enabled = True
                    NonUserClose = False
                End If
            End If
        Next
    End Sub
    'Call this to open all forms that were not saved.
    Public Sub LoadChildForms()
        ' For each window whose saved open flag is set, the menu item is checked first and then
        ' passed to the shared click handler. The handler only creates a window when its sender is
        ' checked, so the order matters.
        If My.Settings.fmClockOpon Then
            ClockToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(ClockToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmOperatingModeOpen Then
            ' The operating mode flag is cleared rather than acted on, so that window never
            ' reopens automatically at startup.
            My.Settings.fmOperatingModeOpen = False
        End If
        If My.Settings.fmMetersOpen Then
            MetersToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(MetersToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmSystemEqualizeOpen Then
            SystemEqualizeToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(SystemEqualizeToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmSystemOutputOpen Then
            SystemOutputToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(SystemOutputToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmAlarmStatusOpen Then
            AlarmStatusToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(AlarmStatusToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmBatteryRedundancyCheckOpen Then
            BatteryRedundancyCheckToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(BatteryRedundancyCheckToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmTempCompSystemOpen Then
            TempCompSystemToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(TempCompSystemToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmCommunicationOpen Then
            CommunicationToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(CommunicationToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmChargerConfigOpen Then
            ChargerConfigToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(ChargerConfigToolStripMenuItem, Nothing)
        End If
        If My.Settings.fmDownloadChargerDataOpen Then
            DownloadChargerDataToolStripMenuItem.Checked = True
            LoadFormMenuItem_Click(DownloadChargerDataToolStripMenuItem, Nothing)
        End If
        ' Maximizes the main window after every child has been created, whether or not any were
        ' reopened.
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim AboutForm As New AboutBox
        AboutForm.ShowDialog()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim mysetForm As New fmSettings
        ' The main window hides before the modal settings dialog opens. Nothing in this handler
        ' shows it again.
        Me.Hide()
        mysetForm.ShowDialog()
    End Sub

    Private Sub BtnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ProFormVisible Then
            ProFormVisible = False
        Else
            ProFormVisible = True
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenMenuItem.Click
        Dim f As Form
        ' Opening a file is refused while the operating mode window is open, matching the save and
        ' write handlers.
        If OperatingModeOpen = True Then
            Exit Sub
        End If
        ' Pending edits are validated before the new file replaces the data, and the spin limits
        ' are cleared before the bindings are suspended. Otherwise limits from the old data could
        ' clamp values arriving from the file.
        ValidateLastChild()
        ClearSpinMinMaxValuesChildren()
        DisableChildForms()

        BindingsEnd()

        OpenCalData()
        ' The two switch check marks are refreshed from the newly opened record, since they are
        ' not data-bound.
        AllowNetworkAccessToolStripMenuItem.Checked = CG.SystemRecord.SW2NetworkAccess
        DualChargersToolStripMenuItem.Checked = CG.SystemRecord.SW1DualChargers
        ' If black color for background does not show up correctly force repaint.
        For Each f In Me.MdiChildren
            CType(f.BindingContext.Item(CG.GENIUS_DATA.SystemData), CurrencyManager).Refresh()
        Next
        BindingsStart()
        EnableChildForms()
        ' Limits are reapplied only after bindings resume, and the spins are refreshed last so
        ' each bound value is revalidated against its new range.
        RefreshMinMax()
        RefreshSpins()

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If OperatingModeOpen = True Then
            Exit Sub
        End If
        ValidateLastChild()
        Dim SaveOk As Boolean = False
        ' An empty string from CG.InterlockTest lets the save proceed silently. Any other text is
        ' shown above an OK/Cancel prompt, and only OK goes on to SaveCalData.
        Dim interlockString As String = CG.InterlockTest()
        If interlockString = "" Then
            SaveOk = True
        ElseIf MsgBox(interlockString & vbCrLf & vbCrLf & "Are you sure you wish to save this file?", vbOKCancel) = vbOK Then
            SaveOk = True
        End If
        If SaveOk Then
            SaveCalData()
        End If
    End Sub

    Private Sub LoadFormMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim SettingsObject As SettingsTemplate
        ' While the operating mode window is open, every item except operating mode is ignored.
        ' The operating mode item itself always gets through, so it can be opened or closed.
        If OperatingModeOpen = False Or sender.tag = FormEnum.fmOperatingMode Then
            ' The warning appears only when the item has just become checked, that is, when
            ' opening. Cancel unchecks the item again so the check mark matches the still-closed
            ' window.
            If sender.tag = FormEnum.fmOperatingMode And sender.checked Then
                If MsgBox("Warning : The Operating Mode menu is a dynamic control." & vbCrLf & _
                    "Using this tool will result in the loss of settings that are not saved," & vbCrLf & _
                    "and disable all other windows that are visible." & vbCrLf & _
                    "Do you wish to proceed?", vbOKCancel) = vbCancel Then
                    sender.checked = False
                    Exit Sub
                End If
            End If
            ' The key is the boxed enum's name; for example, a Tag of FormEnum.fmMeters looks up
            ' the entry keyed "fmMeters".
            If FormCollection.Contains(sender.tag.ToString) Then
                SettingsObject = CType(FormCollection.Item(sender.tag.ToString), SettingsTemplate)
            Else
                SettingsObject = Nothing
            End If
            ' The item's checked state decides the action. Checked creates the window or brings
            ' the existing one to the front; unchecked closes the existing one, if any.
            If sender.checked Then
                If SettingsObject Is Nothing Then
                    ' The window type is resolved at run time by passing the type name returned by
                    ' GetFormObject to Type.GetType, then instantiated and cast to
                    ' SettingsTemplate.
                    FormTemplate = CType(Activator.CreateInstance(Type.GetType(GetFormObject(CType(sender.tag, FormEnum)))), SettingsTemplate)
                    ' FormID and Tag both get the enum value, and the window is registered under
                    ' the same key used for lookup above.
                    FormTemplate.FormID = sender.tag
                    FormTemplate.Tag = sender.tag
                    FormCollection.Add(FormTemplate, sender.Tag.ToString)
                    ' Parented before Show: Mono cannot turn an already shown tool window into an
                    ' MDI child from its Load.
                    FormTemplate.MdiParent = Me
                    FormTemplate.Show()
                    ' A window opened while operating mode is active starts disabled, consistent
                    ' with DisableChildForms.
                    If FormTemplate.FormID <> FormEnum.fmOperatingMode And OperatingModeOpen = True Then
                        FormTemplate.Enabled = False
                    End If
                Else
                    SettingsObject.Show()
                    SettingsObject.BringToFront()
                End If
            Else
                If SettingsObject Is Nothing Then
                Else
                    SettingsObject.Close()
                End If
            End If
        End If

    End Sub

    ''' <summary>Sets flag to CommsGenius system record which determines 
    ''' weather the charger communicates with a second charger via Ethernet 
    ''' port.</summary>
    ''' <remarks>.</remarks>
    Private Sub DualChargersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DualChargersToolStripMenuItem.Click

        ' Copies the item's current check state into the system record. The record only changes on
        ' the charger when a later write sends it.
        CG.SystemRecord.SW1DualChargers = DualChargersToolStripMenuItem.Checked

    End Sub

    Private Sub UpdateFirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateFirmwareToolStripMenuItem.Click
        ' Starts the firmware update through BurnCode; no guards against an open operating mode
        ' window or a running read or write are applied here.
        BurnCode()
    End Sub

    Private Sub AllowNetworkAccessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowNetworkAccessToolStripMenuItem.Click
        'Sets flag to CommsGenius system record which determines whether the charger will accept
        'comm connections via the Ethernet port.
        CG.SystemRecord.SW2NetworkAccess = AllowNetworkAccessToolStripMenuItem.Checked
    End Sub

    Private Sub LoadConfigurationSettingFromCommsGeniusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.Click
        ' The read runs only if operating mode is closed and no other read or write is in
        ' progress. The guard is released at the end of the handler.
        If (OperatingModeOpen = False And ReadWrite = False) Then
            ReadWrite = True
        Else
            Exit Sub
        End If
        ClearSpinMinMaxValuesChildren()
        DisableChildForms()
        BindingsEnd()
        ' The read sits between BindingsEnd and the limit refresh, so bound controls neither push
        ' stale values back nor apply old limits to incoming ones.
        CG.ReadAll(False)
        AllowNetworkAccessToolStripMenuItem.Checked = CG.SystemRecord.SW2NetworkAccess
        DualChargersToolStripMenuItem.Checked = CG.SystemRecord.SW1DualChargers
        RefreshMinMax()
        BindingsStart()
        EnableChildForms()
        RefreshSpins()
        ReadWrite = False
    End Sub

    Private Sub SaveNonVolatileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNonVolatileToolStripMenuItem.Click
        Dim myresult As DialogResult
        Dim mySaveWarning As fmSaveWarning

        If OperatingModeOpen = True Then
            Exit Sub
        End If
        If ReadWrite = False Then
            ReadWrite = True
        Else
            Exit Sub
        End If
        mySaveWarning = New fmSaveWarning
        ' SkipSaveWarning treats the warning as already accepted. Otherwise only an OK from
        ' fmSaveWarning continues, and any other result just clears the guard.
        If My.Settings.SkipSaveWarning Then
            myresult = Windows.Forms.DialogResult.OK
        Else
            myresult = mySaveWarning.ShowDialog
        End If
        If myresult = Windows.Forms.DialogResult.OK Then
            ValidateLastChild()
            DisableChildForms()
            BindingsEnd()
            ' The PC-time option is passed from the menu check mark at the moment of writing, not
            ' from WritePCsystemTime.
            CG.WriteAll(UsePCSystemTimeToolStripMenuItem.Checked)
            BindingsStart()
            EnableChildForms()
        End If
        ReadWrite = False

    End Sub

    ' Procedure used to loop through all child forms and order validation testing.
    ' Validate last child still has lost focus.
    Public Sub ValidateLastChild()
        Dim ChildForm As Form

        For Each ChildForm In Me.MdiChildren
            ' ValidateChildren forces the Validating events of each child's controls. A value
            ' still being edited in a focused control is committed before any file or device
            ' action uses the data.
            ChildForm.ValidateChildren()
        Next
    End Sub

    ' Procedure used to loop through all active forms and refresh min max values so excSettings can be fetched.
    Private Sub RefreshMinMax()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                ' SetMinMax is what reapplies limits. Callers clear the limits before changing the
                ' data and call this afterwards.
                SettingsForm.SetMinMax()
            End If

        Next
    End Sub

    ' Procedure used to loop through all active forms with spin controls and set spin.value to actual spin.value so they will re validate.
    Public Sub RefreshSpins()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                ' Each settings window revalidates its own spin controls against the ranges set by
                ' RefreshMinMax, so callers run this after RefreshMinMax.
                SettingsForm.RefreshSpins()
            End If

        Next
    End Sub

    ' Procedure used to loop through all form controls and Clear Spin Min/Max values.
    Public Sub ClearSpinMinMaxValuesChildren()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                ' Limits are cleared before any bulk data change, so incoming values are not
                ' clamped by ranges belonging to the previous data.
                SettingsForm.ClearSpinMinMaxValues()
            End If

        Next
    End Sub

    Public Sub BindingsStart()
        'Re Establish Bindings
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                ' Bindings on each settings window's dvSystemData manager (the view its controls
                ' are bound to) are resumed here and suspended in BindingsEnd. Every caller pairs
                ' the two around a data change. Mono's ResumeBinding does not push the data, so
                ' Refresh does.
                Dim myCurrencyManager As CurrencyManager = CType(SettingsForm.BindingContext.Item(dvSystemData), CurrencyManager)
                ' Binding resumes only on the dvSystemData view; any other binding source in a
                ' child window is left as it is.
                myCurrencyManager.ResumeBinding()
                myCurrencyManager.Refresh()
            End If
        Next
    End Sub
    'collapse bindings
    Public Sub BindingsEnd()
        Dim SettingsForm As SettingsTemplate
        Dim ChildForm As Form
        For Each ChildForm In Me.MdiChildren

            If TypeOf ChildForm Is SettingsTemplate Then
                SettingsForm = CType(ChildForm, SettingsTemplate)
                ' Suspending the dvSystemData manager stops bound controls from writing edits into
                ' the rows while the data is replaced.
                SettingsForm.BindingContext.Item(dvSystemData).SuspendBinding()
            End If
        Next
    End Sub


    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

        ' Any exception from showing the help index is discarded, so a missing or unopenable help
        ' file leaves the menu click doing nothing visible.
        Try
            Help.ShowHelpIndex(Me, HelpFile)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripStatusLabel2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        ' The progress window is shown again first, and its current text is then written to the
        ' error log under the "CommError" label.
        ShowExistingCommProgressForm()
        CG.WriteErrorLog("CommError", COMM_PROGRESS_FORM.GetText())
    End Sub


    Private Sub UsePCSystemTimeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UsePCSystemTimeToolStripMenuItem.Click
        ' Keeps the shared WritePCsystemTime flag in step with the menu check mark.
        WritePCsystemTime = UsePCSystemTimeToolStripMenuItem.Checked
    End Sub

    Private Sub SetDefaultSaveDirectoryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Dim dlgSelectFolder As New FolderBrowserDialog
        ' Browsing starts at My Computer. The folder is stored only when the dialog returns OK;
        ' cancelling leaves the previous directory.
        dlgSelectFolder.RootFolder = Environment.SpecialFolder.MyComputer
        If dlgSelectFolder.ShowDialog() = DialogResult.OK Then
            My.Settings.DefaultSaveDir = dlgSelectFolder.SelectedPath
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SaveSettingsAsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveSettingsAsToolStripMenuItem.Click
        'same as save but save to a specified file
        If OperatingModeOpen = True Then
            Exit Sub
        End If
        ValidateLastChild()
        Dim SaveOk As Boolean = False
        Dim interlockString As String = CG.InterlockTest()
        If interlockString = "" Then
            SaveOk = True
        ElseIf MsgBox(interlockString & vbCrLf & vbCrLf & "Are you sure you wish to save this file?", vbOKCancel) = vbOK Then
            SaveOk = True
        End If
        If SaveOk Then
            ' The only difference from Save is clearing DefaultSaveFile before SaveCalData; the
            ' interlock check and prompt are the same.
            My.Settings.DefaultSaveFile = ""
            ValidateLastChild()
            SaveCalData()
        End If

    End Sub

    Private Sub QuickStartGuideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuickStartGuideToolStripMenuItem.Click
        ' The quick start window is created once and reused. Later clicks only show it and bring
        ' it to the front.
        If QuickStartForm Is Nothing Then
            QuickStartForm = New fmQuickStart
            QuickStartForm.MdiParent = MAIN_FORM
        End If
        QuickStartForm.Show()
        QuickStartForm.BringToFront()
    End Sub

    Private Sub NiCadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NiCadToolStripMenuItem.Click
        ' The order is: clear limits, apply the battery type's defaults and ranges with bindings
        ' suspended (as Open does, so no bound control writes back into the row being filled),
        ' reapply limits, then revalidate the spins. The other battery types below follow the same
        ' order.
        ClearSpinMinMaxValuesChildren()
        BindingsEnd()
        CG.SetDefaultsandRanges(WelvoTix.CommsGenius.BatteryTypeEnum.NiCad)
        BindingsStart()
        RefreshMinMax()
        RefreshSpins()
    End Sub

    Private Sub VLRAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VLRAToolStripMenuItem.Click
        ClearSpinMinMaxValuesChildren()
        BindingsEnd()
        CG.SetDefaultsandRanges(WelvoTix.CommsGenius.BatteryTypeEnum.VLRA)
        BindingsStart()
        RefreshMinMax()
        RefreshSpins()
    End Sub

    Private Sub FloodedLeadAcidToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FloodedLeadAcidToolStripMenuItem.Click
        ClearSpinMinMaxValuesChildren()
        BindingsEnd()
        CG.SetDefaultsandRanges(WelvoTix.CommsGenius.BatteryTypeEnum.FLOOD)
        BindingsStart()
        RefreshMinMax()
        RefreshSpins()
    End Sub

    Private Sub GenericToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        ClearSpinMinMaxValuesChildren()
        ' Unlike the three battery handlers above, this one does not suspend and resume bindings
        ' around the defaults change.
        CG.SetDefaultsandRanges(WelvoTix.CommsGenius.BatteryTypeEnum.UNSPECIFIED)
        RefreshMinMax()
        RefreshSpins()

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Restores both one-time prompts: the save warning returns and quick start opens again on
        ' the next launch.
        My.Settings.SkipSaveWarning = False
        My.Settings.ShowQuickStart = True
    End Sub

    Public Sub SetRevertOptions()
        ' In file-only mode all three battery defaults items and the default-file item are
        ' enabled. On-line, all are disabled and then only the item matching the system record's
        ' chemistry is enabled again. For example, a VLRA record leaves just VLRA available, and a
        ' chemistry outside the three cases leaves all of them disabled.
        If My.Settings.FileOnlyMode Then
            OpenSELMEZADefaultSettingFileToolStripMenuItem.Enabled = True
            NiCadToolStripMenuItem.Enabled = True
            VLRAToolStripMenuItem.Enabled = True
            FloodedLeadAcidToolStripMenuItem.Enabled = True
        Else
            OpenSELMEZADefaultSettingFileToolStripMenuItem.Enabled = False
            NiCadToolStripMenuItem.Enabled = False
            VLRAToolStripMenuItem.Enabled = False
            FloodedLeadAcidToolStripMenuItem.Enabled = False
            Select Case CG.SystemRecord.ST24BattChemistry
                Case WelvoTix.CommsGenius.BatteryTypeEnum.NiCad
                    NiCadToolStripMenuItem.Enabled = True
                Case WelvoTix.CommsGenius.BatteryTypeEnum.VLRA
                    VLRAToolStripMenuItem.Enabled = True
                Case WelvoTix.CommsGenius.BatteryTypeEnum.FLOOD
                    FloodedLeadAcidToolStripMenuItem.Enabled = True
            End Select
        End If
    End Sub
#End Region
End Class
