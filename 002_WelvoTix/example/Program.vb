' Opens CommsGenius on the port given, pings the board, reads everything and prints a few values.
Module Program
    Sub Main(ByVal Args As String())
        Dim CG As New WelvoTix.CommsGenius(Args(0))
        If Not CG.Ping() OrElse Not CG.ReadAll() Then
            Console.WriteLine("Device Not Found")
            Return
        End If
        Console.WriteLine("Device:           " & CG.ModBusName)
        Console.WriteLine("Serial number:    " & CG.SystemRecord.SI02SerialNumber)
        Console.WriteLine("Float volts/cell: " & CG.SystemRecord.ST01FloatSetpointPerCell / 10000)
        Console.WriteLine("Cells:            " & CG.SystemRecord.ST23CellCount)
        Console.WriteLine("Clock:            " & CG.SystemRecord.SC01RealTime)
        CG.CloseConnectPort()
    End Sub
End Module
