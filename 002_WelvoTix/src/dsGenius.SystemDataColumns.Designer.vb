Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SystemDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SystemDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I101NetworkProtocolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI101NetworkProtocol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I102Rs485ParityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI102Rs485Parity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I103Rs485DataRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI103Rs485DataRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I104Rs485OnOffDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI104Rs485OnOffDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I201TcpIpAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI201TcpIpAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I202TcpIpSubnetMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI202TcpIpSubnetMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I203GatewayAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI203GatewayAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I204NetworkTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI204NetworkTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I301ModBusSerialAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI301ModBusSerialAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I302TcpIpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI302TcpIpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I401Dnp3AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI401Dnp3Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I402Dnp3DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI402Dnp3Destination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I403Dnp3DNP3UnsolicEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI403Dnp3DNP3UnsolicEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I404Dnp3IndenfinteRetryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI404Dnp3IndenfinteRetry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I405Dnp3TimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI405Dnp3Timeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I406DnpRetryCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI406DnpRetryCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI01VendorName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI01VendorName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI02SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI02SerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI03SoftwareRevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI03SoftwareRev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI04VendorURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI04VendorURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI05ProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI05ProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI06ModelNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI06ModelName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI07BuildDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI07BuildDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SI07CPIRevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI07CPIRev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SW1DualChargersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSW1DualChargers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SW2NetworkAccessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSW2NetworkAccess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SystemDataRow
            Get
                Return CType(Me.Rows(index),SystemDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemDataRowChanging As SystemDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemDataRowChanged As SystemDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemDataRowDeleting As SystemDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SystemDataRowDeleted As SystemDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSystemDataRow(ByVal row As SystemDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSystemDataRow( _
                    ByVal SystemID As System.Guid,  _
                    ByVal DeviceID As Integer,  _
                    ByVal StateID As Integer,  _
                    ByVal Description As String,  _
                    ByVal DateCreated As String,  _
                    ByVal Owner As String,  _
                    ByVal ValidationKey As String,  _
                    ByVal UseLastProtocolInfo As Boolean,  _
                    ByVal Protocol As Integer,  _
                    ByVal _ReadOnly As Boolean,  _
                    ByVal IPaddress As String,  _
                    ByVal Port As String,  _
                    ByVal SC1PeriodicEqualize As Boolean,  _
                    ByVal SC2AutomaticEqualize As Boolean,  _
                    ByVal SC3FloatMode As Boolean,  _
                    ByVal SC4PerodicBatteryCheck As Boolean,  _
                    ByVal SC5PeriodicRedundCheck As Boolean,  _
                    ByVal SC6TempCompensation As Boolean,  _
                    ByVal SC7TimedEqualize As Boolean,  _
                    ByVal SC8BatteryCheck As Boolean,  _
                    ByVal SC9RedundancyCheck As Boolean,  _
                    ByVal SC10EnableDemandAutoEqualize As Boolean,  _
                    ByVal SS1NonVolMemError As Boolean,  _
                    ByVal SS2BatteryError As Boolean,  _
                    ByVal SS3TempSensorError As Boolean,  _
                    ByVal SS4TempSensorShort As Boolean,  _
                    ByVal SS5TempSensorOpen As Boolean,  _
                    ByVal SS6Charger1CommFail As Boolean,  _
                    ByVal SS7Charger2CommFail As Boolean,  _
                    ByVal SV1ProtocolRevision As System.UInt16,  _
                    ByVal SV2EqualizeTimer As System.UInt16,  _
                    ByVal SV3BatteryCheckTimer As System.UInt16,  _
                    ByVal SV4RedundancyCheckTimer As System.UInt16,  _
                    ByVal SV5RemoteTemperatureSensor As Short,  _
                    ByVal ST01FloatSetpointPerCell As System.UInt16,  _
                    ByVal ST02EqualizeSetpointPerCell As System.UInt16,  _
                    ByVal ST03EqualizeAcOnDelay As System.UInt16,  _
                    ByVal ST04EqualizeTimeLimit As System.UInt16,  _
                    ByVal ST05EqualizeTimeInterval As System.UInt16,  _
                    ByVal ST06VoltPerCellTempCoefficient As System.UInt16,  _
                    ByVal ST07CurrentLimitPercentage As System.UInt16,  _
                    ByVal ST08LowCurrentAlarmPercentage As System.UInt16,  _
                    ByVal ST09HighDcAlarmPerCell As System.UInt16,  _
                    ByVal ST10OvShutdownPerCell As System.UInt16,  _
                    ByVal ST11BatteryDischargeAlarmPerCell As System.UInt16,  _
                    ByVal ST12LowDcAlarmPerCell As System.UInt16,  _
                    ByVal ST13EndDischargeAlarmPerCell As System.UInt16,  _
                    ByVal ST14GroundAlarmSensitivity As System.UInt16,  _
                    ByVal ST15AlarmRelayDelay As System.UInt16,  _
                    ByVal ST16BatteryTestAlarmPerCell As System.UInt16,  _
                    ByVal ST17BatteryCheckDuration As System.UInt16,  _
                    ByVal ST18BatteryCheckInterval As System.UInt16,  _
                    ByVal ST19DcBusMinimumPerCell As System.UInt16,  _
                    ByVal ST20RedundancyCheckPerCell As System.UInt16,  _
                    ByVal ST21RedundancyCheckDuration As System.UInt16,  _
                    ByVal ST22RedundancyCheckInterval As System.UInt16,  _
                    ByVal ST23CellCount As Short,  _
                    ByVal ST24BattChemistry As Short,  _
                    ByVal SC01RealTime As System.DateTime,  _
                    ByVal I101NetworkProtocol As System.UInt16,  _
                    ByVal I102Rs485Parity As System.UInt16,  _
                    ByVal I103Rs485DataRate As System.UInt16,  _
                    ByVal I104Rs485OnOffDelay As System.UInt16,  _
                    ByVal I201TcpIpAddress As String,  _
                    ByVal I202TcpIpSubnetMask As String,  _
                    ByVal I203GatewayAddress As String,  _
                    ByVal I204NetworkTimeOut As System.UInt16,  _
                    ByVal I301ModBusSerialAddress1 As System.UInt16,  _
                    ByVal I302TcpIpPort As System.UInt16,  _
                    ByVal I401Dnp3Address As System.UInt16,  _
                    ByVal I402Dnp3Destination As System.UInt16,  _
                    ByVal I403Dnp3DNP3UnsolicEn As Boolean,  _
                    ByVal I404Dnp3IndenfinteRetry As System.UInt16,  _
                    ByVal I405Dnp3Timeout As System.UInt16,  _
                    ByVal I406DnpRetryCount As System.UInt16,  _
                    ByVal SI01VendorName1 As String,  _
                    ByVal SI02SerialNumber As String,  _
                    ByVal SI03SoftwareRev As String,  _
                    ByVal SI04VendorURL As String,  _
                    ByVal SI05ProductName As String,  _
                    ByVal SI06ModelName As String,  _
                    ByVal SI07BuildDate As String,  _
                    ByVal SI07CPIRev As String,  _
                    ByVal SW1DualChargers As Boolean,  _
                    ByVal SW2NetworkAccess As Boolean) As SystemDataRow
            Dim rowSystemDataRow As SystemDataRow = CType(Me.NewRow,SystemDataRow)
            Dim columnValuesArray() As Object = New Object() {SystemID, DeviceID, StateID, Description, DateCreated, Owner, ValidationKey, UseLastProtocolInfo, Protocol, _ReadOnly, IPaddress, Port, SC1PeriodicEqualize, SC2AutomaticEqualize, SC3FloatMode, SC4PerodicBatteryCheck, SC5PeriodicRedundCheck, SC6TempCompensation, SC7TimedEqualize, SC8BatteryCheck, SC9RedundancyCheck, SC10EnableDemandAutoEqualize, SS1NonVolMemError, SS2BatteryError, SS3TempSensorError, SS4TempSensorShort, SS5TempSensorOpen, SS6Charger1CommFail, SS7Charger2CommFail, SV1ProtocolRevision, SV2EqualizeTimer, SV3BatteryCheckTimer, SV4RedundancyCheckTimer, SV5RemoteTemperatureSensor, ST01FloatSetpointPerCell, ST02EqualizeSetpointPerCell, ST03EqualizeAcOnDelay, ST04EqualizeTimeLimit, ST05EqualizeTimeInterval, ST06VoltPerCellTempCoefficient, ST07CurrentLimitPercentage, ST08LowCurrentAlarmPercentage, ST09HighDcAlarmPerCell, ST10OvShutdownPerCell, ST11BatteryDischargeAlarmPerCell, ST12LowDcAlarmPerCell, ST13EndDischargeAlarmPerCell, ST14GroundAlarmSensitivity, ST15AlarmRelayDelay, ST16BatteryTestAlarmPerCell, ST17BatteryCheckDuration, ST18BatteryCheckInterval, ST19DcBusMinimumPerCell, ST20RedundancyCheckPerCell, ST21RedundancyCheckDuration, ST22RedundancyCheckInterval, ST23CellCount, ST24BattChemistry, SC01RealTime, I101NetworkProtocol, I102Rs485Parity, I103Rs485DataRate, I104Rs485OnOffDelay, I201TcpIpAddress, I202TcpIpSubnetMask, I203GatewayAddress, I204NetworkTimeOut, I301ModBusSerialAddress1, I302TcpIpPort, I401Dnp3Address, I402Dnp3Destination, I403Dnp3DNP3UnsolicEn, I404Dnp3IndenfinteRetry, I405Dnp3Timeout, I406DnpRetryCount, SI01VendorName1, SI02SerialNumber, SI03SoftwareRev, SI04VendorURL, SI05ProductName, SI06ModelName, SI07BuildDate, SI07CPIRev, SW1DualChargers, SW2NetworkAccess}
            rowSystemDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSystemDataRow)
            Return rowSystemDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySystemIDDeviceIDStateID(ByVal SystemID As System.Guid, ByVal DeviceID As Integer, ByVal StateID As Integer) As SystemDataRow
            Return CType(Me.Rows.Find(New Object() {SystemID, DeviceID, StateID}),SystemDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SystemDataDataTable = CType(MyBase.Clone,SystemDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SystemDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSystemID = MyBase.Columns("SystemID")
            Me.columnDeviceID = MyBase.Columns("DeviceID")
            Me.columnStateID = MyBase.Columns("StateID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnOwner = MyBase.Columns("Owner")
            Me.columnValidationKey = MyBase.Columns("ValidationKey")
            Me.columnUseLastProtocolInfo = MyBase.Columns("UseLastProtocolInfo")
            Me.columnProtocol = MyBase.Columns("Protocol")
            Me.columnReadOnly = MyBase.Columns("ReadOnly")
            Me.columnIPaddress = MyBase.Columns("IPaddress")
            Me.columnPort = MyBase.Columns("Port")
            Me.columnSC1PeriodicEqualize = MyBase.Columns("SC1PeriodicEqualize")
            Me.columnSC2AutomaticEqualize = MyBase.Columns("SC2AutomaticEqualize")
            Me.columnSC3FloatMode = MyBase.Columns("SC3FloatMode")
            Me.columnSC4PerodicBatteryCheck = MyBase.Columns("SC4PerodicBatteryCheck")
            Me.columnSC5PeriodicRedundCheck = MyBase.Columns("SC5PeriodicRedundCheck")
            Me.columnSC6TempCompensation = MyBase.Columns("SC6TempCompensation")
            Me.columnSC7TimedEqualize = MyBase.Columns("SC7TimedEqualize")
            Me.columnSC8BatteryCheck = MyBase.Columns("SC8BatteryCheck")
            Me.columnSC9RedundancyCheck = MyBase.Columns("SC9RedundancyCheck")
            Me.columnSC10EnableDemandAutoEqualize = MyBase.Columns("SC10EnableDemandAutoEqualize")
            Me.columnSS1NonVolMemError = MyBase.Columns("SS1NonVolMemError")
            Me.columnSS2BatteryError = MyBase.Columns("SS2BatteryError")
            Me.columnSS3TempSensorError = MyBase.Columns("SS3TempSensorError")
            Me.columnSS4TempSensorShort = MyBase.Columns("SS4TempSensorShort")
            Me.columnSS5TempSensorOpen = MyBase.Columns("SS5TempSensorOpen")
            Me.columnSS6Charger1CommFail = MyBase.Columns("SS6Charger1CommFail")
            Me.columnSS7Charger2CommFail = MyBase.Columns("SS7Charger2CommFail")
            Me.columnSV1ProtocolRevision = MyBase.Columns("SV1ProtocolRevision")
            Me.columnSV2EqualizeTimer = MyBase.Columns("SV2EqualizeTimer")
            Me.columnSV3BatteryCheckTimer = MyBase.Columns("SV3BatteryCheckTimer")
            Me.columnSV4RedundancyCheckTimer = MyBase.Columns("SV4RedundancyCheckTimer")
            Me.columnSV5RemoteTemperatureSensor = MyBase.Columns("SV5RemoteTemperatureSensor")
            Me.columnST01FloatSetpointPerCell = MyBase.Columns("ST01FloatSetpointPerCell")
            Me.columnST02EqualizeSetpointPerCell = MyBase.Columns("ST02EqualizeSetpointPerCell")
            Me.columnST03EqualizeAcOnDelay = MyBase.Columns("ST03EqualizeAcOnDelay")
            Me.columnST04EqualizeTimeLimit = MyBase.Columns("ST04EqualizeTimeLimit")
            Me.columnST05EqualizeTimeInterval = MyBase.Columns("ST05EqualizeTimeInterval")
            Me.columnST06VoltPerCellTempCoefficient = MyBase.Columns("ST06VoltPerCellTempCoefficient")
            Me.columnST07CurrentLimitPercentage = MyBase.Columns("ST07CurrentLimitPercentage")
            Me.columnST08LowCurrentAlarmPercentage = MyBase.Columns("ST08LowCurrentAlarmPercentage")
            Me.columnST09HighDcAlarmPerCell = MyBase.Columns("ST09HighDcAlarmPerCell")
            Me.columnST10OvShutdownPerCell = MyBase.Columns("ST10OvShutdownPerCell")
            Me.columnST11BatteryDischargeAlarmPerCell = MyBase.Columns("ST11BatteryDischargeAlarmPerCell")
            Me.columnST12LowDcAlarmPerCell = MyBase.Columns("ST12LowDcAlarmPerCell")
            Me.columnST13EndDischargeAlarmPerCell = MyBase.Columns("ST13EndDischargeAlarmPerCell")
            Me.columnST14GroundAlarmSensitivity = MyBase.Columns("ST14GroundAlarmSensitivity")
            Me.columnST15AlarmRelayDelay = MyBase.Columns("ST15AlarmRelayDelay")
            Me.columnST16BatteryTestAlarmPerCell = MyBase.Columns("ST16BatteryTestAlarmPerCell")
            Me.columnST17BatteryCheckDuration = MyBase.Columns("ST17BatteryCheckDuration")
            Me.columnST18BatteryCheckInterval = MyBase.Columns("ST18BatteryCheckInterval")
            Me.columnST19DcBusMinimumPerCell = MyBase.Columns("ST19DcBusMinimumPerCell")
            Me.columnST20RedundancyCheckPerCell = MyBase.Columns("ST20RedundancyCheckPerCell")
            Me.columnST21RedundancyCheckDuration = MyBase.Columns("ST21RedundancyCheckDuration")
            Me.columnST22RedundancyCheckInterval = MyBase.Columns("ST22RedundancyCheckInterval")
            Me.columnST23CellCount = MyBase.Columns("ST23CellCount")
            Me.columnST24BattChemistry = MyBase.Columns("ST24BattChemistry")
            Me.columnSC01RealTime = MyBase.Columns("SC01RealTime")
            Me.columnI101NetworkProtocol = MyBase.Columns("I101NetworkProtocol")
            Me.columnI102Rs485Parity = MyBase.Columns("I102Rs485Parity")
            Me.columnI103Rs485DataRate = MyBase.Columns("I103Rs485DataRate")
            Me.columnI104Rs485OnOffDelay = MyBase.Columns("I104Rs485OnOffDelay")
            Me.columnI201TcpIpAddress = MyBase.Columns("I201TcpIpAddress")
            Me.columnI202TcpIpSubnetMask = MyBase.Columns("I202TcpIpSubnetMask")
            Me.columnI203GatewayAddress = MyBase.Columns("I203GatewayAddress")
            Me.columnI204NetworkTimeOut = MyBase.Columns("I204NetworkTimeOut")
            Me.columnI301ModBusSerialAddress1 = MyBase.Columns("I301ModBusSerialAddress1")
            Me.columnI302TcpIpPort = MyBase.Columns("I302TcpIpPort")
            Me.columnI401Dnp3Address = MyBase.Columns("I401Dnp3Address")
            Me.columnI402Dnp3Destination = MyBase.Columns("I402Dnp3Destination")
            Me.columnI403Dnp3DNP3UnsolicEn = MyBase.Columns("I403Dnp3DNP3UnsolicEn")
            Me.columnI404Dnp3IndenfinteRetry = MyBase.Columns("I404Dnp3IndenfinteRetry")
            Me.columnI405Dnp3Timeout = MyBase.Columns("I405Dnp3Timeout")
            Me.columnI406DnpRetryCount = MyBase.Columns("I406DnpRetryCount")
            Me.columnSI01VendorName1 = MyBase.Columns("SI01VendorName1")
            Me.columnSI02SerialNumber = MyBase.Columns("SI02SerialNumber")
            Me.columnSI03SoftwareRev = MyBase.Columns("SI03SoftwareRev")
            Me.columnSI04VendorURL = MyBase.Columns("SI04VendorURL")
            Me.columnSI05ProductName = MyBase.Columns("SI05ProductName")
            Me.columnSI06ModelName = MyBase.Columns("SI06ModelName")
            Me.columnSI07BuildDate = MyBase.Columns("SI07BuildDate")
            Me.columnSI07CPIRev = MyBase.Columns("SI07CPIRev")
            Me.columnSW1DualChargers = MyBase.Columns("SW1DualChargers")
            Me.columnSW2NetworkAccess = MyBase.Columns("SW2NetworkAccess")
        End Sub
        
    End Class
    
End Class
