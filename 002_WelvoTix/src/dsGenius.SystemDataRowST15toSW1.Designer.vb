Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SystemDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST15AlarmRelayDelay() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST15AlarmRelayDelayColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST15AlarmRelayDelay' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST15AlarmRelayDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST16BatteryTestAlarmPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST16BatteryTestAlarmPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST16BatteryTestAlarmPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST16BatteryTestAlarmPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST17BatteryCheckDuration() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST17BatteryCheckDurationColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST17BatteryCheckDuration' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST17BatteryCheckDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST18BatteryCheckInterval() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST18BatteryCheckIntervalColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST18BatteryCheckInterval' in table 'SystemData' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST18BatteryCheckIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST19DcBusMinimumPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST19DcBusMinimumPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST19DcBusMinimumPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST19DcBusMinimumPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST20RedundancyCheckPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST20RedundancyCheckPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST20RedundancyCheckPerCell' in table 'SystemData' is DBN" & _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST20RedundancyCheckPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST21RedundancyCheckDuration() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST21RedundancyCheckDurationColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST21RedundancyCheckDuration' in table 'SystemData' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST21RedundancyCheckDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST22RedundancyCheckInterval() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST22RedundancyCheckIntervalColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST22RedundancyCheckInterval' in table 'SystemData' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST22RedundancyCheckIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST23CellCount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST23CellCountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST23CellCount' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST23CellCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST24BattChemistry() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST24BattChemistryColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST24BattChemistry' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST24BattChemistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC01RealTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC01RealTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC01RealTime' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC01RealTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I101NetworkProtocol() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I101NetworkProtocolColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I101NetworkProtocol' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I101NetworkProtocolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I102Rs485Parity() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I102Rs485ParityColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I102Rs485Parity' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I102Rs485ParityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I103Rs485DataRate() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I103Rs485DataRateColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I103Rs485DataRate' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I103Rs485DataRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I104Rs485OnOffDelay() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I104Rs485OnOffDelayColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I104Rs485OnOffDelay' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I104Rs485OnOffDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I201TcpIpAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I201TcpIpAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I201TcpIpAddress' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I201TcpIpAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I202TcpIpSubnetMask() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I202TcpIpSubnetMaskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I202TcpIpSubnetMask' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I202TcpIpSubnetMaskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I203GatewayAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I203GatewayAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I203GatewayAddress' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I203GatewayAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I204NetworkTimeOut() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I204NetworkTimeOutColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I204NetworkTimeOut' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I204NetworkTimeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I301ModBusSerialAddress1() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I301ModBusSerialAddress1Column),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I301ModBusSerialAddress1' in table 'SystemData' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I301ModBusSerialAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I302TcpIpPort() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I302TcpIpPortColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I302TcpIpPort' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I302TcpIpPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I401Dnp3Address() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I401Dnp3AddressColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I401Dnp3Address' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I401Dnp3AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I402Dnp3Destination() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I402Dnp3DestinationColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I402Dnp3Destination' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I402Dnp3DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I403Dnp3DNP3UnsolicEn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I403Dnp3DNP3UnsolicEnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I403Dnp3DNP3UnsolicEn' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I403Dnp3DNP3UnsolicEnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I404Dnp3IndenfinteRetry() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I404Dnp3IndenfinteRetryColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I404Dnp3IndenfinteRetry' in table 'SystemData' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I404Dnp3IndenfinteRetryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I405Dnp3Timeout() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I405Dnp3TimeoutColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I405Dnp3Timeout' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I405Dnp3TimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property I406DnpRetryCount() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.I406DnpRetryCountColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I406DnpRetryCount' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.I406DnpRetryCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI01VendorName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI01VendorName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI01VendorName1' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI01VendorName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI02SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI02SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI02SerialNumber' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI02SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI03SoftwareRev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI03SoftwareRevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI03SoftwareRev' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI03SoftwareRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI04VendorURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI04VendorURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI04VendorURL' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI04VendorURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI05ProductName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI05ProductNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI05ProductName' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI05ProductNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI06ModelName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI06ModelNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI06ModelName' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI06ModelNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI07BuildDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI07BuildDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI07BuildDate' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI07BuildDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SI07CPIRev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SI07CPIRevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI07CPIRev' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SI07CPIRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SW1DualChargers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SW1DualChargersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SW1DualChargers' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SW1DualChargersColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
