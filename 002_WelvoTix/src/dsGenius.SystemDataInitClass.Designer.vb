Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SystemDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSystemID = New Global.System.Data.DataColumn("SystemID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemID)
            Me.columnDeviceID = New Global.System.Data.DataColumn("DeviceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceID)
            Me.columnStateID = New Global.System.Data.DataColumn("StateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnOwner = New Global.System.Data.DataColumn("Owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner)
            Me.columnValidationKey = New Global.System.Data.DataColumn("ValidationKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationKey)
            Me.columnUseLastProtocolInfo = New Global.System.Data.DataColumn("UseLastProtocolInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseLastProtocolInfo)
            Me.columnProtocol = New Global.System.Data.DataColumn("Protocol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol)
            Me.columnReadOnly = New Global.System.Data.DataColumn("ReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.columnReadOnly.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ReadOnlyColumn")
            Me.columnReadOnly.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnReadOnly")
            Me.columnReadOnly.ExtendedProperties.Add("Generator_UserColumnName", "ReadOnly")
            MyBase.Columns.Add(Me.columnReadOnly)
            Me.columnIPaddress = New Global.System.Data.DataColumn("IPaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPaddress)
            Me.columnPort = New Global.System.Data.DataColumn("Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPort)
            Me.columnSC1PeriodicEqualize = New Global.System.Data.DataColumn("SC1PeriodicEqualize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC1PeriodicEqualize)
            Me.columnSC2AutomaticEqualize = New Global.System.Data.DataColumn("SC2AutomaticEqualize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC2AutomaticEqualize)
            Me.columnSC3FloatMode = New Global.System.Data.DataColumn("SC3FloatMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC3FloatMode)
            Me.columnSC4PerodicBatteryCheck = New Global.System.Data.DataColumn("SC4PerodicBatteryCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC4PerodicBatteryCheck)
            Me.columnSC5PeriodicRedundCheck = New Global.System.Data.DataColumn("SC5PeriodicRedundCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC5PeriodicRedundCheck)
            Me.columnSC6TempCompensation = New Global.System.Data.DataColumn("SC6TempCompensation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC6TempCompensation)
            Me.columnSC7TimedEqualize = New Global.System.Data.DataColumn("SC7TimedEqualize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC7TimedEqualize)
            Me.columnSC8BatteryCheck = New Global.System.Data.DataColumn("SC8BatteryCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC8BatteryCheck)
            Me.columnSC9RedundancyCheck = New Global.System.Data.DataColumn("SC9RedundancyCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC9RedundancyCheck)
            Me.columnSC10EnableDemandAutoEqualize = New Global.System.Data.DataColumn("SC10EnableDemandAutoEqualize", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC10EnableDemandAutoEqualize)
            Me.columnSS1NonVolMemError = New Global.System.Data.DataColumn("SS1NonVolMemError", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS1NonVolMemError)
            Me.columnSS2BatteryError = New Global.System.Data.DataColumn("SS2BatteryError", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS2BatteryError)
            Me.columnSS3TempSensorError = New Global.System.Data.DataColumn("SS3TempSensorError", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS3TempSensorError)
            Me.columnSS4TempSensorShort = New Global.System.Data.DataColumn("SS4TempSensorShort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS4TempSensorShort)
            Me.columnSS5TempSensorOpen = New Global.System.Data.DataColumn("SS5TempSensorOpen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS5TempSensorOpen)
            Me.columnSS6Charger1CommFail = New Global.System.Data.DataColumn("SS6Charger1CommFail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS6Charger1CommFail)
            Me.columnSS7Charger2CommFail = New Global.System.Data.DataColumn("SS7Charger2CommFail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS7Charger2CommFail)
            Me.columnSV1ProtocolRevision = New Global.System.Data.DataColumn("SV1ProtocolRevision", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV1ProtocolRevision)
            Me.columnSV2EqualizeTimer = New Global.System.Data.DataColumn("SV2EqualizeTimer", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV2EqualizeTimer)
            Me.columnSV3BatteryCheckTimer = New Global.System.Data.DataColumn("SV3BatteryCheckTimer", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV3BatteryCheckTimer)
            Me.columnSV4RedundancyCheckTimer = New Global.System.Data.DataColumn("SV4RedundancyCheckTimer", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV4RedundancyCheckTimer)
            Me.columnSV5RemoteTemperatureSensor = New Global.System.Data.DataColumn("SV5RemoteTemperatureSensor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV5RemoteTemperatureSensor)
            Me.columnST01FloatSetpointPerCell = New Global.System.Data.DataColumn("ST01FloatSetpointPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST01FloatSetpointPerCell)
            Me.columnST02EqualizeSetpointPerCell = New Global.System.Data.DataColumn("ST02EqualizeSetpointPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST02EqualizeSetpointPerCell)
            Me.columnST03EqualizeAcOnDelay = New Global.System.Data.DataColumn("ST03EqualizeAcOnDelay", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST03EqualizeAcOnDelay)
            Me.columnST04EqualizeTimeLimit = New Global.System.Data.DataColumn("ST04EqualizeTimeLimit", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST04EqualizeTimeLimit)
            Me.columnST05EqualizeTimeInterval = New Global.System.Data.DataColumn("ST05EqualizeTimeInterval", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST05EqualizeTimeInterval)
            Me.columnST06VoltPerCellTempCoefficient = New Global.System.Data.DataColumn("ST06VoltPerCellTempCoefficient", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST06VoltPerCellTempCoefficient)
            Me.columnST07CurrentLimitPercentage = New Global.System.Data.DataColumn("ST07CurrentLimitPercentage", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST07CurrentLimitPercentage)
            Me.columnST08LowCurrentAlarmPercentage = New Global.System.Data.DataColumn("ST08LowCurrentAlarmPercentage", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST08LowCurrentAlarmPercentage)
            Me.columnST09HighDcAlarmPerCell = New Global.System.Data.DataColumn("ST09HighDcAlarmPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST09HighDcAlarmPerCell)
            Me.columnST10OvShutdownPerCell = New Global.System.Data.DataColumn("ST10OvShutdownPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST10OvShutdownPerCell)
            Me.columnST11BatteryDischargeAlarmPerCell = New Global.System.Data.DataColumn("ST11BatteryDischargeAlarmPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST11BatteryDischargeAlarmPerCell)
            Me.columnST12LowDcAlarmPerCell = New Global.System.Data.DataColumn("ST12LowDcAlarmPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST12LowDcAlarmPerCell)
            Me.columnST13EndDischargeAlarmPerCell = New Global.System.Data.DataColumn("ST13EndDischargeAlarmPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST13EndDischargeAlarmPerCell)
            Me.columnST14GroundAlarmSensitivity = New Global.System.Data.DataColumn("ST14GroundAlarmSensitivity", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST14GroundAlarmSensitivity)
            Me.columnST15AlarmRelayDelay = New Global.System.Data.DataColumn("ST15AlarmRelayDelay", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST15AlarmRelayDelay)
            Me.columnST16BatteryTestAlarmPerCell = New Global.System.Data.DataColumn("ST16BatteryTestAlarmPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST16BatteryTestAlarmPerCell)
            Me.columnST17BatteryCheckDuration = New Global.System.Data.DataColumn("ST17BatteryCheckDuration", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST17BatteryCheckDuration)
            Me.columnST18BatteryCheckInterval = New Global.System.Data.DataColumn("ST18BatteryCheckInterval", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST18BatteryCheckInterval)
            Me.columnST19DcBusMinimumPerCell = New Global.System.Data.DataColumn("ST19DcBusMinimumPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST19DcBusMinimumPerCell)
            Me.columnST20RedundancyCheckPerCell = New Global.System.Data.DataColumn("ST20RedundancyCheckPerCell", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST20RedundancyCheckPerCell)
            Me.columnST21RedundancyCheckDuration = New Global.System.Data.DataColumn("ST21RedundancyCheckDuration", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST21RedundancyCheckDuration)
            Me.columnST22RedundancyCheckInterval = New Global.System.Data.DataColumn("ST22RedundancyCheckInterval", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST22RedundancyCheckInterval)
            Me.columnST23CellCount = New Global.System.Data.DataColumn("ST23CellCount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST23CellCount)
            Me.columnST24BattChemistry = New Global.System.Data.DataColumn("ST24BattChemistry", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST24BattChemistry)
            Me.columnSC01RealTime = New Global.System.Data.DataColumn("SC01RealTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSC01RealTime)
            Me.columnI101NetworkProtocol = New Global.System.Data.DataColumn("I101NetworkProtocol", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI101NetworkProtocol)
            Me.columnI102Rs485Parity = New Global.System.Data.DataColumn("I102Rs485Parity", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI102Rs485Parity)
            Me.columnI103Rs485DataRate = New Global.System.Data.DataColumn("I103Rs485DataRate", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI103Rs485DataRate)
            Me.columnI104Rs485OnOffDelay = New Global.System.Data.DataColumn("I104Rs485OnOffDelay", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI104Rs485OnOffDelay)
            Me.columnI201TcpIpAddress = New Global.System.Data.DataColumn("I201TcpIpAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI201TcpIpAddress)
            Me.columnI202TcpIpSubnetMask = New Global.System.Data.DataColumn("I202TcpIpSubnetMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI202TcpIpSubnetMask)
            Me.columnI203GatewayAddress = New Global.System.Data.DataColumn("I203GatewayAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI203GatewayAddress)
            Me.columnI204NetworkTimeOut = New Global.System.Data.DataColumn("I204NetworkTimeOut", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI204NetworkTimeOut)
            Me.columnI301ModBusSerialAddress1 = New Global.System.Data.DataColumn("I301ModBusSerialAddress1", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI301ModBusSerialAddress1)
            Me.columnI302TcpIpPort = New Global.System.Data.DataColumn("I302TcpIpPort", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI302TcpIpPort)
            Me.columnI401Dnp3Address = New Global.System.Data.DataColumn("I401Dnp3Address", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI401Dnp3Address)
            Me.columnI402Dnp3Destination = New Global.System.Data.DataColumn("I402Dnp3Destination", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI402Dnp3Destination)
            Me.columnI403Dnp3DNP3UnsolicEn = New Global.System.Data.DataColumn("I403Dnp3DNP3UnsolicEn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI403Dnp3DNP3UnsolicEn)
            Me.columnI404Dnp3IndenfinteRetry = New Global.System.Data.DataColumn("I404Dnp3IndenfinteRetry", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI404Dnp3IndenfinteRetry)
            Me.columnI405Dnp3Timeout = New Global.System.Data.DataColumn("I405Dnp3Timeout", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI405Dnp3Timeout)
            Me.columnI406DnpRetryCount = New Global.System.Data.DataColumn("I406DnpRetryCount", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI406DnpRetryCount)
            Me.columnSI01VendorName1 = New Global.System.Data.DataColumn("SI01VendorName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI01VendorName1)
            Me.columnSI02SerialNumber = New Global.System.Data.DataColumn("SI02SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI02SerialNumber)
            Me.columnSI03SoftwareRev = New Global.System.Data.DataColumn("SI03SoftwareRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI03SoftwareRev)
            Me.columnSI04VendorURL = New Global.System.Data.DataColumn("SI04VendorURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI04VendorURL)
            Me.columnSI05ProductName = New Global.System.Data.DataColumn("SI05ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI05ProductName)
            Me.columnSI06ModelName = New Global.System.Data.DataColumn("SI06ModelName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI06ModelName)
            Me.columnSI07BuildDate = New Global.System.Data.DataColumn("SI07BuildDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI07BuildDate)
            Me.columnSI07CPIRev = New Global.System.Data.DataColumn("SI07CPIRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI07CPIRev)
            Me.columnSW1DualChargers = New Global.System.Data.DataColumn("SW1DualChargers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSW1DualChargers)
            Me.columnSW2NetworkAccess = New Global.System.Data.DataColumn("SW2NetworkAccess", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSW2NetworkAccess)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSystemID, Me.columnDeviceID, Me.columnStateID}, true))
            Me.columnSystemID.AutoIncrementSeed = 1
            Me.columnSystemID.AllowDBNull = false
            Me.columnDeviceID.AllowDBNull = false
            Me.columnDeviceID.Caption = "Column1"
            Me.columnDeviceID.DefaultValue = CType(0,Integer)
            Me.columnStateID.AllowDBNull = false
            Me.columnStateID.Caption = "Column1"
            Me.columnStateID.DefaultValue = CType(0,Integer)
            Me.columnDescription.DefaultValue = CType("Standard",String)
            Me.columnDateCreated.DefaultValue = CType("#1/1/08#",String)
            Me.columnOwner.DefaultValue = CType("SELMEZA",String)
            Me.columnValidationKey.DefaultValue = CType("ValKey",String)
            Me.columnUseLastProtocolInfo.DefaultValue = CType(false,Boolean)
            Me.columnProtocol.DefaultValue = CType(0,Integer)
            Me.columnReadOnly.DefaultValue = CType(false,Boolean)
            Me.columnIPaddress.DefaultValue = CType("192.168.001.033",String)
            Me.columnPort.DefaultValue = CType("502",String)
            Me.columnSC1PeriodicEqualize.DefaultValue = CType(false,Boolean)
            Me.columnSC2AutomaticEqualize.DefaultValue = CType(false,Boolean)
            Me.columnSC3FloatMode.Caption = "SC4FloatMode"
            Me.columnSC3FloatMode.DefaultValue = CType(false,Boolean)
            Me.columnSC4PerodicBatteryCheck.Caption = "SC5PerodicBatteryCheck"
            Me.columnSC4PerodicBatteryCheck.DefaultValue = CType(false,Boolean)
            Me.columnSC5PeriodicRedundCheck.Caption = "SC7PeriodicRedundCheck"
            Me.columnSC5PeriodicRedundCheck.DefaultValue = CType(false,Boolean)
            Me.columnSC6TempCompensation.Caption = "SC8TempCompensation"
            Me.columnSC6TempCompensation.DefaultValue = CType(false,Boolean)
            Me.columnSC7TimedEqualize.Caption = "SC2TimedEqualize"
            Me.columnSC7TimedEqualize.DefaultValue = CType(false,Boolean)
            Me.columnSC8BatteryCheck.DefaultValue = CType(false,Boolean)
            Me.columnSC9RedundancyCheck.Caption = "Column1"
            Me.columnSC9RedundancyCheck.DefaultValue = CType(false,Boolean)
            Me.columnSC10EnableDemandAutoEqualize.DefaultValue = CType(false,Boolean)
            Me.columnSS1NonVolMemError.DefaultValue = CType(false,Boolean)
            Me.columnSS2BatteryError.DefaultValue = CType(false,Boolean)
            Me.columnSS3TempSensorError.DefaultValue = CType(false,Boolean)
            Me.columnSS4TempSensorShort.Caption = "SS3TempSensorError"
            Me.columnSS4TempSensorShort.DefaultValue = CType(false,Boolean)
            Me.columnSS5TempSensorOpen.Caption = "SS3TempSensorError"
            Me.columnSS5TempSensorOpen.DefaultValue = CType(false,Boolean)
            Me.columnSS6Charger1CommFail.Caption = "SS3TempSensorError"
            Me.columnSS6Charger1CommFail.DefaultValue = CType(false,Boolean)
            Me.columnSS7Charger2CommFail.Caption = "SS3TempSensorError"
            Me.columnSS7Charger2CommFail.DefaultValue = CType(false,Boolean)
            Me.columnSV1ProtocolRevision.DefaultValue = CType(0,UShort)
            Me.columnSV2EqualizeTimer.Caption = "SV1EqualizeTimer"
            Me.columnSV2EqualizeTimer.DefaultValue = CType(0,UShort)
            Me.columnSV3BatteryCheckTimer.Caption = "SV2BatteryCheckTimer"
            Me.columnSV3BatteryCheckTimer.DefaultValue = CType(0,UShort)
            Me.columnSV4RedundancyCheckTimer.Caption = "SV5RedundancyCheckTimer"
            Me.columnSV4RedundancyCheckTimer.DefaultValue = CType(0,UShort)
            Me.columnSV5RemoteTemperatureSensor.DefaultValue = CType(0,Short)
            Me.columnST01FloatSetpointPerCell.Caption = "ST"
            Me.columnST01FloatSetpointPerCell.DefaultValue = CType(23450,UShort)
            Me.columnST02EqualizeSetpointPerCell.Caption = "ST"
            Me.columnST02EqualizeSetpointPerCell.DefaultValue = CType(23500,UShort)
            Me.columnST03EqualizeAcOnDelay.Caption = "ST"
            Me.columnST03EqualizeAcOnDelay.DefaultValue = CType(5,UShort)
            Me.columnST04EqualizeTimeLimit.Caption = "ST"
            Me.columnST04EqualizeTimeLimit.DefaultValue = CType(12,UShort)
            Me.columnST05EqualizeTimeInterval.Caption = "ST"
            Me.columnST05EqualizeTimeInterval.DefaultValue = CType(30,UShort)
            Me.columnST06VoltPerCellTempCoefficient.Caption = "ST"
            Me.columnST06VoltPerCellTempCoefficient.DefaultValue = CType(400,UShort)
            Me.columnST07CurrentLimitPercentage.Caption = "ST"
            Me.columnST07CurrentLimitPercentage.DefaultValue = CType(10500,UShort)
            Me.columnST08LowCurrentAlarmPercentage.Caption = "ST"
            Me.columnST08LowCurrentAlarmPercentage.DefaultValue = CType(5000,UShort)
            Me.columnST09HighDcAlarmPerCell.Caption = "ST"
            Me.columnST09HighDcAlarmPerCell.DefaultValue = CType(24500,UShort)
            Me.columnST10OvShutdownPerCell.Caption = "ST"
            Me.columnST10OvShutdownPerCell.DefaultValue = CType(25000,UShort)
            Me.columnST11BatteryDischargeAlarmPerCell.Caption = "ST"
            Me.columnST11BatteryDischargeAlarmPerCell.DefaultValue = CType(20500,UShort)
            Me.columnST12LowDcAlarmPerCell.Caption = "ST"
            Me.columnST12LowDcAlarmPerCell.DefaultValue = CType(18500,UShort)
            Me.columnST13EndDischargeAlarmPerCell.Caption = "ST"
            Me.columnST13EndDischargeAlarmPerCell.DefaultValue = CType(17500,UShort)
            Me.columnST14GroundAlarmSensitivity.AllowDBNull = false
            Me.columnST14GroundAlarmSensitivity.Caption = "ST"
            Me.columnST14GroundAlarmSensitivity.DefaultValue = CType(4,UShort)
            Me.columnST15AlarmRelayDelay.Caption = "ST"
            Me.columnST15AlarmRelayDelay.DefaultValue = CType(30,UShort)
            Me.columnST16BatteryTestAlarmPerCell.Caption = "ST"
            Me.columnST16BatteryTestAlarmPerCell.DefaultValue = CType(20000,UShort)
            Me.columnST17BatteryCheckDuration.Caption = "ST"
            Me.columnST17BatteryCheckDuration.DefaultValue = CType(5,UShort)
            Me.columnST18BatteryCheckInterval.Caption = "ST"
            Me.columnST18BatteryCheckInterval.DefaultValue = CType(30,UShort)
            Me.columnST19DcBusMinimumPerCell.Caption = "ST"
            Me.columnST19DcBusMinimumPerCell.DefaultValue = CType(21750,UShort)
            Me.columnST20RedundancyCheckPerCell.Caption = "ST"
            Me.columnST20RedundancyCheckPerCell.DefaultValue = CType(1000,UShort)
            Me.columnST21RedundancyCheckDuration.Caption = "ST"
            Me.columnST21RedundancyCheckDuration.DefaultValue = CType(15,UShort)
            Me.columnST22RedundancyCheckInterval.Caption = "ST"
            Me.columnST22RedundancyCheckInterval.DefaultValue = CType(30,UShort)
            Me.columnST23CellCount.Caption = "Column2"
            Me.columnST23CellCount.DefaultValue = CType(0,Short)
            Me.columnST24BattChemistry.DefaultValue = CType(2,Short)
            Me.columnSC01RealTime.DefaultValue = CType(Me.columnSC01RealTime_defaultValue,Date)
            Me.columnI101NetworkProtocol.DefaultValue = CType(0,UShort)
            Me.columnI102Rs485Parity.Caption = "I101NetworkProtocol"
            Me.columnI102Rs485Parity.DefaultValue = CType(0,UShort)
            Me.columnI103Rs485DataRate.Caption = "I101NetworkProtocol"
            Me.columnI103Rs485DataRate.DefaultValue = CType(5760,UShort)
            Me.columnI104Rs485OnOffDelay.Caption = "I101NetworkProtocol"
            Me.columnI104Rs485OnOffDelay.DefaultValue = CType(0,UShort)
            Me.columnI201TcpIpAddress.Caption = "I20"
            Me.columnI201TcpIpAddress.DefaultValue = CType("192.168.010.148",String)
            Me.columnI202TcpIpSubnetMask.Caption = "I20"
            Me.columnI202TcpIpSubnetMask.DefaultValue = CType("255.255.255.000",String)
            Me.columnI203GatewayAddress.Caption = "I20"
            Me.columnI203GatewayAddress.DefaultValue = CType("192.168.010.001",String)
            Me.columnI204NetworkTimeOut.DefaultValue = CType(33,UShort)
            Me.columnI301ModBusSerialAddress1.Caption = "I301ModBusSerialAddress"
            Me.columnI301ModBusSerialAddress1.DefaultValue = CType(2,UShort)
            Me.columnI302TcpIpPort.DefaultValue = CType(502,UShort)
            Me.columnI401Dnp3Address.DefaultValue = CType(78,UShort)
            Me.columnI402Dnp3Destination.Caption = "I401Dnp3Address"
            Me.columnI402Dnp3Destination.DefaultValue = CType(79,UShort)
            Me.columnI403Dnp3DNP3UnsolicEn.Caption = ""
            Me.columnI403Dnp3DNP3UnsolicEn.DefaultValue = CType(true,Boolean)
            Me.columnI404Dnp3IndenfinteRetry.Caption = "I401Dnp3Address"
            Me.columnI404Dnp3IndenfinteRetry.DefaultValue = CType(3,UShort)
            Me.columnI405Dnp3Timeout.Caption = "I401Dnp3Address"
            Me.columnI405Dnp3Timeout.DefaultValue = CType(17,UShort)
            Me.columnI406DnpRetryCount.DefaultValue = CType(5,UShort)
            Me.columnSI01VendorName1.Caption = "SI01VendorName"
            Me.columnSI01VendorName1.DefaultValue = CType("",String)
            Me.columnSI02SerialNumber.Caption = "SI0"
            Me.columnSI02SerialNumber.DefaultValue = CType("",String)
            Me.columnSI03SoftwareRev.Caption = "SI0"
            Me.columnSI03SoftwareRev.DefaultValue = CType("",String)
            Me.columnSI04VendorURL.Caption = "SI0"
            Me.columnSI04VendorURL.DefaultValue = CType("",String)
            Me.columnSI05ProductName.Caption = "SI0"
            Me.columnSI05ProductName.DefaultValue = CType("",String)
            Me.columnSI06ModelName.Caption = "SI0"
            Me.columnSI06ModelName.DefaultValue = CType("",String)
            Me.columnSI07BuildDate.DefaultValue = CType("",String)
            Me.columnSI07CPIRev.Caption = "SI07BuildDate"
            Me.columnSI07CPIRev.DefaultValue = CType("",String)
            Me.columnSW1DualChargers.DefaultValue = CType(false,Boolean)
            Me.columnSW2NetworkAccess.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSystemDataRow() As SystemDataRow
            Return CType(Me.NewRow,SystemDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SystemDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SystemDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SystemDataRowChanged(Me, New SystemDataRowChangeEvent(CType(e.Row,SystemDataRow), e.Action))
        End Sub
        
    End Class
    
End Class
