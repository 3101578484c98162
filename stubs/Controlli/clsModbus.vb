' Stand-in for the maker's Modbus RTU master (Controlli.clsModbus), which can't be had: function 3
' (read holding registers) and 6 (write single register) frames with CRC-16 through clsSeriale.
Public Class clsModbus

    Private serial As clsSeriale

    ''' <summary>The slave address the frames go to.</summary>
    Public Address As Integer
    ''' <summary>How many times a request is tried before it counts as failed.</summary>
    Public nRetry As Integer = 1
    ''' <summary>How long a reply may take, in ms.</summary>
    Public Timeout As Integer = 1000

    Public Sub Modbus_setSerial(ByVal s As clsSeriale)
        serial = s
    End Sub

    ''' <summary>
    ''' The count registers from start, or an empty array when no good reply came.
    ''' </summary>
    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim reply As Byte() = Request(New Byte() {3, CByte(start >> 8), CByte(start And 255), CByte(count >> 8), CByte(count And 255)}, 5 + 2 * count)
        If reply.Length = 0 OrElse reply(2) <> 2 * count Then Return New Integer() {}
        Dim regs(count - 1) As Integer
        For i As Integer = 0 To count - 1
            regs(i) = reply(3 + 2 * i) * 256 + reply(4 + 2 * i)
        Next
        Return regs
    End Function

    ''' <summary>
    ''' The module's reply frame, or an empty array when no good reply came.
    ''' </summary>
    Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Byte()
        value = value And &HFFFF
        Dim request As Byte() = {6, CByte(register >> 8), CByte(register And 255), CByte(value >> 8), CByte(value And 255)}
        Dim reply As Byte() = Me.Request(request, 8)
        For i As Integer = 0 To request.Length - 1
            If reply.Length = 0 OrElse reply(i + 1) <> request(i) Then Return New Byte() {}
        Next
        Return reply
    End Function

    ''' <summary>
    ''' Sends address, pdu and CRC, and waits for a reply of length bytes from the same address and
    ''' function with a good CRC; an exception reply, silence or a bad frame is tried again up to
    ''' nRetry times in all, then gives an empty array.
    ''' </summary>
    Private Function Request(ByVal pdu As Byte(), ByVal length As Integer) As Byte()
        Dim frame As New List(Of Byte) From {CByte(Address)}
        frame.AddRange(pdu)
        Dim crc As Integer = Crc16(frame.ToArray(), frame.Count)
        frame.Add(CByte(crc And 255))
        frame.Add(CByte(crc >> 8))
        For attempt As Integer = 1 To Math.Max(1, nRetry)
            serial.Write(frame.ToArray())
            Dim reply(length - 1) As Byte
            Dim got As Integer = 0
            Dim clock As Stopwatch = Stopwatch.StartNew()
            Do While got < length AndAlso clock.ElapsedMilliseconds < Timeout
                got += serial.Read(reply, got, length - got)
                ' An exception reply is five bytes long.
                If got = 5 AndAlso reply(1) = (pdu(0) Or &H80) Then Exit Do
            Loop
            If got = length AndAlso reply(0) = Address AndAlso reply(1) = pdu(0) AndAlso Crc16(reply, length - 2) = reply(length - 2) + reply(length - 1) * 256 Then
                Return reply
            End If
        Next
        Return New Byte() {}
    End Function

    ''' <summary>
    ''' The Modbus CRC-16 (polynomial &amp;HA001, start &amp;HFFFF) of the first count bytes.
    ''' </summary>
    Public Shared Function Crc16(ByVal data As Byte(), ByVal count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            crc = crc Xor data(i)
            For b As Integer = 1 To 8
                crc = If((crc And 1) <> 0, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return crc
    End Function

End Class
