' Stand-in for the maker's serial port class (Controlli.clsSeriale), which can't be had. Mono's
' SerialPort can't open the pseudo-terminal that stands for the module's line here, so the line
' is set with stty and then read and written through two FileStreams on the port, one each way:
' under Mono one FileStream's buffer, shared by reads and writes, would send bytes read before
' with the next write.
Imports System.IO.Ports

Public Class clsSeriale

    Private port As FileStream
    Private output As FileStream

    ''' <summary>
    ''' The serial ports of this machine.
    ''' </summary>
    Public Function Get_Serial() As String()
        Return SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' Opens name with the given line settings; a read with nothing to read returns after
    ''' readTimeout ms. Throws when the port can't be set or opened.
    ''' </summary>
    Public Sub Serial_Open(ByVal name As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits, ByVal readTimeout As Integer, ByVal handshake As Handshake)
        Serial_Close()
        Dim settings As New List(Of String) From {"-F", name, CStr(baud), "cs" & dataBits, "raw", "clocal", "-echo", "min", "0", "time", CStr(Math.Max(1, Math.Min(255, (readTimeout + 99) \ 100)))}
        settings.AddRange(If(parity = Parity.None, {"-parenb"}, If(parity = Parity.Odd, {"parenb", "parodd"}, {"parenb", "-parodd"})))
        settings.Add(If(stopBits = StopBits.Two, "cstopb", "-cstopb"))
        settings.Add(If(handshake = Handshake.RequestToSend OrElse handshake = Handshake.RequestToSendXOnXOff, "crtscts", "-crtscts"))
        settings.AddRange(If(handshake = Handshake.XOnXOff OrElse handshake = Handshake.RequestToSendXOnXOff, {"ixon", "ixoff"}, {"-ixon", "-ixoff"}))
        Dim info As New ProcessStartInfo("stty", String.Join(" ", settings)) With {.UseShellExecute = False, .RedirectStandardError = True}
        Using stty As Process = Process.Start(info)
            Dim err As String = stty.StandardError.ReadToEnd()
            stty.WaitForExit()
            If stty.ExitCode <> 0 Then Throw New IOException(name & ": " & err.Trim())
        End Using
        port = New FileStream(name, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        output = New FileStream(name, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return port IsNot Nothing
    End Function

    Public Sub Serial_Close()
        If port IsNot Nothing Then port.Dispose()
        If output IsNot Nothing Then output.Dispose()
        port = Nothing
        output = Nothing
    End Sub

    Public Sub Write(ByVal data As Byte())
        output.Write(data, 0, data.Length)
        output.Flush()
    End Sub

    ''' <summary>
    ''' Reads what has come, up to count bytes; 0 when nothing came within the read timeout.
    ''' </summary>
    Public Function Read(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
        Return port.Read(buffer, offset, count)
    End Function

End Class
