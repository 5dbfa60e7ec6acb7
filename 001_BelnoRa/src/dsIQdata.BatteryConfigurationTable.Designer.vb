Option Strict Off
Option Explicit On

Partial Public Class dsIQdata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurrentLookupDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurrentLookupRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsIQdata = New dsIQdata()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CurrentLookupDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BatteryConfigurationDataTable
        Inherits Global.System.Data.TypedTableBase(Of BatteryConfigurationRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnnominalVoltPerCell As Global.System.Data.DataColumn
        
        Private columnbattName As Global.System.Data.DataColumn
        
        Private columnvAlarmEDmin As Global.System.Data.DataColumn
        
        Private columnvAlarmEDmax As Global.System.Data.DataColumn
        
        Private columnvAlarmLVmin As Global.System.Data.DataColumn
        
        Private columnvAlarmLVmax As Global.System.Data.DataColumn
        
        Private columnvAlarmBDmin As Global.System.Data.DataColumn
        
        Private columnvAlarmBDmax As Global.System.Data.DataColumn
        
        Private columnvAlarmHVmin As Global.System.Data.DataColumn
        
        Private columnvAlarmHVmax As Global.System.Data.DataColumn
        
        Private columnvAlarmOVmin As Global.System.Data.DataColumn
        
        Private columnvAlarmOVmax As Global.System.Data.DataColumn
        
        Private columnvFloatSetMin As Global.System.Data.DataColumn
        
        Private columnvFloatSetMax As Global.System.Data.DataColumn
        
        Private columnvEqualizeSetMin As Global.System.Data.DataColumn
        
        Private columnvEqualizeSetMax As Global.System.Data.DataColumn
        
        Private columntimeBetwEqMin As Global.System.Data.DataColumn
        
        Private columntimeBetwEqMax As Global.System.Data.DataColumn
        
        Private columnvCommSetMin_ As Global.System.Data.DataColumn
        
        Private columnvCommSetMax_ As Global.System.Data.DataColumn
        
        Private columnmaxSlopeTC As Global.System.Data.DataColumn
        
        Private columnminSlopeTC As Global.System.Data.DataColumn
        
        Private columnvBattCheckStart As Global.System.Data.DataColumn
        
        Private columnvBattCheckMin As Global.System.Data.DataColumn
        
        Private columnvBattCheckMax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BatteryConfiguration"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nominalVoltPerCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnominalVoltPerCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property battNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbattName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmEDminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmEDmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmEDmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmEDmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmLVminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmLVmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmLVmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmLVmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmBDminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmBDmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmBDmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmBDmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmHVminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmHVmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmHVmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmHVmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmOVminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmOVmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmOVmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmOVmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vFloatSetMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvFloatSetMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vFloatSetMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvFloatSetMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vEqualizeSetMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvEqualizeSetMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vEqualizeSetMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvEqualizeSetMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeBetwEqMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeBetwEqMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeBetwEqMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeBetwEqMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vCommSetMin_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCommSetMin_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vCommSetMax_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCommSetMax_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maxSlopeTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxSlopeTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property minSlopeTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminSlopeTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vBattCheckStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBattCheckStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vBattCheckMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBattCheckMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vBattCheckMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBattCheckMax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BatteryConfigurationRow
            Get
                Return CType(Me.Rows(index),BatteryConfigurationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatteryConfigurationRowChanging As BatteryConfigurationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatteryConfigurationRowChanged As BatteryConfigurationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatteryConfigurationRowDeleting As BatteryConfigurationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatteryConfigurationRowDeleted As BatteryConfigurationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBatteryConfigurationRow(ByVal row As BatteryConfigurationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBatteryConfigurationRow(ByVal ID As Integer, ByVal nominalVoltPerCell As System.UInt16, ByVal battName As String, ByVal vAlarmEDmin As System.UInt16, ByVal vAlarmEDmax As System.UInt16, ByVal vAlarmLVmin As System.UInt16, ByVal vAlarmLVmax As System.UInt16, ByVal vAlarmBDmin As System.UInt16, ByVal vAlarmBDmax As System.UInt16, ByVal vAlarmHVmin As System.UInt16, ByVal vAlarmHVmax As System.UInt16, ByVal vAlarmOVmin As System.UInt16, ByVal vAlarmOVmax As System.UInt16, ByVal vFloatSetMin As System.UInt16, ByVal vFloatSetMax As System.UInt16, ByVal vEqualizeSetMin As System.UInt16, ByVal vEqualizeSetMax As System.UInt16, ByVal timeBetwEqMin As System.UInt16, ByVal timeBetwEqMax As System.UInt16, ByVal vCommSetMin_ As System.UInt16, ByVal vCommSetMax_ As System.UInt16, ByVal maxSlopeTC As System.UInt16, ByVal minSlopeTC As System.UInt16, ByVal vBattCheckStart As System.UInt16, ByVal vBattCheckMin As System.UInt16, ByVal vBattCheckMax As System.UInt16) As BatteryConfigurationRow
            Dim rowBatteryConfigurationRow As BatteryConfigurationRow = CType(Me.NewRow,BatteryConfigurationRow)
            Dim columnValuesArray() As Object = New Object() {ID, nominalVoltPerCell, battName, vAlarmEDmin, vAlarmEDmax, vAlarmLVmin, vAlarmLVmax, vAlarmBDmin, vAlarmBDmax, vAlarmHVmin, vAlarmHVmax, vAlarmOVmin, vAlarmOVmax, vFloatSetMin, vFloatSetMax, vEqualizeSetMin, vEqualizeSetMax, timeBetwEqMin, timeBetwEqMax, vCommSetMin_, vCommSetMax_, maxSlopeTC, minSlopeTC, vBattCheckStart, vBattCheckMin, vBattCheckMax}
            rowBatteryConfigurationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBatteryConfigurationRow)
            Return rowBatteryConfigurationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BatteryConfigurationRow
            Return CType(Me.Rows.Find(New Object() {ID}),BatteryConfigurationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BatteryConfigurationDataTable = CType(MyBase.Clone,BatteryConfigurationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BatteryConfigurationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnnominalVoltPerCell = MyBase.Columns("nominalVoltPerCell")
            Me.columnbattName = MyBase.Columns("battName")
            Me.columnvAlarmEDmin = MyBase.Columns("vAlarmEDmin")
            Me.columnvAlarmEDmax = MyBase.Columns("vAlarmEDmax")
            Me.columnvAlarmLVmin = MyBase.Columns("vAlarmLVmin")
            Me.columnvAlarmLVmax = MyBase.Columns("vAlarmLVmax")
            Me.columnvAlarmBDmin = MyBase.Columns("vAlarmBDmin")
            Me.columnvAlarmBDmax = MyBase.Columns("vAlarmBDmax")
            Me.columnvAlarmHVmin = MyBase.Columns("vAlarmHVmin")
            Me.columnvAlarmHVmax = MyBase.Columns("vAlarmHVmax")
            Me.columnvAlarmOVmin = MyBase.Columns("vAlarmOVmin")
            Me.columnvAlarmOVmax = MyBase.Columns("vAlarmOVmax")
            Me.columnvFloatSetMin = MyBase.Columns("vFloatSetMin")
            Me.columnvFloatSetMax = MyBase.Columns("vFloatSetMax")
            Me.columnvEqualizeSetMin = MyBase.Columns("vEqualizeSetMin")
            Me.columnvEqualizeSetMax = MyBase.Columns("vEqualizeSetMax")
            Me.columntimeBetwEqMin = MyBase.Columns("timeBetwEqMin")
            Me.columntimeBetwEqMax = MyBase.Columns("timeBetwEqMax")
            Me.columnvCommSetMin_ = MyBase.Columns("vCommSetMin ")
            Me.columnvCommSetMax_ = MyBase.Columns("vCommSetMax ")
            Me.columnmaxSlopeTC = MyBase.Columns("maxSlopeTC")
            Me.columnminSlopeTC = MyBase.Columns("minSlopeTC")
            Me.columnvBattCheckStart = MyBase.Columns("vBattCheckStart")
            Me.columnvBattCheckMin = MyBase.Columns("vBattCheckMin")
            Me.columnvBattCheckMax = MyBase.Columns("vBattCheckMax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnnominalVoltPerCell = New Global.System.Data.DataColumn("nominalVoltPerCell", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnominalVoltPerCell)
            Me.columnbattName = New Global.System.Data.DataColumn("battName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbattName)
            Me.columnvAlarmEDmin = New Global.System.Data.DataColumn("vAlarmEDmin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmEDmin)
            Me.columnvAlarmEDmax = New Global.System.Data.DataColumn("vAlarmEDmax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmEDmax)
            Me.columnvAlarmLVmin = New Global.System.Data.DataColumn("vAlarmLVmin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmLVmin)
            Me.columnvAlarmLVmax = New Global.System.Data.DataColumn("vAlarmLVmax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmLVmax)
            Me.columnvAlarmBDmin = New Global.System.Data.DataColumn("vAlarmBDmin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmBDmin)
            Me.columnvAlarmBDmax = New Global.System.Data.DataColumn("vAlarmBDmax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmBDmax)
            Me.columnvAlarmHVmin = New Global.System.Data.DataColumn("vAlarmHVmin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmHVmin)
            Me.columnvAlarmHVmax = New Global.System.Data.DataColumn("vAlarmHVmax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmHVmax)
            Me.columnvAlarmOVmin = New Global.System.Data.DataColumn("vAlarmOVmin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmOVmin)
            Me.columnvAlarmOVmax = New Global.System.Data.DataColumn("vAlarmOVmax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmOVmax)
            Me.columnvFloatSetMin = New Global.System.Data.DataColumn("vFloatSetMin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvFloatSetMin)
            Me.columnvFloatSetMax = New Global.System.Data.DataColumn("vFloatSetMax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvFloatSetMax)
            Me.columnvEqualizeSetMin = New Global.System.Data.DataColumn("vEqualizeSetMin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvEqualizeSetMin)
            Me.columnvEqualizeSetMax = New Global.System.Data.DataColumn("vEqualizeSetMax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvEqualizeSetMax)
            Me.columntimeBetwEqMin = New Global.System.Data.DataColumn("timeBetwEqMin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeBetwEqMin)
            Me.columntimeBetwEqMax = New Global.System.Data.DataColumn("timeBetwEqMax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeBetwEqMax)
            Me.columnvCommSetMin_ = New Global.System.Data.DataColumn("vCommSetMin ", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCommSetMin_)
            Me.columnvCommSetMax_ = New Global.System.Data.DataColumn("vCommSetMax ", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCommSetMax_)
            Me.columnmaxSlopeTC = New Global.System.Data.DataColumn("maxSlopeTC", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxSlopeTC)
            Me.columnminSlopeTC = New Global.System.Data.DataColumn("minSlopeTC", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminSlopeTC)
            Me.columnvBattCheckStart = New Global.System.Data.DataColumn("vBattCheckStart", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBattCheckStart)
            Me.columnvBattCheckMin = New Global.System.Data.DataColumn("vBattCheckMin", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBattCheckMin)
            Me.columnvBattCheckMax = New Global.System.Data.DataColumn("vBattCheckMax", GetType(System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBattCheckMax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BatteryConfigurationKey1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnbattName.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBatteryConfigurationRow() As BatteryConfigurationRow
            Return CType(Me.NewRow,BatteryConfigurationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BatteryConfigurationRow(builder)
        End Function
        
    End Class
    
End Class
