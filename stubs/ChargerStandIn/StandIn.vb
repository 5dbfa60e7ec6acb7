' Stand-in for the charger: plays the CommsGenius board behind the USB cable on stdin/stdout
' (stubs/run-charger.sh puts it behind a socat pseudo-terminal). All text is ASCII hex:
'   request  ":" + length + function + data + CRC    length = bytes of function and data
'   reply    ":" + length + Modbus reply + CRC        CRC = mdGlobals.CalcCRC of length..data
' A reply is function, byte count and data (a write echoes address and quantity instead, a
' device identification starts with the MEI type); an error is function + 0x80 and code 01, 02
' or 03. A bad CRC gets no reply. A write's values must fit its quantity; the field after the
' quantity is not read, as CommsGenius sends the quantity there too. The bootloader that CommsGenius.CodeBurn drives takes its two
' start commands, then Intel-hex records (type moved ahead of the address) each followed by
' mdGlobals.CalcCodeBurnCRC, and answers ":" + 12 hex characters with the status at 6-7.
Module StandIn

    Private InStream, OutStream As IO.Stream
    Private InBuffer(255) As Byte
    Private InCount, InPos As Integer

    Private BootMode, Uploading As Boolean
    Private Flash As New Dictionary(Of Integer, Byte)
    Private UpperAddress As Integer

    Sub Main()
        Dim Frame, Reply As String
        InStream = Console.OpenStandardInput()
        OutStream = Console.OpenStandardOutput()
        ChargerTables.Init()

        Do
            Frame = ReadFrame()
            If Frame Is Nothing Then Exit Do

            If Frame.Substring(2, 2) = "77" Then
                Reply = BootCommand(Frame)
            ElseIf Uploading Then
                Reply = BootRecord(Frame)
            Else
                Reply = ModbusRequest(Frame)
            End If

            If Reply <> "" Then
                Dim Bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(Reply)
                OutStream.Write(Bytes, 0, Bytes.Length)
                OutStream.Flush()
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Returns the hex text after ":" once it is as long as its length field asks, or Nothing
    ''' at the end of input. Another ":" starts the frame again; other characters are skipped.
    ''' </summary>
    Private Function ReadFrame() As String
        Dim Text As String = Nothing
        Dim C As Char
        Do
            If InPos = InCount Then
                InCount = InStream.Read(InBuffer, 0, InBuffer.Length)
                InPos = 0
                If InCount <= 0 Then Return Nothing
            End If
            C = Char.ToUpper(ChrW(InBuffer(InPos)))
            InPos += 1

            If C = ":" Then
                Text = ""
            ElseIf Text IsNot Nothing AndAlso Uri.IsHexDigit(C) Then
                Text &= C
                If Text.Length >= 4 AndAlso Text.Length >= FrameLength(Text) Then Return Text
            End If
        Loop
    End Function

    Private Function FrameLength(ByVal Text As String) As Integer
        Dim Count As Integer = ConvertHexToByte(Text.Substring(0, 2))
        ' Bootloader start command: 8 bytes with their CRC, then the CodeBurn CRC.
        If Text.Substring(2, 2) = "77" Then Return 20
        ' Record: count, type, address, data, checksum, then the CodeBurn CRC.
        If Uploading Then Return 14 + 2 * Count
        Return 6 + 2 * Count
    End Function

    Private Function MakeFrame(ByVal Body As String) As String
        Dim Text As String = ConvertByteToHex(CByte(Body.Length \ 2)) & Body
        Return ":" & Text & CalcCRC(Text)
    End Function

    Private Function ModbusRequest(ByVal Frame As String) As String
        Dim Body As String = Frame.Substring(0, Frame.Length - 4)
        Dim FunctionCode As Byte
        Dim Data As String
        Dim Reply As String = ""
        Dim Code As Byte = 0

        If Body.Length < 4 OrElse CalcCRC(Body) <> Frame.Substring(Frame.Length - 4) Then
            Console.Error.WriteLine("Bad frame :" & Frame)
            Return ""
        End If
        FunctionCode = ConvertHexToByte(Body.Substring(2, 2))
        Data = Body.Substring(4)
        ChargerTables.Refresh()

        Select Case FunctionCode
            Case 1, 2, 3, 4, &HF, &H10
                ' Address and quantity first; a write adds byte count and values.
                If Data.Length < 8 Or (FunctionCode <= 4 And Data.Length <> 8) Then
                    Code = 3
                ElseIf FunctionCode > 4 And Data.Length < 10 Then
                    Code = 3
                Else
                    Dim Address As Integer = ConvertHexToUInt(Data.Substring(0, 4))
                    Dim Count As Integer = ConvertHexToUInt(Data.Substring(4, 4))
                    Select Case FunctionCode
                        Case 1 : Code = ReadBits(Coils, Address, Count, Reply)
                        Case 2 : Code = ReadBits(Inputs, Address, Count, Reply)
                        Case 3 : Code = ReadRegisters(HoldingRegs, Address, Count, Reply)
                        Case 4 : Code = ReadRegisters(InputRegs, Address, Count, Reply)
                        Case &HF : Code = WriteCoils(Address, Count, Data.Substring(10))
                        Case &H10 : Code = WriteRegisters(Address, Count, Data.Substring(10))
                    End Select
                    If FunctionCode > 4 Then Reply = Data.Substring(0, 8)
                End If
            Case &H2B
                Code = ReadDeviceID(Data, Reply)
            Case Else
                Code = 1
        End Select

        If Code <> 0 Then
            Console.Error.WriteLine("Error " & Code & " for :" & Frame)
            Return MakeFrame(ConvertByteToHex(CByte(FunctionCode Or &H80)) & ConvertByteToHex(Code))
        End If
        Return MakeFrame(ConvertByteToHex(FunctionCode) & Reply)
    End Function

