Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChargersDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChargersRow)
        
        Private columnChargerID As Global.System.Data.DataColumn
        
        Private columnSystemID As Global.System.Data.DataColumn
        
        Private columnDeviceID As Global.System.Data.DataColumn
        
        Private columnStateID As Global.System.Data.DataColumn
        
        Private columnChargerPresent As Global.System.Data.DataColumn
        
        Private columnCISSerialNum As Global.System.Data.DataColumn
        
        Private columnCISSoftRev As Global.System.Data.DataColumn
        
        Private columnCISModelNum As Global.System.Data.DataColumn
        
        Private columnCISBuildDate As Global.System.Data.DataColumn
        
        Private columnCS1 As Global.System.Data.DataColumn
        
        Private columnCS2 As Global.System.Data.DataColumn
        
        Private columnCS3 As Global.System.Data.DataColumn
        
        Private columnCS4 As Global.System.Data.DataColumn
        
        Private columnCS5 As Global.System.Data.DataColumn
        
        Private columnCS6 As Global.System.Data.DataColumn
        
        Private columnCS7 As Global.System.Data.DataColumn
        
        Private columnCS8 As Global.System.Data.DataColumn
        
        Private columnCS9 As Global.System.Data.DataColumn
        
        Private columnCS10 As Global.System.Data.DataColumn
        
        Private columnCS11 As Global.System.Data.DataColumn
        
        Private columnCS12 As Global.System.Data.DataColumn
        
        Private columnCS13 As Global.System.Data.DataColumn
        
        Private columnCS14 As Global.System.Data.DataColumn
        
        Private columnCS15 As Global.System.Data.DataColumn
        
        Private columnCS16 As Global.System.Data.DataColumn
        
        Private columnCS17 As Global.System.Data.DataColumn
        
        Private columnCS18 As Global.System.Data.DataColumn
        
        Private columnCS19 As Global.System.Data.DataColumn
        
        Private columnCS20 As Global.System.Data.DataColumn
        
        Private columnCS21 As Global.System.Data.DataColumn
        
        Private columnCVRatedOutputVoltage As Global.System.Data.DataColumn
        
        Private columnCVRatedOutCurrent As Global.System.Data.DataColumn
        
        Private columnCVOutputVoltage As Global.System.Data.DataColumn
        
        Private columnCVOutputCurrent As Global.System.Data.DataColumn
        
        Private columnCVPercentInputVoltage As Global.System.Data.DataColumn
        
        Private columnCVInternalTemp As Global.System.Data.DataColumn
        
        Private columnCVHeakSinkTemp As Global.System.Data.DataColumn
        
        Private columnCVElapsedMonths As Global.System.Data.DataColumn
        
        Private columnCVElapsedHours As Global.System.Data.DataColumn
        
        Private columnCVElapsedMinutes As Global.System.Data.DataColumn
        
        Private columnCVElapsedSeconds As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVOutputVoltageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVOutputVoltage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVOutputCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVOutputCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVPercentInputVoltageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVPercentInputVoltage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVInternalTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVInternalTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVHeakSinkTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVHeakSinkTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVElapsedMonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVElapsedMonths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVElapsedHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVElapsedHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVElapsedMinutesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVElapsedMinutes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CVElapsedSecondsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCVElapsedSeconds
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChargersRow
            Get
                Return CType(Me.Rows(index),ChargersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChargersRowChanging As ChargersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChargersRowChanged As ChargersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChargersRowDeleting As ChargersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ChargersRowDeleted As ChargersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddChargersRow(ByVal row As ChargersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddChargersRow( _
                    ByVal SystemID As System.Guid,  _
                    ByVal DeviceID As Integer,  _
                    ByVal StateID As Integer,  _
                    ByVal ChargerPresent As Boolean,  _
                    ByVal CISSerialNum As String,  _
                    ByVal CISSoftRev As String,  _
                    ByVal CISModelNum As String,  _
                    ByVal CISBuildDate As String,  _
                    ByVal CS1 As Boolean,  _
                    ByVal CS2 As Boolean,  _
                    ByVal CS3 As Boolean,  _
                    ByVal CS4 As Boolean,  _
                    ByVal CS5 As Boolean,  _
                    ByVal CS6 As Boolean,  _
                    ByVal CS7 As Boolean,  _
                    ByVal CS8 As Boolean,  _
                    ByVal CS9 As Boolean,  _
                    ByVal CS10 As Boolean,  _
                    ByVal CS11 As Boolean,  _
                    ByVal CS12 As Boolean,  _
                    ByVal CS13 As Boolean,  _
                    ByVal CS14 As Boolean,  _
                    ByVal CS15 As Boolean,  _
                    ByVal CS16 As Boolean,  _
                    ByVal CS17 As Boolean,  _
                    ByVal CS18 As Boolean,  _
                    ByVal CS19 As Boolean,  _
                    ByVal CS20 As Boolean,  _
                    ByVal CS21 As Boolean,  _
                    ByVal CVRatedOutputVoltage As Decimal,  _
                    ByVal CVRatedOutCurrent As Decimal,  _
                    ByVal CVOutputVoltage As Decimal,  _
                    ByVal CVOutputCurrent As Decimal,  _
                    ByVal CVPercentInputVoltage As UShort,  _
                    ByVal CVInternalTemp As Short,  _
                    ByVal CVHeakSinkTemp As Short,  _
                    ByVal CVElapsedMonths As Integer,  _
                    ByVal CVElapsedHours As Integer,  _
                    ByVal CVElapsedMinutes As Integer,  _
                    ByVal CVElapsedSeconds As Integer) As ChargersRow
            Dim rowChargersRow As ChargersRow = CType(Me.NewRow,ChargersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SystemID, DeviceID, StateID, ChargerPresent, CISSerialNum, CISSoftRev, CISModelNum, CISBuildDate, CS1, CS2, CS3, CS4, CS5, CS6, CS7, CS8, CS9, CS10, CS11, CS12, CS13, CS14, CS15, CS16, CS17, CS18, CS19, CS20, CS21, CVRatedOutputVoltage, CVRatedOutCurrent, CVOutputVoltage, CVOutputCurrent, CVPercentInputVoltage, CVInternalTemp, CVHeakSinkTemp, CVElapsedMonths, CVElapsedHours, CVElapsedMinutes, CVElapsedSeconds}
            rowChargersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChargersRow)
            Return rowChargersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByChargerIDSystemIDDeviceIDStateID(ByVal ChargerID As Integer, ByVal SystemID As System.Guid, ByVal DeviceID As Integer, ByVal StateID As Integer) As ChargersRow
            Return CType(Me.Rows.Find(New Object() {ChargerID, SystemID, DeviceID, StateID}),ChargersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChargersDataTable = CType(MyBase.Clone,ChargersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChargersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChargerID = MyBase.Columns("ChargerID")
            Me.columnSystemID = MyBase.Columns("SystemID")
            Me.columnDeviceID = MyBase.Columns("DeviceID")
            Me.columnStateID = MyBase.Columns("StateID")
            Me.columnChargerPresent = MyBase.Columns("ChargerPresent")
            Me.columnCISSerialNum = MyBase.Columns("CISSerialNum")
            Me.columnCISSoftRev = MyBase.Columns("CISSoftRev")
            Me.columnCISModelNum = MyBase.Columns("CISModelNum")
            Me.columnCISBuildDate = MyBase.Columns("CISBuildDate")
            Me.columnCS1 = MyBase.Columns("CS1")
            Me.columnCS2 = MyBase.Columns("CS2")
            Me.columnCS3 = MyBase.Columns("CS3")
            Me.columnCS4 = MyBase.Columns("CS4")
            Me.columnCS5 = MyBase.Columns("CS5")
            Me.columnCS6 = MyBase.Columns("CS6")
            Me.columnCS7 = MyBase.Columns("CS7")
            Me.columnCS8 = MyBase.Columns("CS8")
            Me.columnCS9 = MyBase.Columns("CS9")
            Me.columnCS10 = MyBase.Columns("CS10")
            Me.columnCS11 = MyBase.Columns("CS11")
            Me.columnCS12 = MyBase.Columns("CS12")
            Me.columnCS13 = MyBase.Columns("CS13")
            Me.columnCS14 = MyBase.Columns("CS14")
            Me.columnCS15 = MyBase.Columns("CS15")
            Me.columnCS16 = MyBase.Columns("CS16")
            Me.columnCS17 = MyBase.Columns("CS17")
            Me.columnCS18 = MyBase.Columns("CS18")
            Me.columnCS19 = MyBase.Columns("CS19")
            Me.columnCS20 = MyBase.Columns("CS20")
            Me.columnCS21 = MyBase.Columns("CS21")
            Me.columnCVRatedOutputVoltage = MyBase.Columns("CVRatedOutputVoltage")
            Me.columnCVRatedOutCurrent = MyBase.Columns("CVRatedOutCurrent")
            Me.columnCVOutputVoltage = MyBase.Columns("CVOutputVoltage")
            Me.columnCVOutputCurrent = MyBase.Columns("CVOutputCurrent")
            Me.columnCVPercentInputVoltage = MyBase.Columns("CVPercentInputVoltage")
            Me.columnCVInternalTemp = MyBase.Columns("CVInternalTemp")
            Me.columnCVHeakSinkTemp = MyBase.Columns("CVHeakSinkTemp")
            Me.columnCVElapsedMonths = MyBase.Columns("CVElapsedMonths")
            Me.columnCVElapsedHours = MyBase.Columns("CVElapsedHours")
            Me.columnCVElapsedMinutes = MyBase.Columns("CVElapsedMinutes")
            Me.columnCVElapsedSeconds = MyBase.Columns("CVElapsedSeconds")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnChargerID = New Global.System.Data.DataColumn("ChargerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargerID)
            Me.columnSystemID = New Global.System.Data.DataColumn("SystemID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemID)
            Me.columnDeviceID = New Global.System.Data.DataColumn("DeviceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceID)
            Me.columnStateID = New Global.System.Data.DataColumn("StateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateID)
            Me.columnChargerPresent = New Global.System.Data.DataColumn("ChargerPresent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargerPresent)
            Me.columnCISSerialNum = New Global.System.Data.DataColumn("CISSerialNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISSerialNum)
            Me.columnCISSoftRev = New Global.System.Data.DataColumn("CISSoftRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISSoftRev)
            Me.columnCISModelNum = New Global.System.Data.DataColumn("CISModelNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISModelNum)
            Me.columnCISBuildDate = New Global.System.Data.DataColumn("CISBuildDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCISBuildDate)
            Me.columnCS1 = New Global.System.Data.DataColumn("CS1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS1)
            Me.columnCS2 = New Global.System.Data.DataColumn("CS2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS2)
            Me.columnCS3 = New Global.System.Data.DataColumn("CS3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS3)
            Me.columnCS4 = New Global.System.Data.DataColumn("CS4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS4)
            Me.columnCS5 = New Global.System.Data.DataColumn("CS5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS5)
            Me.columnCS6 = New Global.System.Data.DataColumn("CS6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS6)
            Me.columnCS7 = New Global.System.Data.DataColumn("CS7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS7)
            Me.columnCS8 = New Global.System.Data.DataColumn("CS8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS8)
            Me.columnCS9 = New Global.System.Data.DataColumn("CS9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS9)
            Me.columnCS10 = New Global.System.Data.DataColumn("CS10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS10)
            Me.columnCS11 = New Global.System.Data.DataColumn("CS11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS11)
            Me.columnCS12 = New Global.System.Data.DataColumn("CS12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS12)
            Me.columnCS13 = New Global.System.Data.DataColumn("CS13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS13)
            Me.columnCS14 = New Global.System.Data.DataColumn("CS14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS14)
            Me.columnCS15 = New Global.System.Data.DataColumn("CS15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS15)
            Me.columnCS16 = New Global.System.Data.DataColumn("CS16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS16)
            Me.columnCS17 = New Global.System.Data.DataColumn("CS17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS17)
            Me.columnCS18 = New Global.System.Data.DataColumn("CS18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS18)
            Me.columnCS19 = New Global.System.Data.DataColumn("CS19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS19)
            Me.columnCS20 = New Global.System.Data.DataColumn("CS20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS20)
            Me.columnCS21 = New Global.System.Data.DataColumn("CS21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS21)
            Me.columnCVRatedOutputVoltage = New Global.System.Data.DataColumn("CVRatedOutputVoltage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVRatedOutputVoltage)
            Me.columnCVRatedOutCurrent = New Global.System.Data.DataColumn("CVRatedOutCurrent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVRatedOutCurrent)
            Me.columnCVOutputVoltage = New Global.System.Data.DataColumn("CVOutputVoltage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVOutputVoltage)
            Me.columnCVOutputCurrent = New Global.System.Data.DataColumn("CVOutputCurrent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVOutputCurrent)
            Me.columnCVPercentInputVoltage = New Global.System.Data.DataColumn("CVPercentInputVoltage", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVPercentInputVoltage)
            Me.columnCVInternalTemp = New Global.System.Data.DataColumn("CVInternalTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVInternalTemp)
            Me.columnCVHeakSinkTemp = New Global.System.Data.DataColumn("CVHeakSinkTemp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVHeakSinkTemp)
            Me.columnCVElapsedMonths = New Global.System.Data.DataColumn("CVElapsedMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVElapsedMonths)
            Me.columnCVElapsedHours = New Global.System.Data.DataColumn("CVElapsedHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVElapsedHours)
            Me.columnCVElapsedMinutes = New Global.System.Data.DataColumn("CVElapsedMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVElapsedMinutes)
            Me.columnCVElapsedSeconds = New Global.System.Data.DataColumn("CVElapsedSeconds", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCVElapsedSeconds)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnChargerID, Me.columnSystemID, Me.columnDeviceID, Me.columnStateID}, true))
            Me.columnChargerID.AutoIncrement = true
            Me.columnChargerID.AutoIncrementSeed = 1
            Me.columnChargerID.AllowDBNull = false
            Me.columnSystemID.AutoIncrementSeed = 1
            Me.columnSystemID.AllowDBNull = false
            Me.columnDeviceID.AllowDBNull = false
            Me.columnDeviceID.Caption = "Column1"
            Me.columnDeviceID.DefaultValue = CType(0,Integer)
            Me.columnStateID.AllowDBNull = false
            Me.columnStateID.Caption = "Column1"
            Me.columnStateID.DefaultValue = CType(0,Integer)
            Me.columnChargerPresent.Caption = "Column1"
            Me.columnChargerPresent.DefaultValue = CType(false,Boolean)
            Me.columnCISSerialNum.DefaultValue = CType("0",String)
            Me.columnCISSoftRev.DefaultValue = CType("0",String)
            Me.columnCISModelNum.DefaultValue = CType("0",String)
            Me.columnCISBuildDate.DefaultValue = CType("0",String)
            Me.columnCS1.Caption = "CISS"
            Me.columnCS1.DefaultValue = CType(false,Boolean)
            Me.columnCS2.Caption = "CISS"
            Me.columnCS2.DefaultValue = CType(false,Boolean)
            Me.columnCS3.Caption = "CISS"
            Me.columnCS3.DefaultValue = CType(false,Boolean)
            Me.columnCS4.Caption = "CISS"
            Me.columnCS4.DefaultValue = CType(false,Boolean)
            Me.columnCS5.Caption = "CISS"
            Me.columnCS5.DefaultValue = CType(false,Boolean)
            Me.columnCS6.Caption = "CISS"
            Me.columnCS6.DefaultValue = CType(false,Boolean)
            Me.columnCS7.Caption = "CISS"
            Me.columnCS7.DefaultValue = CType(false,Boolean)
            Me.columnCS8.Caption = "CISS"
            Me.columnCS8.DefaultValue = CType(false,Boolean)
            Me.columnCS9.Caption = "CISS"
            Me.columnCS9.DefaultValue = CType(false,Boolean)
            Me.columnCS10.Caption = "CISS"
            Me.columnCS10.DefaultValue = CType(false,Boolean)
            Me.columnCS11.Caption = "CISS"
            Me.columnCS11.DefaultValue = CType(false,Boolean)
            Me.columnCS12.Caption = "CISS"
            Me.columnCS12.DefaultValue = CType(false,Boolean)
            Me.columnCS13.Caption = "CISS"
            Me.columnCS13.DefaultValue = CType(false,Boolean)
            Me.columnCS14.Caption = "CISS"
            Me.columnCS14.DefaultValue = CType(false,Boolean)
            Me.columnCS15.Caption = "CISS"
            Me.columnCS15.DefaultValue = CType(false,Boolean)
            Me.columnCS16.Caption = "CISS"
            Me.columnCS16.DefaultValue = CType(false,Boolean)
            Me.columnCS17.Caption = "CISS"
            Me.columnCS17.DefaultValue = CType(false,Boolean)
            Me.columnCS18.Caption = "CISS"
            Me.columnCS18.DefaultValue = CType(false,Boolean)
            Me.columnCS19.Caption = "CISS"
            Me.columnCS19.DefaultValue = CType(false,Boolean)
            Me.columnCS20.Caption = "CISS"
            Me.columnCS20.DefaultValue = CType(false,Boolean)
            Me.columnCS21.Caption = "CISS"
            Me.columnCS21.DefaultValue = CType(false,Boolean)
            Me.columnCVRatedOutputVoltage.Caption = "CISS"
            Me.columnCVRatedOutputVoltage.DefaultValue = CType(0,Decimal)
            Me.columnCVRatedOutCurrent.DefaultValue = CType(0,Decimal)
            Me.columnCVOutputVoltage.DefaultValue = CType(0,Decimal)
            Me.columnCVOutputCurrent.DefaultValue = CType(0,Decimal)
            Me.columnCVPercentInputVoltage.DefaultValue = CType(0,UShort)
            Me.columnCVInternalTemp.DefaultValue = CType(0,Short)
            Me.columnCVHeakSinkTemp.DefaultValue = CType(0,Short)
            Me.columnCVElapsedMonths.DefaultValue = CType(0,Integer)
            Me.columnCVElapsedHours.DefaultValue = CType(0,Integer)
            Me.columnCVElapsedMinutes.DefaultValue = CType(0,Integer)
            Me.columnCVElapsedSeconds.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewChargersRow() As ChargersRow
            Return CType(Me.NewRow,ChargersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChargersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChargersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChargersRowChangedEvent) Is Nothing) Then
                RaiseEvent ChargersRowChanged(Me, New ChargersRowChangeEvent(CType(e.Row,ChargersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChargersRowChangingEvent) Is Nothing) Then
                RaiseEvent ChargersRowChanging(Me, New ChargersRowChangeEvent(CType(e.Row,ChargersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChargersRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChargersRowDeleted(Me, New ChargersRowChangeEvent(CType(e.Row,ChargersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChargersRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChargersRowDeleting(Me, New ChargersRowChangeEvent(CType(e.Row,ChargersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveChargersRow(ByVal row As ChargersRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
