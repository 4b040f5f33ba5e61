Imports System.IO.Ports

Partial Public Class FrmRlyStatus1
    Inherits System.Windows.Forms.Form

    ' Records listed in ListBox1 (item i is record i, 0 = newest) and the raw ten registers of the
    ' newest one, to tell whether the relay's records changed since they were read.
    Dim RCRD_count As Integer
    Dim RCRD_newest(19) As Byte

    ' The relay's thermal alarm and trip levels (percent), read with the status block; 0 until read
    Dim Thml_Alarm_Level As UInt32
    Dim Thml_Trip_Level As UInt32

    ' False until the first status block is read, so the status text does not claim "Normal" before
    Dim Status_valid As Boolean

    ' Register map of the status window
    Const STATUS_START As Integer = &H100     ' status block, 0x3C registers, every entry 32-bit
    Const STATUS_REGS As Integer = &H3C
    Const RCRD_START As Integer = &H500       ' record i at 0x0500 + 10*i, ten registers each
    Const RCRD_REGS As Integer = 10
    Const RCRD_PER_FRAME As Integer = 10      ' at most 100 registers in one reply
    Const COMMAND_REG As Integer = &H180      ' function 16, two registers: command, argument

    Const CMD_RESET_MAX_AVG As Integer = 1
    Const CMD_RESET_THERMAL As Integer = 2
    Const CMD_DELETE_RCRD As Integer = 3
    Const CMD_DELETE_ALL_RCRD As Integer = 4
    Const CMD_REMOTE_TRIP As Integer = 5

    ' How the lamps look when dark
    ReadOnly DarkBack As Color = Color.FromArgb(96, 96, 96)
    ReadOnly DarkFore As Color = Color.Silver

