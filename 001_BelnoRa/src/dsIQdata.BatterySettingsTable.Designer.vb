Partial Public Class dsIQdata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UnitSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnitSettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnitSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnitSettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent UnitSettingsRowChanged(Me, New UnitSettingsRowChangeEvent(CType(e.Row,UnitSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnitSettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent UnitSettingsRowChanging(Me, New UnitSettingsRowChangeEvent(CType(e.Row,UnitSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnitSettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnitSettingsRowDeleted(Me, New UnitSettingsRowChangeEvent(CType(e.Row,UnitSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnitSettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnitSettingsRowDeleting(Me, New UnitSettingsRowChangeEvent(CType(e.Row,UnitSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUnitSettingsRow(ByVal row As UnitSettingsRow)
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
            attribute2.FixedValue = "UnitSettingsDataTable"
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
        
        Private Sub UnitSettingsDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.timeEq_DelayColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BatterySettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BatterySettingsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnvAlarmEndDis As Global.System.Data.DataColumn
        
        Private columnvAlarmLV As Global.System.Data.DataColumn
        
        Private columnvAlarmBattDis As Global.System.Data.DataColumn
        
        Private columnvAlarmHV As Global.System.Data.DataColumn
        
        Private columnvAlarmOV As Global.System.Data.DataColumn
        
        Private columnvFloatSet As Global.System.Data.DataColumn
        
        Private columnvEqualSet As Global.System.Data.DataColumn
        
        Private columnvComSetpoint As Global.System.Data.DataColumn
        
        Private columnvBattCheck As Global.System.Data.DataColumn
        
        Private columnaAlarmFloatCurrent As Global.System.Data.DataColumn
        
        Private columntimeEqSet As Global.System.Data.DataColumn
        
        Private columntimeEq_Interval As Global.System.Data.DataColumn
        
        Private columnslopeTempComp As Global.System.Data.DataColumn
        
        Private columntimeComSet As Global.System.Data.DataColumn
        
        Private columndummy5 As Global.System.Data.DataColumn
        
        Private columncellCount As Global.System.Data.DataColumn
        
        Private columndummy3 As Global.System.Data.DataColumn
        
        Private columndummy4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BatterySettings"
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
        Public ReadOnly Property vAlarmEndDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmEndDis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmLVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmLV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmBattDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmBattDis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmHVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmHV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vAlarmOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAlarmOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vFloatSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvFloatSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vEqualSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvEqualSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vComSetpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvComSetpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vBattCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBattCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aAlarmFloatCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaAlarmFloatCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeEqSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeEqSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeEq_IntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeEq_Interval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property slopeTempCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslopeTempComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeComSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeComSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dummy5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndummy5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cellCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncellCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dummy3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndummy3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dummy4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndummy4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BatterySettingsRow
            Get
                Return CType(Me.Rows(index),BatterySettingsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatterySettingsRowChanging As BatterySettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatterySettingsRowChanged As BatterySettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatterySettingsRowDeleting As BatterySettingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BatterySettingsRowDeleted As BatterySettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBatterySettingsRow(ByVal row As BatterySettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBatterySettingsRow(ByVal vAlarmEndDis As UShort, ByVal vAlarmLV As UShort, ByVal vAlarmBattDis As UShort, ByVal vAlarmHV As UShort, ByVal vAlarmOV As UShort, ByVal vFloatSet As UShort, ByVal vEqualSet As UShort, ByVal vComSetpoint As UShort, ByVal vBattCheck As UShort, ByVal aAlarmFloatCurrent As UShort, ByVal timeEqSet As UShort, ByVal timeEq_Interval As UShort, ByVal slopeTempComp As UShort, ByVal timeComSet As Byte, ByVal dummy5 As String, ByVal cellCount As UShort, ByVal dummy3 As UShort, ByVal dummy4 As UShort) As BatterySettingsRow
            Dim rowBatterySettingsRow As BatterySettingsRow = CType(Me.NewRow,BatterySettingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vAlarmEndDis, vAlarmLV, vAlarmBattDis, vAlarmHV, vAlarmOV, vFloatSet, vEqualSet, vComSetpoint, vBattCheck, aAlarmFloatCurrent, timeEqSet, timeEq_Interval, slopeTempComp, timeComSet, dummy5, cellCount, dummy3, dummy4}
            rowBatterySettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBatterySettingsRow)
            Return rowBatterySettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BatterySettingsRow
            Return CType(Me.Rows.Find(New Object() {ID}),BatterySettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BatterySettingsDataTable = CType(MyBase.Clone,BatterySettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BatterySettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnvAlarmEndDis = MyBase.Columns("vAlarmEndDis")
            Me.columnvAlarmLV = MyBase.Columns("vAlarmLV")
            Me.columnvAlarmBattDis = MyBase.Columns("vAlarmBattDis")
            Me.columnvAlarmHV = MyBase.Columns("vAlarmHV")
            Me.columnvAlarmOV = MyBase.Columns("vAlarmOV")
            Me.columnvFloatSet = MyBase.Columns("vFloatSet")
            Me.columnvEqualSet = MyBase.Columns("vEqualSet")
            Me.columnvComSetpoint = MyBase.Columns("vComSetpoint")
            Me.columnvBattCheck = MyBase.Columns("vBattCheck")
            Me.columnaAlarmFloatCurrent = MyBase.Columns("aAlarmFloatCurrent")
            Me.columntimeEqSet = MyBase.Columns("timeEqSet")
            Me.columntimeEq_Interval = MyBase.Columns("timeEq_Interval")
            Me.columnslopeTempComp = MyBase.Columns("slopeTempComp")
            Me.columntimeComSet = MyBase.Columns("timeComSet")
            Me.columndummy5 = MyBase.Columns("dummy5")
            Me.columncellCount = MyBase.Columns("cellCount")
            Me.columndummy3 = MyBase.Columns("dummy3")
            Me.columndummy4 = MyBase.Columns("dummy4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnvAlarmEndDis = New Global.System.Data.DataColumn("vAlarmEndDis", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmEndDis)
            Me.columnvAlarmLV = New Global.System.Data.DataColumn("vAlarmLV", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmLV)
            Me.columnvAlarmBattDis = New Global.System.Data.DataColumn("vAlarmBattDis", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmBattDis)
            Me.columnvAlarmHV = New Global.System.Data.DataColumn("vAlarmHV", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmHV)
            Me.columnvAlarmOV = New Global.System.Data.DataColumn("vAlarmOV", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAlarmOV)
            Me.columnvFloatSet = New Global.System.Data.DataColumn("vFloatSet", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvFloatSet)
            Me.columnvEqualSet = New Global.System.Data.DataColumn("vEqualSet", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvEqualSet)
            Me.columnvComSetpoint = New Global.System.Data.DataColumn("vComSetpoint", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvComSetpoint)
            Me.columnvBattCheck = New Global.System.Data.DataColumn("vBattCheck", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBattCheck)
            Me.columnaAlarmFloatCurrent = New Global.System.Data.DataColumn("aAlarmFloatCurrent", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaAlarmFloatCurrent)
            Me.columntimeEqSet = New Global.System.Data.DataColumn("timeEqSet", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeEqSet)
            Me.columntimeEq_Interval = New Global.System.Data.DataColumn("timeEq_Interval", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeEq_Interval)
            Me.columnslopeTempComp = New Global.System.Data.DataColumn("slopeTempComp", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslopeTempComp)
            Me.columntimeComSet = New Global.System.Data.DataColumn("timeComSet", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeComSet)
            Me.columndummy5 = New Global.System.Data.DataColumn("dummy5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndummy5)
            Me.columncellCount = New Global.System.Data.DataColumn("cellCount", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncellCount)
            Me.columndummy3 = New Global.System.Data.DataColumn("dummy3", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndummy3)
            Me.columndummy4 = New Global.System.Data.DataColumn("dummy4", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndummy4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UserSettingsKey1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnvAlarmEndDis.DefaultValue = CType(17500,UShort)
            Me.columnvAlarmLV.DefaultValue = CType(18330,UShort)
            Me.columnvAlarmBattDis.DefaultValue = CType(19800,UShort)
            Me.columnvAlarmHV.DefaultValue = CType(25000,UShort)
            Me.columnvAlarmOV.DefaultValue = CType(25500,UShort)
            Me.columnvFloatSet.DefaultValue = CType(22700,UShort)
            Me.columnvEqualSet.DefaultValue = CType(23000,UShort)
            Me.columnvComSetpoint.DefaultValue = CType(22700,UShort)
            Me.columnvBattCheck.DefaultValue = CType(20000,UShort)
            Me.columnaAlarmFloatCurrent.DefaultValue = CType(200,UShort)
            Me.columntimeEqSet.DefaultValue = CType(12,UShort)
            Me.columntimeEq_Interval.DefaultValue = CType(90,UShort)
            Me.columnslopeTempComp.DefaultValue = CType(400,UShort)
            Me.columntimeComSet.DefaultValue = CType(12,Byte)
            Me.columndummy5.DefaultValue = CType("0",String)
            Me.columndummy5.MaxLength = 1
            Me.columncellCount.DefaultValue = CType(6,UShort)
            Me.columndummy3.DefaultValue = CType(65535,UShort)
            Me.columndummy4.DefaultValue = CType(65535,UShort)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBatterySettingsRow() As BatterySettingsRow
            Return CType(Me.NewRow,BatterySettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BatterySettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BatterySettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BatterySettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent BatterySettingsRowChanged(Me, New BatterySettingsRowChangeEvent(CType(e.Row,BatterySettingsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
