''' <summary>
''' The program's own windows over an off-line CommsGenius, joined as GeniusMain joins them.
''' </summary>
Public Class SettingsWindowTests
    Implements IDisposable

    Private Equalize As fmSystemEqualize
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal Name As IntPtr) As IntPtr
    Private Declare Function XSetInputFocus Lib "libX11.so.6" (ByVal Display As IntPtr, ByVal Window As IntPtr, ByVal RevertTo As Integer, ByVal Time As IntPtr) As Integer
    Private Declare Function XSync Lib "libX11.so.6" (ByVal Display As IntPtr, ByVal Discard As Boolean) As Integer
    Private Shared ReadOnly Display As IntPtr = XOpenDisplay(IntPtr.Zero)

    Public Sub New()
        Join(New CommsGenius())
        Equalize = Open(Of fmSystemEqualize)(FormEnum.fmSystemEqualize)
        MAIN_FORM = New GeniusMain
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Equalize.Dispose()
        If MAIN_FORM.Visible Then MAIN_FORM.Close()
        MAIN_FORM.Dispose()
    End Sub

    ' As GeniusMain's Load hooks the windows' data views up to CommsGenius.
    Private Sub Join(ByVal Genius As CommsGenius)
        CG = Genius
        dvSystemData = CG.dvSystemData
        dvCharger1 = CG.dvCharger1
        dvCharger2 = CG.dvCharger2
    End Sub

    ' As GeniusMain.LoadFormMenuItem_Click opens a View window, but on its own: the main window is
    ' not shown, so that its Load (the getting-started dialog) does not run.
    Private Function Open(Of T As {SettingsTemplate, New})(ByVal ID As FormEnum) As T
        Dim Main = MAIN_FORM
        MAIN_FORM = Nothing
        Dim Window As New T
        Window.FormID = ID
        Window.Show()
        MAIN_FORM = Main
        Return Window
    End Function

    ' Types into the spin by keys over its whole text, then tabs on unless told to stay, as a user
    ' does. The virtual display has no window manager, so the main window is given the input focus
    ' that SendKeys types into.
    Private Sub TypeInto(ByVal Spin As NumericUpDown, ByVal Text As String, Optional ByVal TabOn As Boolean = True)
        XSetInputFocus(Display, Spin.TopLevelControl.Handle, 1, IntPtr.Zero)
        XSync(Display, False)
        Spin.Focus()
        Spin.Select(0, Spin.Text.Length)
        SendKeys.SendWait(Text)
        If TabOn Then Spin.FindForm.SelectNextControl(Spin, True, True, True, True)
    End Sub

    ' Shows the main window as the program starts it. Its dialogs are answered as a user does: the
    ' Getting Started window by the stand-in's port and Connect, the save warning by OK. The
    ' message that the test runner's command line is no settings file is closed.
    Private Sub StartMainWindow()
        Dim Answer As New Timer With {.Interval = 300, .Enabled = True}
        AddHandler Answer.Tick, Sub()
                                    Dim Forms = Application.OpenForms.Cast(Of Form).ToArray
                                    Dim Message = Forms.FirstOrDefault(Function(F) F.GetType.Name = "MessageBoxForm")
                                    If Message IsNot Nothing Then
                                        Message.Close()
                                    ElseIf Forms.OfType(Of fmSettings).Any Then
                                        Global.BelnoRa.My.MySettings.Default.ComPortName = Environment.GetEnvironmentVariable("CHARGER_PORT")
                                        Forms.OfType(Of fmSettings).Single.Button2.PerformClick()
                                    ElseIf Forms.OfType(Of fmSaveWarning).Any Then
                                        Forms.OfType(Of fmSaveWarning).Single.OK_Button.PerformClick()
                                    End If
                                End Sub
        AddHandler MAIN_FORM.Disposed, Sub() Answer.Dispose()
        MAIN_FORM.Show()
    End Sub

    <Fact>
    Public Sub ViewWindow_ShowsTheRecordScaledAndWritesAChangeBack()
        Assert.Equal(CG.SystemRecord.ST02EqualizeSetpointPerCell / 10000D, Equalize.EqualizeSetpoint2PerCell.Value)
        Assert.Equal(CDec(CG.MinMax.vEqualizeSetmax), Equalize.EqualizeSetpoint2PerCell.Maximum)

        Equalize.EqualizeSetpoint2PerCell.Value = CG.MinMax.vEqualizeSetmax
        Assert.Equal(CInt(CG.MinMax.vEqualizeSetmax * 10000), CInt(CG.SystemRecord.ST02EqualizeSetpointPerCell))
    End Sub

    <Fact>
    Public Sub RefreshSpin_TurnsAPerCellValueThatBreaksAnInterlockRed()
        Dim Spin = Equalize.EqualizeSetpoint2PerCell
        Dim Float As UShort = CG.SystemRecord.ST01FloatSetpointPerCell
        CG.SystemRecord.ST01FloatSetpointPerCell = CG.SystemRecord.ST02EqualizeSetpointPerCell + 100
        Equalize.RefreshSpins()
        Assert.Equal(Drawing.Color.Red, Spin.BackColor)

        CG.SystemRecord.ST01FloatSetpointPerCell = Float
        Equalize.RefreshSpins()
        Assert.NotEqual(Drawing.Color.Red, Spin.BackColor)
    End Sub

    <Fact>
    Public Sub CurrentReadouts_GoOnAfterARatingThatIsNotANumber()
        Dim Output = Open(Of fmSystemOutput)(FormEnum.fmSystemOutput)
        Assert.ThrowsAny(Of InvalidCastException)(Sub() Output.CurRating1.Text = "")
        Output.CurRating1.Text = "37"
        Assert.Equal(CStr(37 * Convert.ToDouble(Output.CurrentLimitSetpointPercentage.Value) / 100), Output.CurrentLimitSetpoint1.Text)
        Output.Dispose()

        Dim Alarms = Open(Of fmAlarmStatus)(FormEnum.fmAlarmStatus)
        Alarms.LowCurrentAlarmSetpointPercentage.SelectedItem = "5"
        Assert.ThrowsAny(Of InvalidCastException)(Sub() Alarms.CurRating1.Text = "")
        Alarms.CurRating1.Text = "37"
        Assert.Equal(CStr(37 * 5 / 100), Alarms.LowCurrentAlarmSetpoint1.Text)
        Alarms.Dispose()
    End Sub

    <Fact>
    Public Sub ChargerConfigurationRead_OfDualChargers_ShowsTheSecondCharger()
        Join(New CommsGenius(Environment.GetEnvironmentVariable("CHARGER_PORT")))
        Dim Config = Open(Of fmChargerConfiguration)(FormEnum.fmChargerConfiguration)
        Config.chkDualChargers.Checked = True
        Config.ValidateChildren()
        Config.btnRead_Click(Nothing, Nothing)
        CG.CloseConnectPort()

        Assert.Equal("SN2403-0158", Config.ChargerSerialNumber2.Text)
        Config.Dispose()
    End Sub

    <Fact>
    Public Sub ChargerSave_OfAValueTyped_WritesThatValue()
        StartMainWindow()
        MAIN_FORM.SystemEqualizeToolStripMenuItem.PerformClick()
        Dim Window = MAIN_FORM.MdiChildren.OfType(Of fmSystemEqualize).Single
        Global.BelnoRa.My.MySettings.Default.SkipSaveWarning = True
        MAIN_FORM.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.PerformClick()
        TypeInto(Window.EqualizeAcOnDelay, "7")
        MAIN_FORM.SaveNonVolatileToolStripMenuItem.PerformClick()
        ' A value typed after a save.
        TypeInto(Window.EqualizeAcOnDelay, "3")
        MAIN_FORM.SaveNonVolatileToolStripMenuItem.PerformClick()
        Assert.True(CG.SystemSettings())
        Assert.Equal(3, CInt(CG.SystemRecord.ST03EqualizeAcOnDelay))

        ' With the warning shown, a value typed into a box that is not the window's first and
        ' still has the focus.
        Global.BelnoRa.My.MySettings.Default.SkipSaveWarning = False
        TypeInto(Window.EqualizeAcOnDelay, "9", False)
        MAIN_FORM.SaveNonVolatileToolStripMenuItem.PerformClick()
        Assert.True(CG.SystemSettings())
        CG.CloseConnectPort()
        Assert.Equal(9, CInt(CG.SystemRecord.ST03EqualizeAcOnDelay))
    End Sub

    <Fact>
    Public Sub RevertToAChemistry_ChangesTheRecordAndTheRanges()
        MAIN_FORM.FloodedLeadAcidToolStripMenuItem.PerformClick()

        Assert.Equal(CommsGenius.BatteryTypeEnum.FLOOD, CType(CG.SystemRecord.ST24BattChemistry, CommsGenius.BatteryTypeEnum))
        Assert.Equal(CG.FLOOD_GUID, CG.MinMax.SystemID)
        Assert.Equal(CG.DefaultsTable.SystemData.FindBySystemIDDeviceIDStateID(CG.FLOOD_GUID, 0, 0).ST02EqualizeSetpointPerCell,
                     CG.SystemRecord.ST02EqualizeSetpointPerCell)
    End Sub

    <Fact>
    Public Sub LoadCalFile_OfASavedFile_RestoresTheRecord()
        Dim FileName As String = Path.GetTempFileName()
        Dim SavedCells As Short = CG.SystemRecord.ST23CellCount
        Global.BelnoRa.My.MySettings.Default.DefaultSaveFile = FileName
        Assert.True(SaveCalData())
        ' A second save of the same file writes the settings as they are then.
        CG.SystemRecord.ST23CellCount = SavedCells + 1
        Assert.True(SaveCalData())

        CG.SystemRecord.ST23CellCount = SavedCells + 2
        LoadCalFile(FileName)
        File.Delete(FileName)

        Assert.Equal(CShort(SavedCells + 1), CG.SystemRecord.ST23CellCount)
    End Sub
End Class