#Region "Bootloader"

    ''' <summary>
    ''' ":0577FACE0001A264" starts the bootloader and ":0177FACEDEADFB3C" the upload.
    ''' </summary>
    Private Function BootCommand(ByVal Frame As String) As String
        Dim Status As String = D_unknown
        If Not BurnCRCValid(Frame) OrElse CalcCRC(Frame.Substring(0, 12)) <> Frame.Substring(12, 4) Then
            Status = C_error
        ElseIf Frame.Substring(4, 8) = "FACE0001" Then
            BootMode = True
            Status = A_success
        ElseIf Frame.Substring(4, 8) = "FACEDEAD" And BootMode Then
            Uploading = True
            Flash.Clear()
            UpperAddress = 0
            Status = A_success
        End If
        Return BootReply(Frame.Substring(2, 6), Status)
    End Function

    ''' <summary>
    ''' Checks the CodeBurn CRC and the record's own checksum and stores the data. The end-of-file
    ''' record, or a rejected record, ends the upload and returns to normal mode.
    ''' </summary>
    Private Function BootRecord(ByVal Frame As String) As String
        Dim Record As String = Frame.Substring(0, Frame.Length - 4)
        Dim Count As Integer = ConvertHexToByte(Record.Substring(0, 2))
        Dim Address As Integer = ConvertHexToUInt(Record.Substring(4, 4))
        Dim Status As String = A_success
        Dim Sum As Integer = 0

        For i As Integer = 0 To Record.Length - 2 Step 2
            Sum += ConvertHexToByte(Record.Substring(i, 2))
        Next
        If Not BurnCRCValid(Frame) Or (Sum And 255) <> 0 Then
            Status = C_error
        Else
            Select Case ConvertHexToByte(Record.Substring(2, 2))
                Case 0
                    For i As Integer = 0 To Count - 1
                        Flash(UpperAddress + Address + i) = ConvertHexToByte(Record.Substring(8 + 2 * i, 2))
                    Next
                Case 1
                    Console.Error.WriteLine("Firmware received: " & Flash.Count & " bytes")
                    BootMode = False
                    Uploading = False
                Case 2
                    UpperAddress = CInt(ConvertHexToUInt(Record.Substring(8, 4))) * 16
                Case 4
                    UpperAddress = CInt(ConvertHexToUInt(Record.Substring(8, 4))) * 65536
                Case 3, 5
                    ' Start address: nothing to keep.
                Case Else
                    Status = D_unknown
            End Select
        End If
        If Status <> A_success Then
            Console.Error.WriteLine("Record rejected :" & Frame)
            BootMode = False
            Uploading = False
        End If
        Return BootReply(Record.Substring(2, 6), Status)
    End Function

    Private Function BurnCRCValid(ByVal Frame As String) As Boolean
        Return CalcCodeBurnCRC(":" & Frame.Substring(0, Frame.Length - 4)) = Frame.Substring(Frame.Length - 4)
    End Function

    ''' <summary>
    ''' ":" + 6 characters + status + CodeBurn CRC; "41" (A_success) is accepted.
    ''' </summary>
    Private Function BootReply(ByVal Head As String, ByVal Status As String) As String
        Dim Reply As String = ":" & Head & ConvertStringToHex(Status)
        Return Reply & CalcCodeBurnCRC(Reply)
    End Function

#End Region

End Module
