' Runs one request/response exchange over a link that subclasses supply by overriding
' OpenConnection, ConnectionOpen, SendData, CheckDataReceived and CloseConnection. NewCommand
' clears receive state and stores the command, then SendCommand frames it through Command(),
' writes it and polls until the receive side reports a full reply or the timeout runs out.
' Incoming text reaches the class through the DataReceived setter, which builds a buffer and moves
' ReceiveState from Waiting to Active to ReadyToProcess. The setter then calls
' CalcRecPayloadCount, IsDataFinished, SetCompleteData and ValidateResponse in turn, and together
' these fill ResponseData and Successful. Every CommStatus change raises CommStatusChanged, so
' handlers can follow the exchange while SendCommand blocks.
Imports System.IO.Ports
Imports WelvoTix.mdGlobals
Public Class ProtocolTemplate
    ''' <summary>
    ''' These are the steps SendCommand reports. On a failed reply it reports Communication_Failure
    ''' first and then the specific error value.
    ''' </summary>
    Public Enum CommStatusEnum
        Idle = 0
        Error_Opening_Connect_Port
        Connect_Port_Open

        Retry_Command

        Communication_In_Progress

        Waiting_For_Response

        Time_Out_No_Response

        Time_Out_Partial_Response

        Processing_Response

        Communication_Failure

        CRC_Error_On_Master
        CRC_Error_On_Slave

        Command_Not_Recongized_Slave

        Illegal_Function

        Illegal_Data_Address
        Illegal_Data_Value

        Aborting_Communication

        Communication_Successful
    End Enum

    ''' <summary>
    ''' Only SetCommStatus writes this field, so every change raises CommStatusChanged.
    ''' </summary>
    Private clCommStatus As CommStatusEnum = CommStatusEnum.Idle
    Private TransactionID As Short = 0
    ''' <summary>
    ''' The event carries no arguments. Handlers read CommStatus and CommandDesc while it is being
    ''' raised.
    ''' </summary>
    Public Event CommStatusChanged()

    Private Sub SetCommStatus(ByVal CS As CommStatusEnum)
        clCommStatus = CS
        RaiseEvent CommStatusChanged()
    End Sub

    Protected ByteCount As Integer = 0
    Protected EndChar As String = ""
    Public Abort As Boolean = False
    Protected SuccessPort As String = ""
    Protected i As Integer
    ''' <summary>
    ''' This is the total wait for one try, counted in 10 ms polls. With 1000 the wait loop runs up
    ''' to 100 times.
    ''' </summary>
    Friend TimeOutMS As Integer = 1000
    ''' <summary>
    ''' This is the number of sends, not extra retries. A value of 3 writes the command at most
    ''' three times, and 0 sends nothing.
    ''' </summary>
    Friend RetryCount As Integer = 3

    Protected clBurnMode As Boolean = False

    Protected clDataReceived As String
    Protected clDataComplete As String
    Protected clDataRecTest As String

    ''' <summary>
    ''' ReadyToProcess and Complete share the value 3, so a test against either one matches the
    ''' other.
    ''' </summary>
    Public Enum ReceiveStateEnum
        Idle = 0
        Waiting = 1
        Active = 2
        ReadyToProcess = 3
        Complete = 3
    End Enum
    Protected clReceiveState As ReceiveStateEnum = ReceiveStateEnum.Idle

    Protected SendSyncChar As String = ""
    Protected RecSyncChar As String = ""
    Protected clPayloadCharLength As Integer = 2
    Protected clCMDCharLength As Integer = 4

    Protected clRecByteCountLength As Integer = 0
    Protected clResCharLength As Integer = 2
    Protected clCRCCharLength As Integer = 4
    ''' <summary>
    ''' This is worked out once, when the object is built, from the defaults 2 + 4 = 6. Later
    ''' changes to the two lengths, such as those in NewCommand, leave it at 6.
    ''' </summary>
    Protected clAllCmdCharLength As Integer = clPayloadCharLength + clCRCCharLength
    Protected clCommandDesc As String = ""
    Protected CRCtarget As String = ""
    Protected clSendCommandChars As String = ""
    Protected clSendPayloadCount As Integer = 0
    Protected clExpectedDataLength As Integer = 0
    Protected clSendData As String = ""

    Protected clRecPayloadCount As Integer = 0
    Protected clRecCommandChars As String = ""
    Protected clRecByteCount As String = ""
    Protected clResponseCode As String = ""
    Protected clRecData As String = ""
    Protected clRecCRC As String = ""
    Protected clStatusCode As String

    ''' <summary>
    ''' ValidateResponse sets these values, or the burn-mode branch of DataReceived does. The public
    ''' Successful setter can only set Aborted.
    ''' </summary>
    Public Enum ResponseStatusEnum
        Undetermined = 0
        Successful
        CRC_Error_Master
        CRC_Error_Slave
        Illegal_Function
        Illegal_Data_Address
        Illegal_Data_Value
        Aborted
    End Enum
    Protected clSuccessful As ResponseStatusEnum = ResponseStatusEnum.Undetermined
    Protected TCPPrefix As String = ""

    Public Sub New()

    End Sub

    Public Sub Dispose()

    End Sub

    Public Property BurnMode() As Boolean
        Get
            Return clBurnMode
        End Get
        Set(ByVal Value As Boolean)
            clBurnMode = Value
        End Set
    End Property

    ''' <summary>
    ''' Reset runs first, so the previous reply cannot satisfy the new wait. Burn mode stores only
    ''' the raw data. The normal path also fixes the field widths that ValidateResponse will use.
    ''' </summary>
    Public Overridable Sub NewCommand(ByVal CmdChars As String,
                          ByVal SendData As String,
                          ByVal CommandDesc As String)

        Reset()


        If clBurnMode Then
            clSendData = SendData
            SendCommand()

        Else
            ByteCount = 0
            ' These widths describe the reply: no response-code field, a 2-char byte count and a
            ' 2-char command.
            clResCharLength = 0
            clRecByteCountLength = 2
            clCMDCharLength = 2
            clSendCommandChars = CmdChars
            clSendData = SendData
            clCommandDesc = CommandDesc

            ' The send payload length is measured in hex characters. It must be set before
            ' SendCommand, because subclasses encode it in the frame.
            CalcSendPayloadCount()

            SendCommand()

        End If

    End Sub

    Public ReadOnly Property ReceiveState() As ReceiveStateEnum
        Get
            Return clReceiveState
        End Get
    End Property

    Public Property DataReceived() As String
        Get
            Return clDataReceived
        End Get

        Set(ByVal Value As String)
            ' The setter appends each chunk to the buffer and advances the receive state. Chunks
            ' that arrive while Idle or ReadyToProcess are not kept. A complete reply is validated
            ' inside this setter, before SendCommand sees ReadyToProcess.
            Dim sa As String()
            Dim resp As String
            If clBurnMode Then
                Select Case clReceiveState
                    Case ReceiveStateEnum.Waiting
                        clDataReceived = clDataReceived & Value
                        Dim SR As Boolean = False
                        If RecSyncChar <> "" Then
                            ' Only the text between the first and second sync characters is kept,
                            ' and anything before the first sync is dropped. If no sync has
                            ' arrived yet, the buffer stays as it is and grows with the next
                            ' chunk.
                            sa = clDataReceived.Split(CChar(RecSyncChar))

                            If sa.GetUpperBound(0) >= 1 Then
                                clDataReceived = sa(1)
                                SR = True
                            End If
                        Else
                            SR = True
                        End If

                        If SR Then
                            clReceiveState = ReceiveStateEnum.Active
                            ' Burn-mode replies are treated as fixed 12-character messages, with
                            ' no length field and no CRC check.
                            If clDataReceived.Length >= 12 Then
                               clReceiveState = ReceiveStateEnum.ReadyToProcess
                            End If
                        End If

                    Case ReceiveStateEnum.Active
                        clDataReceived = clDataReceived & Value
                        If clDataReceived.Length >= 12 Then
                            clReceiveState = ReceiveStateEnum.ReadyToProcess
                        End If

                End Select
                If clReceiveState = ReceiveStateEnum.ReadyToProcess Then
                    ' Characters 6 and 7 of the reply are the response byte. Any reply that gets
                    ' this far is marked Successful, and ResponseData then holds "1" or "2" as
                    ' text.
                    resp = clDataReceived.Substring(6, 2)
                    clReceiveState = ReceiveStateEnum.ReadyToProcess
                    clSuccessful = ResponseStatusEnum.Successful
                    clStatusCode = A_success

                    If resp = "41" Or clDataReceived.StartsWith("33426C641AFE") Then
                        clRecData = 1
                    Else
                        clRecData = 2
                    End If

                End If
            Else


                Select Case clReceiveState
                    Case ReceiveStateEnum.Idle
                        ' Data that arrives with no command pending is thrown away.
                        clDataReceived = ""

                    Case ReceiveStateEnum.Waiting
                        clDataReceived = clDataReceived & Value
                        Dim SR As Boolean = False
                        If RecSyncChar <> "" Then
                            sa = clDataReceived.Split(CChar(RecSyncChar))

                            If sa.GetUpperBound(0) >= 1 Then
                                clDataReceived = sa(1)
                                SR = True
                            End If
                        Else
                            SR = True
                        End If

                        If SR Then
                            clReceiveState = ReceiveStateEnum.Active
                            CalcRecPayloadCount()

                            If EndChar = "" Then  ' Used For Fixed length response messages that do not end with a specific character like CR.
                                If IsDataFinished() Then
                                    clReceiveState = ReceiveStateEnum.ReadyToProcess
                                End If
                            Else
                                If clDataReceived.Contains(EndChar) Then
                                    clReceiveState = ReceiveStateEnum.ReadyToProcess
                                End If

                            End If

                        Else
                            ' Until a sync character appears, the buffer is cleared. Noise before
                            ' a reply is therefore never kept, and a timeout in this state counts
                            ' as no response.
                            clDataReceived = ""
                        End If

                    Case ReceiveStateEnum.Active
                        clDataReceived = clDataReceived & Value
                        CalcRecPayloadCount()

                        If EndChar = "" Then  ' Used For Fixed length response messages that do not end with a specific character like CR.
                            If IsDataFinished() Then
                                clReceiveState = ReceiveStateEnum.ReadyToProcess
                            End If
                        Else
                            If clDataReceived.Contains(EndChar) Then
                                clReceiveState = ReceiveStateEnum.ReadyToProcess
                            End If

                        End If

                    Case ReceiveStateEnum.ReadyToProcess

                End Select

                If clReceiveState = ReceiveStateEnum.ReadyToProcess Then

                    If EndChar = "" Then
                        SetCompleteData()
                    Else
                        ' With an end marker, the complete message is the text before the first
                        ' marker. Anything after it is ignored.
                        clDataComplete = clDataReceived.Split(CChar(EndChar))(0)
                    End If


                    clReceiveState = ReceiveStateEnum.ReadyToProcess
                End If

                If clReceiveState = ReceiveStateEnum.ReadyToProcess Then
                    ' Subclasses decode the reply here. ReadyToProcess is set before the call, so
                    ' SendCommand stops waiting even if validation marks the reply as failed.
                    ValidateResponse()
                End If
            End If

        End Set
    End Property

    ''' <summary>
    ''' This cuts the payload out of the buffer at the offsets CalcRecPayloadCount used. For command
    ''' 2B the payload starts at 16, and for other commands at 18.
    ''' </summary>
    Public Overridable Sub SetCompleteData()
        If clSendCommandChars = ConvertByteToHex(&H2B) Then
            clDataComplete = clDataReceived.Substring(16, clRecPayloadCount)    ' 8401043A315900018A01AC,3399
        Else
            clDataComplete = clDataReceived.Substring(18, clRecPayloadCount)
        End If
    End Sub

    ''' <summary>
    ''' A VB function that reaches its end returns False. The reply therefore stays unfinished until
    ''' the payload count is known and the buffer holds the expected length.
    ''' </summary>
    Public Overridable Function IsDataFinished() As Boolean
        If clRecPayloadCount > 0 Then
            If clDataReceived.Length >= clExpectedDataLength Then
                Return True
            End If
        End If

    End Function


    ''' <summary>
    ''' The length is read only once per reply, as soon as enough characters have arrived, and Reset
    ''' sets it back to 0. The payload count is in hex characters, which is twice the byte count in
    ''' the reply.
    ''' </summary>
    Public Overridable Sub CalcRecPayloadCount()
        If clSendCommandChars = ConvertByteToHex(&H2B) Then

            If clRecPayloadCount = 0 Then
                If clDataReceived.Length >= 32 Then
                    ' For example, "05" at offset 30 gives 2*5+16 = 26 payload characters and an
                    ' expected total of 42.
                    clRecPayloadCount = 2 * ConvertHexToInt(clDataReceived.Substring(30, clPayloadCharLength)) + 16
                    clExpectedDataLength = clRecPayloadCount + 16

                End If

            End If
        Else
            If clRecPayloadCount = 0 Then
                If clDataReceived.Length >= 18 Then
                    ' For example, "04" at offset 16 gives 8 payload characters and an expected
                    ' total of 26, which matches SetCompleteData's Substring(18, 8).
                    clRecPayloadCount = 2 * ConvertHexToInt(clDataReceived.Substring(16, clPayloadCharLength))
                    clExpectedDataLength = clRecPayloadCount + 18
                End If

            End If
        End If
    End Sub

    Private Sub CalcSendPayloadCount()
        ' For example, a 2-char command with 8 chars of data gives 10 hex characters.
        clSendPayloadCount = clSendCommandChars.Length + clSendData.Length
    End Sub

    ''' <summary>
    ''' State goes straight to Waiting, not Idle, so the next chunk is searched for a sync character
    ''' at once. CommStatus and the send fields are left untouched.
    ''' </summary>
    Public Sub Reset()
        clRecCommandChars = ""
        clResponseCode = ""
        clRecData = ""
        clDataReceived = ""
        clDataComplete = ""
        clRecPayloadCount = 0
        clReceiveState = ReceiveStateEnum.Waiting
        clSuccessful = ResponseStatusEnum.Undetermined
    End Sub

    Public Overridable Function Command() As String

        If clBurnMode Then
            Return clSendData
        Else
            ' The header is the transaction ID, a zero word, a length word and byte 02, followed
            ' by the command and data. For 8 data chars the length is 8/2 - 4 + 6 = 6.
            Return ConvertUIntToHex(CUShort(TransactionID)) +
                   ConvertUIntToHex(0) +
                   ConvertUIntToHex(CUShort(clSendData.Length / 2 - 4 + 6)) +
                   ConvertByteToHex(&H2) +
                   clSendCommandChars +
                   clSendData
        End If


    End Function

    Public ReadOnly Property ResponseData() As String
        Get
            Return clRecData
        End Get
    End Property

    ''' <summary>
    ''' The base version does nothing, so unless a subclass overrides it, Successful stays
    ''' Undetermined and every try counts as failed.
    ''' </summary>
    Public Overridable Sub ValidateResponse()

    End Sub

    Public Property Successful() As ResponseStatusEnum
        Get
            Return clSuccessful
        End Get

        Set(ByVal Stat As ResponseStatusEnum)
            ' Outside code can only mark the exchange as aborted. Any other value is ignored, and
            ' ValidateResponse will not overwrite Aborted.
            If Stat = ResponseStatusEnum.Aborted Then
                clSuccessful = ResponseStatusEnum.Aborted
            End If
        End Set
    End Property

    Public ReadOnly Property CommandDesc() As String
        Get
            ' SendCommand always ends by setting Idle, so after it returns this gives "". The
            ' description is visible only to CommStatusChanged handlers during the call.
            If clCommStatus <> CommStatusEnum.Idle Then
                Return clCommandDesc
            Else
                Return ""
            End If
        End Get

    End Property

    Public ReadOnly Property CommandDesctription() As String
        Get
            Return CommandDesc
        End Get
    End Property

    Public ReadOnly Property CommStatus() As CommStatusEnum
        Get
            Return clCommStatus
        End Get
    End Property

    ''' <summary>
    ''' SendCommand blocks the caller. Each try waits up to TimeOutMS in 10 ms polls, so the
    ''' defaults of 3 tries × 1000 ms can hold it for about 3 s. Each retry resets the receive
    ''' buffer and state first, so it waits for its own reply.
    ''' </summary>
    Public Overridable Sub SendCommand()
        ' Abort is cleared at the start, so a request left over from an earlier call cannot stop
        ' this one. Another thread or a status handler can set it while this method waits.
        Abort = False
        Dim Try1 As Integer = 1

        ' The open is tried once per call. If it fails, no send happens and the status shows
        ' Error_Opening_Connect_Port.
        If Not ConnectionOpen() Then
            OpenConnection()
        End If

        If ConnectionOpen() Then

            If Try1 = 1 Then
                SetCommStatus(CommStatusEnum.Connect_Port_Open)
            End If

            Do While Try1 <= RetryCount

                If Try1 > 1 Then
                    SetCommStatus(CommStatusEnum.Retry_Command)
                    ' Each later try clears the buffer and goes back to Waiting, so a late reply
                    ' to the earlier send still has to begin with a sync character to be kept.
                    Reset()
                End If

                Try1 = Try1 + 1

                SetCommStatus(CommStatusEnum.Communication_In_Progress)

                SendData(Command())

                SetCommStatus(CommStatusEnum.Waiting_For_Response)
                i = 0
                ' CheckDataReceived pulls in waiting data on each poll. The loop stops early as
                ' soon as the setter reaches ReadyToProcess.
                Do While i < TimeOutMS And clReceiveState <> ReceiveStateEnum.ReadyToProcess
                    Sleep(10)
                    i = i + 10
                    CheckDataReceived()
                    If Abort Then
                        SetCommStatus(CommStatusEnum.Aborting_Communication)
                        Exit Do
                    End If
                Loop

                If ReceiveState = ReceiveStateEnum.ReadyToProcess Then
                    SetCommStatus(CommStatusEnum.Processing_Response)

                    If Successful = ResponseStatusEnum.Successful Then
                        SetCommStatus(CommStatusEnum.Communication_Successful)
                    Else
                        SetCommStatus(CommStatusEnum.Communication_Failure)
                        ' Aborted and Undetermined have no specific status, so only
                        ' Communication_Failure is reported for them.
                        Select Case Successful
                            Case ResponseStatusEnum.CRC_Error_Slave
                                SetCommStatus(CommStatusEnum.CRC_Error_On_Slave)
                            Case ResponseStatusEnum.CRC_Error_Master
                                SetCommStatus(CommStatusEnum.CRC_Error_On_Master)
                            Case ResponseStatusEnum.Illegal_Data_Address
                                SetCommStatus(CommStatusEnum.Illegal_Data_Address)
                            Case ResponseStatusEnum.Illegal_Data_Value
                                SetCommStatus(CommStatusEnum.Illegal_Data_Value)
                            Case ResponseStatusEnum.Illegal_Function
                                SetCommStatus(CommStatusEnum.Illegal_Function)
                        End Select

                    End If
                Else
                    ' The buffer decides the timeout type. Text held from a partial reply gives
                    ' Time_Out_Partial_Response.
                    If DataReceived = "" Then
                        SetCommStatus(CommStatusEnum.Time_Out_No_Response)
                    Else
                        SetCommStatus(CommStatusEnum.Time_Out_Partial_Response)
                    End If
                End If

                If Abort Then
                    SetCommStatus(CommStatusEnum.Aborting_Communication)
                    Exit Do
                End If

                ' Only a validated, successful reply ends the loop early. CRC or protocol errors
                ' send the command again until RetryCount is used up.
                If ReceiveState = ReceiveStateEnum.ReadyToProcess And Successful = ResponseStatusEnum.Successful Then
                    Exit Do
                End If
            Loop
        Else
            SetCommStatus(CommStatusEnum.Error_Opening_Connect_Port)
        End If

        SetCommStatus(CommStatusEnum.Idle)

    End Sub

    ''' <summary>
    ''' Each of these link hooks does nothing in the base class. ConnectionOpen returns False by
    ''' default, so the base class alone never sends.
    ''' </summary>
    Public Overridable Sub OpenConnection()

    End Sub
    ' A Call to CheckDataReceived() is needed to insure the received data is being collected. 
    Public Overridable Function ConnectionOpen() As Boolean

    End Function

    Public Overridable Function CheckDataReceived() As Boolean

    End Function

    Public Overridable Sub SendData(ByVal DataString As String)


    End Sub


    Public Overridable Sub CloseConnection()

    End Sub




End Class