#Region "Form"

    ''' <summary>
    ''' Nothing is read on load: the window shows what its fields hold (all zero, every bit clear)
    ''' until Update Now or Auto Update reads the relay. Auto Update always starts unticked.
    ''' </summary>
    Private Sub FrmRlyStatus1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Fit_for_Mono()
        Global_Module.Read_Comm_setting()
        Show_Comm_setting()
        Show_Port_state()

        AutoUpdate = 0
        Timer1.Enabled = False
        ctrAutoUpdate.Checked = False
        ' Runs the interval box's own handler once, so its step, decimal places and the timer's
        ' interval follow the value the box starts with.
        key_pressed = 0
        AutoUpdateInterval = ctrAutoUpdateInterval.Value
        ctrAutoUpdateInterval_ValueChanged(ctrAutoUpdateInterval, EventArgs.Empty)

        Force_read_rcrd = 1
        bypass_auto_update = 0
        Show_Records()
        Show_values()
        Show_Status1("Ready", 0)
    End Sub

    ''' <summary>
    ''' Under Mono (with the program's default text rendering) two of the designer's settings draw
    ''' no text: a bordered AutoSize label is sized too low for its font and shows nothing, and a
    ''' right-aligned NumericUpDown draws its number under the spin buttons. Those controls get a
    ''' fixed size and left alignment there; elsewhere they stay as designed.
    ''' </summary>
    Private Sub Fit_for_Mono()
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each l As Label In {lbl_Rly1, lbl_Rly2, lbl_Rly3, lbl_Rly4, lbl_Rly5,
                                lbl_Input1, lbl_Input2, lbl_Input3, lbl_Input4}
            l.AutoSize = False
            l.Size = New Size(34, 22)
        Next
        lbl_ActiveGrp.AutoSize = False
        lbl_ActiveGrp.Size = New Size(20, 22)
        Show_spin_numbers(Me)
    End Sub

    ''' <summary>
    ''' Closing the window stops auto update and releases the port for the other windows.
    ''' </summary>
    Private Sub FrmRlyStatus1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        AutoUpdate = 0
        Timer1.Enabled = False
        Try
            If SerialPort1.IsOpen Then SerialPort1.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Me.Close()
    End Sub

    Private Sub CommunicationSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationSettingToolStripMenuItem.Click
        ' The dialog closes the port when it opens; the next update opens it with the new settings.
        bypass_auto_update = 1
        Frm_comm_setting.ShowDialog()
        bypass_auto_update = 0
        Show_Comm_setting()
        Show_Port_state()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Call AboutDialog()
    End Sub

#End Region

#Region "Update from relay"

    Private Sub BtnUpdateStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateStatus.Click
        bypass_auto_update = 1
        Update_Status()
        bypass_auto_update = 0
    End Sub

    ''' <summary>
    ''' One auto update. The timer is stopped while the relay is read, so ticks do not pile up on a
    ''' slow line, and started again afterwards: the interval counts from the end of a read.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If AutoUpdate = 0 Then
            Timer1.Enabled = False
            Exit Sub
        End If
        ' A confirmation or another read of this window is in progress
        If bypass_auto_update <> 0 Then Exit Sub

        Timer1.Enabled = False
        bypass_auto_update = 1
        Update_Status()
        bypass_auto_update = 0
        If AutoUpdate = 1 Then Timer1.Enabled = True
    End Sub

    Private Sub ctrAutoUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAutoUpdate.CheckedChanged
        If ctrAutoUpdate.Checked Then
            AutoUpdate = 1
            Timer1.Interval = Interval_ms()
            Timer1.Enabled = True
            Show_Status1("Auto Update every " & AutoUpdateInterval & " s", 0)
        Else
            ' Also the way the settings window's StopAutoUpdate stops it
            AutoUpdate = 0
            Timer1.Enabled = False
            ' Auto update keeps the port open between reads; without it the port is free again.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Show_Port_state()
        End If
    End Sub

    Private Sub ctrAutoUpdateInterval_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAutoUpdateInterval.GotFocus
        ctrAutoUpdateInterval.Select(0, 5)
    End Sub

    Private Sub ctrAutoUpdateInterval_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrAutoUpdateInterval.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' AutoUpdateInterval holds the box's previous value for VarStep (steps of 0.01 s below 1 s,
    ''' 0.1 s up to 20 s, 1 s above) and then the interval in seconds the timer runs at.
    ''' </summary>
    Private Sub ctrAutoUpdateInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAutoUpdateInterval.ValueChanged
        VarStep(AutoUpdateInterval, ctrAutoUpdateInterval.Value, ctrAutoUpdateInterval.Increment)
        ctrAutoUpdateInterval.DecimalPlaces = DecimalPoint(ctrAutoUpdateInterval.Value)
        AutoUpdateInterval = ctrAutoUpdateInterval.Value
        Timer1.Interval = Interval_ms()
    End Sub

    Private Function Interval_ms() As Integer
        ' The box keeps 0.5 to 300 s; the guard only keeps the timer valid before it is set up.
        Return Math.Max(100, CInt(AutoUpdateInterval * 1000))
    End Function

    ''' <summary>
    ''' Reads the relay and shows what it holds. The pending requests (ResetMaxAvgRq ...) are sent
    ''' first, so the read shows their effect. The status block and the records are read into
    ''' buffers and only shown once every frame was answered: a relay that does not answer changes
    ''' no shown value. Each frame gets up to six attempts (j = 0 To 5), like the settings window.
    ''' </summary>
    Private Function Update_Status() As Boolean
        Dim j As Integer
        Dim res As Integer
        Dim verify As Boolean
        Dim wrong_target As Integer = 0
        Dim error_text As String = "Error! No reply from relay"
        Dim done_text As String = ""
        Dim status_data(4 * (STATUS_REGS \ 2) - 1) As Byte
        Dim rcrd_total As Integer
        Dim rcrd_data() As Byte = New Byte() {}
        Dim read_rcrd As Boolean
        Dim first As Integer
        Dim n As Integer

        If OpenSerialPort() = False Then
            Clear_requests()
            If CommPort = "" Then
                Show_Status1("Error! No serial port selected", 1)
            Else
                Show_Status1("Error! Cannot open " & CommPort, 1)
            End If
            Show_Port_state()
            Return False
        End If
        Show_Port_state()
        FailCount = 0
        Me.Cursor = Cursors.WaitCursor
        Show_Status1("Reading from Relay...", 0)

        ' Model check: tells the panel size (BIGPANEL) and that the right relay answers
        verify = False
        For j = 0 To 5
            res = check_model_1()
            If res = 1 Then
                verify = True
                check_model()
                Exit For
            ElseIf res = 2 Then
                wrong_target = 1
                Exit For
            End If
        Next
        If verify = False Then GoTo quit

        ' Confirmed commands waiting for this update. Deleting one record and the remote trip are
        ' not repeated on a missing reply: a lost reply would otherwise delete a second record or
        ' trip twice.
        If ResetMaxAvgRq <> 0 Then
            ResetMaxAvgRq = 0
            error_text = "Error! Reset Maximum and Average not done"
            If Send_Command(CMD_RESET_MAX_AVG, 0, 6) = False Then GoTo quit
            done_text &= "Maximum and Average reset. "
        End If
        If ResetThmlRq <> 0 Then
            ResetThmlRq = 0
            error_text = "Error! Reset Thermal not done"
            If Send_Command(CMD_RESET_THERMAL, 0, 6) = False Then GoTo quit
            done_text &= "Thermal reset. "
        End If
        If ClearSelectedRq <> 0 Then
            ' The request holds the record number + 1
            Dim rcrd_no As UInt32 = ClearSelectedRq - 1UI
            ClearSelectedRq = 0
            Force_read_rcrd = 1
            error_text = "Error! Record not cleared"
            ' Records move down when the relay adds one: the number must still be the listed record
            If Record_listed(CInt(rcrd_no)) = False Then
                error_text = "Error! The records changed: select the record again"
                GoTo quit
            End If
            If Send_Command(CMD_DELETE_RCRD, rcrd_no, 1) = False Then GoTo quit
            done_text &= "Record cleared. "
        End If
        If DeleteAllRcrdRq <> 0 Then
            DeleteAllRcrdRq = 0
            Force_read_rcrd = 1
            error_text = "Error! Records not cleared"
            If Send_Command(CMD_DELETE_ALL_RCRD, 0, 6) = False Then GoTo quit
            done_text &= "All records cleared. "
        End If
        If ControlTripRq <> 0 Then
            ControlTripRq = 0
            Force_read_rcrd = 1
            error_text = "Error! Remote Trip not sent"
            If Send_Command(CMD_REMOTE_TRIP, 0, 1) = False Then GoTo quit
            done_text &= "Remote Trip sent. "
        End If
        error_text = "Read Error"

        ' Status block
        verify = False
        For j = 0 To 5
            Dim cmd() As Byte = {CByte(RelayAddress), 3, 0, 0, 0, STATUS_REGS, 0, 0}
            Split_Int(STATUS_START, cmd(2), cmd(3))
            If SendSerialData(cmd) = 1 Then
                Array.Copy(rx_data, 3, status_data, 0, status_data.Length)
                verify = True
                Exit For
            End If
        Next
        If verify = False Then GoTo quit

        ' Records: read when forced, when their number changed, or when the newest one is not the
        ' one listed.
        rcrd_total = Math.Min(CInt(Status_word(status_data, &H136)), CInt(TOTAL_RCRD))
        read_rcrd = (Force_read_rcrd <> 0) Or (rcrd_total <> RCRD_count)
        If read_rcrd = False And rcrd_total > 0 Then
            verify = False
            For j = 0 To 5
                Dim cmd() As Byte = {CByte(RelayAddress), 3, 0, 0, 0, RCRD_REGS, 0, 0}
                Split_Int(RCRD_START, cmd(2), cmd(3))
                If SendSerialData(cmd) = 1 Then
                    verify = True
                    For k As Integer = 0 To 19
                        If rx_data(3 + k) <> RCRD_newest(k) Then read_rcrd = True
                    Next
                    Exit For
                End If
            Next
            If verify = False Then GoTo quit
        End If

        If read_rcrd Then
            rcrd_data = New Byte(2 * RCRD_REGS * rcrd_total - 1) {}
            For first = 0 To rcrd_total - 1 Step RCRD_PER_FRAME
                n = Math.Min(RCRD_PER_FRAME, rcrd_total - first)
                verify = False
                For j = 0 To 5
                    Dim cmd() As Byte = {CByte(RelayAddress), 3, 0, 0, 0, CByte(RCRD_REGS * n), 0, 0}
                    Split_Int(RCRD_START + RCRD_REGS * first, cmd(2), cmd(3))
                    If SendSerialData(cmd) = 1 Then
                        Array.Copy(rx_data, 3, rcrd_data, 2 * RCRD_REGS * first, 2 * RCRD_REGS * n)
                        verify = True
                        Exit For
                    End If
                Next
                If verify = False Then GoTo quit
            Next
        End If

        ' Every frame answered: take the values and show them
        Comm_to_Status(status_data)
        If read_rcrd Then
            Comm_to_Records(rcrd_data, rcrd_total)
            Show_Records()
            Force_read_rcrd = 0
        End If
        Show_values()
        Show_Status1(done_text & "Update OK " & Format(Now, "HH:mm:ss"), 0)
        If AutoUpdate = 0 Then SerialPort1.Close()
        Show_Port_state()
        Me.Cursor = Cursors.Default
        Return True

quit:
        ' Nothing shown changes. Requests not yet sent are dropped, so that none of them (a remote
        ' trip above all) goes to the relay later unasked.
        Clear_requests()
        If wrong_target = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1(error_text, 1)
        End If
        If AutoUpdate = 0 Then SerialPort1.Close()
        Show_Port_state()
        Me.Cursor = Cursors.Default
        Return False
    End Function

    ''' <summary>
    ''' Sends one command with function 16 to the two command registers: [command, argument].
    ''' True when the relay echoed it.
    ''' </summary>
    Private Function Send_Command(ByVal command As Integer, ByVal argument As UInt32, ByVal tries As Integer) As Boolean
        Dim j As Integer
        For j = 1 To tries
            Dim cmd() As Byte = {CByte(RelayAddress), &H10, 0, 0, 0, 2, 4, 0, CByte(command), 0, 0, 0, 0}
            Split_Int(COMMAND_REG, cmd(2), cmd(3))
            Split_Int(argument, cmd(9), cmd(10))
            If SendSerialData(cmd) = 1 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when the relay's record i is the one listed as record i (same time and event).
    ''' </summary>
    Private Function Record_listed(ByVal i As Integer) As Boolean
        Dim j As Integer
        If i < 0 Or i >= RCRD_count Then Return False
        For j = 0 To 5
            Dim cmd() As Byte = {CByte(RelayAddress), 3, 0, 0, 0, RCRD_REGS, 0, 0}
            Split_Int(RCRD_START + RCRD_REGS * i, cmd(2), cmd(3))
            If SendSerialData(cmd) = 1 Then
                Return rx_data(3) + 2000 = RCRD_Year(i) And rx_data(4) = RCRD_Month(i) _
                    And rx_data(5) = RCRD_Day(i) And rx_data(6) = RCRD_Hour(i) _
                    And rx_data(7) = RCRD_Minute(i) And Combine_byte(rx_data(9), rx_data(10)) = RCRD_mSecond(i) _
                    And Combine_4byte(rx_data(11), rx_data(12), rx_data(13), rx_data(14)) = RCRD_code(i)
            End If
        Next
        Return False
    End Function

    Private Sub Clear_requests()
        ResetMaxAvgRq = 0
        ResetThmlRq = 0
        ClearSelectedRq = 0
        DeleteAllRcrdRq = 0
        ControlTripRq = 0
    End Sub

    ''' <summary>
    ''' The 32-bit entry of the status block at register reg (high word first).
    ''' </summary>
    Private Function Status_word(ByVal data() As Byte, ByVal reg As Integer) As UInt32
        Dim i As Integer = 2 * (reg - STATUS_START)
        Return Combine_4byte(data(i), data(i + 1), data(i + 2), data(i + 3))
    End Function

    Private Sub Comm_to_Status(ByVal data() As Byte)
        RlyStatus = Status_word(data, &H100)
        RlyStatus2 = Status_word(data, &H102)
        RlyLEDStatus = Status_word(data, &H104)
        InputStatus = Status_word(data, &H106)
        OutputStatus = Status_word(data, &H108)
        ActiveGroup = Status_word(data, &H10A)
        ThermalState = Status_word(data, &H10C)
        IL1 = Status_word(data, &H10E)
        IL2 = Status_word(data, &H110)
        IL3 = Status_word(data, &H112)
        I0 = Status_word(data, &H114)
        IL1_Max = Status_word(data, &H116)
        IL2_Max = Status_word(data, &H118)
        IL3_Max = Status_word(data, &H11A)
        I0_Max = Status_word(data, &H11C)
        IL1_Avg = Status_word(data, &H11E)
        IL2_Avg = Status_word(data, &H120)
        IL3_Avg = Status_word(data, &H122)
        I0_Avg = Status_word(data, &H124)
        Line_Freq = Status_word(data, &H126)
        I2 = Status_word(data, &H128)
        CB_Opening_Time = Status_word(data, &H12A)
        CB_Closing_Time = Status_word(data, &H12C)
        CB_Operations = Status_word(data, &H12E)
        CB_Total_Amps_I1 = Status_word(data, &H130)
        CB_Total_Amps_I2 = Status_word(data, &H132)
        CB_Total_Amps_I3 = Status_word(data, &H134)
        Thml_Alarm_Level = Status_word(data, &H138)
        Thml_Trip_Level = Status_word(data, &H13A)
        Status_valid = True
    End Sub

    ''' <summary>
    ''' Record i takes slot i of the RCRD_ arrays (0 = newest); count never exceeds TOTAL_RCRD.
    ''' </summary>
    Private Sub Comm_to_Records(ByVal data() As Byte, ByVal count As Integer)
        Dim i As Integer
        Dim o As Integer
        For i = 0 To count - 1
            o = 2 * RCRD_REGS * i
            RCRD_Year(i) = 2000 + data(o)
            RCRD_Month(i) = data(o + 1)
            RCRD_Day(i) = data(o + 2)
            RCRD_Hour(i) = data(o + 3)
            RCRD_Minute(i) = data(o + 4)
            RCRD_mSecond(i) = Combine_byte(data(o + 6), data(o + 7))
            RCRD_code(i) = Combine_4byte(data(o + 8), data(o + 9), data(o + 10), data(o + 11))
            RCRD_value(i) = Combine_4byte(data(o + 12), data(o + 13), data(o + 14), data(o + 15))
            RCRD_f_value(i) = Combine_4byte(data(o + 16), data(o + 17), data(o + 18), data(o + 19))
        Next
        RCRD_count = count
        Array.Clear(RCRD_newest, 0, RCRD_newest.Length)
        If count > 0 Then Array.Copy(data, 0, RCRD_newest, 0, RCRD_newest.Length)
    End Sub

#End Region

#Region "Display"

    ''' <summary>
    ''' Shows the values the fields hold. Currents and I2 are hundredths of an ampere, the
    ''' frequency hundredths of a hertz.
    ''' </summary>
    Private Sub Show_values()
        Show_Panel()

        lbl_IL1.Text = Amps(IL1)
        lbl_IL2.Text = Amps(IL2)
        lbl_IL3.Text = Amps(IL3)
        lbl_I0.Text = Amps(I0)
        lbl_IL1_Max.Text = Amps(IL1_Max)
        lbl_IL2_Max.Text = Amps(IL2_Max)
        lbl_IL3_Max.Text = Amps(IL3_Max)
        lbl_I0_Max.Text = Amps(I0_Max)
        lbl_IL1_Avg.Text = Amps(IL1_Avg)
        lbl_IL2_Avg.Text = Amps(IL2_Avg)
        lbl_IL3_Avg.Text = Amps(IL3_Avg)
        lbl_I0_Avg.Text = Amps(I0_Avg)
        lbl_I2.Text = Amps(I2)
        lbl_Freq.Text = Format(Line_Freq / 100, "0.00")
        lbl_ActiveGrp.Text = CStr(ActiveGroup)

        lbl_Thermal.Text = CStr(ThermalState)
        ' The levels may have changed while the value stayed the same
        Show_Thermal_look()

        lbl_Rly1.Text = On_Off(OutputStatus, 0)
        lbl_Rly2.Text = On_Off(OutputStatus, 1)
        lbl_Rly3.Text = On_Off(OutputStatus, 2)
        lbl_Rly4.Text = On_Off(OutputStatus, 3)
        lbl_Rly5.Text = On_Off(OutputStatus, 4)
        lbl_Input1.Text = On_Off(InputStatus, 0)
        lbl_Input2.Text = On_Off(InputStatus, 1)
        lbl_Input3.Text = On_Off(InputStatus, 2)
        lbl_Input4.Text = On_Off(InputStatus, 3)

        Dim LEDs() As Label = {lbl_LED1, lbl_LED2, lbl_LED3, lbl_LED4, lbl_LED5, lbl_LED6, lbl_LED7, lbl_LED8}
        For i As Integer = 0 To 7
            Show_Lamp(LEDs(i), Bit_set(RlyLEDStatus, i), Color.Red, Color.White)
        Next
        Show_Lamp(lbl_TripLED, Bit_set(RlyLEDStatus, 8), Color.Red, Color.White)
        If Bit_set(RlyLEDStatus, 9) Then alarm_LED = 1 Else alarm_LED = 0
        Show_Lamp(lbl_AlrmLED, alarm_LED = 1, Color.Yellow, Color.Black)

        Show_Relay_status()

        lbl_cb_opening_time.Text = CStr(CB_Opening_Time)
        lbl_cb_closing_time.Text = CStr(CB_Closing_Time)
        lbl_cb_operations.Text = CStr(CB_Operations)
        lbl_EAmps_I1.Text = CStr(CB_Total_Amps_I1)
        lbl_EAmps_I2.Text = CStr(CB_Total_Amps_I2)
        lbl_EAmps_I3.Text = CStr(CB_Total_Amps_I3)
    End Sub

    ''' <summary>
    ''' The relay status texts: lbl_Rlystatus from RlyStatus (trip, alarm and their causes),
    ''' lbl_Rlystatus2 from RlyStatus2 (self-test, breaker position).
    ''' </summary>
    Private Sub Show_Relay_status()
        If Status_valid = False Then
            lbl_Rlystatus.Text = "No data"
            lbl_Rlystatus.BackColor = DarkBack
            lbl_Rlystatus.ForeColor = DarkFore
            lbl_Rlystatus2.Text = ""
            Exit Sub
        End If

        Dim causes As New List(Of String)
        If Bit_set(RlyStatus, 2) Then causes.Add("Remote Trip")
        If Bit_set(RlyStatus, 4) Then causes.Add("Thermal Trip")
        If Bit_set(RlyStatus, 3) Then causes.Add("Thermal Alarm")

        Dim state As String
        If Bit_set(RlyStatus, 0) Then
            state = "TRIP"
            lbl_Rlystatus.BackColor = Color.Red
            lbl_Rlystatus.ForeColor = Color.White
        ElseIf Bit_set(RlyStatus, 1) Then
            state = "ALARM"
            lbl_Rlystatus.BackColor = Color.Yellow
            lbl_Rlystatus.ForeColor = Color.Black
        Else
            state = "Normal"
            lbl_Rlystatus.BackColor = Color.Green
            lbl_Rlystatus.ForeColor = Color.White
        End If
        If causes.Count > 0 Then state &= vbCrLf & String.Join(", ", causes.ToArray())
        lbl_Rlystatus.Text = state

        Dim state2 As String
        If Bit_set(RlyStatus2, 0) Then
            state2 = "Self-test: FAILURE"
            lbl_Rlystatus2.ForeColor = Color.Red
        Else
            state2 = "Self-test: OK"
            lbl_Rlystatus2.ForeColor = Color.Black
        End If
        If Bit_set(RlyStatus2, 1) Then
            state2 &= vbCrLf & "Breaker: Open"
        Else
            state2 &= vbCrLf & "Breaker: Closed"
        End If
        lbl_Rlystatus2.Text = state2
    End Sub

    ''' <summary>
    ''' LEDs 5-8, inputs 3-4 and output 5 exist only on the big panel.
    ''' </summary>
    Private Sub Show_Panel()
        Dim big As Boolean = (BIGPANEL = 1)
        lbl_LED5.Visible = big
        lbl_LED6.Visible = big
        lbl_LED7.Visible = big
        lbl_LED8.Visible = big
        Label16.Visible = big
        lbl_Input3.Visible = big
        Label19.Visible = big
        lbl_Input4.Visible = big
        Label9.Visible = big
        lbl_Rly5.Visible = big
    End Sub

    ''' <summary>
    ''' ListBox1 item i is record i (0 = newest): its date and time and what happened.
    ''' </summary>
    Private Sub Show_Records()
        ListBox1.BeginUpdate()
        ListBox1.Items.Clear()
        For i As Integer = 0 To RCRD_count - 1
            ListBox1.Items.Add(Record_time(i) & "  " & Event_text(RCRD_code(i)))
        Next
        ListBox1.EndUpdate()
        btnDeleteAllRCRD.Enabled = (RCRD_count > 0)
        btnDeleteSelectedRCRD.Enabled = False
        TextBox2.Text = ""
        TextBox2.Visible = False
    End Sub

    ''' <summary>
    ''' The selected record's details: the event, the largest phase current and the frequency.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim i As Integer = ListBox1.SelectedIndex
        If i >= 0 And i < RCRD_count Then
            TextBox2.Text = Event_text(RCRD_code(i)) & vbCrLf &
                "I: " & Amps(RCRD_value(i)) & " A  f: " & Format(RCRD_f_value(i) / 100, "0.00") & " Hz"
            TextBox2.Visible = True
            btnDeleteSelectedRCRD.Enabled = True
        Else
            TextBox2.Text = ""
            TextBox2.Visible = False
            btnDeleteSelectedRCRD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The record's date and time in the relay's date and time format (DateFormat 0 DD/MM/YYYY,
    ''' 1 MM/DD/YYYY, 2 YYYY/MM/DD; TimeFormat 0 12-hour, 1 24-hour), to the millisecond.
    ''' </summary>
    Private Function Record_time(ByVal i As Integer) As String
        Dim dd As String = Format(RCRD_Day(i), "00")
        Dim mm As String = Format(RCRD_Month(i), "00")
        Dim yyyy As String = CStr(RCRD_Year(i))
        Dim d As String
        Select Case Global_Module.DateFormat
            Case 1
                d = mm & "/" & dd & "/" & yyyy
            Case 2
                d = yyyy & "/" & mm & "/" & dd
            Case Else
                d = dd & "/" & mm & "/" & yyyy
        End Select

        Dim sec As String = Format(RCRD_mSecond(i) \ 1000, "00") & "." & Format(RCRD_mSecond(i) Mod 1000, "000")
        Dim t As String
        If Global_Module.TimeFormat = 1 Then
            t = Format(RCRD_Hour(i), "00") & ":" & Format(RCRD_Minute(i), "00") & ":" & sec
        Else
            Dim h As Integer = RCRD_Hour(i) Mod 12
            If h = 0 Then h = 12
            t = Format(h, "00") & ":" & Format(RCRD_Minute(i), "00") & ":" & sec
            If RCRD_Hour(i) < 12 Then t &= " AM" Else t &= " PM"
        End If
        Return d & " " & t
    End Function

    Private Function Event_text(ByVal code As UInt32) As String
        Select Case code
            Case 1
                Return "Remote Trip"
            Case 2
                Return "I> Trip"
            Case 3
                Return "I>> Trip"
            Case 4
                Return "Io> Trip"
            Case 5
                Return "Thermal Trip"
            Case 6
                Return "Thermal Alarm"
            Case Else
                Return "Event " & code
        End Select
    End Function

    Private Sub lbl_Thermal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Thermal.TextChanged
        Show_Thermal_look()
    End Sub

    ''' <summary>
    ''' Thermal capacity used: red from the relay's thermal trip level up, yellow from its alarm
    ''' level up, plain below (and while the levels are not read yet, when they are 0).
    ''' </summary>
    Private Sub Show_Thermal_look()
        Dim value As Double
        If Double.TryParse(lbl_Thermal.Text, value) = False Then Exit Sub
        If Thml_Trip_Level > 0 And value >= Thml_Trip_Level Then
            lbl_Thermal.BackColor = Color.Red
            lbl_Thermal.ForeColor = Color.White
        ElseIf Thml_Alarm_Level > 0 And value >= Thml_Alarm_Level Then
            lbl_Thermal.BackColor = Color.Yellow
            lbl_Thermal.ForeColor = Color.Black
        Else
            lbl_Thermal.BackColor = Color.WhiteSmoke
            lbl_Thermal.ForeColor = Color.Black
        End If
    End Sub

    Private Function Amps(ByVal hundredths As UInt32) As String
        Return Format(hundredths / 100, "0.00")
    End Function

    Private Function Bit_set(ByVal word As UInt32, ByVal bit As Integer) As Boolean
        Return ((word >> bit) And 1UI) = 1UI
    End Function

    Private Function On_Off(ByVal word As UInt32, ByVal bit As Integer) As String
        If Bit_set(word, bit) Then Return "On"
        Return "Off"
    End Function

    Private Sub Show_Lamp(ByVal lamp As Label, ByVal lit As Boolean, ByVal back As Color, ByVal fore As Color)
        If lit Then
            lamp.BackColor = back
            lamp.ForeColor = fore
        Else
            lamp.BackColor = DarkBack
            lamp.ForeColor = DarkFore
        End If
    End Sub

    ''' <summary>
    ''' x = 1 shows the text in red for errors. Any other value shows it in black.
    ''' </summary>
    Private Sub Show_Status1(ByVal Text As String, ByVal x As Integer)
        If x = 1 Then
            StatusLabel1.ForeColor = Color.Red
        Else
            StatusLabel1.ForeColor = Color.Black
        End If
        StatusLabel1.Text = Text
    End Sub

    Private Sub Show_Comm_setting()
        StatusLabel2.Text = Comm_setting_text()
    End Sub

    Private Sub Show_Port_state()
        If SerialPort1.IsOpen Then
            StatusLabel3.Text = "Port: Open"
        Else
            StatusLabel3.Text = "Port: Close"
        End If
    End Sub

#End Region

#Region "Commands"

    ''' <summary>
    ''' Each command asks first (Cancel is the default button, so Enter sends nothing); a confirmed
    ''' command is set as its request and carried by an update started at once, which sends it and
    ''' then reads the relay, so the effect shows. bypass_auto_update keeps Auto Update from reading
    ''' while the question is open.
    ''' </summary>
    Private Sub Ask_and_request(ByVal Text As String, ByVal Title As String, ByRef request As UInt32, ByVal value As UInt32)
        bypass_auto_update = 1
        If MsgBox(Text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Title) = MsgBoxResult.Ok Then
            request = value
            Update_Status()
        End If
        bypass_auto_update = 0
    End Sub

    Private Sub btnRstMaxAvg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRstMaxAvg.Click
        Ask_and_request("Reset maximum and average currents?", "Confirm Reset", ResetMaxAvgRq, 1)
    End Sub

    Private Sub btnRstThml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRstThml.Click
        Ask_and_request("Reset thermal capacity used to 0%?", "Confirm Reset", ResetThmlRq, 1)
    End Sub

    Private Sub btnDeleteSelectedRCRD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSelectedRCRD.Click
        Dim i As Integer = ListBox1.SelectedIndex
        If i < 0 Or i >= RCRD_count Then Exit Sub
        Ask_and_request("Clear the selected record from the relay?" & vbCrLf & ListBox1.Items(i), "Confirm Clear", ClearSelectedRq, CUInt(i) + 1UI)
    End Sub

    Private Sub btnDeleteAllRCRD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAllRCRD.Click
        Ask_and_request("Clear all records from the relay?", "Confirm Clear", DeleteAllRcrdRq, 1)
    End Sub

    ''' <summary>
    ''' A user-level login (access_level 1) may trip only when remote trip is allowed.
    ''' </summary>
    Private Sub ControlTripToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlTripToolStripMenuItem.Click
        If access_level = 1 And allow_remote_trip = False Then
            Show_Status1("Remote Trip is not allowed for this login", 1)
            MsgBox("Remote Trip is not allowed for this login.", MsgBoxStyle.Exclamation, "Remote Trip")
        Else
            Ask_and_request("Trip the circuit breaker by Remote Trip?", "Confirm Remote Trip", ControlTripRq, 1)
        End If
    End Sub

#End Region

#Region "Spin box steps"

    Private Sub VarStep(ByVal old_value As Single, ByRef new_value As Single, ByRef step_size As Single)
        Global_Module.VarStep(old_value, new_value, step_size, key_pressed)
    End Sub

#End Region

End Class
