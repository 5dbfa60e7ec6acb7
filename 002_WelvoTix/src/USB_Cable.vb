' Runs the exchange of ProtocolTemplate over a serial port. The frames are hex text that starts
' with ":" and carries a length byte, the command, the data and a CRC. OpenConnection sets up the
' port, and Command builds the frame. Data comes in through the port's DataReceived event, and
' SendCommand also polls for it with CheckDataReceived. Both paths feed
' ProtocolTemplate.DataReceived, and the length-prefix parsing and CRC check here then judge the
' reply.
Imports WelvoTix.mdGlobals
Imports System.IO.Ports
Public Class USB_Cable
    Inherits ProtocolTemplate

    ''' <summary>
    ''' WithEvents connects the port's DataReceived event to the handler below. That event is raised
    ''' on a thread other than the caller's.
    ''' </summary>
    Protected WithEvents RS232_Port As New SerialPort

    Protected ComPortName As String
    Protected BaudRate As Integer = 57600

    Public Sub New(ByVal CommPort As String)

        MyBase.New()


        ' The same sync character marks the start of both sent and received frames. The base
        ' setter drops it from replies, so the length byte comes first in the buffer.
        SendSyncChar = ":"
        RecSyncChar = ":"

        ComPortName = CommPort

    End Sub

    ''' <summary>
    ''' The settings are 57600 baud, 8 data bits, one stop bit, no parity and DTR off. They apply
    ''' only when the port is closed.
    ''' </summary>
    Public Overrides Sub OpenConnection()
        Try
            If RS232_Port IsNot Nothing Then
                If RS232_Port.IsOpen = False Then
                    RS232_Port.PortName = ComPortName
                    RS232_Port.BaudRate = BaudRate
                    RS232_Port.DataBits = 8
                    RS232_Port.StopBits = StopBits.One
                    RS232_Port.Parity = Parity.None
                    RS232_Port.DtrEnable = False

                    RS232_Port.Open()
                End If
            End If
        Catch ex As Exception
            ' A failure is logged and the port closed, so ConnectionOpen returns False and
            ' SendCommand reports Error_Opening_Connect_Port.
            DirAppend.Main(ex.ToString + " " + ex.Message)
            CloseConnection()
        End Try


    End Sub

    Public Overrides Function ConnectionOpen() As Boolean
        ConnectionOpen = RS232_Port.IsOpen
    End Function

    Public Overrides Sub CloseConnection()
        Try
            RS232_Port.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Data is read only while a reply is expected. Bytes that arrive after ReadyToProcess stay in
    ''' the port buffer and are read with the next command.
    ''' </summary>
    Public Overridable Sub RS232_Port_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles RS232_Port.DataReceived
        If ReceiveState = ReceiveStateEnum.Waiting Or ReceiveState = ReceiveStateEnum.Active Then

            DataReceived = RS232_Port.ReadExisting
        End If

    End Sub
    ''' <summary>
    ''' SendCommand polls this while it waits, so replies are collected where the port never
    ''' raises DataReceived.
    ''' </summary>
    Public Overrides Function CheckDataReceived() As Boolean
        ' A null event-args value is enough, because the handler does not read it.
        If RS232_Port.IsOpen AndAlso RS232_Port.BytesToRead > 0 Then
            RS232_Port_DataReceived(RS232_Port, Nothing)
            Return True
        End If
        Return False
    End Function

    Public Overrides Sub SendData(ByVal DataString As String)
        RS232_Port.Write(DataString)

    End Sub


    Public Overrides Sub SetCompleteData()
        ' The reply is cut to the computed length, so any text after the CRC is dropped.
        clDataComplete = clDataReceived.Substring(0, clExpectedDataLength)
    End Sub

    Public Overrides Sub CalcRecPayloadCount()
        If clRecPayloadCount = 0 Then
            If clDataReceived.Length >= clPayloadCharLength Then
                ' The first two characters after the sync are the length byte. For example, "03"
                ' gives 6 payload characters and an expected total of 6 + 6 = 12.
                clRecPayloadCount = 2 * ConvertHexToInt(clDataReceived.Substring(0, clPayloadCharLength))
                clExpectedDataLength = clRecPayloadCount + clAllCmdCharLength
            End If

        End If
    End Sub

    Public Overrides Function Command() As String
        If clBurnMode Then
            ' Burn mode sends the raw data with its own checksum, with no sync character or length
            ' byte.
            Return clSendData & CalcCodeBurnCRC(clSendData)
        Else

            ' The length byte counts bytes, not hex characters. For example, command "10" with
            ' data "0A0B" gives 6 characters, so "03", and the frame is ":" + "03100A0B" + CRC +
            ' EndChar.
            CRCtarget = ConvertByteToHex(CByte(clSendPayloadCount / 2)) & clSendCommandChars & clSendData
            Return SendSyncChar & CRCtarget & CalcCRC(CRCtarget) & EndChar

        End If
    End Function


    ''' <summary>
    ''' The fields are read using the widths NewCommand set. For example, a 12-character reply has
    ''' the length at 0, the command at 2, the byte count at 4 and data at 6 for 2 characters, then
    ''' the CRC in the last 4.
    ''' </summary>
    Public Overrides Sub ValidateResponse()
        Dim RespLen As Integer

        Dim RespLenStr As String
        Dim calculatedCRC As String


        RespLen = clDataComplete.Length
        If RespLen <> 0 Then

            clRecCommandChars = clDataComplete.Substring(clPayloadCharLength, clCMDCharLength)

            clRecByteCount = clDataComplete.Substring((clPayloadCharLength + clCMDCharLength), clRecByteCountLength)

            ' A reply that echoes the sent command counts as success. Otherwise, characters 4 and
            ' 5 are read as a status code.
            If clRecCommandChars = clSendCommandChars Then
                clStatusCode = A_success
            Else
                clStatusCode = clDataComplete.Substring(4, 2)
            End If

            ' The CRC is always the last 4 characters, so a reply of fewer than 4 characters makes
            ' Substring throw.
            clRecCRC = clDataComplete.Substring(RespLen - clCRCCharLength, clCRCCharLength)

            ' Data is taken only when the reply is longer than the fixed fields. Otherwise
            ' ResponseData stays "" from Reset.
            If RespLen > (clPayloadCharLength + clCMDCharLength + clRecByteCountLength + clResCharLength + clCRCCharLength) Then
                clRecData = clDataComplete.Substring((clPayloadCharLength + clCMDCharLength + clRecByteCountLength + clResCharLength), (RespLen - clPayloadCharLength - clCMDCharLength - clRecByteCountLength - clResCharLength - clCRCCharLength))
            End If
        End If
        ' The CRC is worked out again over the length byte and the parsed fields, not over the raw
        ' text. Any part that failed to parse changes the result.
        RespLenStr = ConvertByteToHex(CByte(clRecPayloadCount / 2)) & clRecCommandChars & clRecByteCount & clResponseCode & clRecData
        calculatedCRC = CalcCRC(RespLenStr)

        ' A CRC mismatch is checked before the status code, so a corrupt reply reads as a
        ' master-side CRC error whatever its status.
        If clSuccessful <> ResponseStatusEnum.Aborted Then
            If clRecCRC = calculatedCRC AndAlso clStatusCode = A_success Then
                clSuccessful = ResponseStatusEnum.Successful

            ElseIf clRecCRC <> calculatedCRC Then
                clSuccessful = ResponseStatusEnum.CRC_Error_Master
            ElseIf clStatusCode <> A_success Then

                Select Case clStatusCode
                    Case C_error
                        clSuccessful = ResponseStatusEnum.CRC_Error_Slave
                    Case "01"
                        clSuccessful = ResponseStatusEnum.Illegal_Function
                    Case "02"
                        clSuccessful = ResponseStatusEnum.Illegal_Data_Address
                    Case "03"
                        clSuccessful = ResponseStatusEnum.Illegal_Data_Value
                    Case Else
                        clSuccessful = ResponseStatusEnum.Undetermined
                End Select

            End If
        End If

    End Sub


End Class
