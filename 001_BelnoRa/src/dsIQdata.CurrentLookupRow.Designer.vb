Option Strict Off
Option Explicit On

Partial Public Class dsIQdata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoltageLookupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCtl_GainNull() As Boolean
            Return Me.IsNull(Me.tableVoltageLookup.Ctl_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCtl_GainNull()
            Me(Me.tableVoltageLookup.Ctl_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlm_GainNull() As Boolean
            Return Me.IsNull(Me.tableVoltageLookup.Alm_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlm_GainNull()
            Me(Me.tableVoltageLookup.Alm_GainColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CurrentLookupRow
        Inherits Global.System.Data.DataRow
        
        Private tableCurrentLookup As CurrentLookupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCurrentLookup = CType(Me.Table,CurrentLookupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rated_Adc() As Double
            Get
                Return CType(Me(Me.tableCurrentLookup.Rated_AdcColumn),Double)
            End Get
            Set
                Me(Me.tableCurrentLookup.Rated_AdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mon_Gain() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCurrentLookup.Mon_GainColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mon Gain' in table 'CurrentLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentLookup.Mon_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctl_Gain() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCurrentLookup.Ctl_GainColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctl Gain' in table 'CurrentLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentLookup.Ctl_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iSet_Gain() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCurrentLookup.iSet_GainColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSet Gain' in table 'CurrentLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentLookup.iSet_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempHSmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCurrentLookup.tempHSmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tempHSmax' in table 'CurrentLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentLookup.tempHSmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tempHSDelta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCurrentLookup.tempHSDeltaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tempHSDelta' in table 'CurrentLookup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCurrentLookup.tempHSDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMon_GainNull() As Boolean
            Return Me.IsNull(Me.tableCurrentLookup.Mon_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMon_GainNull()
            Me(Me.tableCurrentLookup.Mon_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCtl_GainNull() As Boolean
            Return Me.IsNull(Me.tableCurrentLookup.Ctl_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCtl_GainNull()
            Me(Me.tableCurrentLookup.Ctl_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsiSet_GainNull() As Boolean
            Return Me.IsNull(Me.tableCurrentLookup.iSet_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetiSet_GainNull()
            Me(Me.tableCurrentLookup.iSet_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstempHSmaxNull() As Boolean
            Return Me.IsNull(Me.tableCurrentLookup.tempHSmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettempHSmaxNull()
            Me(Me.tableCurrentLookup.tempHSmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstempHSDeltaNull() As Boolean
            Return Me.IsNull(Me.tableCurrentLookup.tempHSDeltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettempHSDeltaNull()
            Me(Me.tableCurrentLookup.tempHSDeltaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BatteryConfigurationRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatteryConfiguration As BatteryConfigurationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatteryConfiguration = CType(Me.Table,BatteryConfigurationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBatteryConfiguration.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatteryConfiguration.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominalVoltPerCell() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.nominalVoltPerCellColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nominalVoltPerCell' in table 'BatteryConfiguration' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.nominalVoltPerCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property battName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.battNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'battName' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.battNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmEDmin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmEDminColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmEDmin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmEDminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmEDmax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmEDmaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmEDmax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmEDmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmLVmin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmLVminColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmLVmin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmLVminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmLVmax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmLVmaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmLVmax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmLVmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmBDmin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmBDminColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmBDmin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmBDminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmBDmax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmBDmaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmBDmax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmBDmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmHVmin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmHVminColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmHVmin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmHVminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmHVmax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmHVmaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmHVmax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmHVmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmOVmin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmOVminColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmOVmin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmOVminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vAlarmOVmax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vAlarmOVmaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vAlarmOVmax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vAlarmOVmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vFloatSetMin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vFloatSetMinColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vFloatSetMin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vFloatSetMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vFloatSetMax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vFloatSetMaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vFloatSetMax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vFloatSetMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vEqualizeSetMin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vEqualizeSetMinColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vEqualizeSetMin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vEqualizeSetMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vEqualizeSetMax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vEqualizeSetMaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vEqualizeSetMax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vEqualizeSetMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property timeBetwEqMin() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.timeBetwEqMinColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timeBetwEqMin' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.timeBetwEqMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property timeBetwEqMax() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.timeBetwEqMaxColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'timeBetwEqMax' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.timeBetwEqMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vCommSetMin_() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vCommSetMin_Column),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vCommSetMin ' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vCommSetMin_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vCommSetMax_() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vCommSetMax_Column),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vCommSetMax ' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vCommSetMax_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maxSlopeTC() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.maxSlopeTCColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maxSlopeTC' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.maxSlopeTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property minSlopeTC() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.minSlopeTCColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'minSlopeTC' in table 'BatteryConfiguration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.minSlopeTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vBattCheckStart() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableBatteryConfiguration.vBattCheckStartColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vBattCheckStart' in table 'BatteryConfiguration' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatteryConfiguration.vBattCheckStartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
