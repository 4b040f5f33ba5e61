' Pushes settings from the form to a relay over the serial port as a series of register-write
' frames, one frame per settings block. Each *_to_Relay function first calls its *_to_Set routine
' to gather values into form-level fields. When x is 0 it then confirms the connected relay model
' with check_model_1. It builds each frame and hands it to SendSerialData with up to eleven
' attempts, stopping at the first block that fails. The frames follow the Modbus RTU Write
' Multiple Registers layout: slave address, function 0x10, start register, register count, byte
' count, register data and two trailing bytes. The button handlers confirm with the user, stop
' auto update, open SerialPort1, disable buttons around the write and close the port afterwards.
Imports System.IO.Ports

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the general configuration blocks and returns True only if every frame it sends is
    ''' acknowledged; a nonzero x skips the model check. Frames go out in a fixed order and a
    ''' failure jumps to Err_1 without undoing earlier frames, so a failed call can leave the relay
    ''' partly updated. The return type is not declared, so the Boolean comes back as Object.
    ''' </summary>
    Private Function Configuration_to_Relay(ByVal x As Integer)
        ' targetCount becomes 1 only when check_model_1 reported a different relay model, and at
        ' Err_1 it selects which error text is shown.
        Dim beginCount, targetCount As Integer
        Dim b1, b2 As Byte
        Dim intbuffer() As Byte
        Dim k As Integer
        Dim success_chk As Boolean
        targetCount = 0
        'Collect Configuration settings
        Configuration_to_Set()

        ' The wait cursor is set before the model check, so both the success exit and Err_1 must
        ' restore Cursors.Default, and both do.
        Me.Cursor = Cursors.WaitCursor

        If (x = 0) Then
            success_chk = False
            ' Check Relay Module
            For beginCount = 0 To 5 ' (2 + 3)
                ' Up to six tries. A result of 1 means the expected model answered and ends the
                ' loop with success. A result of 2 means a different model answered and ends it at
                ' once without success. Any other result retries.
                k = check_model_1()
                If (k = 1) Then
                    success_chk = True
                    targetCount = 0
                    Exit For
                ElseIf (k = 2) Then
                    targetCount = 1
                    Exit For
                End If
            Next

            ' Reached with success_chk False either after six unanswered checks or after a
            ' wrong-model reply; targetCount tells the two apart.
            If (success_chk = False) Then
                GoTo Err_1
            End If

        End If

        ' Write Data 
        Show_Status1("Writing to Relay...", 0)

        ' Write Data : CB Contacts
        ReDim intbuffer(20)
        ' Frame for register 0x0200 (bytes 2–3), six registers (bytes 4–5) carrying 12 data bytes
        ' (byte 6). Register n occupies bytes 7+2n and 8+2n, so the data ends at byte 18. Bytes
        ' 19–20 are the two trailing bytes, zeroed here, which in a Modbus RTU frame hold the CRC.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H2
        intbuffer(3) = &H0
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        ' Split_Int breaks each 16-bit setting into two bytes, and b1 then b2 fill one register in
        ' that order.
        Split_Int(LCTPri, b1, b2)
        intbuffer(7) = b1
        intbuffer(8) = b2
        Split_Int(LCTSec, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(ECTPri, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        Split_Int(ECTSec, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        ' Single-byte settings go in the low byte of their register. The high byte (15 here, 17
        ' for TimeWindow) stays 0 because ReDim zero-fills the array.
        intbuffer(16) = Freq '  0 for 50Hz / 1 for 60Hz 
        intbuffer(18) = TimeWindow ' 30 Minutes
        intbuffer(19) = 0
        intbuffer(20) = 0
        success_chk = False
        ' Eleven attempts (0 To 10). SendSerialData returning 1 counts as success, and any other
        ' value resends the same frame.
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Write Data : System Configuration
        ReDim intbuffer(20)
        ' Starts at 0x020A with six registers, so it covers 0x020A–0x020F. Together with the block
        ' at 0x0200–0x0205 and, when sent, the time block at 0x0206–0x0209, the writes fill a
        ' contiguous range.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H2
        intbuffer(3) = &HA
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        intbuffer(7) = DateFormat
        intbuffer(8) = TimeFormat
        intbuffer(10) = ChangeGrp ' 0 for (1,2) and 1 for (3,4)
        intbuffer(12) = SettingGrp ' 0 : Group 1    ,  3 : Group 4
        intbuffer(14) = LCDOnTime ' 60 Minutes
        intbuffer(16) = LCDBrightness  ' 1
        intbuffer(18) = RstScroll ' 255 No Reset
        intbuffer(19) = 0
        intbuffer(20) = 0
        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Write Data : DMD
        ReDim intbuffer(14)
        ' Three registers from 0x0220: register 0 is bytes 7–8, register 1 the threshold, register
        ' 2 the delay.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H2
        intbuffer(3) = &H20
        intbuffer(4) = &H0
        intbuffer(5) = &H3
        intbuffer(6) = &H6
        ' Byte 7 is the high byte of register 0 and takes bits 16–23 of tIdmdDly. The division by
        ' &HFFFF gives a Double that rounds when stored in a Byte. For example, 0x020000 gives
        ' 131072 / 65535 ≈ 2.00003, stored as 2, and 0xFF0000 gives about 255.004, stored as 255.
        ' A delay below 0x10000 leaves this byte 0.
        intbuffer(7) = (tIdmdDly And &HFF0000) / &HFFFF
        intbuffer(8) = DmdYesNo ' 0 DMD is ON
        Split_Int(IdmdThreshold, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(tIdmdDly, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(13) = 0
        intbuffer(14) = 0
        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Write Data : CLPU
        ReDim intbuffer(14)
        ' Three registers from 0x0230 carrying CLPULevel, CLPUDelay and CLPUElement, each as a
        ' full 16-bit value.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H2
        intbuffer(3) = &H30
        intbuffer(4) = &H0
        intbuffer(5) = &H3
        intbuffer(6) = &H6
        Split_Int(CLPULevel, b1, b2)
        intbuffer(7) = b1
        intbuffer(8) = b2
        Split_Int(CLPUDelay, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(CLPUElement, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(13) = 0
        intbuffer(14) = 0
        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Write Data : System Time
        If (ctrSynTime.Checked = True) Then
            ' Sent only when the time-sync box is checked: four registers from 0x0206, filled from
            ' the PC clock.
            ReDim intbuffer(16)
            intbuffer(0) = RelayAddress
            intbuffer(1) = &H10
            intbuffer(2) = &H2
            intbuffer(3) = &H6
            intbuffer(4) = &H0
            intbuffer(5) = &H4
            intbuffer(6) = &H8
            ' The year is sent as an offset from 2000 in the low byte of register 0, so 2024 gives
            ' 24. A clock set before 2000 sends 10 instead, which keeps the value stored into the
            ' Byte from going negative.
            If (Now.Year < 2000) Then
                intbuffer(8) = 10
            Else
                intbuffer(8) = Now.Year - 2000
            End If
            ' Month and day share register 1, and hour and minute share register 2, one byte each.
            intbuffer(9) = Now.Month
            intbuffer(10) = Now.Day
            intbuffer(11) = Now.Hour
            intbuffer(12) = Now.Minute
            ' Seconds and milliseconds are merged into one 16-bit count: 42 s 500 ms gives 42500.
            ' The largest possible value, 59999, still fits in two bytes.
            Split_Int(Now.Second * 1000 + Now.Millisecond, b1, b2)
            intbuffer(13) = b1
            intbuffer(14) = b2
            intbuffer(15) = 0
            intbuffer(16) = 0
            success_chk = False
            For beginCount = 0 To 10
                k = SendSerialData(intbuffer)
                If (k = 1) Then
                    success_chk = True
                    Exit For
                End If
            Next
            If (success_chk = False) Then
                GoTo Err_1
            End If
        End If

        ' Write Data : DIST
        ReDim intbuffer(14)
        ' Three registers from 0x0710 taking DistRecno, DistPreTime and DistRecTrigger in that
        ' order, each as 16 bits.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H7
        intbuffer(3) = &H10
        intbuffer(4) = &H0
        intbuffer(5) = &H3
        intbuffer(6) = &H6
        Split_Int(DistRecno, b1, b2)
        intbuffer(7) = b1
        intbuffer(8) = b2
        Split_Int(DistPreTime, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(DistRecTrigger, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(13) = 0
        intbuffer(14) = 0
        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Write Data : CB
        ReDim intbuffer(26)
        ' Nine registers (18 bytes) from 0x0700. Each item is a pair: an enable flag in the low
        ' byte of one register (bytes 8, 12, 16, 20) and its 16-bit value in the next. CB_n sits
        ' alone in register 8 (bytes 23–24, high byte 0).
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H7
        intbuffer(3) = &H0
        intbuffer(4) = &H0
        intbuffer(5) = &H9
        intbuffer(6) = &H12
        intbuffer(8) = CBOpenYesNo
        Split_Int(CBOpenTime, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        intbuffer(12) = CbCloseYesNo
        Split_Int(CBCloseTime, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        intbuffer(16) = CBOperationsYesNo
        Split_Int(CBOperations, b1, b2)
        intbuffer(17) = b1
        intbuffer(18) = b2
        intbuffer(20) = CBEAmpsYesNo
        Split_Int(CBEAmps, b1, b2)
        intbuffer(21) = b1
        intbuffer(22) = b2
        intbuffer(24) = CB_n
        intbuffer(25) = 0
        intbuffer(26) = 0
        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next
        If (success_chk = False) Then
            GoTo Err_1
        End If

        '  Write Data : Supervision
        If (Inrush_Blk = 1) Then
            ' Written only when Inrush_Blk is 1. Otherwise registers 0x0730–0x0733 are not
            ' touched, and the function can still return True.
            ReDim intbuffer(16)
            intbuffer(0) = RelayAddress
            intbuffer(1) = &H10
            intbuffer(2) = &H7
            intbuffer(3) = &H30
            intbuffer(4) = &H0
            intbuffer(5) = &H4
            intbuffer(6) = &H8
            Split_Int(InrYesNo, b1, b2)
            intbuffer(7) = b1
            intbuffer(8) = b2
            Split_Int(InrH2Ratio, b1, b2)
            intbuffer(9) = b1
            intbuffer(10) = b2
            Split_Int(InrtReset, b1, b2)
            intbuffer(11) = b1
            intbuffer(12) = b2
            Split_Int(InrBlk, b1, b2)
            intbuffer(13) = b1
            intbuffer(14) = b2
            intbuffer(15) = 0
            intbuffer(16) = 0
            success_chk = False
            For beginCount = 0 To 10
                k = SendSerialData(intbuffer)
                If (k = 1) Then
                    success_chk = True
                    Exit For
                End If
            Next
            If (success_chk = False) Then
                GoTo Err_1
            End If
        End If

        ' Reached only after every frame this call was required to send has been acknowledged.
        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        Configuration_to_Relay = True
        Exit Function
Err_1:
        ' The single failure path. targetCount is 1 only after a wrong-model reply, so every other
        ' failure, including every failure when x is nonzero, shows the generic write error.
        If (targetCount = 1) Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Configuration_to_Relay = False
    End Function

    ''' <summary>
    ''' Confirms with the user, then writes protection group 1 with x = 0 so the model is checked
    ''' first. If OpenSerialPort fails, the handler returns before disabling buttons, so nothing
    ''' needs re-enabling. Auto update has already been stopped by then and is not restarted here.
    ''' The port is closed whatever the write returned, and that result is discarded.
    ''' </summary>
    Private Sub btnWriteProGrp1Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteProGrp1Set.Click

        If (Confirm_write_setting("Protection Group 1 pg1") <> MsgBoxResult.Ok) Then
            Exit Sub
        End If

        StopAutoUpdate()                                                                        ' Stop Auto Update Mode
        If (OpenSerialPort() = False) Then
            Exit Sub
        End If

        Disable_buttons()                                                                        ' Disable buttons

        ' Call Function here
        Protection_G1_to_Relay(0)

        Enable_buttons()                                                                        ' Enable buttons

        SerialPort1.Close()
    End Sub


    ' ----------------------------------- common function --------------------------------

    Private Function LED_to_Relay(ByVal x As Integer)
        ' Same flow as Configuration_to_Relay, applied to LED settings: collect with LED_to_Set,
        ' check the model when x is 0, then send one or two frames.
        Dim beginCount, targetCount As Integer
        Dim b1, b2 As Byte
        Dim intbuffer() As Byte
        Dim k As Integer
        Dim success_chk As Boolean
        targetCount = 0
        'Collect LED settings
        LED_to_Set()

        Me.Cursor = Cursors.WaitCursor

        If (x = 0) Then

            success_chk = False

            ' Check Relay Module
            For beginCount = 0 To 5 ' (2 + 3)
                k = check_model_1()
                If (k = 1) Then
                    success_chk = True
                    targetCount = 0
                    Exit For
                ElseIf (k = 2) Then
                    targetCount = 1
                    Exit For
                End If
            Next

            If (success_chk = False) Then
                GoTo Err_1
            End If

        End If

        ' LED Configuration : Write Data 1
        Show_Status1("Writing to Relay...", 0)

        ' Eight registers (16 bytes) from 0x0720, two per LED: LED1 takes registers 0–1 (bytes
        ' 7–10), through LED4 at registers 6–7 (bytes 19–22).
        ReDim intbuffer(24)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H7
        intbuffer(3) = &H20
        intbuffer(4) = &H0
        intbuffer(5) = &H8
        intbuffer(6) = &H10
        Split_Int(LED1Conf1, b1, b2)
        intbuffer(7) = b1
        intbuffer(8) = b2
        Split_Int(LED1Conf2, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(LED2Conf1, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        Split_Int(LED2Conf2, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        Split_Int(LED3Conf1, b1, b2)
        intbuffer(15) = b1
        intbuffer(16) = b2
        Split_Int(LED3Conf2, b1, b2)
        intbuffer(17) = b1
        intbuffer(18) = b2
        Split_Int(LED4Conf1, b1, b2)
        intbuffer(19) = b1
        intbuffer(20) = b2
        Split_Int(LED4Conf2, b1, b2)
        intbuffer(21) = b1
        intbuffer(22) = b2
        intbuffer(23) = 0
        intbuffer(24) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Only when BIGPANEL is 1 are LEDs 5–8 sent, at 0x0728–0x072F, directly after the first
        ' block. Otherwise the function finishes after four LEDs.
        If (BIGPANEL = 1) Then
            Show_Status1("Writing to Relay...", 0)

            ReDim intbuffer(24)
            intbuffer(0) = RelayAddress
            intbuffer(1) = &H10
            intbuffer(2) = &H7
            intbuffer(3) = &H28
            intbuffer(4) = &H0
            intbuffer(5) = &H8
            intbuffer(6) = &H10
            Split_Int(LED5Conf1, b1, b2)
            intbuffer(7) = b1
            intbuffer(8) = b2
            Split_Int(LED5Conf2, b1, b2)
            intbuffer(9) = b1
            intbuffer(10) = b2
            Split_Int(LED6Conf1, b1, b2)
            intbuffer(11) = b1
            intbuffer(12) = b2
            Split_Int(LED6Conf2, b1, b2)
            intbuffer(13) = b1
            intbuffer(14) = b2
            Split_Int(LED7Conf1, b1, b2)
            intbuffer(15) = b1
            intbuffer(16) = b2
            Split_Int(LED7Conf2, b1, b2)
            intbuffer(17) = b1
            intbuffer(18) = b2
            Split_Int(LED8Conf1, b1, b2)
            intbuffer(19) = b1
            intbuffer(20) = b2
            Split_Int(LED8Conf2, b1, b2)
            intbuffer(21) = b1
            intbuffer(22) = b2
            intbuffer(23) = 0
            intbuffer(24) = 0

            success_chk = False
            For beginCount = 0 To 10
                k = SendSerialData(intbuffer)
                If (k = 1) Then
                    success_chk = True
                    Exit For
                End If
            Next

            If (success_chk = False) Then
                GoTo Err_1
            End If
        End If

        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        LED_to_Relay = True
        Exit Function

Err_1:
        If (targetCount = 1) Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        LED_to_Relay = False
    End Function

    ''' <summary>
    ''' Writes protection group 1 in six frames, at 0x0310 through 0x0360 in address order. It uses
    ''' the same model check, retries and error path as the other writers.
    ''' </summary>
    Private Function Protection_G1_to_Relay(ByVal x As Integer)

        Dim beginCount, targetCount As Integer
        Dim b1, b2 As Byte
        Dim intbuffer() As Byte
        Dim k As Integer
        Dim success_chk As Boolean
        targetCount = 0
        'Collect Protection G1 settings
        Protection_G1_to_Set()

        Me.Cursor = Cursors.WaitCursor

        If (x = 0) Then
            success_chk = False
            ' Check Relay Module
            For beginCount = 0 To 5 ' (2 + 3)
                k = check_model_1()
                If (k = 1) Then
                    success_chk = True
                    targetCount = 0
                    Exit For
                ElseIf (k = 2) Then
                    targetCount = 1
                    Exit For
                End If
            Next

            If (success_chk = False) Then
                GoTo Err_1
            End If

        End If

        ' Write Data : Relay Configuration
        Show_Status1("Writing to Relay...", 0)
        ' Protection Group 1 : Write Data 1
        ReDim intbuffer(20)
        ' ILow block, six registers from 0x0310: enable, threshold, delay type, delay (register 3,
        ' bytes 13–14), curve and Tms. Single-byte values sit in the low byte of their register.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H10
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        intbuffer(8) = ILowYesNo_G1 ' 0 :DISABLE IT - 1 :ENABLE IT
        Split_Int(ILowThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        intbuffer(12) = ILowDlyType_G1 '  0: Definite 1: IDMT 2: Disabled
        intbuffer(16) = ILowIDMTCurve_G1  '  0: Normal Inverse 1: Very Inverse 3: Long Inverse
        intbuffer(18) = ILowTms_G1  '  0.05
        Split_Int(ILowDly_G1, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        intbuffer(19) = 0
        intbuffer(20) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Fourteen registers (28 bytes) from 0x0320. IHigh uses registers 0–2 and IxHigh registers
        ' 10–13 (bytes 27–34). Registers 3–9 (bytes 13–26) are never assigned and are written as
        ' zeros.
        ReDim intbuffer(36)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H20
        intbuffer(4) = &H0
        intbuffer(5) = &HE
        intbuffer(6) = &H1C
        intbuffer(8) = IHighYesNo_G1
        Split_Int(IHighThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(IHighDly_G1, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(28) = IxHighYesNo_G1
        intbuffer(30) = IxHighSample_G1 ' 0: 50 Sample - 1: 64 Sample
        Split_Int(IxHighThreshold_G1, b1, b2)
        intbuffer(31) = b1
        intbuffer(32) = b2
        Split_Int(IxHighDly_G1, b1, b2)
        intbuffer(33) = b1
        intbuffer(34) = b2
        intbuffer(35) = 0
        intbuffer(36) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' EFLow block, using the same six-register layout as ILow, at 0x0330.
        ReDim intbuffer(20)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H30
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        intbuffer(8) = EFLowYesNo_G1 ' 0 :DISABLE IT - 1 :ENABLE IT
        Split_Int(EFLowThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        intbuffer(12) = EFLowDlyType_G1 ' 0: Definite 1: IDMT 2: Disabled
        intbuffer(16) = EFLowIDMTCurve_G1  '  Type 0: Normal  1: Very Inverse 3: Long Inverse
        intbuffer(18) = EFLowTms_G1
        Split_Int(EFLowDly_G1, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        intbuffer(19) = 0
        intbuffer(20) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If


        ' Same 14-register layout as the IHigh/IxHigh frame, at 0x0340, so registers 3–9 are again
        ' sent as zeros.
        ReDim intbuffer(36)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H40
        intbuffer(4) = &H0
        intbuffer(5) = &HE
        intbuffer(6) = &H1C
        intbuffer(8) = EFHighYesNo_G1
        Split_Int(EFHighThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(EFHighDly_G1, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(28) = EFxHighYesNo_G1
        intbuffer(30) = EFxHighSample_G1
        Split_Int(EFxHighThreshold_G1, b1, b2)
        intbuffer(31) = b1
        intbuffer(32) = b2
        Split_Int(EFxHighDly_G1, b1, b2)
        intbuffer(33) = b1
        intbuffer(34) = b2
        intbuffer(35) = 0
        intbuffer(36) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Third block in the ILow six-register layout, at 0x0350.
        ReDim intbuffer(20)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H50
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        intbuffer(8) = I2LowYesNo_G1 ' 0 :DISABLE IT - 1 :ENABLE IT
        Split_Int(I2LowThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        intbuffer(12) = I2LowDlyType_G1 ' 0: Definite 1: IDMT 2: Disabled
        intbuffer(16) = I2LowIDMTCurve_G1  '  Type 0: Normal  1: Very Inverse 3: Long Inverse
        intbuffer(18) = I2LowTms_G1
        Split_Int(I2LowDly_G1, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        intbuffer(19) = 0
        intbuffer(20) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Three registers from 0x0360: enable flag in the low byte of register 0, then threshold
        ' and delay.
        ReDim intbuffer(14)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H60
        intbuffer(4) = &H0
        intbuffer(5) = &H3
        intbuffer(6) = &H6
        intbuffer(8) = I2HighYesNo_G1
        Split_Int(I2HighThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(I2HighDly_G1, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        intbuffer(13) = 0
        intbuffer(14) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        Protection_G1_to_Relay = True
        Exit Function
Err_1:
        If (targetCount = 1) Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Protection_G1_to_Relay = False

    End Function
    ''' <summary>
    ''' Writes the second part of protection group 1, collected by Protection_G1_P2_to_Set: a
    ''' thermal block at 0x0300 and an auto-reclose block at 0x0370.
    ''' </summary>
    Private Function Protection_G1_p2_to_Relay(ByVal x As Integer)
        Dim beginCount, targetCount As Integer
        Dim b1, b2 As Byte
        Dim intbuffer() As Byte
        Dim k As Integer
        Dim success_chk As Boolean
        targetCount = 0
        'Collect Protection G1 settings
        Protection_G1_P2_to_Set()

        Me.Cursor = Cursors.WaitCursor

        If (x = 0) Then
            success_chk = False
            ' Check Relay Module
            For beginCount = 0 To 5 ' (2 + 3)
                k = check_model_1()
                If (k = 1) Then
                    success_chk = True
                    targetCount = 0
                    Exit For
                ElseIf (k = 2) Then
                    targetCount = 1
                    Exit For
                End If
            Next

            If (success_chk = False) Then
                GoTo Err_1
            End If

        End If

        ' Write Data Group 1 part 2
        Show_Status1("Writing to Relay...", 0)
        ' Write Data for the new address 3 0000 -> 7000
        ReDim intbuffer(20)
        ' Six registers from 0x0300. Apart from the threshold, each value is a single byte in the
        ' low half of its register.
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H0
        intbuffer(4) = &H0
        intbuffer(5) = &H6
        intbuffer(6) = &HC
        intbuffer(8) = ThmlYesNo_G1
        Split_Int(ThmlThreshold_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        intbuffer(12) = Thml_T_G1
        intbuffer(14) = Thml_k_G1
        intbuffer(16) = Thml_Trip_G1
        intbuffer(18) = Thml_Alrm_G1
        intbuffer(19) = 0
        intbuffer(20) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        ' Seventeen registers (34 bytes, &H22) from 0x0370, so the data runs to byte 40 and bytes
        ' 41–42 trail. Registers 0–8 hold the enable flag and eight 16-bit values. Registers 9–16
        ' each hold one packed byte at the even positions 26–40.
        ReDim intbuffer(42)
        intbuffer(0) = RelayAddress
        intbuffer(1) = &H10
        intbuffer(2) = &H3
        intbuffer(3) = &H70
        intbuffer(4) = &H0
        intbuffer(5) = &H11
        intbuffer(6) = &H22
        intbuffer(8) = ARYesNo_G1
        Split_Int(ARtD1_G1, b1, b2)
        intbuffer(9) = b1
        intbuffer(10) = b2
        Split_Int(ARtD2_G1, b1, b2)
        intbuffer(11) = b1
        intbuffer(12) = b2
        Split_Int(ARtD3_G1, b1, b2)
        intbuffer(13) = b1
        intbuffer(14) = b2
        Split_Int(ARtD4_G1, b1, b2)
        intbuffer(15) = b1
        intbuffer(16) = b2
        Split_Int(ARReclaimTime_G1, b1, b2)
        intbuffer(17) = b1
        intbuffer(18) = b2
        Split_Int(ARInhibitTime_G1, b1, b2)
        intbuffer(19) = b1
        intbuffer(20) = b2
        Split_Int(ARPhaseCyc_G1, b1, b2)
        intbuffer(21) = b1
        intbuffer(22) = b2
        Split_Int(AREarthCyc_G1, b1, b2)
        intbuffer(23) = b1
        intbuffer(24) = b2
        ' Packs four 2-bit values, with cycle 1 in bits 0–1 up to cycle 4 in bits 6–7. For
        ' example, cycles 1, 0, 2, 3 give 1 + 0 + 32 + 192 = 225. Each value must be 0 to 3: a
        ' larger one spills into its neighbour's bits, and a sum above 255 cannot be stored in a
        ' Byte.
        intbuffer(26) = (ARtILowCyc4_G1 << 6) + (ARtILowCyc3_G1 << 4) + _
                        (ARtILowCyc2_G1 << 2) + ARtILowCyc1_G1
        intbuffer(28) = (ARtIHighCyc4_G1 << 6) + (ARtIHighCyc3_G1 << 4) + _
                        (ARtIHighCyc2_G1 << 2) + ARtIHighCyc1_G1
        intbuffer(30) = (ARtIxHighCyc4_G1 << 6) + (ARtIxHighCyc3_G1 << 4) + _
                        (ARtIxHighCyc2_G1 << 2) + ARtIxHighCyc1_G1
        intbuffer(32) = (ARtEFLowCyc4_G1 << 6) + (ARtEFLowCyc3_G1 << 4) + _
                        (ARtEFLowCyc2_G1 << 2) + ARtEFLowCyc1_G1
        intbuffer(34) = (ARtEFHighCyc4_G1 << 6) + (ARtEFHighCyc3_G1 << 4) + _
                        (ARtEFHighCyc2_G1 << 2) + ARtEFHighCyc1_G1
        intbuffer(36) = (ARtEFxHighCyc4_G1 << 6) + (ARtEFxHighCyc3_G1 << 4) + _
                        (ARtEFxHighCyc2_G1 << 2) + ARtEFxHighCyc1_G1
        intbuffer(38) = (ARtAux1Cyc4_G1 << 6) + (ARtAux1Cyc3_G1 << 4) + _
                        (ARtAux1Cyc2_G1 << 2) + ARtAux1Cyc1_G1
        intbuffer(40) = (ARtAux2Cyc4_G1 << 6) + (ARtAux2Cyc3_G1 << 4) + _
                        (ARtAux2Cyc2_G1 << 2) + ARtAux2Cyc1_G1
        intbuffer(41) = 0
        intbuffer(42) = 0

        success_chk = False
        For beginCount = 0 To 10
            k = SendSerialData(intbuffer)
            If (k = 1) Then
                success_chk = True
                Exit For
            End If
        Next

        If (success_chk = False) Then
            GoTo Err_1
        End If

        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        Protection_G1_p2_to_Relay = True
        Exit Function
Err_1:
        If (targetCount = 1) Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Protection_G1_p2_to_Relay = False
    End Function

    ''' <summary>
    ''' Same sequence as the group 1 handler, but for group 2. It calls Protection_G2_to_Relay with
    ''' x = 0 and closes SerialPort1 afterwards.
    ''' </summary>
    Private Sub btnWriteProGrp2Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteProGrp2Set.Click

        If (Confirm_write_setting("Protection Group 2 pg1") <> MsgBoxResult.Ok) Then
            Exit Sub
        End If

        StopAutoUpdate()                                                                        ' Stop Auto Update Mode
        If (OpenSerialPort() = False) Then
            Exit Sub
        End If

        Disable_buttons()                                                                        ' Disable buttons

        ' Call Function here
        Protection_G2_to_Relay(0)

        Enable_buttons()                                                                        ' Enable buttons

        SerialPort1.Close()
    End Sub
    ' ----------------------------------- common function --------------------------------

End Class
