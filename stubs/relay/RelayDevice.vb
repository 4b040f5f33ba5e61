' Relay stand-in (not the device's firmware): the registers and the small state behind them.
'
' Register map (holding registers, big-endian; 32-bit values take two registers, high word first):
'   0x0000-0x0001 device code, 0x0002-0x0003 firmware version, 0x0008-0x0009 serial number,
'   0x000A serial prefix character code (low byte)                 - from the command line
'   0x0206 year-2000, 0x0207 month<<8|day, 0x0208 hour<<8|minute,
'   0x0209 second*1000+millisecond                                 - the stand-in's running clock
'   0x0100-0x013B status block (30 values of 32 bits)              - computed from the state
'   0x0180-0x0181 command, argument (function 16)                  - acts on the state
'   0x0500 + 10*i alarm record i (0 = newest), ten registers       - the records held
'   everything else (the settings blocks)                          - a plain table: what is
'                                                                    written is what is read
Public Class RelayDevice

    Private Const StatusBase As Integer = &H100
    Private Const StatusCount As Integer = &H3C
    Private Const ClockBase As Integer = &H206
    Private Const CommandReg As Integer = &H180
    Private Const RecordBase As Integer = &H500
    Private Const RecordRegs As Integer = 10
    Private Const MaxRecords As Integer = 30

    Private Class AlarmRecord
        Public Time As DateTime
        Public Code As Integer
        Public Value As Integer     ' largest phase current, hundredths of an ampere
        Public FValue As Integer    ' frequency, hundredths of a hertz
    End Class

    Private Shared ReadOnly CurrentNames As String() = {"IL1", "IL2", "IL3", "I0"}

    Public ReadOnly Address As Integer

    Private ReadOnly table(65535) As UShort
    Private clockOffset As TimeSpan = TimeSpan.Zero

    ' Present, maximum and average currents IL1, IL2, IL3, I0 in hundredths of an ampere.
    Private ReadOnly present(3) As Integer
    Private ReadOnly maximum(3) As Integer
    Private ReadOnly sums(3) As Double
    Private samples As Long
    Private lastSample As Long
    Private ReadOnly uptime As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()

    Private freq As Integer          ' hundredths of a hertz
    Private thermal As Integer       ' percent of thermal capacity used
    Private thmlAlarmLevel As Integer
    Private thmlTripLevel As Integer
    Private inputs As Integer
    Private group As Integer
    Private remoteTripped As Boolean
    Private breakerOpen As Boolean
    Private output1 As Boolean
    Private cbOpenMs As Integer
    Private cbCloseMs As Integer
    Private cbOperations As Integer
    Private ReadOnly cbTotalAmps(2) As Double
    Private ReadOnly records As New List(Of AlarmRecord)

    Public Sub New(ByVal opts As Dictionary(Of String, String))
        Address = CInt(Program.Opt(opts, "address", "1"))
        If Address < 1 OrElse Address > 247 Then Throw New ArgumentException("--address must be 1 to 247")

        Put32(table, 0, ParseHex(Program.Opt(opts, "device", "00020300")))
        Put32(table, 2, ParseHex(Program.Opt(opts, "version", "00011000")))
        Put32(table, 8, CLng(Program.Opt(opts, "serial", "123456")))
        table(&HA) = CUShort(CInt(Program.Opt(opts, "serial-code", "0")) And &HFF)

        Dim defaults As String() = {"100.0", "98.5", "101.5", "0.5"}
        For i As Integer = 0 To 3
            present(i) = Hundredths(Program.Opt(opts, CurrentNames(i).ToLowerInvariant(), defaults(i)))
            If present(i) < 0 Then Throw New ArgumentException("currents must not be negative")
        Next
        ResetMaxAvg()

        freq = Hundredths(Program.Opt(opts, "freq", "50.00"))
        thermal = CInt(Program.Opt(opts, "thermal", "35"))
        thmlAlarmLevel = CInt(Program.Opt(opts, "thml-alarm", "80"))
        thmlTripLevel = CInt(Program.Opt(opts, "thml-trip", "100"))
        inputs = CInt(Program.Opt(opts, "inputs", "0")) And &HF
        group = CInt(Program.Opt(opts, "group", "1"))
        If group <> 1 AndAlso group <> 2 Then Throw New ArgumentException("--group must be 1 or 2")
        cbOpenMs = CInt(Program.Opt(opts, "cb-open-ms", "45"))
        cbCloseMs = CInt(Program.Opt(opts, "cb-close-ms", "60"))
        cbOperations = CInt(Program.Opt(opts, "cb-ops", "0"))

        ' Seeded records: code 2 (I> trip), one minute apart, the newest at the present clock.
        Dim n As Integer = Math.Min(MaxRecords, Math.Max(0, CInt(Program.Opt(opts, "records", "0"))))
        Dim now As DateTime = ClockNow()
        For i As Integer = 0 To n - 1
            records.Add(New AlarmRecord With {.Time = now.AddMinutes(-i), .Code = 2,
                                              .Value = LargestPhase(), .FValue = freq})
        Next
    End Sub

    ''' <summary>
    ''' Handles one frame with a good CRC. Returns the reply without its CRC (two spare bytes at
    ''' the end), or Nothing when no reply is due. note says what was done, for the log.
    ''' </summary>
    Public Function Handle(ByVal frame As Byte(), ByRef note As String) As Byte()
        Dim addr As Integer = frame(0)
        Dim func As Integer = frame(1)
        If addr <> 0 AndAlso addr <> Address Then
            note = "address " & addr & ", not ours"
            Return Nothing
        End If
        Dim broadcast As Boolean = (addr = 0)
        Dim reply As Byte() = Nothing

        Select Case func
            Case 3
                If frame.Length <> 8 Then Return ExceptionReply(frame, 3, note, broadcast)
                Dim start As Integer = Word(frame, 2)
                Dim count As Integer = Word(frame, 4)
                If count < 1 OrElse count > 125 Then Return ExceptionReply(frame, 3, note, broadcast)
                If start + count > 65536 Then Return ExceptionReply(frame, 2, note, broadcast)
                If broadcast Then
                    note = "broadcast read, ignored"
                    Return Nothing
                End If
                Dim values As UShort() = ReadRegisters(start, count)
                reply = New Byte(3 + 2 * count + 2 - 1) {}
                reply(0) = CByte(addr)
                reply(1) = 3
                reply(2) = CByte(2 * count)
                For i As Integer = 0 To count - 1
                    reply(3 + 2 * i) = CByte(values(i) >> 8)
                    reply(4 + 2 * i) = CByte(values(i) And &HFF)
                Next
                note = String.Format("read {0} from 0x{1:X4}", count, start)

            Case 6
                If frame.Length <> 8 Then Return ExceptionReply(frame, 3, note, broadcast)
                Dim start As Integer = Word(frame, 2)
                Dim value As UShort = CUShort(Word(frame, 4))
                note = String.Format("write 0x{0:X4} = 0x{1:X4}", start, value)
                note &= WriteRegisters(start, New UShort() {value})
                reply = Echo(frame, 6)

            Case 16
                Dim start As Integer = Word(frame, 2)
                Dim count As Integer = Word(frame, 4)
                If count < 1 OrElse count > 123 OrElse frame(6) <> 2 * count OrElse frame.Length <> 9 + 2 * count Then
                    Return ExceptionReply(frame, 3, note, broadcast)
                End If
                If start + count > 65536 Then Return ExceptionReply(frame, 2, note, broadcast)
                Dim values(count - 1) As UShort
                For i As Integer = 0 To count - 1
                    values(i) = CUShort(Word(frame, 7 + 2 * i))
                Next
                note = String.Format("write {0} at 0x{1:X4}", count, start)
                note &= WriteRegisters(start, values)
                reply = Echo(frame, 6)

            Case Else
                Return ExceptionReply(frame, 1, note, broadcast)
        End Select

        If broadcast Then
            note = "broadcast " & note & ", applied, no reply"
            Return Nothing
        End If
        Return reply
    End Function

    ' ---- registers ------------------------------------------------------------------------

    Private Function ReadRegisters(ByVal start As Integer, ByVal count As Integer) As UShort()
        Sample()
        Dim status As UShort() = StatusBlock()
        Dim clock As UShort() = ClockRegisters()
        Dim values(count - 1) As UShort
        For i As Integer = 0 To count - 1
            Dim a As Integer = start + i
            If a >= StatusBase AndAlso a < StatusBase + StatusCount Then
                values(i) = status(a - StatusBase)
            ElseIf a >= ClockBase AndAlso a < ClockBase + 4 Then
                values(i) = clock(a - ClockBase)
            ElseIf a >= RecordBase AndAlso a < RecordBase + MaxRecords * RecordRegs Then
                values(i) = RecordRegister(a - RecordBase)
            Else
                values(i) = table(a)
            End If
        Next
        Return values
    End Function

    ''' <summary>Stores the values; the status, clock and command registers act on the state.</summary>
    Private Function WriteRegisters(ByVal start As Integer, ByVal values As UShort()) As String
        Sample()
        Dim status As UShort() = StatusBlock()
        Dim clock As UShort() = ClockRegisters()
        Dim statusTouched, clockTouched, commandTouched As Boolean
        Dim note As String = ""
        For i As Integer = 0 To values.Length - 1
            Dim a As Integer = start + i
            If a >= StatusBase AndAlso a < StatusBase + StatusCount Then
                status(a - StatusBase) = values(i)
                statusTouched = True
            ElseIf a >= ClockBase AndAlso a < ClockBase + 4 Then
                clock(a - ClockBase) = values(i)
                clockTouched = True
            ElseIf a >= RecordBase AndAlso a < RecordBase + MaxRecords * RecordRegs Then
                ' Records are only deleted through commands.
            Else
                table(a) = values(i)
                If a = CommandReg Then commandTouched = True
            End If
        Next

        If statusTouched Then
            ' Only the real-time currents (0x010E-0x0115) take writes; the rest of the status
            ' block follows from the state. The settings window's password reset writes 0x0700
            ' to 0x0100 with function 6: the stand-in keeps no password, so that only echoes.
            If start = StatusBase AndAlso values.Length = 1 AndAlso values(0) = &H700 Then
                note &= " (password reset to 0000)"
            End If
            For k As Integer = 0 To 3
                Dim v As Long = Get32(status, &HE + 2 * k)
                If v <> present(k) Then
                    present(k) = CInt(Math.Min(v, Integer.MaxValue))
                    maximum(k) = Math.Max(maximum(k), present(k))
                    note &= String.Format(" ({0} = {1:0.00} A)", CurrentNames(k), present(k) / 100.0)
                End If
            Next
        End If
        If clockTouched Then note &= SetClock(clock)
        If commandTouched Then note &= RunCommand(table(CommandReg), table(CommandReg + 1))
        Return note
    End Function

    Private Function StatusBlock() As UShort()
        Dim s(StatusCount - 1) As UShort
        Dim thmlAlarm As Boolean = thermal >= thmlAlarmLevel
        Dim thmlTrip As Boolean = thermal >= thmlTripLevel
        Dim trip As Boolean = remoteTripped OrElse thmlTrip
        Dim alarm As Boolean = thmlAlarm

        Dim rlyStatus As Integer = 0
        If trip Then rlyStatus = rlyStatus Or 1
        If alarm Then rlyStatus = rlyStatus Or 2
        If remoteTripped Then rlyStatus = rlyStatus Or 4
        If thmlAlarm Then rlyStatus = rlyStatus Or 8
        If thmlTrip Then rlyStatus = rlyStatus Or 16
        Dim leds As Integer = 0
        If remoteTripped Then leds = leds Or 1        ' LED1
        If trip Then leds = leds Or &H100             ' trip lamp
        If alarm Then leds = leds Or &H200            ' alarm lamp

        Put32(s, &H0, rlyStatus)
        Put32(s, &H2, If(breakerOpen, 2, 0))          ' bit0 self-test failure is never set
        Put32(s, &H4, leds)
        Put32(s, &H6, inputs)
        Put32(s, &H8, If(output1, 1, 0))
        Put32(s, &HA, group)
        Put32(s, &HC, thermal)
        For k As Integer = 0 To 3
            Put32(s, &HE + 2 * k, present(k))
            Put32(s, &H16 + 2 * k, maximum(k))
            Put32(s, &H1E + 2 * k, CLng(Math.Round(sums(k) / samples)))
        Next
        Put32(s, &H26, freq)
        Put32(s, &H28, NegativeSequence())
        Put32(s, &H2A, cbOpenMs)
        Put32(s, &H2C, cbCloseMs)
        Put32(s, &H2E, cbOperations)
        For k As Integer = 0 To 2
            Put32(s, &H30 + 2 * k, CLng(Math.Round(cbTotalAmps(k))))
        Next
        Put32(s, &H36, records.Count)
        Put32(s, &H38, thmlAlarmLevel)
        Put32(s, &H3A, thmlTripLevel)
        Return s
    End Function

    Private Function RecordRegister(ByVal offset As Integer) As UShort
        Dim i As Integer = offset \ RecordRegs
        If i >= records.Count Then Return 0
        Dim r As AlarmRecord = records(i)
        Dim regs(RecordRegs - 1) As UShort
        regs(0) = CUShort((((r.Time.Year - 2000) And &HFF) << 8) Or r.Time.Month)
        regs(1) = CUShort((r.Time.Day << 8) Or r.Time.Hour)
        regs(2) = CUShort(r.Time.Minute << 8)
        regs(3) = CUShort(r.Time.Second * 1000 + r.Time.Millisecond)
        Put32(regs, 4, r.Code)
        Put32(regs, 6, r.Value)
        Put32(regs, 8, r.FValue)
        Return regs(offset Mod RecordRegs)
    End Function

    ' ---- state ----------------------------------------------------------------------------

    ''' <summary>Adds one sample of the present currents to the averages per elapsed second.</summary>
    Private Sub Sample()
        Dim second As Long = CLng(Math.Floor(uptime.Elapsed.TotalSeconds))
        If second > lastSample Then
            Dim k As Long = second - lastSample
            For i As Integer = 0 To 3
                sums(i) += k * CDbl(present(i))
            Next
            samples += k
            lastSample = second
        End If
    End Sub

    Private Sub ResetMaxAvg()
        For i As Integer = 0 To 3
            maximum(i) = present(i)
            sums(i) = present(i)
        Next
        samples = 1
        lastSample = CLng(Math.Floor(uptime.Elapsed.TotalSeconds))
    End Sub

    ''' <summary>
    ''' I2 = |IL1 + a²·IL2 + a·IL3| / 3 with a = 1∠120°, taking the three phase currents as a
    ''' set at 0°, -120° and +120° (so a balanced set gives 0).
    ''' </summary>
    Private Function NegativeSequence() As Integer
        Dim re As Double = 0, im As Double = 0
        ' a²·IL2 lies at -120° + 240° = 120°, a·IL3 at 120° + 120° = 240°.
        Dim angles As Double() = {0, 120, 240}
        For k As Integer = 0 To 2
            Dim rad As Double = angles(k) * Math.PI / 180
            re += present(k) * Math.Cos(rad)
            im += present(k) * Math.Sin(rad)
        Next
        Return CInt(Math.Round(Math.Sqrt(re * re + im * im) / 3))
    End Function

    Private Function LargestPhase() As Integer
        Return Math.Max(present(0), Math.Max(present(1), present(2)))
    End Function

    Private Sub AddRecord(ByVal code As Integer)
        records.Insert(0, New AlarmRecord With {.Time = ClockNow(), .Code = code,
                                                .Value = LargestPhase(), .FValue = freq})
        If records.Count > MaxRecords Then records.RemoveAt(records.Count - 1)
    End Sub

    Private Function RunCommand(ByVal command As Integer, ByVal argument As Integer) As String
        Select Case command
            Case 1
                ResetMaxAvg()
                Return " (maximum and average reset)"
            Case 2
                thermal = 0
                Return " (thermal reset)"
            Case 3
                If argument < records.Count Then
                    records.RemoveAt(argument)
                    Return " (record " & argument & " deleted)"
                End If
                Return " (no record " & argument & ")"
            Case 4
                records.Clear()
                Return " (all records deleted)"
            Case 5
                remoteTripped = True
                breakerOpen = True
                output1 = True
                cbOperations += 1
                For k As Integer = 0 To 2
                    cbTotalAmps(k) += present(k) / 100.0
                Next
                AddRecord(1)
                Return " (remote trip)"
            Case Else
                Return " (unknown command " & command & ")"
        End Select
    End Function

    ' ---- clock ----------------------------------------------------------------------------

    Private Function ClockNow() As DateTime
        Return DateTime.Now + clockOffset
    End Function

    Private Function ClockRegisters() As UShort()
        Dim t As DateTime = ClockNow()
        Return New UShort() {
            CUShort((t.Year - 2000) And &HFF),
            CUShort((t.Month << 8) Or t.Day),
            CUShort((t.Hour << 8) Or t.Minute),
            CUShort(t.Second * 1000 + t.Millisecond)}
    End Function

    Private Function SetClock(ByVal regs As UShort()) As String
        Try
            Dim t As New DateTime(2000 + (regs(0) And &HFF), regs(1) >> 8, regs(1) And &HFF,
                                  regs(2) >> 8, regs(2) And &HFF, regs(3) \ 1000, regs(3) Mod 1000)
            clockOffset = t - DateTime.Now
            Return " (clock set to " & t.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture) & ")"
        Catch ex As ArgumentOutOfRangeException
            Return " (not a valid date and time, clock unchanged)"
        End Try
    End Function

    ' ---- helpers --------------------------------------------------------------------------

    Private Function ExceptionReply(ByVal frame As Byte(), ByVal code As Integer, ByRef note As String,
                               ByVal broadcast As Boolean) As Byte()
        note = "function " & frame(1) & ": exception " & code
        If broadcast Then Return Nothing
        Return New Byte() {frame(0), CByte(frame(1) Or &H80), CByte(code), 0, 0}
    End Function

    ''' <summary>The first n bytes of the request, plus room for the CRC.</summary>
    Private Shared Function Echo(ByVal frame As Byte(), ByVal n As Integer) As Byte()
        Dim reply(n + 1) As Byte
        Array.Copy(frame, reply, n)
        Return reply
    End Function

    Private Shared Function Word(ByVal frame As Byte(), ByVal i As Integer) As Integer
        Return (CInt(frame(i)) << 8) Or frame(i + 1)
    End Function

    Private Shared Sub Put32(ByVal regs As UShort(), ByVal i As Integer, ByVal value As Long)
        regs(i) = CUShort((value >> 16) And &HFFFF)
        regs(i + 1) = CUShort(value And &HFFFF)
    End Sub

    Private Shared Function Get32(ByVal regs As UShort(), ByVal i As Integer) As Long
        Return (CLng(regs(i)) << 16) Or regs(i + 1)
    End Function

    Private Shared Function ParseHex(ByVal s As String) As Long
        Return Long.Parse(s, NumberStyles.HexNumber, CultureInfo.InvariantCulture) And &HFFFFFFFFL
    End Function

    Private Shared Function Hundredths(ByVal s As String) As Integer
        Return CInt(Math.Round(Double.Parse(s, CultureInfo.InvariantCulture) * 100))
    End Function

End Class
