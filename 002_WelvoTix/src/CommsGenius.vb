' Holds one system record and two charger records in a typed dataset and moves them to and from a
' device as Modbus requests sent through a ProtocolTemplate connection. Each read method sends one
' request, slices the reply text at four characters per register or two per coil byte, and stores
' the fields in SystemRecord or a charger record; each write method packs the same fields back in
' the same order. ReadAll and WriteAll chain those methods, stopping at the first failure and
' reporting progress through StatusPercent. Defaults and allowed ranges come from XML resources
' keyed by battery chemistry, and InterlockTest and InterlockMinMax check the ordering between
' setpoints before anything is written. CodeBurn streams a firmware file line by line in a burn
' mode that replaces the normal status text and percentage.
Imports System.IO

Public Class CommsGenius

    ''' <summary>
    ''' Key of the live system's rows. InitDataTables and SetDataRecords can create it, and
    ''' RefreshDataTables and the settings-file setter replace it. Every SystemData and Chargers row
    ''' made for the live system carries it.
    ''' </summary>
    Public SystemGUID As Guid
    Public GENIUS_DATA As dsGenius             'Database for process
    Public MinMaxTable As dsMinMax
    Public DefaultsTable As dsGenius
    ''' <summary>
    ''' The row that every read method fills and every write method packs. InitDataTables,
    ''' RefreshDataTables and the StateID setter each point it at a different row, so a caller
    ''' should not keep a copy across those calls.
    ''' </summary>
    Public SystemRecord As dsGenius.SystemDataRow
    Public Charger1Record As dsGenius.ChargersRow
    Public Charger2Record As dsGenius.ChargersRow
    ''' <summary>
    ''' Both are created once, by the first SetDataRecords call, under TEST_GUID rather than
    ''' SystemGUID, so the settings file built by GENIUS_DATA_SETTINGS_FILE drops them.
    ''' </summary>
    Public SystemTestRecord As dsGenius.SystemDataRow
    Public ChargerTestRecord As dsGenius.ChargersRow
    ''' <summary>
    ''' The last row added by WriteErrorLog.
    ''' </summary>
    Public ErrorLogRecord As dsGenius.ErrorLogRow
    ''' <summary>
    ''' dvSystemData is filtered to SystemGUID. After a successful WriteAll, dvSystemDataWrite is
    ''' made to refer to that same view object.
    ''' </summary>
    Public dvSystemData As DataView
    Public dvSystemDataWrite As DataView
    Public dvSystemDataRead As DataView
    ''' <summary>
    ''' Filtered by ChargerID alone in InitDataTables. RefreshDataTables narrows them to the current
    ''' SystemGUID as well.
    ''' </summary>
    Public dvCharger1 As DataView
    Public dvCharger2 As DataView
    ''' <summary>
    ''' The MinMaxValues row picked by SetRanges. InterlockTest and InterlockMinMax read Margin and
    ''' the time limits from it, so SetRanges has to have run first; the constructor does this
    ''' through InitDataTables.
    ''' </summary>
    Public MinMax As dsMinMax.MinMaxValuesRow
    ''' <summary>
    ''' Set to True by every write-to-device method and cleared by Save and Reset, so it marks
    ''' settings that were sent but not yet saved.
    ''' </summary>
    Public SavePrompt As Boolean
    ''' <summary>
    ''' Set by Abort and cleared at the start of each SendModbusCommand.
    ''' </summary>
    Public Cancel As Boolean
    ''' <summary>
    ''' The values match the literal ChargerID values 1 and 2 used by AddCharger1, AddCharger2 and
    ''' the charger views.
    ''' </summary>
    Public Enum ChargerIDEnum
        Charger1 = 1
        Charger2 = 2
    End Enum
    Public Enum DeviceIDenum
        CG = 0
        CPA1 = 1
        CPA2 = 2
    End Enum
    ''' <summary>
    ''' Stored in the StateID column as part of each row's key. Assigning the StateID property
    ''' selects or creates the rows for that state.
    ''' </summary>
    Public Enum StateIDenum
        Write = 0
        Read = 1
        WriteTestData = 2
        ReadTestData = 3
    End Enum
    ''' <summary>
    ''' SetRanges and SetDefaults receive ST24BattChemistry as this type, so the number read from
    ''' the device picks the member; for example, a register value of 2 gives FLOOD and so
    ''' FLOOD_GUID.
    ''' </summary>
    Public Enum BatteryTypeEnum
        NiCAD = 0
        VLRA = 1
        FLOOD = 2
        UNSPECIFIED = 3
    End Enum
    ''' <summary>
    ''' Filled by Ping from the identification reply. It is emptied first, so it stays empty when
    ''' the request fails.
    ''' </summary>
    Public ModBusName As String
    Private BurnStatusText As String
    Private BurnStatusPercent As Integer
    ''' <summary>
    ''' A MultiCommandMaxStep of 0 means no ReadAll or WriteAll run is active. StatusPercent then
    ''' uses the single-command formula.
    ''' </summary>
    Private MultiCommandMaxStep As Integer
    Private MultiCommandCurrentStep As Integer
    ''' <summary>
    ''' This class raises CommStatusChanged itself from ReadAll, WriteAll and CodeBurn, and also
    ''' forwards the connection's event outside burn mode. CommError fires only when a command was
    ''' actually sent and did not succeed.
    ''' </summary>
    Public Event CommStatusChanged()
    Public Event CommError()
    Public Event MinMaxRangesUpdated()
    Public Event CodeBurnStart()
    Public Event CodeBurnEnd()
    Public CommsGeniusFirmwareExtension As String
    Public TEST_GUID As Guid
    Public Zero_GUID As Guid
    Public NICAD_GUID As Guid
    Public VLRA_GUID As Guid
    Public FLOOD_GUID As Guid
    Public DEFAULT_GUID As Guid

    ''' <summary>
    ''' Off-line (file) mode: the connection never opens, so a charger command ends as
    ''' Error_Opening_Connect_Port and raises CommError.
    ''' </summary>
    Public Sub New()
        Me.New(New ProtocolTemplate)
    End Sub

    Public Sub New(ByVal ComPortName As String)
        ' Builds a USB_Cable for the named port and passes it on. This constructor itself does not
        ' call OpenConnection; OpenConnectPort does.
        Me.New(New USB_Cable(ComPortName))
    End Sub

    ''' <summary>
    ''' The datasets and chemistry GUIDs must exist before InitDataTables runs, because it loads the
    ''' resources and calls SetDefaults, which looks rows up by those GUIDs. Because InitDataTables
    ''' is Overridable and is called here, an override runs before any derived-class field
    ''' initialisers.
    ''' </summary>
    Private Sub New(ByVal Connection As ProtocolTemplate)
        GENIUS_DATA = New dsGenius
        MinMaxTable = New dsMinMax
        DefaultsTable = New dsGenius
        ' These fixed GUIDs key the default and range rows of each chemistry in the resources.
        NICAD_GUID = New Guid("6f0d7a21-3c51-4e0b-9a1e-0c4d2b9e0a01")
        VLRA_GUID = New Guid("6f0d7a21-3c51-4e0b-9a1e-0c4d2b9e0a02")
        FLOOD_GUID = New Guid("6f0d7a21-3c51-4e0b-9a1e-0c4d2b9e0a03")
        DEFAULT_GUID = New Guid("6f0d7a21-3c51-4e0b-9a1e-0c4d2b9e0a04")
        TEST_GUID = New Guid("6f0d7a21-3c51-4e0b-9a1e-0c4d2b9e0aff")
        CommsGeniusFirmwareExtension = "hex"
        ' ProtocolConnection is declared WithEvents, so this assignment also attaches the Handles
        ' ProtocolConnection.CommStatusChanged handler to the new object.
        ProtocolConnection = Connection
        InitDataTables()
    End Sub

    ''' <summary>
    ''' Returns the member name with underscores turned into spaces, for use in row descriptions;
    ''' for example, StateIDenum.ReadTestData gives "ReadTestData".
    ''' </summary>
    Public Function GetStateIDText(ByVal StateNum As StateIDenum) As String
        Return [Enum].GetName(GetType(StateIDenum), StateNum).Replace("_", " ")
    End Function

    Public Function GetDeviceIDText(ByVal DeviceNum As DeviceIDenum) As String
        Return [Enum].GetName(GetType(DeviceIDenum), DeviceNum).Replace("_", " ")
    End Function

    ''' <summary>
    ''' Maps a chemistry to the fixed GUID that keys its rows in DefaultsTable and MinMaxTable.
    ''' UNSPECIFIED uses the DEFAULT_GUID rows.
    ''' </summary>
    Private Function GetBatGUID(ByVal BattType As BatteryTypeEnum) As Guid
        Select Case BattType
            Case BatteryTypeEnum.NiCAD
                Return NICAD_GUID
            Case BatteryTypeEnum.VLRA
                Return VLRA_GUID
            Case BatteryTypeEnum.FLOOD
                Return FLOOD_GUID
            Case BatteryTypeEnum.UNSPECIFIED
                Return DEFAULT_GUID
        End Select
    End Function

    'Initialize ranges and values
    Public Sub SetDefaultsandRanges(Optional ByVal BattType As BatteryTypeEnum = BatteryTypeEnum.NiCAD)
        ' Ranges go first, so MinMaxRangesUpdated listeners run while SystemRecord still holds its
        ' old values, before the defaults are copied in.
        SetRanges(BattType)
        SetDefaults(BattType)
    End Sub

    ''' <summary>
    ''' Copies the default settings for a chemistry into SystemRecord, so SystemRecord must already
    ''' exist. The source row is the defaults row for that chemistry's GUID with device CG and state
    ''' Write.
    ''' </summary>
    Public Sub SetDefaults(Optional ByVal BattType As BatteryTypeEnum = BatteryTypeEnum.NiCAD)
        Dim it As Integer
        Dim myItems As Object()
        Dim myDefSystemdata As dsGenius.SystemDataRow
        Dim BatteryType As Guid

        BatteryType = GetBatGUID(BattType)

        myDefSystemdata = DefaultsTable.SystemData.FindBySystemIDDeviceIDStateID(BatteryType, DeviceIDenum.CG, StateIDenum.Write)
        ' ItemArray returns a separate array. Writing entries 0 to 2 changes only that array, and
        ' the loop below starts at 3, so the target row keeps its own SystemID, DeviceID and
        ' StateID.
        myItems = myDefSystemdata.ItemArray
        myItems(0) = SystemGUID
        myItems(1) = DeviceIDenum.CG
        myItems(2) = StateIDenum.Write
        ' The column count comes from GENIUS_DATA, which shares the dsGenius schema with
        ' DefaultsTable, so the indexes line up column for column.
        For it = 3 To GENIUS_DATA.SystemData.Columns.Count - 1
            SystemRecord.Item(it) = myItems(it)
        Next

        ' Marks every pending change in the whole dataset as accepted, not just SystemRecord's, so
        ' the defaults no longer count as edits.
        GENIUS_DATA.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Selects the MinMax row for a chemistry and tells listeners the allowed ranges may have
    ''' changed. MinMaxValues rows are keyed by the chemistry GUID alone.
    ''' </summary>
    Public Sub SetRanges(Optional ByVal BattType As BatteryTypeEnum = BatteryTypeEnum.NiCAD)
        Dim BatteryType As Guid

        BatteryType = GetBatGUID(BattType)
        MinMax = MinMaxTable.MinMaxValues.FindBySystemID(BatteryType)

        RaiseEvent MinMaxRangesUpdated()
    End Sub

    Protected WithEvents ProtocolConnection As ProtocolTemplate

    Protected clDeviceID As DeviceIDenum
    Protected clStateID As StateIDenum
    Protected NetworkProtocol As NetworkProtocolID
    Friend ProtocolActive As Boolean
    Public Enum NetworkProtocolID
        USB_Cable = 0
        Serial_MODbus_ASCII = 1
        Serial_MODbus_RTU = 2
        MODbus_TCP_IP = 3
        Serial_DNP3 = 4
        DNP3_TCP_IP = 5
    End Enum

    ''' <summary>
    ''' Setting the state re-points SystemRecord and the charger records through SetDataRecords,
    ''' using the default device CG.
    ''' </summary>
    Public Property StateID() As StateIDenum
        Get
            Return clStateID
        End Get
        Set(ByVal value As StateIDenum)
            clStateID = value
            SetDataRecords(clStateID)
        End Set
    End Property

    ''' <summary>
    ''' Loads the range and default tables from resources, then creates the first system row with a
    ''' new GUID and the current time, plus its two charger rows. It then builds the three views and
    ''' applies the defaults and ranges for whatever chemistry the new row holds.
    ''' </summary>
    Public Overridable Sub InitDataTables()
        Try
            ' A failure in either resource read is caught and ignored, so construction continues
            ' with whatever the tables hold.
            MinMaxTable.ReadXml(New StringReader(My.Resources.ResourceManager.GetObject("MinMaxTable")))
            DefaultsTable.ReadXml(New StringReader(My.Resources.ResourceManager.GetObject("CGsetupDefaults")))
        Catch ex As Exception

        End Try

        ' SystemRecord has to exist before AddCharger1 and AddCharger2, which copy its DeviceID
        ' and StateID, and before SetDefaults writes into it.
        SystemRecord = GENIUS_DATA.SystemData.NewRow
        SystemGUID = Guid.NewGuid()
        SystemRecord.SystemID = SystemGUID
        SystemRecord.SC01RealTime = Now
        GENIUS_DATA.SystemData.Rows.Add(SystemRecord)

        AddCharger1()
        AddCharger2()
        ' The filter quotes the GUID as text, for example SystemID = '...', so the view holds only
        ' the live system's rows.
        dvSystemData = New DataView(GENIUS_DATA.SystemData, _
                                       "SystemID = '" & SystemGUID.ToString & "'", _
                                       "SystemID", _
                                       DataViewRowState.CurrentRows)


        dvCharger1 = New DataView(GENIUS_DATA.Chargers, _
                                       "ChargerID = " & 1, _
                                       "ChargerID", _
                                       DataViewRowState.CurrentRows)
        dvCharger2 = New DataView(GENIUS_DATA.Chargers, _
                               "ChargerID = " & 2, _
                               "ChargerID", _
                               DataViewRowState.CurrentRows)
        ' This is the last step because SetDefaults needs SystemRecord added to the table and the
        ' MinMax ranges loaded.
        SetDefaultsandRanges(SystemRecord.ST24BattChemistry)

    End Sub

    ''' <summary>
    ''' Adds charger 1's row under the live SystemGUID. Charger1Record stays pointing at it.
    ''' </summary>
    Private Sub AddCharger1()
        Charger1Record = GENIUS_DATA.Chargers.NewRow
        Charger1Record.SystemID = SystemGUID
        Charger1Record.ChargerID = 1
        ' A charger row takes the device and state of its system row, which complete its key.
        Charger1Record.DeviceID = SystemRecord.DeviceID
        Charger1Record.StateID = SystemRecord.StateID
        GENIUS_DATA.Chargers.Rows.Add(Charger1Record)
    End Sub

    ''' <summary>
    ''' Same as AddCharger1, with ChargerID 2 and Charger2Record.
    ''' </summary>
    Private Sub AddCharger2()
        Charger2Record = GENIUS_DATA.Chargers.NewRow
        Charger2Record.SystemID = SystemGUID
        Charger2Record.ChargerID = 2
        Charger2Record.DeviceID = SystemRecord.DeviceID
        Charger2Record.StateID = SystemRecord.StateID
        GENIUS_DATA.Chargers.Rows.Add(Charger2Record)
    End Sub

    ''' <summary>
    ''' Makes the last SystemData row the live system, for example after a Merge. It re-points the
    ''' views and charger records, adds a charger row when none matches, reloads the ranges for that
    ''' row's chemistry, and accepts all changes.
    ''' </summary>
    Public Sub RefreshDataTables()
        ' The last row wins, whatever order Merge left the rows in; SystemGUID is then read back
        ' from it.
        SystemRecord = GENIUS_DATA.SystemData.Rows(GENIUS_DATA.SystemData.Count - 1)
        SystemGUID = SystemRecord.SystemID

        dvSystemData.RowFilter = "SystemID = '" & SystemGUID.ToString & "'"

        dvCharger1.RowFilter = "ChargerID = " & 1 & "AND SystemID = '" & SystemGUID.ToString & "'"
        ' A loaded file whose Chargers table was emptied, as GENIUS_DATA_SETTINGS_FILE does,
        ' arrives with no charger rows, so they are added here before Item(0) is read.
        If dvCharger1.Count = 0 Then
            AddCharger1()
        End If

        Charger1Record = dvCharger1.Item(0).Row

        dvCharger2.RowFilter = "ChargerID = " & 2 & "AND SystemID = '" & SystemGUID.ToString & "'"
        If dvCharger2.Count = 0 Then
            AddCharger2()
        End If
        Charger2Record = dvCharger2.Item(0).Row

        ' Only the ranges are reloaded. The loaded values are kept and are not overwritten by
        ' defaults.
        SetRanges(SystemRecord.ST24BattChemistry)
        GENIUS_DATA.AcceptChanges()

    End Sub

    Private Sub SetChargerDataRecords(Optional ByVal StateID As StateIDenum = StateIDenum.Read, _
                               Optional ByVal DeviceID As DeviceIDenum = DeviceIDenum.CG)

        Charger1Record = GENIUS_DATA.Chargers.FindByChargerIDSystemIDDeviceIDStateID(1, SystemGUID, DeviceID, StateID)
        Charger1Record = GENIUS_DATA.Chargers.NewRow
        Charger1Record.SystemID = SystemGUID
        Charger1Record.ChargerID = 1
        GENIUS_DATA.Chargers.Rows.Add(Charger1Record)

        Charger2Record = GENIUS_DATA.Chargers.FindByChargerIDSystemIDDeviceIDStateID(2, SystemGUID, DeviceID, StateID)
        Charger2Record = GENIUS_DATA.Chargers.NewRow
        Charger2Record.SystemID = SystemGUID
        Charger2Record.ChargerID = 2
        GENIUS_DATA.Chargers.Rows.Add(Charger2Record)
    End Sub

    ''' <summary>
    ''' Each state reuses its existing row, ReadTestData the test row; a state without one gets new
    ''' system and charger rows. A charger 2 row is added only for the CG device. The test rows are
    ''' created only once per instance.
    ''' </summary>
    Private Sub SetDataRecords(Optional ByVal StateID As StateIDenum = StateIDenum.Write, _
                               Optional ByVal DeviceID As DeviceIDenum = DeviceIDenum.CG)

        ' Cleared first, so that a failed lookup below leaves Nothing and leads to new rows being
        ' created.
        SystemRecord = Nothing
        If SystemGUID.Equals(Zero_GUID) Then
            SystemGUID = Guid.NewGuid()

        End If

        Select Case StateID
            Case StateIDenum.Read, StateIDenum.Write, StateIDenum.WriteTestData

                SystemRecord = GENIUS_DATA.SystemData.FindBySystemIDDeviceIDStateID(SystemGUID, DeviceID, StateID)
            Case StateIDenum.ReadTestData
                ' Test data is looked up under TEST_GUID, not the live SystemGUID.
                SystemRecord = GENIUS_DATA.SystemData.FindBySystemIDDeviceIDStateID(TEST_GUID, DeviceID, StateID)

        End Select

        If SystemRecord Is Nothing Then
            SystemRecord = GENIUS_DATA.SystemData.NewRow
            SystemRecord.SystemID = SystemGUID
            SystemRecord.StateID = StateID
            SystemRecord.DeviceID = clDeviceID
            SystemRecord.Description = GetDeviceIDText(DeviceID) & " " & GetStateIDText(StateID)
            SystemRecord.SC01RealTime = Now
            SystemRecord.Protocol = NetworkProtocol
            GENIUS_DATA.SystemData.Rows.Add(SystemRecord)

            AddCharger1()
            If clDeviceID = DeviceIDenum.CG Then
                AddCharger2()
            End If
        Else
            ' In this branch the charger records are found by key, not created, and Charger2Record
            ' is re-pointed only for the CG device.
            Charger1Record = GENIUS_DATA.Chargers.FindByChargerIDSystemIDDeviceIDStateID(1, SystemRecord.SystemID, DeviceID, StateID)
            If clDeviceID = DeviceIDenum.CG Then
                Charger2Record = GENIUS_DATA.Chargers.FindByChargerIDSystemIDDeviceIDStateID(2, SystemRecord.SystemID, DeviceID, StateID)
            End If
        End If

        ' The test row takes the state and device of the first call and is not updated by later
        ' calls.
        If SystemTestRecord Is Nothing Then
            SystemTestRecord = GENIUS_DATA.SystemData.NewRow
            SystemTestRecord.SystemID = TEST_GUID
            SystemTestRecord.StateID = StateID
            SystemTestRecord.DeviceID = DeviceID
            SystemTestRecord.Description = GetStateIDText(StateID)
            SystemTestRecord.SC01RealTime = Now
            GENIUS_DATA.SystemData.Rows.Add(SystemTestRecord)

            ChargerTestRecord = GENIUS_DATA.Chargers.NewRow
            ChargerTestRecord.SystemID = TEST_GUID
            ChargerTestRecord.ChargerID = 1
            ChargerTestRecord.StateID = StateID
            GENIUS_DATA.Chargers.Rows.Add(ChargerTestRecord)
        End If
    End Sub

    ''' <summary>
    ''' Checks the setpoint chain in a fixed order and returns the message for the first rule
    ''' broken, or an empty string when all pass. The per-cell values are stored 10000 times larger
    ''' than the units Margin uses.
    ''' </summary>
    Public Function InterlockTest() As String
        If SystemRecord.ST13EndDischargeAlarmPerCell > SystemRecord.ST12LowDcAlarmPerCell Then
            Return "End of Discharge Alarm must be less than or equal to Low DC Alarm"
        End If

        If SystemRecord.ST12LowDcAlarmPerCell > SystemRecord.ST11BatteryDischargeAlarmPerCell Then
            Return "Low DC Alarm must be less than or equal to Battery Discharge Alarm."
        End If

        ' With a Float Setpoint of 22500 and a Margin of 0.05, the bound is 22500 − 500 = 22000,
        ' so a Battery Discharge Alarm of 22100 fails.
        If SystemRecord.ST11BatteryDischargeAlarmPerCell > _
            SystemRecord.ST01FloatSetpointPerCell - (MinMax.Margin * 10000) Then
            Return "Battery Discharge Alarm must be less than or equal to [Float Setpoint - " & MinMax.Margin & "]"
        End If

        If SystemRecord.ST19DcBusMinimumPerCell > _
            (SystemRecord.ST01FloatSetpointPerCell - (MinMax.Margin * 10000)) Then
            Return "DC Bus Min setpoint must be less than or equal to [Float Setpoint - " & MinMax.Margin & "]"
        End If


        If SystemRecord.ST01FloatSetpointPerCell > SystemRecord.ST02EqualizeSetpointPerCell Then
            Return "Float Set Point must be less than or equal to Equalize Set Point"
        End If

        If SystemRecord.ST02EqualizeSetpointPerCell > _
            (SystemRecord.ST09HighDcAlarmPerCell - (MinMax.Margin * 10000)) Then
            Return "Equalize Set Point  must be less than or equal to [High DC Alarm - " & MinMax.Margin & "]"
        End If

        If SystemRecord.ST09HighDcAlarmPerCell > SystemRecord.ST10OvShutdownPerCell Then
            Return "High DC Alarm must be less than or equal to Overvolt Shutdown Alarm"
        End If

        ' The two equalize-time rules are the same bound, seen first from the limit's side and
        ' then from the interval's side. A limit of 50 with an interval of 24 fails the first
        ' rule, because 50 > 48.
        If SystemRecord.ST04EqualizeTimeLimit > SystemRecord.ST05EqualizeTimeInterval * 2 Then
            Return "Equalize Time Limit Adjust must be " & vbCrLf & " less than or equal to TWICE the Equalize Time Interval"
        End If

        If SystemRecord.ST05EqualizeTimeInterval < SystemRecord.ST04EqualizeTimeLimit / 2 Then
            Return "Equalize Time Interval must be " & vbCrLf & " greater than or equal to HALF the Equalize Time Limit Adjust"
        End If
        Return ""
    End Function


    ''' <summary>
    ''' FieldName is both input and output. It comes in as a column name and goes out as the message
    ''' to show. Min and Max come back in display units, meaning per-cell values divided by 10000,
    ''' while time fields stay unscaled. An unknown name leaves all three arguments as they were.
    ''' </summary>
    Public Sub InterlockMinMax(ByRef FieldName As String, ByRef Min As Double, ByRef Max As Double)

        Select Case FieldName
            Case "ST13EndDischargeAlarmPerCell"
                ' The ±1000000 values serve as open ends for the two fields at the ends of the
                ' chain, which have a neighbour on one side only.
                Min = -1000000
                Max = SystemRecord.ST12LowDcAlarmPerCell / 10000
                FieldName = "End of Discharge Alarm must be " & vbCrLf & " less than or equal to Low DC Alarm"
            Case "ST12LowDcAlarmPerCell"
                Min = SystemRecord.ST13EndDischargeAlarmPerCell / 10000
                Max = SystemRecord.ST11BatteryDischargeAlarmPerCell / 10000
                FieldName = "Low DC Alarm must be greater than or equal to End of Dischg Alarm" & vbCrLf & "AND less than or equal to Batt Dischg Alarm"
            Case "ST11BatteryDischargeAlarmPerCell"
                Min = SystemRecord.ST12LowDcAlarmPerCell / 10000
                ' With a Float Setpoint of 22500 and a Margin of 0.05, Max is 2.25 − 0.05 = 2.20.
                Max = (SystemRecord.ST01FloatSetpointPerCell / 10000) - MinMax.Margin
                FieldName = "Batt Dischg Alarm must be greater than or equal to Low DC Alarm" & vbCrLf & "AND less than or equal to [Float Setpoint - " & MinMax.Margin & "]"
            Case "ST19DcBusMinimumPerCell"
                Max = (SystemRecord.ST01FloatSetpointPerCell / 10000) - MinMax.Margin
                Min = MinMax.MinimumDCmin
                FieldName = "DC Bus Min setpoint must be less than or equal to [Float Setpoint - " & MinMax.Margin & "]"

            Case "ST01FloatSetpointPerCell"
                Min = (SystemRecord.ST11BatteryDischargeAlarmPerCell / 10000) + MinMax.Margin
                Max = SystemRecord.ST02EqualizeSetpointPerCell / 10000
                FieldName = "Float Setpoint must be greater than or equal to [DC Bus Min + " & MinMax.Margin & "]" & vbCrLf & "AND less than or equal to Equalize Setpoint"
            Case "ST02EqualizeSetpointPerCell"
                Min = SystemRecord.ST01FloatSetpointPerCell / 10000
                Max = (SystemRecord.ST09HighDcAlarmPerCell / 10000) - MinMax.Margin
                FieldName = "Equalize Setpoint must be greater than or equal to Float Setpoint" & vbCrLf & "AND less than or equal to [High DC Alarm - " & MinMax.Margin & "]"
            Case "ST09HighDcAlarmPerCell"
                Min = (SystemRecord.ST02EqualizeSetpointPerCell / 10000) + MinMax.Margin
                Max = SystemRecord.ST10OvShutdownPerCell / 10000
                FieldName = "High DC Alarm must be greater than or equal to [Equalize Setpoint + " & MinMax.Margin & "]" & vbCrLf & "AND less than or equal to Overvolt Shutdown Alarm"
            Case "ST10OvShutdownPerCell"
                Min = SystemRecord.ST09HighDcAlarmPerCell / 10000
                Max = 1000000
                FieldName = "Overvolt Shutdown Alarm must be greater than or equal to High DC Alarm"
            Case "ST04EqualizeTimeLimit"
                ' The upper bound is the smaller of twice the interval and TimeEqmax. For example,
                ' an interval of 30 with a TimeEqmax of 48 gives 48, because 60 > 48.
                If SystemRecord.ST05EqualizeTimeInterval * 2 > MinMax.TimeEqmax Then
                    Max = MinMax.TimeEqmax
                Else
                    Max = SystemRecord.ST05EqualizeTimeInterval * 2
                End If
                Min = MinMax.TimeEqmin
                FieldName = "Equalize Time Limit Adjust must be 1 or greater, " & _
                    vbCrLf & "AND less than or equal to TWICE the Equalize Time Interval"
            Case "ST05EqualizeTimeInterval"
                ' The lower bound is the larger of half the limit and timeEqIntervalmin, with the
                ' comparison made on (limit + 1) / 2. For example, a limit of 10 with a minimum of
                ' 6 gives 6, because 5.5 < 6; a limit of 13 gives 6.5, because 7 is not below 6.
                If (SystemRecord.ST04EqualizeTimeLimit + 1) / 2 < MinMax.timeEqIntervalmin Then
                    Min = MinMax.timeEqIntervalmin
                Else
                    Min = SystemRecord.ST04EqualizeTimeLimit / 2
                End If
                Max = MinMax.timeEqIntervalmax
                FieldName = "Equalize Time Interval must be greater than or equal to" & _
                    vbCrLf & "HALF the Equalize Time Limit Adjust, AND less than or equal to 180"

        End Select

    End Sub

    ''' <summary>
    ''' The getter returns a copy holding only the live system's SystemData rows, for any device or
    ''' state, and no charger rows; other tables are copied as they are. The setter merges a loaded
    ''' set in and makes its last system row live.
    ''' </summary>
    Public Property GENIUS_DATA_SETTINGS_FILE() As dsGenius
        Get
            ' Accepting first makes every row Unchanged. Delete below then only marks rows as
            ' Deleted instead of removing Added rows at once, which would change the collection
            ' while the For Each loop walks it.
            GENIUS_DATA.AcceptChanges()
            Dim CleanDataSet As New dsGenius


            CleanDataSet = GENIUS_DATA.Copy

            For Each mySystemRecord As dsGenius.SystemDataRow In CleanDataSet.SystemData
                If Not mySystemRecord.SystemID = SystemGUID Then
                    mySystemRecord.Delete()

                End If
            Next
            ' Charger rows are left out of the file. RefreshDataTables adds fresh rows after
            ' loading it.
            CleanDataSet.Chargers.Clear()


            ' Accepting here removes the rows marked Deleted, so the returned set no longer holds
            ' them.
            CleanDataSet.AcceptChanges()
            Return CleanDataSet
        End Get
        Set(ByVal value As dsGenius)
            ' Adopts the GUID only when exactly one system row arrives. RefreshDataTables then
            ' takes the GUID from the last row in any case.
            If value.SystemData.Count = 1 Then
                SystemGUID = value.SystemData.Item(0).SystemID
            End If
            GENIUS_DATA.Merge(value)
            RefreshDataTables()
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to the connection's TimeOutMS.
    ''' </summary>
    Public Property TimeOut() As Integer
        Get
            Return ProtocolConnection.TimeOutMS
        End Get
        Set(ByVal value As Integer)
            ProtocolConnection.TimeOutMS = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the connection's Abort flag and Cancel. The next SendModbusCommand clears Cancel again.
    ''' </summary>
    Public Sub Abort()
        ProtocolConnection.Abort = True
        Cancel = True
    End Sub

    Public Sub OpenConnectPort()
        ProtocolConnection.OpenConnection()
    End Sub

    Public Function ConnectPortOpen() As Boolean
        Return ProtocolConnection.ConnectionOpen
    End Function

    Public Sub CloseConnectPort()
        ProtocolConnection.CloseConnection()
    End Sub

    ''' <summary>
    ''' While the connection is in burn mode, its status changes are not forwarded; CodeBurn raises
    ''' its own events instead.
    ''' </summary>
    Public Sub ProtocolConnection_CommStatusChanged() Handles ProtocolConnection.CommStatusChanged
        If Not (ProtocolConnection.BurnMode) Then
            RaiseEvent CommStatusChanged()
        End If
    End Sub

    ''' <summary>
    ''' Outside burn mode the text is the connection's status name with underscores turned into
    ''' spaces, prefixed by the command description when one is set; for example, "Reading System
    ''' Clock Values : " followed by the status name.
    ''' </summary>
    Public ReadOnly Property StatusText() As String
        Get
            If Not (ProtocolConnection.BurnMode) Then
                Select Case ProtocolConnection.CommandDesc
                    Case ""
                        Return [Enum].GetName(GetType(ProtocolTemplate.CommStatusEnum), ProtocolConnection.CommStatus).Replace("_", " ")
                    Case Else
                        Return ProtocolConnection.CommandDesc & " : " & [Enum].GetName(GetType(ProtocolTemplate.CommStatusEnum), ProtocolConnection.CommStatus).Replace("_", " ")
                End Select
            Else
                Return BurnStatusText
            End If

        End Get
    End Property

    Public ReadOnly Property StatusPercent() As Integer
        Get
            If Not (ProtocolConnection.BurnMode) Then
                ' With no multi-step run active, the percentage follows CommStatus against
                ' Communication_Successful alone. In a run, finished steps count fully and the
                ' current step adds its share. For example, step 3 of 19 starts at 100 x 2/19
                ' (about 10.5) and adds up to 100/19 (about 5.3) more, scaled the same way.
                If MultiCommandMaxStep = 0 Then : Return 100 * ProtocolConnection.CommStatus / ProtocolTemplate.CommStatusEnum.Communication_Successful
                Else : Return 100 * ((MultiCommandCurrentStep - 1) / MultiCommandMaxStep) + (100 / MultiCommandMaxStep) * ProtocolConnection.CommStatus / ProtocolTemplate.CommStatusEnum.Communication_Successful
                End If
            Else
                Return BurnStatusPercent
            End If
        End Get
    End Property

    ''' <summary>
    ''' The row is added but not accepted, so it stays Added until the next AcceptChanges on
    ''' GENIUS_DATA.
    ''' </summary>
    Public Sub WriteErrorLog(ByVal Desc As String, ByVal Data As String)
        ErrorLogRecord = GENIUS_DATA.ErrorLog.NewRow
        ErrorLogRecord.Description = Desc
        ErrorLogRecord.Data = Data
        GENIUS_DATA.ErrorLog.Rows.Add(ErrorLogRecord)

    End Sub


    ''' <summary>
    ''' Sends a request only when the connection is Idle and returns the response data on success.
    ''' In every other case it returns Nothing, and Visual Basic treats that as equal to "" in the
    ''' callers' tests. Success is only ever set to True here, so callers must start it at False.
    ''' </summary>
    Public Function SendModbusCommand(ByVal FunctionCode As String, _
                ByVal Data As String, _
                ByVal CommandDesc As String, _
                Optional ByRef Success As Boolean = False) As String
        Cancel = False
        SendModbusCommand = Nothing
        If ProtocolConnection.CommStatus = ProtocolTemplate.CommStatusEnum.Idle Then

            ProtocolConnection.NewCommand(FunctionCode, Data, CommandDesc)
            ' A failed command raises CommError. A busy connection sends nothing and raises
            ' nothing.
            If ProtocolConnection.Successful = ProtocolTemplate.ResponseStatusEnum.Successful Then
                Success = True
                Return ProtocolConnection.ResponseData
            Else
                RaiseEvent CommError()
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads every block in a fixed order of 19 steps. Each step runs only if the previous one
    ''' succeeded, but the step counter still advances so StatusPercent keeps moving. When the
    ''' connection is not Idle, the function returns False without sending anything.
    ''' </summary>
    Public Function ReadAll(Optional ByVal Verify As Boolean = False) As Boolean
        ReadAll = Nothing
        Dim Reply As Boolean
        If ProtocolConnection.CommStatus = ProtocolTemplate.CommStatusEnum.Idle Then

            Reply = True
            MultiCommandMaxStep = 19
            MultiCommandCurrentStep = 0

            MultiCommandCurrentStep = 1
            ' The first read has no check before it, because Reply was just set to True.
            Reply = SystemControl()

            MultiCommandCurrentStep = 2
            If Reply Then
                Reply = SystemSettings()
            End If

            MultiCommandCurrentStep = 3
            If Reply Then
                Reply = InternalSettings1()
            End If

            MultiCommandCurrentStep = 4
            If Reply Then
                Reply = InternalSettings2()
            End If

            MultiCommandCurrentStep = 5
            If Reply Then
                Reply = InternalSettings3()
            End If

            MultiCommandCurrentStep = 6
            If Reply Then
                Reply = InternalSettings4()
            End If

            MultiCommandCurrentStep = 7
            If Reply Then
                Reply = DualChargers()
            End If

            MultiCommandCurrentStep = 8
            If Reply Then
                Reply = NetAccess()
            End If

            MultiCommandCurrentStep = 9
            If Reply Then
                Reply = ReadChargerStatus(1)
            End If

            MultiCommandCurrentStep = 10
            If Reply Then
                Reply = ReadChargerStatus(2)
            End If

            MultiCommandCurrentStep = 11
            If Reply Then
                Reply = ReadChargerInfoStrings(1)
            End If

            MultiCommandCurrentStep = 12
            If Reply Then
                Reply = ReadChargerInfoStrings(2)
            End If

            MultiCommandCurrentStep = 13
            If Reply Then
                Reply = SystemValue()
            End If

            MultiCommandCurrentStep = 14
            If Reply Then
                Reply = ReadChargerValues(1)
            End If

            MultiCommandCurrentStep = 15
            If Reply Then
                Reply = ReadChargerValues(2)
            End If

            MultiCommandCurrentStep = 16
            If Reply Then
                Reply = SystemClock()
            End If

            MultiCommandCurrentStep = 17
            If Reply Then
                Reply = InternalStatus()
            End If

            MultiCommandCurrentStep = 18
            If Reply Then
                Reply = CPIRev()
            End If

            MultiCommandCurrentStep = 19
            If Reply Then
                Reply = SystemInfoStrings()
            End If
            ' The ranges are reloaded for whatever chemistry SystemRecord now holds, even if the
            ' run stopped early.
            SetRanges(SystemRecord.ST24BattChemistry)

            ' Resetting to 0 makes StatusPercent go back to the single-command formula. The event
            ' that follows lets listeners see that.
            MultiCommandMaxStep = 0
            RaiseEvent CommStatusChanged()

            Return Reply
        End If
    End Function

    ''' <summary>
    ''' Checks the interlocks, then writes the blocks in order, optionally writes the clock, and
    ''' finishes with Save, stopping at the first failure. UpdateClock adds one step, making 10
    ''' steps instead of 9.
    ''' </summary>
    Public Function WriteAll(Optional ByRef UpdateClock As Boolean = False) As Boolean
        WriteAll = Nothing

        Dim Reply As Boolean
        If ProtocolConnection.CommStatus = ProtocolTemplate.CommStatusEnum.Idle Then

            ' Accepting first marks the current values as committed in the dataset before they are
            ' tested and sent.
            SystemRecord.AcceptChanges()
            ' When an interlock is broken, its message is shown in a message box and nothing is
            ' written to the device.
            Dim Test As String = InterlockTest()
            If Not Test = "" Then
                MsgBox(Test)
                Return False
            End If

            Reply = True
            If UpdateClock Then
                MultiCommandMaxStep = 10
            Else : MultiCommandMaxStep = 9
            End If
            MultiCommandCurrentStep = 0

            MultiCommandCurrentStep = 1
            Reply = SystemControl(True)

            MultiCommandCurrentStep = 2
            If Reply Then
                Reply = SystemSettings(True)
            End If

            MultiCommandCurrentStep = 3
            If Reply Then
                Reply = InternalSettings1(True)
            End If

            MultiCommandCurrentStep = 4
            If Reply Then
                Reply = InternalSettings2(True)
            End If

            MultiCommandCurrentStep = 5
            If Reply Then
                Reply = InternalSettings3(True)
            End If

            MultiCommandCurrentStep = 6
            If Reply Then
                Reply = InternalSettings4(True)
            End If

            MultiCommandCurrentStep = 7
            If Reply Then
                Reply = DualChargers(True)
            End If

            MultiCommandCurrentStep = 8
            If Reply Then
                Reply = NetAccess(True)
            End If

            ' Without a clock write, Save runs as step 9. With one, the clock is step 9 and Save
            ' is step 10.
            MultiCommandCurrentStep = 9
            If UpdateClock Then
                If Reply Then
                    Reply = WriteSystemTime()
                End If
                MultiCommandCurrentStep = 10
            End If
            If Reply Then
                ' Save comes last, after all the blocks have been written.
                Reply = Save()
            End If

            MultiCommandMaxStep = 0
            RaiseEvent CommStatusChanged()

            ' Only a complete, successful run makes dvSystemDataWrite refer to the live view.
            If Reply Then
                dvSystemDataWrite = dvSystemData
            End If

            Return Reply
        End If

    End Function


    Public Function Verify() As Boolean
    End Function


    ''' <summary>
    ''' Stamps the computer's current time into SystemRecord and then writes it, so the device clock
    ''' is set from that time.
    ''' </summary>
    Public Function WriteSystemTime() As Boolean
        SystemRecord.SC01RealTime = Now
        Return SystemClock(True)
    End Function

    ''' <summary>
    ''' Sends the device-identification request and keeps the text after the first 14 reply
    ''' characters as ModBusName. The result is the command's Success flag.
    ''' </summary>
    Public Function Ping() As Boolean
        Dim Data, FunctionCode, AddressHex, CommandDesc, Reply As String
        Dim Success As Boolean
        Reply = ""

        CommandDesc = "Pinging ModBus Port"
        ModBusName = ""

        ' The same identification request for object 0.
        FunctionCode = ConvertByteToHex(&H2B)
        AddressHex = ConvertUIntToHex(1)
        Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(0)

        Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
        If Not Reply = "" Then
            ModBusName = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
        Else
            ModBusName = ""
        End If
        Return Success

    End Function

    Public Function CPIRev() As Boolean
        Dim Data, FunctionCode, AddressHex, CommandDesc, Reply As String

        Dim Success As Boolean
        Reply = ""

        CommandDesc = "CPI Revision"

        FunctionCode = ConvertByteToHex(&H2B)
        AddressHex = ConvertUIntToHex(1)
        ' The request is written out directly in the same three-byte form that the other
        ' identification reads build with ConvertByteToHex.
        Data = "0E04C0"

        Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
        If Not Reply = "" Then
            ' Two hex characters make one byte, so the hex count read at offset 12 is doubled to
            ' give the text length in characters.
            Dim BytesRemaining As Integer = ConvertHexToInt(Reply.Substring(12, 2)) * 2
            Reply = UnencodeToString(Reply.Substring(14, BytesRemaining))
            SystemRecord.SI07CPIRev = Reply
        End If

        Return Success

    End Function

    ''' <summary>
    ''' Writes the value 1 to one coil at 0x1302 using function 15. The payload order is address,
    ''' quantity, byte count, value.
    ''' </summary>
    Public Function Reset() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1302)
        Reply = ""

        CommandDesc = "Reseting CPI Board"

        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(1)
        ByteCount = ConvertByteToHex(1)
        Reply = ConvertByteToHex(1)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)
        ' SavePrompt is cleared whether or not the command succeeded.
        SavePrompt = False
        Return Success

    End Function

    ''' <summary>
    ''' Same single-coil write as Reset, aimed at 0x1303. Clearing SavePrompt ends the unsaved state
    ''' that the write methods set.
    ''' </summary>
    Public Function Save() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1303)
        Reply = ""

        CommandDesc = "Saving"
        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(1)
        ByteCount = ConvertByteToHex(1)
        Reply = ConvertByteToHex(1)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)
        SavePrompt = False
        Return Success
    End Function

    ''' <summary>
    ''' Reads or writes the single coil at 0x1300. The read sets SW2NetworkAccess True only for a
    ''' reply of exactly "01"; any other successful reply sets it False, and a failed read leaves it
    ''' unchanged.
    ''' </summary>
    Public Function NetAccess(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1300)
        Reply = ""

        CommandDesc = "Network Access"
        If Write = False Then
            FunctionCode = ConvertByteToHex(1)
            Data = ConvertUIntToHex(1)
            ByteCount = ConvertByteToHex(1)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Success Then
                If Reply = "01" Then
                    SystemRecord.SW2NetworkAccess = True
                Else
                    SystemRecord.SW2NetworkAccess = False
                End If
            End If
        Else
            FunctionCode = ConvertByteToHex(&HF)
            Data = ConvertUIntToHex(1)
            ByteCount = ConvertByteToHex(1)
            ' The coil value byte is 1 for True and 0 for False.
            If SystemRecord.SW2NetworkAccess Then
                Reply = ConvertByteToHex(1)
            Else
                Reply = ConvertByteToHex(0)
            End If

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)

        End If
        Return Success

    End Function

    ''' <summary>
    ''' Same pattern as NetAccess, for the coil at 0x1301 and SW1DualChargers.
    ''' </summary>
    Public Function DualChargers(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1301)
        Reply = ""

        CommandDesc = "Dual Chargers"
        If Write = False Then
            FunctionCode = ConvertByteToHex(1)
            Data = ConvertUIntToHex(1)
            ByteCount = ConvertByteToHex(1)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Success Then
                If Reply = "01" Then
                    SystemRecord.SW1DualChargers = True
                Else
                    SystemRecord.SW1DualChargers = False
                End If
            End If
        Else
            FunctionCode = ConvertByteToHex(&HF)
            Data = ConvertUIntToHex(1)
            ByteCount = ConvertByteToHex(1)
            If SystemRecord.SW1DualChargers Then
                Reply = ConvertByteToHex(1)
            Else
                Reply = ConvertByteToHex(0)
            End If

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)
        End If
        Return Success

    End Function

    ''' <summary>
    ''' Moves the ten control flags as coils starting at 0x1000. Reads fetch 16 coils, which is two
    ''' bytes; writes send one high byte and one low byte built from the flags.
    ''' </summary>
    Public Function SystemControl(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        Dim HighByte As Byte = 0, LowByte As Byte = 0

        AddressHex = ConvertUIntToHex(&H1000)
        Reply = ""

        CommandDesc = "System Control Values"
        If Write Then
            FunctionCode = ConvertByteToHex(&HF)
            Data = ConvertUIntToHex(10)
            ByteCount = ConvertByteToHex(10)

            ' Bit positions match coil offsets: bit 0 is coil 0x1000 and bit 7 is coil 0x1007. For
            ' example, periodic equalize plus float mode gives a high byte of 1 Or 64 = 0x41.
            If SystemRecord.SC1PeriodicEqualize Then HighByte = HighByte Or 1
            If SystemRecord.SC4PerodicBatteryCheck Then HighByte = HighByte Or 2
            If SystemRecord.SC5PeriodicRedundCheck Then HighByte = HighByte Or 4
            If SystemRecord.SC6TempCompensation Then HighByte = HighByte Or 8
            If SystemRecord.SC7TimedEqualize Then HighByte = HighByte Or 16
            If SystemRecord.SC2AutomaticEqualize Then HighByte = HighByte Or 32
            If SystemRecord.SC3FloatMode Then HighByte = HighByte Or 64
            If SystemRecord.SC8BatteryCheck Then HighByte = HighByte Or 128

            If SystemRecord.SC9RedundancyCheck Then LowByte = LowByte Or 1
            If SystemRecord.SC10EnableDemandAutoEqualize Then LowByte = LowByte Or 2

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & ConvertByteToHex(HighByte) & ConvertByteToHex(LowByte), "Writing " & CommandDesc, Success)
            ' After a write, the row is accepted and SavePrompt set whether or not the command
            ' succeeded.
            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(1)
            Data = ConvertUIntToHex(16)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            ' Four characters are needed for the two bytes. A shorter or empty reply leaves the
            ' flags unchanged.
            If (Not Reply = "") AndAlso Reply.Length >= 4 Then
                HighByte = ConvertHexToByte(Reply.Substring(0, 2))
                If HighByte And 1 Then
                    SystemRecord.SC1PeriodicEqualize = True
                Else : SystemRecord.SC1PeriodicEqualize = False
                End If
                If HighByte And 2 Then
                    SystemRecord.SC4PerodicBatteryCheck = True
                Else : SystemRecord.SC4PerodicBatteryCheck = False
                End If
                If HighByte And 4 Then
                    SystemRecord.SC5PeriodicRedundCheck = True
                Else : SystemRecord.SC5PeriodicRedundCheck = False
                End If
                If HighByte And 8 Then
                    SystemRecord.SC6TempCompensation = True
                Else : SystemRecord.SC6TempCompensation = False
                End If
                If HighByte And 16 Then
                    SystemRecord.SC7TimedEqualize = True
                Else : SystemRecord.SC7TimedEqualize = False
                End If
                If HighByte And 32 Then
                    SystemRecord.SC2AutomaticEqualize = True
                Else : SystemRecord.SC2AutomaticEqualize = False
                End If
                If HighByte And 64 Then
                    SystemRecord.SC3FloatMode = True
                Else : SystemRecord.SC3FloatMode = False
                End If
                If HighByte And 128 Then
                    SystemRecord.SC8BatteryCheck = True
                Else : SystemRecord.SC8BatteryCheck = False

                End If

                ' The second byte carries coils 0x1008 and 0x1009, which hold the last two flags.
                LowByte = ConvertHexToByte(Reply.Substring(2, 2))
                If LowByte And 1 Then
                    SystemRecord.SC9RedundancyCheck = True
                Else : SystemRecord.SC9RedundancyCheck = False
                End If
                If LowByte And 2 Then
                    SystemRecord.SC10EnableDemandAutoEqualize = True
                Else : SystemRecord.SC10EnableDemandAutoEqualize = False
                End If


                SystemRecord.AcceptChanges()
            End If
        End If

        Return Success
    End Function

    ''' <summary>
    ''' Reads seven discrete inputs from address 0 and maps bits 0 to 6 of the first reply byte to
    ''' SS1 to SS7.
    ''' </summary>
    Public Function InternalStatus() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String
        Dim Success As Boolean
        Dim HighByte As Byte = 0

        AddressHex = ConvertUIntToHex(&H0)
        Reply = ""

        CommandDesc = "System Status Values"

        FunctionCode = ConvertByteToHex(2)
        Data = ConvertUIntToHex(7)
        Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
        If Not Reply = "" Then
            HighByte = ConvertHexToByte(Reply.Substring(0, 2))
            If HighByte And 1 Then
                SystemRecord.SS1NonVolMemError = True
            Else : SystemRecord.SS1NonVolMemError = False
            End If
            If HighByte And 2 Then
                SystemRecord.SS2BatteryError = True
            Else : SystemRecord.SS2BatteryError = False
            End If
            If HighByte And 4 Then
                SystemRecord.SS3TempSensorError = True
            Else : SystemRecord.SS3TempSensorError = False
            End If
            If HighByte And 8 Then
                SystemRecord.SS4TempSensorShort = True
            Else : SystemRecord.SS4TempSensorShort = False
            End If
            If HighByte And 16 Then
                SystemRecord.SS5TempSensorOpen = True
            Else : SystemRecord.SS5TempSensorOpen = False
            End If
            If HighByte And 32 Then
                SystemRecord.SS6Charger1CommFail = True
            Else : SystemRecord.SS6Charger1CommFail = False
            End If
            If HighByte And 64 Then
                SystemRecord.SS7Charger2CommFail = True
            Else : SystemRecord.SS7Charger2CommFail = False
            End If


            SystemRecord.AcceptChanges()
        End If
        Return Success
    End Function


    ''' <summary>
    ''' Reads 16 input registers from 0x2000 and stores only the first four. SV5 goes through
    ''' ConvertHexToInt, while the timers go through ConvertHexToUInt.
    ''' </summary>
    Public Function SystemValue(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&H2000)
        Reply = ""

        CommandDesc = "System Values"
        If Write Then

        Else
            FunctionCode = ConvertByteToHex(4)
            Data = ConvertUIntToHex(16)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 16 * 4 Then

                SystemRecord.SV2EqualizeTimer = ConvertHexToUInt(Reply.Substring(0, 4))
                SystemRecord.SV3BatteryCheckTimer = ConvertHexToUInt(Reply.Substring(4, 4))
                SystemRecord.SV4RedundancyCheckTimer = ConvertHexToUInt(Reply.Substring(8, 4))
                SystemRecord.SV5RemoteTemperatureSensor = ConvertHexToInt(Reply.Substring(12, 4))

                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Reads 24 holding registers from 0x3000, four reply characters each, but writes back only the
    ''' first 22. ST23CellCount and ST24BattChemistry are read and not written by this method.
    ''' </summary>
    Public Overridable Function SystemSettings(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&H3000)
        Data = ""

        CommandDesc = "System Setting Values"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Reply = ConvertUIntToHex(22)
            ByteCount = ConvertByteToHex(22)

            ' Register order follows the ST numbering, from ST01 at 0x3000 to ST22, the same order
            ' the read branch slices.
            Data = Data & ConvertUIntToHex(SystemRecord.ST01FloatSetpointPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST02EqualizeSetpointPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST03EqualizeAcOnDelay)
            Data = Data & ConvertUIntToHex(SystemRecord.ST04EqualizeTimeLimit)
            Data = Data & ConvertUIntToHex(SystemRecord.ST05EqualizeTimeInterval)
            Data = Data & ConvertUIntToHex(SystemRecord.ST06VoltPerCellTempCoefficient)
            Data = Data & ConvertUIntToHex(SystemRecord.ST07CurrentLimitPercentage)
            Data = Data & ConvertUIntToHex(SystemRecord.ST08LowCurrentAlarmPercentage)
            Data = Data & ConvertUIntToHex(SystemRecord.ST09HighDcAlarmPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST10OvShutdownPerCell)

            Data = Data & ConvertUIntToHex(SystemRecord.ST11BatteryDischargeAlarmPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST12LowDcAlarmPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST13EndDischargeAlarmPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST14GroundAlarmSensitivity)
            Data = Data & ConvertUIntToHex(SystemRecord.ST15AlarmRelayDelay)
            Data = Data & ConvertUIntToHex(SystemRecord.ST16BatteryTestAlarmPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST17BatteryCheckDuration)
            Data = Data & ConvertUIntToHex(SystemRecord.ST18BatteryCheckInterval)
            Data = Data & ConvertUIntToHex(SystemRecord.ST19DcBusMinimumPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST20RedundancyCheckPerCell)
            Data = Data & ConvertUIntToHex(SystemRecord.ST21RedundancyCheckDuration)
            Data = Data & ConvertUIntToHex(SystemRecord.ST22RedundancyCheckInterval)

            SendModbusCommand(FunctionCode, AddressHex & Reply & ByteCount & Data, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Reply = ConvertUIntToHex(24)
            Data = SendModbusCommand(FunctionCode, AddressHex & Reply, "Reading " & CommandDesc, Success)
            ' Needs all 96 characters before any field is touched, so a short reply leaves the
            ' whole record unchanged.
            If (Not Data = "") AndAlso Data.Length >= 24 * 4 Then

                SystemRecord.ST01FloatSetpointPerCell = ConvertHexToUInt(Data.Substring(0, 4))
                SystemRecord.ST02EqualizeSetpointPerCell = ConvertHexToUInt(Data.Substring(4, 4))
                SystemRecord.ST03EqualizeAcOnDelay = ConvertHexToUInt(Data.Substring(8, 4))
                SystemRecord.ST04EqualizeTimeLimit = ConvertHexToUInt(Data.Substring(12, 4))
                SystemRecord.ST05EqualizeTimeInterval = ConvertHexToUInt(Data.Substring(16, 4))
                SystemRecord.ST06VoltPerCellTempCoefficient = ConvertHexToUInt(Data.Substring(20, 4))
                SystemRecord.ST07CurrentLimitPercentage = ConvertHexToUInt(Data.Substring(24, 4))
                SystemRecord.ST08LowCurrentAlarmPercentage = ConvertHexToUInt(Data.Substring(28, 4))
                SystemRecord.ST09HighDcAlarmPerCell = ConvertHexToUInt(Data.Substring(32, 4))
                SystemRecord.ST10OvShutdownPerCell = ConvertHexToUInt(Data.Substring(36, 4))

                SystemRecord.ST11BatteryDischargeAlarmPerCell = ConvertHexToUInt(Data.Substring(40, 4))
                SystemRecord.ST12LowDcAlarmPerCell = ConvertHexToUInt(Data.Substring(44, 4))
                SystemRecord.ST13EndDischargeAlarmPerCell = ConvertHexToUInt(Data.Substring(48, 4))
                SystemRecord.ST14GroundAlarmSensitivity = ConvertHexToUInt(Data.Substring(52, 4))
                SystemRecord.ST15AlarmRelayDelay = ConvertHexToUInt(Data.Substring(56, 4))
                SystemRecord.ST16BatteryTestAlarmPerCell = ConvertHexToUInt(Data.Substring(60, 4))
                SystemRecord.ST17BatteryCheckDuration = ConvertHexToUInt(Data.Substring(64, 4))
                SystemRecord.ST18BatteryCheckInterval = ConvertHexToUInt(Data.Substring(68, 4))
                SystemRecord.ST19DcBusMinimumPerCell = ConvertHexToUInt(Data.Substring(72, 4))
                SystemRecord.ST20RedundancyCheckPerCell = ConvertHexToUInt(Data.Substring(76, 4))

                SystemRecord.ST21RedundancyCheckDuration = ConvertHexToUInt(Data.Substring(80, 4))
                SystemRecord.ST22RedundancyCheckInterval = ConvertHexToUInt(Data.Substring(84, 4))
                SystemRecord.ST23CellCount = ConvertHexToUInt(Data.Substring(88, 4))
                ' ReadAll later passes this chemistry value to SetRanges.
                SystemRecord.ST24BattChemistry = ConvertHexToUInt(Data.Substring(92, 4))

                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Moves seven clock registers starting at 0x3080, in the order second, minute, hour, day of
    ''' week, day, month, and year minus 2000.
    ''' </summary>
    Public Function SystemClock(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Date2 As DateTime
        Dim Success As Boolean
        Dim Second As Integer, Minute As Integer, Hour As Integer
        Dim Day As Integer, Month As Integer, Year As Integer
        Dim DayOfWeek As Integer
        AddressHex = ConvertUIntToHex(&H3080)
        Reply = ""

        CommandDesc = "System Clock Values"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Data = ConvertUIntToHex(7)
            ByteCount = ConvertByteToHex(7)
            Date2 = SystemRecord.SC01RealTime

            Reply = Reply & ConvertUIntToHex(Date2.Second)
            Reply = Reply & ConvertUIntToHex(Date2.Minute)
            Reply = Reply & ConvertUIntToHex(Date2.Hour)
            ' .NET counts days of the week from Sunday as 0, and the device value is one higher,
            ' so Sunday becomes 1 and Saturday becomes 7.
            DayOfWeek = Date2.DayOfWeek
            Select Case DayOfWeek
                Case 7
                    DayOfWeek = 1
                Case Is < 7
                    DayOfWeek = DayOfWeek + 1
            End Select
            Reply = Reply & ConvertUIntToHex(DayOfWeek)
            Reply = Reply & ConvertUIntToHex(Date2.Day)
            Reply = Reply & ConvertUIntToHex(Date2.Month)
            ' The year is sent as an offset from 2000 and has 2000 added back when it is read.
            Reply = Reply & ConvertUIntToHex(Date2.Year - 2000)

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Data = ConvertUIntToHex(7)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 7 * 4 Then
                Second = ConvertHexToUInt(Reply.Substring(0, 4))
                Minute = ConvertHexToUInt(Reply.Substring(4, 4))
                Hour = ConvertHexToUInt(Reply.Substring(8, 4))

                ' The day-of-week register, at characters 12 to 15, is skipped on read. Month is
                ' clamped to 1–12 and day raised to at least 1, so the DateTime constructor
                ' receives a usable month and day.
                Month = ConvertHexToUInt(Reply.Substring(20, 4))
                If Month < 1 Then Month = 1
                If Month > 12 Then Month = 12

                Day = ConvertHexToUInt(Reply.Substring(16, 4))
                If Day < 1 Then Day = 1

                Year = ConvertHexToUInt(Reply.Substring(24, 4)) + 2000

                Date2 = New DateTime(Year, Month, Day, Hour, Minute, Second)
                SystemRecord.SC01RealTime = Date2
                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Moves four registers starting at 0xF000: network protocol, RS-485 parity, data rate and
    ''' on/off delay, in that order.
    ''' </summary>
    Public Function InternalSettings1(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&HF000)
        Reply = ""

        CommandDesc = "Internal Settings Values 1"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Data = ConvertUIntToHex(4)
            ByteCount = ConvertByteToHex(4)

            Reply = Reply & ConvertUIntToHex(SystemRecord.I101NetworkProtocol)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I102Rs485Parity)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I103Rs485DataRate)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I104Rs485OnOffDelay)

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Data = ConvertUIntToHex(4)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 4 * 4 Then
                SystemRecord.I101NetworkProtocol = ConvertHexToUInt(Reply.Substring(0, 4))
                SystemRecord.I102Rs485Parity = ConvertHexToUInt(Reply.Substring(4, 4))
                SystemRecord.I103Rs485DataRate = ConvertHexToUInt(Reply.Substring(8, 4))
                SystemRecord.I104Rs485OnOffDelay = ConvertHexToUInt(Reply.Substring(12, 4))

                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Moves 13 registers starting at 0xF010: four octets each for the IP address, subnet mask and
    ''' gateway, then the network timeout.
    ''' </summary>
    Public Function InternalSettings2(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&HF010)
        Reply = ""

        CommandDesc = "Internal Settings Values 2"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Data = ConvertUIntToHex(13)
            ByteCount = ConvertByteToHex(13)

            ' The write slices characters 0, 4, 8 and 12, three at a time. The address string must
            ' therefore be in the zero-padded form that the read branch produces, with each octet
            ' as three digits and a dot after the first three.
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I201TcpIpAddress.Substring(0, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I201TcpIpAddress.Substring(4, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I201TcpIpAddress.Substring(8, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I201TcpIpAddress.Substring(12, 3), Integer))

            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I202TcpIpSubnetMask.Substring(0, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I202TcpIpSubnetMask.Substring(4, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I202TcpIpSubnetMask.Substring(8, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I202TcpIpSubnetMask.Substring(12, 3), Integer))

            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I203GatewayAddress.Substring(0, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I203GatewayAddress.Substring(4, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I203GatewayAddress.Substring(8, 3), Integer))
            Reply = Reply & ConvertUIntToHex(CType(SystemRecord.I203GatewayAddress.Substring(12, 3), Integer))
            Reply = Reply & ConvertUIntToHex(SystemRecord.I204NetworkTimeOut)
            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Data = ConvertUIntToHex(13)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 48 Then
                Dim str As String = ""
                ' Each register is formatted as three digits, so 7 becomes 007. That keeps the
                ' dots at the positions the write branch expects.
                str = str & Format(ConvertHexToUInt(Reply.Substring(0, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(4, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(8, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(12, 4)), "000")
                SystemRecord.I201TcpIpAddress = str

                str = ""
                str = str & Format(ConvertHexToUInt(Reply.Substring(16, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(20, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(24, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(28, 4)), "000")
                SystemRecord.I202TcpIpSubnetMask = str

                str = ""
                str = str & Format(ConvertHexToUInt(Reply.Substring(32, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(36, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(40, 4)), "000") & "." _
                     & Format(ConvertHexToUInt(Reply.Substring(44, 4)), "000")
                SystemRecord.I203GatewayAddress = str
                SystemRecord.I204NetworkTimeOut = ConvertHexToUInt(Reply.Substring(48, 4))
                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Moves two registers starting at 0xF030: the serial address and the TCP/IP port.
    ''' </summary>
    Public Function InternalSettings3(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&HF030)
        Reply = ""

        CommandDesc = "Internal Settings Values 3"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Data = ConvertUIntToHex(2)
            ByteCount = ConvertByteToHex(2)

            Reply = Reply & ConvertUIntToHex(SystemRecord.I301ModBusSerialAddress1)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I302TcpIpPort)


            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Data = ConvertUIntToHex(2)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 2 * 4 Then
                SystemRecord.I301ModBusSerialAddress1 = ConvertHexToUInt(Reply.Substring(0, 4))
                SystemRecord.I302TcpIpPort = ConvertHexToUInt(Reply.Substring(4, 4))

                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Moves six registers starting at 0xF040. The unsolicited-enable flag travels as 1 or 0.
    ''' </summary>
    Public Function InternalSettings4(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean

        AddressHex = ConvertUIntToHex(&HF040)
        Reply = ""

        CommandDesc = "Internal Settings Values 4"
        If Write Then
            FunctionCode = ConvertByteToHex(16)
            Data = ConvertUIntToHex(6)
            ByteCount = ConvertByteToHex(6)

            Reply = Reply & ConvertUIntToHex(SystemRecord.I401Dnp3Address)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I402Dnp3Destination)
            If SystemRecord.I403Dnp3DNP3UnsolicEn Then
                Reply = Reply & ConvertUIntToHex(1)
            Else
                Reply = Reply & ConvertUIntToHex(0)
            End If

            Reply = Reply & ConvertUIntToHex(SystemRecord.I404Dnp3IndenfinteRetry)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I405Dnp3Timeout)
            Reply = Reply & ConvertUIntToHex(SystemRecord.I406DnpRetryCount)

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, "Writing " & CommandDesc, Success)

            SystemRecord.AcceptChanges()
            SavePrompt = True
        Else
            FunctionCode = ConvertByteToHex(3)
            Data = ConvertUIntToHex(6)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If (Not Reply = "") AndAlso Reply.Length >= 6 * 4 Then
                SystemRecord.I401Dnp3Address = ConvertHexToUInt(Reply.Substring(0, 4))
                SystemRecord.I402Dnp3Destination = ConvertHexToUInt(Reply.Substring(4, 4))
                ' On read, any non-zero value counts as enabled.
                If ConvertHexToUInt(Reply.Substring(8, 4)) = 0 Then
                    SystemRecord.I403Dnp3DNP3UnsolicEn = False
                Else
                    SystemRecord.I403Dnp3DNP3UnsolicEn = True
                End If

                SystemRecord.I404Dnp3IndenfinteRetry = ConvertHexToUInt(Reply.Substring(12, 4))
                SystemRecord.I405Dnp3Timeout = ConvertHexToUInt(Reply.Substring(16, 4))
                SystemRecord.I406DnpRetryCount = ConvertHexToUInt(Reply.Substring(20, 4))

                SystemRecord.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Reads identification objects 0 to 5 one at a time into SI01 to SI06. Success is never reset
    ''' between requests, so it ends True if any one of the six succeeded.
    ''' </summary>
    Public Function SystemInfoStrings(Optional ByVal Write As Boolean = False) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String
        Dim Success As Boolean
        Reply = ""

        CommandDesc = "System Info Strings"
        If Write Then

        Else
            FunctionCode = ConvertByteToHex(&H2B)
            AddressHex = ConvertUIntToHex(6)
            ' The three bytes are the MEI type 14 (Read Device Identification), access code 4 (one
            ' object), and the object id, which is the only byte that changes between requests.
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(0)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                ' The text is taken from reply character 14 to the end.
                SystemRecord.SI01VendorName1 = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(1)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                SystemRecord.SI02SerialNumber = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(2)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                SystemRecord.SI03SoftwareRev = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(3)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                SystemRecord.SI04VendorURL = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(4)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                SystemRecord.SI05ProductName = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If

            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(5)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                SystemRecord.SI06ModelName = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            SystemRecord.AcceptChanges()
        End If
        Return Success
    End Function

    ''' <summary>
    ''' With no argument it reads two coils from 0x1007 and returns True only for a reply of exactly
    ''' "01", meaning coil 0x1007 is set and 0x1008 is clear. With True or False it writes those two
    ''' coils from one byte, 1 or 0.
    ''' </summary>
    Public Function BatteryCheck(Optional ByVal Enable As TriState = TriState.UseDefault) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1007)
        Reply = ""

        CommandDesc = "Battery Check"

        If Enable = TriState.UseDefault Then
            FunctionCode = ConvertByteToHex(1)
            Data = ConvertUIntToHex(2)
            ByteCount = ConvertByteToHex(1)

            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            Return Reply = "01"

        Else
            FunctionCode = ConvertByteToHex(&HF)
            Data = ConvertUIntToHex(2)
            ByteCount = ConvertByteToHex(1)
            ' A value byte of 1 sets coil 0x1007 and clears 0x1008. A value byte of 0 clears both.
            If Enable = TriState.True Then
                Reply = ConvertByteToHex(1)
            Else
                Reply = ConvertByteToHex(0)
            End If

            SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)
        End If
        Return Success

    End Function

    ''' <summary>
    ''' Sets the single coil at 0x1008, the same coil that SystemControl maps to SC9RedundancyCheck.
    ''' </summary>
    Public Function RedundancyCheck() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1008)
        Reply = ""

        CommandDesc = "Redundancy Check"

        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(1)
        ByteCount = ConvertByteToHex(1)
        Reply = ConvertByteToHex(1)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)

        Return Success
    End Function

    ''' <summary>
    ''' Writes three coils from 0x1004 with a value byte of 1, which sets 0x1004 and clears 0x1005
    ''' and 0x1006. AutoMode and FloatMode use 2 and 4 to set one of the other two coils.
    ''' </summary>
    Public Function Equalize() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1004)
        Reply = ""

        CommandDesc = "Equlaize"

        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(3)
        ByteCount = ConvertByteToHex(1)
        Reply = ConvertByteToHex(1)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)

        Return Success
    End Function

    Public Function AutoMode() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1004)
        Reply = ""

        CommandDesc = "AutoMode"

        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(3)
        ByteCount = ConvertByteToHex(1)
        ' A value of 2 sets only coil 0x1005, the one SystemControl maps to SC2AutomaticEqualize.
        Reply = ConvertByteToHex(2)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)

        Return Success
    End Function

    Public Function FloatMode() As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, ByteCount, Reply As String
        Dim Success As Boolean
        AddressHex = ConvertUIntToHex(&H1004)
        Reply = ""

        CommandDesc = "FloatMode"

        FunctionCode = ConvertByteToHex(&HF)
        Data = ConvertUIntToHex(3)
        ByteCount = ConvertByteToHex(1)
        ' A value of 4 sets only coil 0x1006, the one SystemControl maps to SC3FloatMode.
        Reply = ConvertByteToHex(4)

        SendModbusCommand(FunctionCode, AddressHex & Data & ByteCount & Reply, CommandDesc, Success)

        Return Success
    End Function

    ''' <summary>
    ''' Reads four identification objects per charger: 144 to 147 for charger 1 and 160 to 163 for
    ''' charger 2. Each field is updated only when its reply reaches a minimum length. Success ends
    ''' True if any one of the four requests succeeded.
    ''' </summary>
    Public Function ReadChargerInfoStrings(Optional ByVal ChargerNumber As Integer = 1) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String
        Dim Success As Boolean
        Reply = ""

        CommandDesc = "Charger " & ChargerNumber & "  Info"

        If ChargerNumber = 1 Then
            FunctionCode = ConvertByteToHex(&H2B)
            AddressHex = ConvertUIntToHex(6)
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(144)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Serial Num" & CommandDesc, Success)
            ' A reply shorter than the given length leaves the field unchanged. For example, the
            ' serial number needs at least 26 characters.
            If Not Reply = "" AndAlso Reply.Length >= 13 * 2 Then
                Charger1Record.CISSerialNum = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(145)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Software Rev" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 18 * 2 Then
                Charger1Record.CISSoftRev = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(146)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Model Number" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 20 * 2 Then
                Charger1Record.CISModelNum = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(147)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Build Date" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 18 * 2 Then
                Charger1Record.CISBuildDate = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Charger1Record.AcceptChanges()
        Else

            FunctionCode = ConvertByteToHex(&H2B)
            AddressHex = ConvertUIntToHex(6)
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(160)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Serial Number" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 13 * 2 Then
                Charger2Record.CISSerialNum = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(161)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Software Rev" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 18 * 2 Then
                Charger2Record.CISSoftRev = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(162)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Model Number" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 20 * 2 Then
                Charger2Record.CISModelNum = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Data = ConvertByteToHex(14) & ConvertByteToHex(4) & ConvertByteToHex(163)
            Reply = SendModbusCommand(FunctionCode, Data, "Reading Build Date" & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 18 * 2 Then
                Charger2Record.CISBuildDate = UnencodeToString(Reply.Substring(14, Reply.Length - 14))
            End If
            Charger2Record.AcceptChanges()
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Reads 21 discrete inputs, from 256 for charger 1 or 512 for charger 2, and stores each bit
    ''' as a Boolean in columns CS1 to CS21.
    ''' </summary>
    Public Function ReadChargerStatus(Optional ByVal ChargerNumber As Integer = 1) As Boolean
        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String
        Dim Bit As Integer
        Dim [Byte] As Byte
        Dim i, j, LastStatus As Integer
        Dim myLastBit As Integer
        Dim Success As Boolean
        Reply = ""

        CommandDesc = "System Control Valuess"
        myLastBit = 21
        FunctionCode = ConvertByteToHex(2)
        Data = ConvertUIntToHex(myLastBit)
        If ChargerNumber = 1 Then
            AddressHex = ConvertUIntToHex(256)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                Dim myBit As Boolean = False
                For i = 1 To 3
                    Bit = 1
                    ' Bits are taken least significant first, byte by byte. For example, a first
                    ' byte of 0x05 sets CS1 and CS3 True and CS2 False.
                    [Byte] = ConvertHexToByte(Reply.Substring((i - 1) * 2, 2))
                    For j = 1 To 8
                        If (Bit And [Byte]) = Bit Then myBit = True Else myBit = False
                        LastStatus = (i - 1) * 8 + j
                        Charger1Record.Item("CS" & LastStatus) = myBit
                        ' Bit 21 is bit 5 of the third byte. Both loops stop there, so CS22 and
                        ' above are never written.
                        If LastStatus = myLastBit Then Exit For
                        Bit = Bit * 2
                    Next
                    If LastStatus = myLastBit Then Exit For
                Next

                Charger1Record.AcceptChanges()
            End If
        Else
            AddressHex = ConvertUIntToHex(512)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" Then
                Dim myBit As Boolean = False
                For i = 1 To 3
                    Bit = 1
                    [Byte] = ConvertHexToByte(Reply.Substring((i - 1) * 2, 2))
                    For j = 1 To 8
                        If (Bit And [Byte]) = Bit Then myBit = True Else myBit = False
                        LastStatus = (i - 1) * 8 + j
                        Charger2Record.Item("CS" & LastStatus) = myBit
                        If LastStatus = myLastBit Then Exit For
                        Bit = Bit * 2
                    Next
                    If LastStatus = myLastBit Then Exit For
                Next

                Charger2Record.AcceptChanges()
            End If
        End If
        Return Success
    End Function

    ''' <summary>
    ''' Reads 11 input registers, from 8448 for charger 1 or 8704 for charger 2, and needs 44 reply
    ''' characters before any field is stored.
    ''' </summary>
    Public Function ReadChargerValues(Optional ByVal ChargerNumber As Integer = 1) As Boolean

        Dim FunctionCode, AddressHex, CommandDesc, Data, Reply As String

        Dim Success As Boolean
        Reply = ""

        CommandDesc = "System Control Valuess"

        FunctionCode = ConvertByteToHex(4)
        Data = ConvertUIntToHex(11)
        If ChargerNumber = 1 Then
            AddressHex = ConvertUIntToHex(8448)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 11 * 4 Then

                Charger1Record.CVRatedOutputVoltage = ConvertHexToUInt(Reply.Substring(0, 4))
                Charger1Record.CVRatedOutCurrent = ConvertHexToUInt(Reply.Substring(4, 4))
                Charger1Record.CVOutputVoltage = ConvertHexToUInt(Reply.Substring(8, 4))
                Charger1Record.CVOutputCurrent = ConvertHexToUInt(Reply.Substring(12, 4))
                Charger1Record.CVPercentInputVoltage = ConvertHexToUInt(Reply.Substring(16, 4))
                ' The two temperature fields go through ConvertHexToInt, while the others go
                ' through ConvertHexToUInt.
                Charger1Record.CVInternalTemp = ConvertHexToInt(Reply.Substring(20, 4))
                Charger1Record.CVHeakSinkTemp = ConvertHexToInt(Reply.Substring(24, 4))
                Charger1Record.CVElapsedMonths = ConvertHexToUInt(Reply.Substring(28, 4))
                Charger1Record.CVElapsedHours = ConvertHexToUInt(Reply.Substring(32, 4))
                Charger1Record.CVElapsedMinutes = ConvertHexToUInt(Reply.Substring(36, 4))
                Charger1Record.CVElapsedSeconds = ConvertHexToUInt(Reply.Substring(40, 4))
                Charger1Record.AcceptChanges()
            End If
        Else
            AddressHex = ConvertUIntToHex(8704)
            Reply = SendModbusCommand(FunctionCode, AddressHex & Data, "Reading " & CommandDesc, Success)
            If Not Reply = "" AndAlso Reply.Length >= 11 * 4 Then

                Charger2Record.CVRatedOutputVoltage = ConvertHexToUInt(Reply.Substring(0, 4))
                Charger2Record.CVRatedOutCurrent = ConvertHexToUInt(Reply.Substring(4, 4))
                Charger2Record.CVOutputVoltage = ConvertHexToUInt(Reply.Substring(8, 4))
                Charger2Record.CVOutputCurrent = ConvertHexToUInt(Reply.Substring(12, 4))
                Charger2Record.CVPercentInputVoltage = ConvertHexToUInt(Reply.Substring(16, 4))
                Charger2Record.CVInternalTemp = ConvertHexToInt(Reply.Substring(20, 4))
                Charger2Record.CVHeakSinkTemp = ConvertHexToInt(Reply.Substring(24, 4))
                Charger2Record.CVElapsedMonths = ConvertHexToUInt(Reply.Substring(28, 4))
                Charger2Record.CVElapsedHours = ConvertHexToUInt(Reply.Substring(32, 4))
                Charger2Record.CVElapsedMinutes = ConvertHexToUInt(Reply.Substring(36, 4))
                Charger2Record.CVElapsedSeconds = ConvertHexToUInt(Reply.Substring(40, 4))
                Charger2Record.AcceptChanges()
            End If
        End If
        Return Success
    End Function


    ''' <summary>
    ''' Puts the connection in burn mode, sends two fixed start commands, then sends each eligible
    ''' line of the file and stops at the first reply that is not "1". Status text and percentage
    ''' come from BurnStatusText and BurnStatusPercent until burn mode ends.
    ''' </summary>
    Public Function CodeBurn(ByRef FileName As String) As Boolean
        Dim CommandDesc, Reply As String
        Dim CodeAddress As Integer
        RaiseEvent CodeBurnStart()

        Dim CodeBurnSuccess As Boolean = True
        Dim CodeBuffer, CodeLine As String
        Dim FLen, CodeLineEnd As Integer

        Reply = ""

        CommandDesc = "Code Burn"

        ' Burn mode stops forwarding of the connection's status events and switches StatusText and
        ' StatusPercent to the burn fields.
        ProtocolConnection.BurnMode = True
        BurnStatusText = "Starting Bootloader"
        BurnStatusPercent = 25
        RaiseEvent CommStatusChanged()
        ' The start commands are sent as raw text with an empty function code. Their replies are
        ' not checked.
        Reply = SendModbusCommand("", ":0577FACE0001A264", "")
        BurnStatusText = "Initiating Upload"
        BurnStatusPercent = 50
        RaiseEvent CommStatusChanged()
        Reply = SendModbusCommand("", ":0177FACEDEADFB3C", "")
        BurnStatusText = "Sending Data"
        BurnStatusPercent = 75
        RaiseEvent CommStatusChanged()

        ' A file that cannot be read fails the update, and a last line without CR LF gets one.
        Try
            CodeBuffer = My.Computer.FileSystem.ReadAllText(FileName)
        Catch ex As Exception
            CodeBuffer = ""
            CodeBurnSuccess = False
        End Try
        If Not CodeBuffer.EndsWith(vbCrLf) Then CodeBuffer &= vbCrLf

        ' FLen is the total length used for the percentage. If the file could not be read, the
        ' buffer is just CR LF, so the loop is skipped and failure is reported.
        FLen = CodeBuffer.Length
        ' The loop ends once fewer than six characters remain, so a short trailing remnant is not
        ' sent.
        Do While CodeBuffer.Length > 5

            ' The search starts at index 1, and each line is cut at its CR LF pair with two
            ' characters removed along with it.
            CodeLineEnd = CodeBuffer.IndexOf(vbCrLf, 1)
            CodeLine = CodeBuffer.Substring(0, CodeLineEnd)
            CodeBuffer = CodeBuffer.Remove(0, CodeLineEnd + 2)
            ' Characters 3 to 6 are read as a 16-bit address. Lines at 0xF800 (63488) or above are
            ' consumed without being sent.
            CodeAddress = (ConvertHexToInt(CodeLine.Substring(3, 4)) And 65535)
            If (CodeAddress < 63488) Then
                ' Characters 7 and 8 are moved in front of the four address characters. For
                ' example, ":10ABCD00..." becomes ":1000ABCD...", so Substring(5, 4) below gives
                ' "ABCD".
                CodeLine = CodeLine.Substring(0, 3) & CodeLine.Substring(7, 2) & CodeLine.Substring(3, 4) & CodeLine.Remove(0, 9)

                BurnStatusText = "Starting Address 0x" & CodeLine.Substring(5, 4)
                ' The percentage counts characters consumed so far. For example, with FLen 1000
                ' and 600 characters left, it shows 40.
                BurnStatusPercent = ((FLen - CodeBuffer.Length) * 100) / FLen
                RaiseEvent CommStatusChanged()
                Reply = SendModbusCommand("", CodeLine, "")
                If Not Reply = "1" Then
                    CodeBurnSuccess = False
                    Exit Do
                End If

            End If
        Loop

        ' The final text is set, but BurnStatusPercent keeps its last value.
        If CodeBurnSuccess Then
            BurnStatusText = "Firmware Update Successful"
            RaiseEvent CommStatusChanged()
        Else
            BurnStatusText = "Firmware Update Failure"
            RaiseEvent CommStatusChanged()
        End If
        ' Burn mode ends before CodeBurnEnd is raised, so listeners see normal status again.
        ProtocolConnection.BurnMode = False
        RaiseEvent CodeBurnEnd()

        Return CodeBurnSuccess
    End Function

End Class
