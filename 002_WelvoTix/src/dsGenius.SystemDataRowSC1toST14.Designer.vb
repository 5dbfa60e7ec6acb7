Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SystemDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSystemData As SystemDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC1PeriodicEqualize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC1PeriodicEqualizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC1PeriodicEqualize' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC1PeriodicEqualizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC2AutomaticEqualize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC2AutomaticEqualizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC2AutomaticEqualize' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC2AutomaticEqualizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC3FloatMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC3FloatModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC3FloatMode' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC3FloatModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC4PerodicBatteryCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC4PerodicBatteryCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC4PerodicBatteryCheck' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC4PerodicBatteryCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC5PeriodicRedundCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC5PeriodicRedundCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC5PeriodicRedundCheck' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC5PeriodicRedundCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC6TempCompensation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC6TempCompensationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC6TempCompensation' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC6TempCompensationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC7TimedEqualize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC7TimedEqualizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC7TimedEqualize' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC7TimedEqualizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC8BatteryCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC8BatteryCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC8BatteryCheck' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC8BatteryCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC9RedundancyCheck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC9RedundancyCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC9RedundancyCheck' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC9RedundancyCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SC10EnableDemandAutoEqualize() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SC10EnableDemandAutoEqualizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC10EnableDemandAutoEqualize' in table 'SystemData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SC10EnableDemandAutoEqualizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS1NonVolMemError() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS1NonVolMemErrorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS1NonVolMemError' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS1NonVolMemErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS2BatteryError() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS2BatteryErrorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS2BatteryError' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS2BatteryErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS3TempSensorError() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS3TempSensorErrorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS3TempSensorError' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS3TempSensorErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS4TempSensorShort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS4TempSensorShortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS4TempSensorShort' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS4TempSensorShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS5TempSensorOpen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS5TempSensorOpenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS5TempSensorOpen' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS5TempSensorOpenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS6Charger1CommFail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS6Charger1CommFailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS6Charger1CommFail' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS6Charger1CommFailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS7Charger2CommFail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SS7Charger2CommFailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS7Charger2CommFail' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SS7Charger2CommFailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV1ProtocolRevision() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SV1ProtocolRevisionColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV1ProtocolRevision' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SV1ProtocolRevisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV2EqualizeTimer() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SV2EqualizeTimerColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV2EqualizeTimer' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SV2EqualizeTimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV3BatteryCheckTimer() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SV3BatteryCheckTimerColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV3BatteryCheckTimer' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SV3BatteryCheckTimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV4RedundancyCheckTimer() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SV4RedundancyCheckTimerColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV4RedundancyCheckTimer' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SV4RedundancyCheckTimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV5RemoteTemperatureSensor() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.SV5RemoteTemperatureSensorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SV5RemoteTemperatureSensor' in table 'SystemData' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.SV5RemoteTemperatureSensorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST01FloatSetpointPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST01FloatSetpointPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST01FloatSetpointPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST01FloatSetpointPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST02EqualizeSetpointPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST02EqualizeSetpointPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST02EqualizeSetpointPerCell' in table 'SystemData' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST02EqualizeSetpointPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST03EqualizeAcOnDelay() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST03EqualizeAcOnDelayColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST03EqualizeAcOnDelay' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST03EqualizeAcOnDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST04EqualizeTimeLimit() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST04EqualizeTimeLimitColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST04EqualizeTimeLimit' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST04EqualizeTimeLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST05EqualizeTimeInterval() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST05EqualizeTimeIntervalColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST05EqualizeTimeInterval' in table 'SystemData' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST05EqualizeTimeIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST06VoltPerCellTempCoefficient() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST06VoltPerCellTempCoefficientColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST06VoltPerCellTempCoefficient' in table 'SystemData' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST06VoltPerCellTempCoefficientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST07CurrentLimitPercentage() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST07CurrentLimitPercentageColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST07CurrentLimitPercentage' in table 'SystemData' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST07CurrentLimitPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST08LowCurrentAlarmPercentage() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST08LowCurrentAlarmPercentageColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST08LowCurrentAlarmPercentage' in table 'SystemData' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST08LowCurrentAlarmPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST09HighDcAlarmPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST09HighDcAlarmPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST09HighDcAlarmPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST09HighDcAlarmPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST10OvShutdownPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST10OvShutdownPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST10OvShutdownPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST10OvShutdownPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST11BatteryDischargeAlarmPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST11BatteryDischargeAlarmPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST11BatteryDischargeAlarmPerCell' in table 'SystemData' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST11BatteryDischargeAlarmPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST12LowDcAlarmPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST12LowDcAlarmPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST12LowDcAlarmPerCell' in table 'SystemData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST12LowDcAlarmPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST13EndDischargeAlarmPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableSystemData.ST13EndDischargeAlarmPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST13EndDischargeAlarmPerCell' in table 'SystemData' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSystemData.ST13EndDischargeAlarmPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST14GroundAlarmSensitivity() As UShort
            Get
                Return CType(Me(Me.tableSystemData.ST14GroundAlarmSensitivityColumn),UShort)
            End Get
            Set
                Me(Me.tableSystemData.ST14GroundAlarmSensitivityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
