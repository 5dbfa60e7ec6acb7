' Turns the fields of a DataRow into a fixed-width string of hex digits and back, and computes
' checksums over such strings. Layout comes from the table's columns in order: integers take two
' hex digits per byte, and string columns take two digits per character up to MaxLength.
' LoadDataIntoDR, SerializeDataFromDR and GetExpectedDataLength each walk that same column order
' and must keep matching widths. The module also holds string/byte converters, two CRC-16 routines
' that share the same bit loop, and a small log writer.
Option Strict On
Imports System.DateTime
Imports System.IO

Public Module mdGlobals

#Region "Constants"

    ''' <summary>
    ''' Single-letter codes exposed as public constants; nothing in this module reads them.
    ''' </summary>
    Public Const A_success As String = "A"
    Public Const B_busy As String = "B"
    Public Const C_error As String = "C"
    Public Const D_unknown As String = "D"

#End Region

#Region "Methods"

    ''' <summary>
    ''' Blocks the calling thread for the given number of milliseconds.
    ''' </summary>
    Public Sub Sleep(ByVal dwMilliseconds As Integer)
        Threading.Thread.Sleep(dwMilliseconds)
    End Sub

    Private CRCinProgress As Boolean = False

    ''' <summary>
    ''' Parses RawData into NewDR column by column, so RawData must be laid out in table column
    ''' order. Returns True only when every character is consumed. If characters are left over, it
    ''' falls off the end and returns the Boolean default, False. If RawData is too short, Substring
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function LoadDataIntoDR(ByRef NewDR As DataRow, ByVal RawData As String) As Boolean
        Dim DT As DataTable = NewDR.Table
        Dim StartIndex As Integer = 0
        Dim ColIndex As DataColumn
        For Each ColIndex In DT.Columns
            ' Types are compared by full name, for example "System.UInt32". Columns of any type
            ' not listed here, Boolean included, take up no characters.
            Select Case ColIndex.DataType.ToString
                Case GetType(UInt32).ToString
                    NewDR(ColIndex) = ConvertHexToUInt32(RawData.Substring(StartIndex, 8))
                    StartIndex += 8
                Case GetType(UInt16).ToString
                    NewDR(ColIndex) = ConvertHexToUInt(RawData.Substring(StartIndex, 4))
                    StartIndex += 4
                Case GetType(String).ToString
                    Dim str As String = ""

                    ' Each character is two hex digits, so a column with MaxLength 3 reads 6
                    ' characters. The loop reuses StartIndex, which leaves it at StopIndex for the
                    ' next column.
                    Dim MaxIndex As Integer = (ColIndex.MaxLength * 2)
                    Dim StopIndex As Integer = StartIndex + (MaxIndex)
                    For StartIndex = StartIndex To StopIndex - 1 Step 2
                        'Turn hex into bin string
                        str &= ConvertHexToString(RawData.Substring(StartIndex, 2))
                    Next
                    ' Trim drops the trailing spaces that SerializeDataFromDR adds with PadRight.
                    NewDR(ColIndex) = str.Trim
                Case GetType(Int16).ToString
                    NewDR(ColIndex) = ConvertHexToInt(RawData.Substring(StartIndex, 4))
                    StartIndex += 4
                Case GetType(SByte).ToString
                    ' Convert.ToSByte with base 16 reads the digits as two's complement, so "FF"
                    ' gives -1.
                    NewDR(ColIndex) = ConvertHexToSByte(RawData.Substring(StartIndex, 2))
                    StartIndex += 2
                Case GetType(Byte).ToString
                    NewDR(ColIndex) = ConvertHexToByte(RawData.Substring(StartIndex, 2))
                    StartIndex += 2
                Case GetType(Boolean).ToString
                    'Do Nothing
            End Select

        Next ColIndex
        ' Example: UInt32, UInt16 and String(MaxLength 5) columns need 8 + 4 + 10 = 22 characters,
        ' matching GetExpectedDataLength.
        If (RawData.Length - StartIndex) = 0 Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Builds RawData, passed ByRef, as the inverse of LoadDataIntoDR, using the same per-type
    ''' widths and column order. String columns need MaxLength set, because padding and width are
    ''' taken from it.
    ''' </summary>
    Public Function SerializeDataFromDR(ByRef NewDR As DataRow, ByRef RawData As String) As Boolean
        Dim DT As DataTable = NewDR.Table
        RawData = ""
        Dim StartIndex As Integer = 0
        Dim ColIndex As DataColumn
        For Each ColIndex In DT.Columns
            Select Case ColIndex.DataType.ToString
                Case GetType(UInt32).ToString
                    RawData &= ConvertUInt32ToHex(CUInt(NewDR(ColIndex)))
                    StartIndex += 8
                Case GetType(UInt16).ToString
                    RawData &= ConvertUIntToHex(CUShort(NewDR(ColIndex)))
                    StartIndex += 4
                Case GetType(String).ToString
                    Dim str As String = CStr(NewDR(ColIndex))
                    'Pad string out to max length if necessary
                    str = str.PadRight(ColIndex.MaxLength)
                    ' Substring(i - 1) passes the rest of the string, but ConvertStringToHex
                    ' encodes only its first character, so each pass emits character i as two hex
                    ' digits.
                    For i As Integer = 1 To ColIndex.MaxLength
                        'Turn bin string into hex
                        RawData &= ConvertStringToHex(str.Substring(i - 1))
                        StartIndex += 2
                    Next
                Case GetType(Int16).ToString
                    RawData &= ConvertIntToHex(CType(NewDR(ColIndex), Int16))
                    StartIndex += 4
                Case GetType(SByte).ToString
                    ' Negative values come out in two's complement, so -1 becomes "FF".
                    RawData &= ConvertSByteToHex(CSByte(NewDR(ColIndex)))
                    StartIndex += 2
                Case GetType(Byte).ToString
                    RawData &= ConvertByteToHex(CByte(NewDR(ColIndex)))
                    StartIndex += 2
            End Select
        Next ColIndex
        Return True
    End Function

    ''' <summary>
    ''' Adds up the hex-character width of the row's layout without reading any values. Its widths
    ''' match those of the load and serialize routines, so callers can check a raw string's length
    ''' before loading.
    ''' </summary>
    Public Function GetExpectedDataLength(ByRef NewDR As DataRow) As Integer
        Dim DT As DataTable = NewDR.Table
        Dim StartIndex As Integer = 0
        Dim ColIndex As DataColumn
        For Each ColIndex In DT.Columns
            Select Case ColIndex.DataType.ToString
                Case GetType(UInt32).ToString
                    StartIndex += 8
                Case GetType(UInt16).ToString
                    StartIndex += 4
                Case GetType(String).ToString
                    Dim Len As Integer = (ColIndex.MaxLength * 2)
                    StartIndex += Len
                Case GetType(Int16).ToString
                    StartIndex += 4
                Case GetType(SByte).ToString
                    StartIndex += 2
                Case GetType(Byte).ToString
                    StartIndex += 2
            End Select
        Next ColIndex
        Return StartIndex
    End Function

    ''' <summary>
    ''' CRC-16 over the bytes that EncodedData's hex pairs stand for. It starts at FFFF, runs eight
    ''' shift/XOR steps per byte with A001 (the bit-reversed form of 8005), and returns four hex
    ''' digits, high byte first. While one call is running, the module-level CRCinProgress flag
    ''' makes any other call return Nothing instead of a checksum.
    ''' </summary>
    Public Function CalcCRC(ByVal EncodedData As String) As String
        'If no candidate response is being processed
        If Not CRCinProgress Then
            ' The flag is set before any work and cleared only on the success path below.
            CRCinProgress = True
            Dim crc, CurrentPosition, i, bit As Integer
            Dim NonEncoded As String = Unencode(EncodedData)
            'Start calculating the CRC
            crc = &HFFFF
            For CurrentPosition = 1 To NonEncoded.Length
                'Exclusive OR the data word with the current cumulat CRC
                crc = (crc Xor Asc(NonEncoded.Substring(CurrentPosition - 1, 1)))
                For bit = 1 To 8
                    'Save the LSB of the data and shift the data to the right one bit
                    i = crc
                    crc = crc >> 1
                    'Determine if the saved LSB  was ON
                    If (i And &H1) = &H1 Then
                        'If the LSB was ON, exclusive OR the data with the Polynomial to produce the new CRC
                        crc = crc Xor &HA001
                    End If
                Next bit
            Next CurrentPosition
            ' The shifts keep crc within 16 bits, so both parts fit in a Byte for CByte.
            Dim NewCrcStr As String = (ConvertByteToHex(CByte(crc >> 8)) & ConvertByteToHex(CByte(crc And 255)))
            CRCinProgress = False
            Return NewCrcStr
        Else
            ' Callers have to handle Nothing when the flag was already set.
            Return Nothing
        End If
    End Function


