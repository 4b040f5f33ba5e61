' Relay stand-in: a plain stand-in for the protection relay DEVICE that AlvaRex talks to over a
' serial Modbus RTU line. It is not the device's firmware and does not imitate its protection
' functions; it only answers the program's frames from a register table and a small state
' (currents, status bits, alarm records, clock), so that the program can be run and tested
' without a relay. The register map is summed up at the top of RelayDevice.vb.
'
' Program.vb: command line, the serial line, framing and CRC. RelayDevice.vb: the registers.
'
' Usage: mono relay.exe --port PORT [--address 1] [--device 00020300] [--version 00011000]
'        [--serial 123456] [--serial-code 0] [--il1 A] [--il2 A] [--il3 A] [--i0 A] [--freq Hz]
'        [--thermal %] [--thml-alarm %] [--thml-trip %] [--inputs MASK] [--group 1|2]
'        [--records N] [--cb-open-ms MS] [--cb-close-ms MS] [--cb-ops N] [--baud 9600] [--verbose]
' It must run with LD_PRELOAD of ptyioctl.so when PORT is a pseudo-terminal (see run.sh).

Module Program

    Private Verbose As Boolean

    Private Const Usage As String =
        "usage: relay.exe --port PORT [--address N] [--device HEX8] [--version HEX8] [--serial N]" & vbLf &
        "                 [--serial-code N] [--il1 A] [--il2 A] [--il3 A] [--i0 A] [--freq HZ]" & vbLf &
        "                 [--thermal PCT] [--thml-alarm PCT] [--thml-trip PCT] [--inputs MASK]" & vbLf &
        "                 [--group 1|2] [--records N] [--cb-open-ms MS] [--cb-close-ms MS]" & vbLf &
        "                 [--cb-ops N] [--baud N] [--verbose]"

    Function Main(ByVal args As String()) As Integer
        Dim opts As Dictionary(Of String, String)
        Try
            opts = ParseArgs(args)
        Catch ex As ArgumentException
            Console.Error.WriteLine("relay: " & ex.Message)
            Console.Error.WriteLine(Usage)
            Return 2
        End Try
        If opts.ContainsKey("help") Then
            Console.WriteLine(Usage)
            Return 0
        End If
        If Not opts.ContainsKey("port") Then
            Console.Error.WriteLine("relay: --port is required")
            Console.Error.WriteLine(Usage)
            Return 2
        End If
        Verbose = opts.ContainsKey("verbose")

        Dim device As RelayDevice
        Dim baud As Integer
        Try
            device = New RelayDevice(opts)
            baud = CInt(Opt(opts, "baud", "9600"))
        Catch ex As Exception
            Console.Error.WriteLine("relay: bad option value: " & ex.Message)
            Return 2
        End Try

        Dim port As New SerialPort(opts("port"), baud, Parity.None, 8, StopBits.One)
        ' The end of a frame of unknown length is the silence after it (3.5 characters in
        ' Modbus RTU); on a pseudo-terminal a few milliseconds more do no harm.
        Dim gapMs As Integer = Math.Max(10, CInt(Math.Ceiling(3.5 * 11 * 1000 / baud)))
        port.ReadTimeout = gapMs
        Try
            port.Open()
        Catch ex As Exception
            Console.Error.WriteLine("relay: cannot open " & opts("port") & ": " & ex.Message)
            Return 1
        End Try
        port.DiscardInBuffer()
        Console.Error.WriteLine("relay stand-in: listening on " & opts("port") & " at address " & device.Address)

        Try
            Serve(port, device, gapMs)
        Catch ex As IOException
            Console.Error.WriteLine("relay: line closed: " & ex.Message)
            Return 1
        Finally
            Try
                port.Close()
            Catch
            End Try
        End Try
        Return 0
    End Function

    ''' <summary>Reads request frames for ever and answers them.</summary>
    Private Sub Serve(ByVal port As SerialPort, ByVal device As RelayDevice, ByVal gapMs As Integer)
        Dim buf(511) As Byte
        Dim pending As New List(Of Byte)
        Dim discarding As Boolean = False
        Dim emptyReads As Integer = 0
        Do
            Dim n As Integer
            Try
                n = port.Read(buf, 0, buf.Length)
            Catch ex As TimeoutException
                ' Silence: whatever is pending is one whole frame (or garbage).
                If pending.Count > 0 AndAlso Not discarding Then
                    HandleFrame(port, device, pending.ToArray())
                End If
                pending.Clear()
                discarding = False
                Continue Do
            End Try
            If n <= 0 Then
                ' A read that returns nothing without waiting means the other end has gone.
                emptyReads += 1
                If emptyReads > 50 Then Throw New IOException("no more data")
                Threading.Thread.Sleep(gapMs)
                Continue Do
            End If
            emptyReads = 0
            If discarding Then Continue Do
            For i As Integer = 0 To n - 1
                pending.Add(buf(i))
            Next

            ' Functions 3, 6 and 16 have a known length, so their frames end without waiting.
            Do While pending.Count >= 2
                Dim length As Integer = KnownLength(pending)
                If length <= 0 OrElse pending.Count < length Then Exit Do
                Dim frame As Byte() = pending.GetRange(0, length).ToArray()
                If Not CrcOk(frame) Then
                    ' Out of step: drop everything up to the next silence.
                    Log(frame, "CRC error, dropped")
                    pending.Clear()
                    discarding = True
                    Exit Do
                End If
                pending.RemoveRange(0, length)
                HandleFrame(port, device, frame)
            Loop
        Loop
    End Sub

    ''' <summary>Frame length for functions 3, 6 and 16; 0 when not known (yet).</summary>
    Private Function KnownLength(ByVal pending As List(Of Byte)) As Integer
        Select Case pending(1)
            Case 3, 6
                Return 8
            Case 16
                If pending.Count < 7 Then Return 0
                Return 9 + pending(6)
            Case Else
                Return 0
        End Select
    End Function

    Private Sub HandleFrame(ByVal port As SerialPort, ByVal device As RelayDevice, ByVal frame As Byte())
        If frame.Length < 4 OrElse Not CrcOk(frame) Then
            Log(frame, "CRC error or too short, dropped")
            Return
        End If
        Dim note As String = Nothing
        Dim reply As Byte() = device.Handle(frame, note)
        If reply IsNot Nothing Then
            AppendCrc(reply)
            port.Write(reply, 0, reply.Length)
            Log(frame, note & " -> " & HexBytes(reply, 12))
        Else
            Log(frame, note)
        End If
    End Sub

    Private Sub Log(ByVal frame As Byte(), ByVal note As String)
        If Not Verbose Then Return
        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff", CultureInfo.InvariantCulture) & " " &
                          HexBytes(frame, 12) & " : " & note)
        Console.Out.Flush()
    End Sub

    Private Function HexBytes(ByVal data As Byte(), ByVal max As Integer) As String
        Dim sb As New StringBuilder()
        For i As Integer = 0 To Math.Min(data.Length, max) - 1
            If i > 0 Then sb.Append(" "c)
            sb.Append(data(i).ToString("X2"))
        Next
        If data.Length > max Then sb.Append(" ... (" & data.Length & " bytes)")
        Return sb.ToString()
    End Function

    ''' <summary>Modbus CRC-16: polynomial 0xA001 (reflected 0x8005), initial value 0xFFFF.</summary>
    Public Function Crc16(ByVal data As Byte(), ByVal count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            crc = crc Xor data(i)
            For b As Integer = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        Return crc
    End Function

    ''' <summary>True when the last two bytes (low byte first) are the CRC of the others.</summary>
    Public Function CrcOk(ByVal frame As Byte()) As Boolean
        Dim n As Integer = frame.Length
        If n < 3 Then Return False
        Dim crc As Integer = Crc16(frame, n - 2)
        Return frame(n - 2) = (crc And &HFF) AndAlso frame(n - 1) = (crc >> 8)
    End Function

    ''' <summary>Fills the last two bytes of the array with the CRC of the others.</summary>
    Public Sub AppendCrc(ByVal frame As Byte())
        Dim n As Integer = frame.Length
        Dim crc As Integer = Crc16(frame, n - 2)
        frame(n - 2) = CByte(crc And &HFF)
        frame(n - 1) = CByte(crc >> 8)
    End Sub

    ''' <summary>"--name value" pairs; --verbose and --help take no value.</summary>
    Private Function ParseArgs(ByVal args As String()) As Dictionary(Of String, String)
        Dim known As String() = {"port", "address", "device", "version", "serial", "serial-code",
                                 "il1", "il2", "il3", "i0", "freq", "thermal", "thml-alarm", "thml-trip",
                                 "inputs", "group", "records", "cb-open-ms", "cb-close-ms", "cb-ops", "baud"}
        Dim opts As New Dictionary(Of String, String)
        Dim i As Integer = 0
        Do While i < args.Length
            Dim a As String = args(i)
            If Not a.StartsWith("--") Then Throw New ArgumentException("unexpected argument '" & a & "'")
            Dim name As String = a.Substring(2)
            Dim value As String = Nothing
            Dim eq As Integer = name.IndexOf("="c)
            If eq >= 0 Then
                value = name.Substring(eq + 1)
                name = name.Substring(0, eq)
            End If
            If name = "verbose" OrElse name = "help" Then
                opts(name) = "1"
                i += 1
                Continue Do
            End If
            If Array.IndexOf(known, name) < 0 Then Throw New ArgumentException("unknown option --" & name)
            If value Is Nothing Then
                If i + 1 >= args.Length Then Throw New ArgumentException("--" & name & " needs a value")
                value = args(i + 1)
                i += 1
            End If
            opts(name) = value
            i += 1
        Loop
        Return opts
    End Function

    Public Function Opt(ByVal opts As Dictionary(Of String, String), ByVal name As String, ByVal dflt As String) As String
        Dim v As String = Nothing
        If opts.TryGetValue(name, v) Then Return v
        Return dflt
    End Function

End Module
