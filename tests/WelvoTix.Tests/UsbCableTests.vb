Public Class UsbCableTests

    ' A cable on a port that does not exist: the command fails to open it and is left waiting
    ' for a reply, which each test then feeds in as the port would.
    Private Function WaitingCable() As USB_Cable
        Dim Cable As New USB_Cable("/dev/no-such-port")
        Cable.NewCommand("03", "30000018", "Reading Settings")
        Return Cable
    End Function

    <Fact>
    Public Sub Command_FramesLengthCommandDataAndCrc()
        Assert.Equal(":050330000018444B", WaitingCable().Command())
    End Sub

    <Fact>
    Public Sub Reply_WithItsCrc_IsSuccessfulAndGivesTheData()
        Dim Cable = WaitingCable()
        Cable.DataReceived = ":04030200FF"
        Assert.Equal(ProtocolTemplate.ReceiveStateEnum.Active, Cable.ReceiveState)
        Cable.DataReceived = "0434"
        Assert.Equal(ProtocolTemplate.ResponseStatusEnum.Successful, Cable.Successful)
        Assert.Equal("00FF", Cable.ResponseData)
    End Sub

    <Fact>
    Public Sub Reply_WithAWrongCrc_IsACrcErrorOnTheMaster()
        Dim Cable = WaitingCable()
        Cable.DataReceived = ":04030200FF0435"
        Assert.Equal(ProtocolTemplate.ResponseStatusEnum.CRC_Error_Master, Cable.Successful)
    End Sub

    <Fact>
    Public Sub ExceptionReply02_IsAnIllegalDataAddress()
        Dim Cable = WaitingCable()
        Cable.DataReceived = ":028302" & "F130"
        Assert.Equal(ProtocolTemplate.ResponseStatusEnum.Illegal_Data_Address, Cable.Successful)
    End Sub

    <Fact>
    Public Sub ReadDeviceIdReply_InTheTemplatesFraming_IsCompleteAtItsLength()
        Dim Template As New ProtocolTemplate
        Template.NewCommand("2B", "0E04C0", "Reading CPI Revision")
        ' Header up to the command, then 0E 04 01 00 00 01 and object C0 of four characters.
        Template.DataReceived = "000100000010022B" & "0E0401000001C004" & "312E3037"
        Assert.Equal(ProtocolTemplate.ReceiveStateEnum.ReadyToProcess, Template.ReceiveState)
    End Sub
End Class
