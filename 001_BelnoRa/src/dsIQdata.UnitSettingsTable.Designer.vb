Partial Public Class dsIQdata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BatteryConfigurationDataTable
        Inherits Global.System.Data.TypedTableBase(Of BatteryConfigurationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BatteryConfigurationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BatteryConfigurationRowChanged(Me, New BatteryConfigurationRowChangeEvent(CType(e.Row,BatteryConfigurationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BatteryConfigurationRowChanging(Me, New BatteryConfigurationRowChangeEvent(CType(e.Row,BatteryConfigurationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BatteryConfigurationRowDeleted(Me, New BatteryConfigurationRowChangeEvent(CType(e.Row,BatteryConfigurationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BatteryConfigurationRowDeleting(Me, New BatteryConfigurationRowChangeEvent(CType(e.Row,BatteryConfigurationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBatteryConfigurationRow(ByVal row As BatteryConfigurationRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "BatteryConfigurationDataTable"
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
    Partial Public Class UnitSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnitSettingsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntimeEq_Delay As Global.System.Data.DataColumn
        
        Private columntimeAlarmRelayDelay As Global.System.Data.DataColumn
        
        Private columnTacd As Global.System.Data.DataColumn
        
        Private columntimeBattCkDuration As Global.System.Data.DataColumn
        
        Private columntimeBattCkInterval As Global.System.Data.DataColumn
        
        Private columnaAlarmLC As Global.System.Data.DataColumn
        
        Private columnaAlarmLCmin As Global.System.Data.DataColumn
        
        Private columnaAlarmLCmax As Global.System.Data.DataColumn
        
        Private columncLimit As Global.System.Data.DataColumn
        
        Private columnaLimit As Global.System.Data.DataColumn
        
        Private columntempAlarmBatt As Global.System.Data.DataColumn
        
        Private columnenablePeriodicBattCheck As Global.System.Data.DataColumn
        
        Private columntempSource As Global.System.Data.DataColumn
        
        Private columnbatType As Global.System.Data.DataColumn
        
        Private columnuserInterfaceMode As Global.System.Data.DataColumn
        
        Private columnrAlarmGF As Global.System.Data.DataColumn
        
        Private columnVBattCheckMidPoint As Global.System.Data.DataColumn
        
        Private columndummy2 As Global.System.Data.DataColumn
        
        Private columndummy6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UnitSettings"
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
        Public ReadOnly Property timeEq_DelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeEq_Delay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeAlarmRelayDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeAlarmRelayDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TacdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTacd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeBattCkDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeBattCkDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeBattCkIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeBattCkInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aAlarmLCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaAlarmLC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aAlarmLCminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaAlarmLCmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aAlarmLCmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaAlarmLCmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tempAlarmBattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntempAlarmBatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property enablePeriodicBattCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenablePeriodicBattCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tempSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntempSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property batTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property userInterfaceModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserInterfaceMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rAlarmGFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrAlarmGF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VBattCheckMidPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBattCheckMidPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dummy2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndummy2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dummy6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndummy6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UnitSettingsRow
            Get
                Return CType(Me.Rows(index),UnitSettingsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UnitSettingsRowChanging As UnitSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UnitSettingsRowChanged As UnitSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UnitSettingsRowDeleting As UnitSettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UnitSettingsRowDeleted As UnitSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUnitSettingsRow(ByVal row As UnitSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUnitSettingsRow( _
                    ByVal timeEq_Delay As UShort,  _
                    ByVal timeAlarmRelayDelay As UShort,  _
                    ByVal Tacd As UShort,  _
                    ByVal timeBattCkDuration As UShort,  _
                    ByVal timeBattCkInterval As UShort,  _
                    ByVal aAlarmLC As UShort,  _
                    ByVal aAlarmLCmin As UShort,  _
                    ByVal aAlarmLCmax As UShort,  _
                    ByVal cLimit As UShort,  _
                    ByVal aLimit As UShort,  _
                    ByVal tempAlarmBatt As UShort,  _
                    ByVal enablePeriodicBattCheck As UShort,  _
                    ByVal tempSource As String,  _
                    ByVal batType As String,  _
                    ByVal userInterfaceMode As String,  _
                    ByVal rAlarmGF As String,  _
                    ByVal VBattCheckMidPoint As UShort,  _
                    ByVal dummy2 As UShort,  _
                    ByVal dummy6 As UShort) As UnitSettingsRow
            Dim rowUnitSettingsRow As UnitSettingsRow = CType(Me.NewRow,UnitSettingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, timeEq_Delay, timeAlarmRelayDelay, Tacd, timeBattCkDuration, timeBattCkInterval, aAlarmLC, aAlarmLCmin, aAlarmLCmax, cLimit, aLimit, tempAlarmBatt, enablePeriodicBattCheck, tempSource, batType, userInterfaceMode, rAlarmGF, VBattCheckMidPoint, dummy2, dummy6}
            rowUnitSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUnitSettingsRow)
            Return rowUnitSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As UnitSettingsRow
            Return CType(Me.Rows.Find(New Object() {ID}),UnitSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnitSettingsDataTable = CType(MyBase.Clone,UnitSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnitSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntimeEq_Delay = MyBase.Columns("timeEq_Delay")
            Me.columntimeAlarmRelayDelay = MyBase.Columns("timeAlarmRelayDelay")
            Me.columnTacd = MyBase.Columns("Tacd")
            Me.columntimeBattCkDuration = MyBase.Columns("timeBattCkDuration")
            Me.columntimeBattCkInterval = MyBase.Columns("timeBattCkInterval")
            Me.columnaAlarmLC = MyBase.Columns("aAlarmLC")
            Me.columnaAlarmLCmin = MyBase.Columns("aAlarmLCmin")
            Me.columnaAlarmLCmax = MyBase.Columns("aAlarmLCmax")
            Me.columncLimit = MyBase.Columns("cLimit")
            Me.columnaLimit = MyBase.Columns("aLimit")
            Me.columntempAlarmBatt = MyBase.Columns("tempAlarmBatt")
            Me.columnenablePeriodicBattCheck = MyBase.Columns("enablePeriodicBattCheck")
            Me.columntempSource = MyBase.Columns("tempSource")
            Me.columnbatType = MyBase.Columns("batType")
            Me.columnuserInterfaceMode = MyBase.Columns("userInterfaceMode")
            Me.columnrAlarmGF = MyBase.Columns("rAlarmGF")
            Me.columnVBattCheckMidPoint = MyBase.Columns("VBattCheckMidPoint")
            Me.columndummy2 = MyBase.Columns("dummy2")
            Me.columndummy6 = MyBase.Columns("dummy6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntimeEq_Delay = New Global.System.Data.DataColumn("timeEq_Delay", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeEq_Delay)
            Me.columntimeAlarmRelayDelay = New Global.System.Data.DataColumn("timeAlarmRelayDelay", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeAlarmRelayDelay)
            Me.columnTacd = New Global.System.Data.DataColumn("Tacd", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTacd)
            Me.columntimeBattCkDuration = New Global.System.Data.DataColumn("timeBattCkDuration", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeBattCkDuration)
            Me.columntimeBattCkInterval = New Global.System.Data.DataColumn("timeBattCkInterval", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeBattCkInterval)
            Me.columnaAlarmLC = New Global.System.Data.DataColumn("aAlarmLC", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaAlarmLC)
            Me.columnaAlarmLCmin = New Global.System.Data.DataColumn("aAlarmLCmin", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaAlarmLCmin)
            Me.columnaAlarmLCmax = New Global.System.Data.DataColumn("aAlarmLCmax", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaAlarmLCmax)
            Me.columncLimit = New Global.System.Data.DataColumn("cLimit", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncLimit)
            Me.columnaLimit = New Global.System.Data.DataColumn("aLimit", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaLimit)
            Me.columntempAlarmBatt = New Global.System.Data.DataColumn("tempAlarmBatt", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempAlarmBatt)
            Me.columnenablePeriodicBattCheck = New Global.System.Data.DataColumn("enablePeriodicBattCheck", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenablePeriodicBattCheck)
            Me.columntempSource = New Global.System.Data.DataColumn("tempSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempSource)
            Me.columnbatType = New Global.System.Data.DataColumn("batType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbatType)
            Me.columnuserInterfaceMode = New Global.System.Data.DataColumn("userInterfaceMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserInterfaceMode)
            Me.columnrAlarmGF = New Global.System.Data.DataColumn("rAlarmGF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrAlarmGF)
            Me.columnVBattCheckMidPoint = New Global.System.Data.DataColumn("VBattCheckMidPoint", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBattCheckMidPoint)
            Me.columndummy2 = New Global.System.Data.DataColumn("dummy2", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndummy2)
            Me.columndummy6 = New Global.System.Data.DataColumn("dummy6", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndummy6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UserSettingsKey1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columntimeEq_Delay.DefaultValue = CType(5,UShort)
            Me.columntimeAlarmRelayDelay.DefaultValue = CType(30,UShort)
            Me.columnTacd.DefaultValue = CType(0,UShort)
            Me.columntimeBattCkDuration.DefaultValue = CType(5,UShort)
            Me.columntimeBattCkInterval.DefaultValue = CType(7,UShort)
            Me.columnaAlarmLC.DefaultValue = CType(2500,UShort)
            Me.columnaAlarmLCmin.DefaultValue = CType(200,UShort)
            Me.columnaAlarmLCmax.DefaultValue = CType(5000,UShort)
            Me.columncLimit.DefaultValue = CType(10000,UShort)
            Me.columnaLimit.DefaultValue = CType(10000,UShort)
            Me.columntempAlarmBatt.DefaultValue = CType(45,UShort)
            Me.columnenablePeriodicBattCheck.DefaultValue = CType(0,UShort)
            Me.columntempSource.DefaultValue = "1"
            Me.columntempSource.MaxLength = 1
            Me.columnbatType.DefaultValue = "2"
            Me.columnbatType.MaxLength = 1
            Me.columnuserInterfaceMode.MaxLength = 1
            Me.columnrAlarmGF.DefaultValue = "1"
            Me.columnrAlarmGF.MaxLength = 1
            Me.columnVBattCheckMidPoint.DefaultValue = CType(500,UShort)
            Me.columndummy2.DefaultValue = CType(65535,UShort)
            Me.columndummy6.DefaultValue = CType(65535,UShort)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUnitSettingsRow() As UnitSettingsRow
            Return CType(Me.NewRow,UnitSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnitSettingsRow(builder)
        End Function
        
    End Class
    
End Class
