Imports System.Xml

Public Class CommsGeniusTests

    ''' <summary>
    ''' SetDefaultsandRanges loads the defaults row for the chosen chemistry into the unit's record
    ''' and picks that chemistry's limits row, but the record keeps the unit's own SystemGUID, so
    ''' the test checks both IDs separately.
    ''' </summary>
    <Fact>
    Public Sub SetDefaultsandRanges_TakesTheChemistrysDefaultsAndRanges()
        Dim CG As New CommsGenius()
        CG.SetDefaultsandRanges(CommsGenius.BatteryTypeEnum.FLOOD)

        ' The finder looks up the defaults row by its key of system ID, device ID and state ID;
        ' device 0, state 0 is the row this test compares against.
        Dim Defaults = CG.DefaultsTable.SystemData.FindBySystemIDDeviceIDStateID(CG.FLOOD_GUID, 0, 0)
        Assert.Equal(Defaults.ST01FloatSetpointPerCell, CG.SystemRecord.ST01FloatSetpointPerCell)
        ' The chemistry is stored as a number in the record, so it is cast back to the enum before
        ' comparing.
        Assert.Equal(CommsGenius.BatteryTypeEnum.FLOOD, CType(CG.SystemRecord.ST24BattChemistry, CommsGenius.BatteryTypeEnum))
        Assert.Equal(CG.FLOOD_GUID, CG.MinMax.SystemID)
        Assert.Equal(CG.SystemGUID, CG.SystemRecord.SystemID)
    End Sub

    ''' <summary>
    ''' InterlockTest returns an empty string while every rule holds, and otherwise the text of the
    ''' first rule that fails.
    ''' </summary>
    <Fact>
    Public Sub InterlockTest_NamesTheFirstBrokenRule()
        Dim CG As New CommsGenius()
        Assert.Equal("", CG.InterlockTest())

        ' Adding 100 to the equalize value pushes float above equalize, which breaks the
        ' float-versus-equalize rule.
        CG.SystemRecord.ST01FloatSetpointPerCell = CG.SystemRecord.ST02EqualizeSetpointPerCell + 100
        Assert.Equal("Float Set Point must be less than or equal to Equalize Set Point", CG.InterlockTest())
    End Sub

    ''' <summary>
    ''' Field is passed by reference: it goes in as a column name and comes back as the rule's text,
    ''' while Min and Max come back in stored units divided by 10000.
    ''' </summary>
    <Fact>
    Public Sub InterlockMinMax_GivesTheRuleAndItsBoundsInMarginUnits()
        Dim CG As New CommsGenius()
        Dim Field As String = "ST02EqualizeSetpointPerCell"
        Dim Min, Max As Double
        CG.InterlockMinMax(Field, Min, Max)

        Assert.StartsWith("Equalize Setpoint must be greater than or equal to Float Setpoint", Field)
        Assert.Equal(CG.SystemRecord.ST01FloatSetpointPerCell / 10000, Min)
        ' The upper bound is the high DC alarm less the margin from the limits row; six decimal
        ' places absorb rounding from the division.
        Assert.Equal(CG.SystemRecord.ST09HighDcAlarmPerCell / 10000 - CG.MinMax.Margin, Max, 6)
    End Sub

    <Fact>
    Public Sub SettingsFile_SavedAndLoadedBack_RestoresTheValues()
        Dim CG As New CommsGenius()
        CG.SystemRecord.ST23CellCount = 87
        Dim SavedID As Guid = CG.SystemGUID
        Dim FileName As String = Path.GetTempFileName()

        ' As SaveCalData and LoadCalFile of the program do it.
        Dim SaveDocument As New XmlDataDocument(CG.GENIUS_DATA_SETTINGS_FILE)
        ' Writes the settings dataset out as XML.
        SaveDocument.Save(FileName)

        Dim Other As New CommsGenius()
        Dim Data As New dsGenius
        ' Binding the document to an empty typed dataset makes Load fill that dataset's tables
        ' rather than only the XML tree.
        Dim LoadDocument As New XmlDataDocument(DirectCast(Data, DataSet))
        LoadDocument.Load(FileName)
        ' Assigning the loaded dataset makes the second instance take its records from it, so its
        ' SystemID must match the first instance's.
        Other.GENIUS_DATA_SETTINGS_FILE = Data
        File.Delete(FileName)

        Assert.Equal(SavedID, Other.SystemRecord.SystemID)
        Assert.Equal(87, CInt(Other.SystemRecord.ST23CellCount))
        ' The view over system data holds exactly one row after the load.
        Assert.Equal(1, Other.dvSystemData.Count)
    End Sub

    <Fact>
    Public Sub StateID_TakesTheRowsOfThatState()
        Dim CG As New CommsGenius()
        Dim WriteRecord = CG.SystemRecord
        ' Setting the same state twice must not add or swap rows; the records must still be the
        ' test-data rows.
        CG.StateID = CommsGenius.StateIDenum.ReadTestData
        CG.StateID = CommsGenius.StateIDenum.ReadTestData
        Assert.Same(CG.SystemTestRecord, CG.SystemRecord)
        Assert.Same(CG.ChargerTestRecord, CG.Charger1Record)

        CG.StateID = CommsGenius.StateIDenum.Read
        Assert.Equal(CommsGenius.StateIDenum.Read, CType(CG.Charger2Record.StateID, CommsGenius.StateIDenum))
        ' A new row's own defaults keep every interlock.
        Assert.Equal("", CG.InterlockTest())

        ' Going back to Write returns the very same row object that was current before, not a
        ' copy.
        CG.StateID = CommsGenius.StateIDenum.Write
        Assert.Same(WriteRecord, CG.SystemRecord)
    End Sub

    <Fact>
    Public Sub HexConverters_KeepEveryByteAndDigit()
        ' Each byte is two hex digits, so "0AFF" becomes 2 bytes and converts back unchanged.
        Assert.Equal("0AFF", ConvertFromBytes(ConvertToBytes("0AFF")))
        Assert.Equal(2, ConvertToBytes("0AFF").Length)
        Assert.Equal("094C", EncodeToString(Chr(9) & "L"))

        Dim Table As New DataTable
        Table.Columns.Add("Count", GetType(UInt32))
        Dim Raw As String = ""
        ' The column value is appended to Raw in hex: 70000 is 11170 in hex, padded to 8 digits
        ' for a 4-byte UInt32.
        SerializeDataFromDR(Table.Rows.Add(70000UI), Raw)
        Assert.Equal("00011170", Raw)
    End Sub

    <Fact>
    Public Sub OffLine_ACommandEndsInCommErrorWithoutAnException()
        Dim CG As New CommsGenius()
        Dim Errors As Integer = 0
        Dim Statuses As New List(Of String)
        ' With no port given, Ping cannot open the connection, so CommError must fire exactly once
        ' and no exception may escape.
        AddHandler CG.CommError, Sub() Errors += 1
        AddHandler CG.CommStatusChanged, Sub() Statuses.Add(CG.StatusText)

        Assert.False(CG.Ping())
        Assert.Equal(1, Errors)
        Assert.Contains(Statuses, Function(s) s.EndsWith("Error Opening Connect Port"))
    End Sub
End Class
