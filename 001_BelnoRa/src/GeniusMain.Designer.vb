<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeniusMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeniusMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveSettingsAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveNonVolatileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.OpenSELMEZADefaultSettingFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NiCadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VLRAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FloodedLeadAcidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadOnlySettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChargerConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OperatingModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemEqualizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlarmStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BatteryRedundancyCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TempCompSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DualChargersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllowNetworkAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsePCSystemTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DownloadChargerDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickStartGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolsMenuItem1, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(892, 23)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem, Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.SaveSettingsAsToolStripMenuItem, Me.SaveNonVolatileToolStripMenuItem, Me.ToolStripSeparator7, Me.OpenSELMEZADefaultSettingFileToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 17)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Image = CType(resources.GetObject("OpenMenuItem.Image"), System.Drawing.Image)
        Me.OpenMenuItem.Name = "OpenMenuItem"
        Me.OpenMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.OpenMenuItem.Text = "Open settings file . . ."
        '
        'LoadConfigurationSettingFromCommsGeniusToolStripMenuItem
        '
        Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.Name = "LoadConfigurationSettingFromCommsGeniusToolStripMenuItem"
        Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.LoadConfigurationSettingFromCommsGeniusToolStripMenuItem.Text = "Open Charger(s) settings via CommsGenius"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(408, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.SaveToolStripMenuItem.Text = "Save settings file"
        '
        'SaveSettingsAsToolStripMenuItem
        '
        Me.SaveSettingsAsToolStripMenuItem.Image = CType(resources.GetObject("SaveSettingsAsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveSettingsAsToolStripMenuItem.Name = "SaveSettingsAsToolStripMenuItem"
        Me.SaveSettingsAsToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.SaveSettingsAsToolStripMenuItem.Text = "Save settings file as . . ."
        '
        'SaveNonVolatileToolStripMenuItem
        '
        Me.SaveNonVolatileToolStripMenuItem.Name = "SaveNonVolatileToolStripMenuItem"
        Me.SaveNonVolatileToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveNonVolatileToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.SaveNonVolatileToolStripMenuItem.Text = "Save settings to charger(s) via CommsGenius"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(408, 6)
        '
        'OpenSELMEZADefaultSettingFileToolStripMenuItem
        '
        Me.OpenSELMEZADefaultSettingFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NiCadToolStripMenuItem, Me.VLRAToolStripMenuItem, Me.FloodedLeadAcidToolStripMenuItem})
        Me.OpenSELMEZADefaultSettingFileToolStripMenuItem.Name = "OpenSELMEZADefaultSettingFileToolStripMenuItem"
        Me.OpenSELMEZADefaultSettingFileToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.OpenSELMEZADefaultSettingFileToolStripMenuItem.Text = "Revert to SELMEZA default settings"
        '
        'NiCadToolStripMenuItem
        '
        Me.NiCadToolStripMenuItem.Name = "NiCadToolStripMenuItem"
        Me.NiCadToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.NiCadToolStripMenuItem.Text = "NiCad"
        '
        'VLRAToolStripMenuItem
        '
        Me.VLRAToolStripMenuItem.Name = "VLRAToolStripMenuItem"
        Me.VLRAToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.VLRAToolStripMenuItem.Text = "VRLA"
        '
        'FloodedLeadAcidToolStripMenuItem
        '
        Me.FloodedLeadAcidToolStripMenuItem.Name = "FloodedLeadAcidToolStripMenuItem"
        Me.FloodedLeadAcidToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FloodedLeadAcidToolStripMenuItem.Text = "Flooded Lead Acid"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(408, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(411, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadOnlySettingsToolStripMenuItem, Me.MetersToolStripMenuItem, Me.ChargerConfigToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem1, Me.OperatingModeToolStripMenuItem, Me.ToolStripSeparator2, Me.SettingsToolStripMenuItem, Me.SystemEqualizeToolStripMenuItem, Me.SystemOutputToolStripMenuItem, Me.AlarmStatusToolStripMenuItem, Me.BatteryRedundancyCheckToolStripMenuItem, Me.TempCompSystemToolStripMenuItem, Me.CommunicationToolStripMenuItem, Me.ClockToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(45, 17)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ReadOnlySettingsToolStripMenuItem
        '
        Me.ReadOnlySettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ReadOnlySettingsToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReadOnlySettingsToolStripMenuItem.Name = "ReadOnlySettingsToolStripMenuItem"
        Me.ReadOnlySettingsToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ReadOnlySettingsToolStripMenuItem.Text = "Read Only Settings"
        '
        'MetersToolStripMenuItem
        '
        Me.MetersToolStripMenuItem.CheckOnClick = True
        Me.MetersToolStripMenuItem.Name = "MetersToolStripMenuItem"
        Me.MetersToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.MetersToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MetersToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.MetersToolStripMenuItem.Text = "&Meters"
        Me.MetersToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ChargerConfigToolStripMenuItem
        '
        Me.ChargerConfigToolStripMenuItem.CheckOnClick = True
        Me.ChargerConfigToolStripMenuItem.Name = "ChargerConfigToolStripMenuItem"
        Me.ChargerConfigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargerConfigToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ChargerConfigToolStripMenuItem.Text = "&Charger Configuration"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(245, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem1.Text = "Real Time Controls"
        '
        'OperatingModeToolStripMenuItem
        '
        Me.OperatingModeToolStripMenuItem.CheckOnClick = True
        Me.OperatingModeToolStripMenuItem.Name = "OperatingModeToolStripMenuItem"
        Me.OperatingModeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OperatingModeToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.OperatingModeToolStripMenuItem.Text = "&Operating Mode"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(245, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SystemEqualizeToolStripMenuItem
        '
        Me.SystemEqualizeToolStripMenuItem.CheckOnClick = True
        Me.SystemEqualizeToolStripMenuItem.Name = "SystemEqualizeToolStripMenuItem"
        Me.SystemEqualizeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SystemEqualizeToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SystemEqualizeToolStripMenuItem.Text = "System &Equalize"
        '
        'SystemOutputToolStripMenuItem
        '
        Me.SystemOutputToolStripMenuItem.CheckOnClick = True
        Me.SystemOutputToolStripMenuItem.Name = "SystemOutputToolStripMenuItem"
        Me.SystemOutputToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.SystemOutputToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SystemOutputToolStripMenuItem.Text = "System Out&put"
        '
        'AlarmStatusToolStripMenuItem
        '
        Me.AlarmStatusToolStripMenuItem.CheckOnClick = True
        Me.AlarmStatusToolStripMenuItem.Name = "AlarmStatusToolStripMenuItem"
        Me.AlarmStatusToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AlarmStatusToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AlarmStatusToolStripMenuItem.Text = "&Alarm Status"
        '
        'BatteryRedundancyCheckToolStripMenuItem
        '
        Me.BatteryRedundancyCheckToolStripMenuItem.CheckOnClick = True
        Me.BatteryRedundancyCheckToolStripMenuItem.Name = "BatteryRedundancyCheckToolStripMenuItem"
        Me.BatteryRedundancyCheckToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BatteryRedundancyCheckToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BatteryRedundancyCheckToolStripMenuItem.Text = "&Battery Check"
        '
        'TempCompSystemToolStripMenuItem
        '
        Me.TempCompSystemToolStripMenuItem.CheckOnClick = True
        Me.TempCompSystemToolStripMenuItem.Name = "TempCompSystemToolStripMenuItem"
        Me.TempCompSystemToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TempCompSystemToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.TempCompSystemToolStripMenuItem.Text = "&Temp Comp System"
        '
        'CommunicationToolStripMenuItem
        '
        Me.CommunicationToolStripMenuItem.CheckOnClick = True
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        Me.CommunicationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.CommunicationToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.CommunicationToolStripMenuItem.Text = "Communicatio&n"
        '
        'ClockToolStripMenuItem
        '
        Me.ClockToolStripMenuItem.CheckOnClick = True
        Me.ClockToolStripMenuItem.Name = "ClockToolStripMenuItem"
        Me.ClockToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ClockToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ClockToolStripMenuItem.Text = "Cloc&k"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DualChargersToolStripMenuItem, Me.AllowNetworkAccessToolStripMenuItem, Me.UsePCSystemTimeToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'DualChargersToolStripMenuItem
        '
        Me.DualChargersToolStripMenuItem.CheckOnClick = True
        Me.DualChargersToolStripMenuItem.Name = "DualChargersToolStripMenuItem"
        Me.DualChargersToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DualChargersToolStripMenuItem.Text = "Dual Chargers"
        '
        'AllowNetworkAccessToolStripMenuItem
        '
        Me.AllowNetworkAccessToolStripMenuItem.CheckOnClick = True
        Me.AllowNetworkAccessToolStripMenuItem.Name = "AllowNetworkAccessToolStripMenuItem"
        Me.AllowNetworkAccessToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AllowNetworkAccessToolStripMenuItem.Text = "Allow Network Access"
        '
        'UsePCSystemTimeToolStripMenuItem
        '
        Me.UsePCSystemTimeToolStripMenuItem.Checked = True
        Me.UsePCSystemTimeToolStripMenuItem.CheckOnClick = True
        Me.UsePCSystemTimeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UsePCSystemTimeToolStripMenuItem.Name = "UsePCSystemTimeToolStripMenuItem"
        Me.UsePCSystemTimeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.UsePCSystemTimeToolStripMenuItem.Text = "Use PC System Time "
        '
        'ToolsMenuItem1
        '
        Me.ToolsMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateFirmwareToolStripMenuItem, Me.DownloadChargerDataToolStripMenuItem})
        Me.ToolsMenuItem1.Name = "ToolsMenuItem1"
        Me.ToolsMenuItem1.Size = New System.Drawing.Size(49, 17)
        Me.ToolsMenuItem1.Text = "Tools"
        Me.ToolsMenuItem1.Visible = False
        '
        'UpdateFirmwareToolStripMenuItem
        '
        Me.UpdateFirmwareToolStripMenuItem.Name = "UpdateFirmwareToolStripMenuItem"
        Me.UpdateFirmwareToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.UpdateFirmwareToolStripMenuItem.Text = "Update CommsGenius Firmware"
        Me.UpdateFirmwareToolStripMenuItem.Visible = False
        '
        'DownloadChargerDataToolStripMenuItem
        '
        Me.DownloadChargerDataToolStripMenuItem.CheckOnClick = True
        Me.DownloadChargerDataToolStripMenuItem.Enabled = False
        Me.DownloadChargerDataToolStripMenuItem.Name = "DownloadChargerDataToolStripMenuItem"
        Me.DownloadChargerDataToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.DownloadChargerDataToolStripMenuItem.Text = "Download Charger Data"
        Me.DownloadChargerDataToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.QuickStartGuideToolStripMenuItem, Me.ToolStripSeparator4, Me.AboutToolStripMenuItem, Me.ToolStripSeparator5, Me.ToolStripMenuItem2})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 17)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Image = My.Resources.Resources.Help1
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.HelpToolStripMenuItem1.Text = "Help File"
        '
        'QuickStartGuideToolStripMenuItem
        '
        Me.QuickStartGuideToolStripMenuItem.Name = "QuickStartGuideToolStripMenuItem"
        Me.QuickStartGuideToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.QuickStartGuideToolStripMenuItem.Text = "Quick Start Guide"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(180, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.message1
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(180, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem2.Text = "Reset Warnings"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 635)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(892, 22)
        Me.StatusStrip1.TabIndex = 18
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.ToolStripStatusLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(114, 17)
        Me.ToolStripStatusLabel2.Text = "Communication Details"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.MenuBar
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = "  "
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.SystemColors.MenuBar
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(107, 17)
        Me.StatusLabel.Text = "Communication : Idle"
        '
        'GeniusMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(892, 657)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "GeniusMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolsMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateFirmwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperatingModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemEqualizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlarmStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatteryRedundancyCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TempCompSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargerConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveNonVolatileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DualChargersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllowNetworkAccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadConfigurationSettingFromCommsGeniusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UsePCSystemTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadChargerDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadOnlySettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickStartGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSELMEZADefaultSettingFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSettingsAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloodedLeadAcidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NiCadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VLRAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
End Class
