''' <summary>
''' CommsGenius on the port of the charger stand-in (stubs/), which build.sh starts and names in
''' CHARGER_PORT.
''' </summary>
Public Class OnlineTests

    ''' <summary>
    ''' The port name comes from CHARGER_PORT, and the Ping assert stops each test early if the
    ''' device does not answer.
    ''' </summary>
    Private Function Connect() As CommsGenius
        Dim CG As New CommsGenius(Environment.GetEnvironmentVariable("CHARGER_PORT"))
        Assert.True(CG.Ping())
        Return CG
    End Function

    <Fact>
    Public Sub Ping_FindsTheDevice()
        Dim CG = Connect()
        ' Ping fills ModBusName from the device's reply.
        Assert.Equal("Stand-in Power", CG.ModBusName)
        CG.CloseConnectPort()
    End Sub

    <Fact>
    Public Sub ReadAll_FillsTheRecords()
        Dim CG = Connect()
        Assert.True(CG.ReadAll())
        Assert.NotEqual("", CG.SystemRecord.SI02SerialNumber)
        Assert.NotEqual("", CG.Charger1Record.CISSerialNum)
        Assert.True(CG.SystemRecord.ST23CellCount > 0)
        Assert.Equal("V1.07 B0142", CG.SystemRecord.SI07CPIRev)
        CG.CloseConnectPort()
    End Sub

    <Fact>
    Public Sub WriteAll_ThenReadAll_ReadsTheChangedValueBack()
        Dim CG = Connect()
        Assert.True(CG.ReadAll())
        ' Adding one makes sure the value written differs from what was read.
        Dim Hours As UShort = CG.SystemRecord.ST04EqualizeTimeLimit + 1
        CG.SystemRecord.ST04EqualizeTimeLimit = Hours
        Assert.True(CG.WriteAll())

        ' Overwriting the field locally means only a real read can bring back the written value.
        CG.SystemRecord.ST04EqualizeTimeLimit = 1
        Assert.True(CG.ReadAll())
        Assert.Equal(Hours, CG.SystemRecord.ST04EqualizeTimeLimit)
        CG.CloseConnectPort()
    End Sub

    <Fact>
    Public Sub ExceptionReply_EndsInCommErrorAndTheNextCommandStillWorks()
        Dim CG = Connect()
        Dim Statuses As New List(Of String)
        AddHandler CG.CommStatusChanged, Sub() Statuses.Add(CG.StatusText)

        ' The device rejects this address, so the command returns Nothing and the status joins the
        ' command's description to the exception name.
        Assert.Null(CG.SendModbusCommand("03", "50000001", "Reading Nothing"))
        Assert.Contains("Reading Nothing : Illegal Data Address", Statuses)
        ' A plain clock read after the exception shows the connection still works.
        Assert.True(CG.SystemClock(False))
        CG.CloseConnectPort()
    End Sub

    <Fact>
    Public Sub Clock_ReadsBackTheTimeWrittenAndRunsOn()
        Dim CG = Connect()
        Dim Written As New DateTime(2031, 2, 27, 23, 59, 58)
        CG.SystemRecord.SC01RealTime = Written
        ' True writes the record's time to the device, and False reads it back into the same
        ' field.
        Assert.True(CG.SystemClock(True))

        Assert.True(CG.SystemClock(False))
        Dim Read As DateTime = CG.SystemRecord.SC01RealTime
        ' The range allows up to five seconds for the device clock to keep running between the
        ' write and the read.
        Assert.InRange(Read, Written, Written.AddSeconds(5))
        CG.CloseConnectPort()
    End Sub

    <Fact>
    Public Sub Equalize_ThenFloat_SetsAndClearsEqualizing()
        Dim CG = Connect()
        ' CS9 is the charger status bit set while equalizing, and the equalize timer counts once
        ' equalize has started.
        Assert.True(CG.Equalize())
        Assert.True(CG.ReadChargerStatus(1))
        Assert.True(CG.Charger1Record.CS9)
        Assert.True(CG.SystemValue())
        Assert.True(CG.SystemRecord.SV2EqualizeTimer > 0)

        ' Float mode must clear that bit again.
        Assert.True(CG.FloatMode())
        Assert.True(CG.ReadChargerStatus(1))
        Assert.False(CG.Charger1Record.CS9)
        CG.CloseConnectPort()
    End Sub

    ' An Intel hex file of data records at 0x0000, each line ending in CR LF as CodeBurn expects.
    Private Function HexFile(ByVal BreakRecord As Integer) As String
        Dim FileName As String = Path.GetTempFileName()
        Dim Text As New Text.StringBuilder
        For Record As Integer = 0 To 3
            ' Each record starts with byte count 16, a two-byte address of Record times 16 (so
            ' 0x00, 0x10, 0x20, 0x30) and type 0 for data.
            Dim Bytes As New List(Of Byte) From {16, 0, CByte(Record * 16), 0}
            For i As Integer = 0 To 15
                Bytes.Add(CByte(Record * 16 + i))
            Next
            ' The checksum is the two's complement of the byte sum; for record 0 the sum is 16 + 0
            ' + 0 + 0 + 120 = 136, giving 120. The outer Mod turns a sum of 0 into 0 rather than
            ' 256.
            Dim Sum As Integer = (256 - Bytes.Sum(Function(b) CInt(b)) Mod 256) Mod 256
            ' Adding one spoils the checksum of the chosen record only; -1 matches no record, so
            ' every line stays valid.
            If Record = BreakRecord Then Sum = (Sum + 1) Mod 256
            Bytes.Add(CByte(Sum))
            Text.Append(":" & String.Concat(Bytes.Select(Function(b) b.ToString("X2"))) & vbCrLf)
        Next
        ' The end-of-file record closes the file.
        Text.Append(":00000001FF" & vbCrLf)
        File.WriteAllText(FileName, Text.ToString)
        Return FileName
    End Function

    <Fact>
    Public Sub CodeBurn_SendsAGoodFileAndStopsAtABadRecord()
        Dim CG = Connect()
        Dim Statuses As New List(Of String)
        AddHandler CG.CommStatusChanged, Sub() Statuses.Add(CG.StatusText)
        Dim Good As String = HexFile(-1)
        Dim Bad As String = HexFile(2)
        ' A Ping after each update shows the board is answering normal commands again.
        Assert.True(CG.CodeBurn(Good))
        Assert.Equal("Firmware Update Successful", Statuses.Last)
        Assert.True(CG.Ping())

        Assert.False(CG.CodeBurn(Bad))
        Assert.Contains("Firmware Update Failure", Statuses)
        Assert.True(CG.Ping())

        ' A file that cannot be read fails the update, and the board stays in its bootloader until
        ' the next one; a last line without CR LF is sent.
        Assert.False(CG.CodeBurn(Good & ".missing"))
        Assert.Equal("Firmware Update Failure", Statuses.Last)
        ' TrimEnd strips the final CR LF, so the last line ends without it.
        File.WriteAllText(Good, File.ReadAllText(Good).TrimEnd())
        Assert.True(CG.CodeBurn(Good))
        Assert.True(CG.Ping())
        File.Delete(Good)
        File.Delete(Bad)
        CG.CloseConnectPort()
    End Sub
End Class
