' Stand-in for the 8-channel thermocouple input module (a device, not rebuilt): it holds the
' module's holding registers and answers Modbus RTU function 3 and 6 frames on one end of a
' pseudo-terminal pair. Usage: ModuloZ8TC.exe PORT [ADDRESS] [REGISTER=VALUE ...]
' It prints every register written, as REGISTER=VALUE.
Imports System.IO.Ports
Imports Controlli

Module ModuloZ8TC

    Sub Main(ByVal args As String())
        Dim regs(65) As Integer
        regs(0) = &H180A                        ' device type 24, firmware release 10
        regs(51) = 1 * 256                      ' address 1, parity index 0
        regs(52) = 4 * 256 + 5                  ' baud index 4, response delay 5
        For r As Integer = 53 To 56
            regs(r) = &HC000 Or &H1000 Or &H11  ' both channels on, type index 2, compensation on
        Next
        For ch As Integer = 0 To 7              ' measured values 21.5, 22.5 .. 28.5 degrees
            Dim b As Byte() = BitConverter.GetBytes(CSng(21.5 + ch))
            regs(10 + 2 * ch) = b(3) * 256 + b(2)
            regs(11 + 2 * ch) = b(1) * 256 + b(0)
        Next
        For r As Integer = 27 To 30
            regs(r) = 235                       ' cold junctions at 23.5 degrees
        Next
        If args.Length > 1 Then regs(51) = CInt(args(1)) * 256 + (regs(51) And 255)
        For i As Integer = 2 To args.Length - 1
            Dim kv As String() = args(i).Split("="c)
            regs(CInt(kv(0))) = CInt(kv(1)) And &HFFFF
        Next

        Dim address As Integer = regs(51) >> 8
        Dim line As New clsSeriale
        line.Serial_Open(args(0), 9600, Parity.None, 8, StopBits.One, 100, Handshake.None)
        Console.WriteLine("listening on " & args(0) & " at address " & address)
        Dim frame As New List(Of Byte)
        Dim buffer(255) As Byte
        Do
            Dim n As Integer = line.Read(buffer, 0, buffer.Length)
            ' A silence ends a frame: the bytes between two silences are one frame, and one that
            ' is not a good request is dropped whole.
            If n = 0 Then frame.Clear()
            For i As Integer = 0 To n - 1
                frame.Add(buffer(i))
            Next
            If frame.Count <> 8 OrElse clsModbus.Crc16(frame.ToArray(), 6) <> frame(6) + frame(7) * 256 Then Continue Do
            Dim f As Byte() = frame.ToArray()
            frame.Clear()
            If f(0) <> address Then Continue Do
            Dim reg As Integer = f(2) * 256 + f(3)
            Dim value As Integer = f(4) * 256 + f(5)
            Dim reply As New List(Of Byte) From {f(0), f(1)}
            If f(1) = 3 AndAlso value >= 1 AndAlso reg + value <= regs.Length Then
                reply.Add(CByte(2 * value))
                For r As Integer = reg To reg + value - 1
                    reply.Add(CByte(regs(r) >> 8))
                    reply.Add(CByte(regs(r) And 255))
                Next
            ElseIf f(1) = 6 AndAlso reg < regs.Length Then
                regs(reg) = value
                Console.WriteLine(reg & "=" & value)
                reply.AddRange(New Byte() {f(2), f(3), f(4), f(5)})
            Else
                Continue Do
            End If
            Dim crc As Integer = clsModbus.Crc16(reply.ToArray(), reply.Count)
            reply.Add(CByte(crc And 255))
            reply.Add(CByte(crc >> 8))
            line.Write(reply.ToArray())
            ' The reset that ends a send: the module restarts at the address of register 51.
            If f(1) = 6 AndAlso reg = 40 Then
                address = regs(51) >> 8
                Console.WriteLine("address " & address)
            End If
        Loop
    End Sub

End Module