#Region "Converters"

    Public Function ConvertHexToUInt(ByVal Hex As String) As UInt16
        Return System.Convert.ToUInt16(Hex, 16)
    End Function

    Public Function ConvertUIntToHex(ByVal Uint As UInt16) As String
        Return Uint.ToString("X4")
    End Function

    Public Function ConvertHexToUInt32(ByVal Hex As String) As UInt32
        Return System.Convert.ToUInt32(Hex, 16)
    End Function

    Public Function ConvertUInt32ToHex(ByVal Uint As UInt32) As String
        Return Uint.ToString("X8")
    End Function

    Public Function ConvertHexToInt(ByVal Hex As String) As Int16
        Return System.Convert.ToInt16(Hex, 16)
    End Function

    Public Function ConvertIntToHex(ByVal Int As Int16) As String
        Return Int.ToString("X4")
    End Function

    Public Function ConvertHexToString(ByVal Hex As String) As String
        ' Parses as UInt16 before Chr, so a two-digit pair like "41" gives the character with code
        ' 65.
        Return Chr(ConvertHexToUInt(Hex))
    End Function

    Public Function ConvertStringToHex(ByVal Str As String) As String
        ' Only the first character of Str is encoded. The padding gives small codes a leading
        ' zero, so a tab (9) becomes "09".
        Return Hex(Asc(Str)).PadLeft(2, "0"c)
    End Function

    Public Function ConvertHexToByte(ByVal Hex As String) As Byte
        Return System.Convert.ToByte(Hex, 16)
    End Function

    Public Function ConvertByteToHex(ByVal B As Byte) As String
        Return B.ToString("X2")
    End Function

    Public Function ConvertHexToSByte(ByVal Hex As String) As SByte
        Return System.Convert.ToSByte(Hex, 16)
    End Function

    Public Function ConvertSByteToHex(ByVal SB As SByte) As String
        Return SB.ToString("X2")
    End Function

    ''' <summary>
    ''' Turns each hex pair back into one character: "4142" becomes two characters with codes 65 and
    ''' 66. CalcCRC uses it to get the bytes to checksum.
    ''' </summary>
    Public Function Unencode(ByVal AsciiEncoded As String) As String
        Dim Str As String = ""
        For i As Integer = 0 To CInt((AsciiEncoded.Length / 2) - 1) '0 to the length of the NonAsciiEncoded string divided by 2 - 1
            Str &= Chr(ConvertHexToByte(AsciiEncoded.Substring(i * 2, 2)))
        Next
        Return Str
    End Function

    ''' <summary>
    ''' Same result as Unencode for even-length input, but it steps through the string two
    ''' characters at a time instead of counting pairs first.
    ''' </summary>
    Public Function UnencodeToString(ByVal EncodedString As String) As String
        Dim CurrentPosition As Integer = 0
        Dim NonEncoded As String = ""
        For CurrentPosition = 0 To EncodedString.Length - 1 Step 2
            NonEncoded &= ConvertHexToString(EncodedString.Substring(CurrentPosition, 2))
        Next
        Return NonEncoded
    End Function

    ''' <summary>
    ''' Inverse of UnencodeToString: each character becomes two uppercase hex digits via
    ''' ConvertStringToHex.
    ''' </summary>
    Public Function EncodeToString(ByVal UnencodedString As String) As String
        Dim CurrentPosition As Integer = 0
        Dim Encoded As String = ""
        For CurrentPosition = 0 To UnencodedString.Length - 1
            Encoded &= ConvertStringToHex(UnencodedString.Substring(CurrentPosition, 1))
        Next
        Return Encoded
    End Function

    Public Function ConvertToBytes(ByVal EncodedString As String) As Byte()
        Dim CurrentPosition As Integer = 0
        Dim Ar() As Byte = Nothing
        Dim Length As Integer = EncodedString.Length
        ' An array of Length \ 2 bytes is allocated, so "0A1B" gives a two-byte array {10, 27}.
        ReDim Ar(Length \ 2 - 1)
        For CurrentPosition = 0 To Length - 1 Step 2
            Ar(CurrentPosition \ 2) = ConvertHexToByte(EncodedString.Substring(CurrentPosition, 2))
        Next
        Return Ar
    End Function

    ''' <summary>
    ''' Writes each byte as two uppercase hex digits, giving the inverse of ConvertToBytes.
    ''' </summary>
    Public Function ConvertFromBytes(ByVal Bytes() As Byte) As String
        Dim Encoded As String = ""
        For CurrentPosition As Integer = 1 To Bytes.Length
            Encoded &= ConvertByteToHex(Bytes(CurrentPosition - 1))
        Next
        Return Encoded
    End Function

    ''CRC16
    ''The Calculator polynomial is x^16+x^15+x^2+1 = 1100000000000101 b = 8005 h 
    Public Function CalcCodeBurnCRC(ByVal Msg As String) As String
        ' Uses the same reflected bit loop and FFFF start value as CalcCRC, but parses the hex
        ' pairs straight to bytes instead of going through Unencode, and takes no in-progress
        ' flag.
        Dim crc, i, bit As Integer
        Dim k As Byte
        crc = &HFFFF
        For j As Integer = 1 To Msg.Length - 1 Step 2
            k = ConvertHexToByte(Msg.Substring(j, 2))
            crc = crc Xor k
            For bit = 1 To 8
                'Save the LSB of the data and shift the data to the right one bit
                i = crc
                crc = crc >> 1
                'Determine if the saved LSB  was ON
                If (i And &H1) = &H1 Then
                    'If the LSB was ON, exclusive OR the data with the Polynomial to produce the new CRC
                    crc = crc Xor &HA001 'POLYNOMIAL
                End If
            Next bit
        Next j
        Return ConvertByteToHex(CByte(crc >> 8)) & ConvertByteToHex(CByte(crc And 255))
    End Function

#End Region

#Region "Logging"

    ''' <summary>
    ''' Appends a timestamped entry to log.txt in the current working directory, then echoes the
    ''' whole file to the console.
    ''' </summary>
    Public Class DirAppend
        Public Shared Sub Main(ByVal Txt As String)
            ' Create a writer and open the file:
            Dim w As StreamWriter = File.AppendText("log.txt")

            ' The writer has to be closed before the same file is opened for reading below.
            Log(Txt, w)
            ' Close the stream:
            w.Close()
            ' Create a reader for the log file:
            Dim r As StreamReader = File.OpenText("log.txt")
            DumpLog(r)

        End Sub

        ''' <summary>
        ''' Each entry is a blank line, then a line with the "Log Entry" label and local time and
        ''' date, then the message line. The flush pushes the text to the underlying stream before
        ''' the caller closes it.
        ''' </summary>
        Public Shared Sub Log(ByVal logMessage As String, ByVal w As TextWriter)
            ' Write to and flush the Log:
            w.Write(vbCrLf & "Log Entry : ")
            w.WriteLine("{0} {1}", Now.ToLongTimeString, _
              Now.ToLongDateString())
            w.WriteLine("  :{0}", logMessage)
            ' Update the underlying Log.
            w.Flush()

        End Sub

        ''' <summary>
        ''' Reads lines until ReadLine returns Nothing at end of stream, then closes the reader
        ''' passed in, so the caller must not use it afterwards.
        ''' </summary>
        Public Shared Sub DumpLog(ByVal r As StreamReader)
            ' While not at the end of the Log, read lines from it:
            Dim line As String
            line = r.ReadLine
            Do Until (line Is Nothing)

                Console.WriteLine(line)
                line = r.ReadLine

            Loop
            r.Close()
        End Sub

    End Class

#End Region

#End Region
End Module
