' Writes groups of relay settings over the serial port as Modbus function 0x10 (write multiple
' registers) frames. Each *_to_Relay function first calls its matching *_to_Set routine. When x is
' 0 it then confirms the relay model with check_model_1. It builds one frame per register block,
' sends each with up to eleven attempts, and reports the outcome through Show_Status1 and a
' True/False result. The button handlers confirm with the user, stop auto-update, open the port
' and lock the controls; afterwards they unlock the controls and close the port. Write All runs
' the groups in a fixed order, lets only the first one do the model check, and stops at the first
' failure.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clause on btnWriteAllSet_Click bind to this field; all
    ''' three buttons are also switched off and on with the rest in Disable_buttons and
    ''' Enable_buttons.
    ''' </summary>
    Friend WithEvents btnWriteAllSet As System.Windows.Forms.Button
    Friend WithEvents btnReadFrmRelay As System.Windows.Forms.Button
    Friend WithEvents btnWriteLED58Set As System.Windows.Forms.Button

    ''' <summary>
    ''' Writes the group 2 current, earth-fault and I2 stages as six frames at registers 0x0410,
    ''' 0x0420, 0x0430, 0x0440, 0x0450 and 0x0460. x = 0 runs the model check first; any other x
    ''' skips it. Returns True only when every frame was acknowledged; the first failed frame jumps
    ''' to E_Write and no later frame is sent.
    ''' </summary>
    Private Function Protection_G2_to_Relay(ByVal x As Integer)
        Dim Ia As Byte
        Dim Ib As Byte
        Dim WriteLoop As Integer
        Dim ModelChecked As Integer = 0
        Dim Error_wrong_target As Integer = 0
        Dim CheckModel As Boolean

        ' Protection_G2_to_Set is called before anything is sent, so it runs even when the model
        ' check later aborts the write.
        Protection_G2_to_Set()

        Me.Cursor = Cursors.WaitCursor

        'If checkbox x = 1 used for other function to call this procedure
        If x = 0 Then

            CheckModel = False
            ' check_model_1 is tried up to six times: 1 means the expected relay answered, 2 means
            ' a different model answered and stops retrying at once, any other value retries. If
            ' all six tries give neither, Error_wrong_target stays 0 and the abort is reported as
            ' the generic Write Error.
            For WriteLoop = 0 To 5
                ModelChecked = check_model_1()
                If ModelChecked = 1 Then
                    CheckModel = True
                    Error_wrong_target = 0
                    Exit For
                ElseIf ModelChecked = 2 Then
                    Error_wrong_target = 1
                    Exit For

                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If
        End If

        ' The status text changes only after the model check has passed; a failed check goes
        ' straight to E_Write.
        Show_Status1("Writing to Relay...", 0)

        ' Frame header: byte 0 relay address, 1 function 0x10, 2–3 start register 0x0410, 4–5
        ' register count 6, 6 byte count 6 × 2 = 12. Register k occupies bytes 7 + 2k and 8 + 2k,
        ' and the two trailing bytes are cleared, so 7 + 12 + 2 = 21 bytes, hence New Byte(20).
        Dim CMDSET As Byte() = New Byte(20) {}

        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H4
        CMDSET(3) = &H10
        CMDSET(4) = &H0
        CMDSET(5) = &H6
        CMDSET(6) = &HC

        ' Bytes never assigned stay zero from the allocation, so the high byte of each single-byte
        ' setting goes out as 0. Registers in this block: 0 enable, 1 threshold, 2 delay type, 3
        ' delay, 4 IDMT curve, 5 time multiplier.
        CMDSET(8) = ILowYesNo_G2
        Split_Int(ILowThreshold_G2, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib
        CMDSET(12) = ILowDlyType_G2
        CMDSET(16) = ILowIDMTCurve_G2
        CMDSET(18) = ILowTms_G2
        Split_Int(ILowDly_G2, Ia, Ib)
        CMDSET(13) = Ia
        CMDSET(14) = Ib
        CMDSET(19) = 0
        CMDSET(20) = 0

        CheckModel = False
        ' Each frame is sent up to 11 times (0 To 10) until SendSerialData returns 1; assigning 1
        ' to the Boolean CheckModel makes it True, so the same flag is reused as the send result.
        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next
        ' The empty True branch drops out of the If to E_Write, so a failure on this first frame
        ' gets the same error report as the later ones.
        If CheckModel = False Then
        Else

            ' 14 registers (0xE) from 0x0420 give 28 data bytes (0x1C) and a 7 + 28 + 2 = 37 byte
            ' frame. Only registers 0–2 and 10–13 carry values; bytes 13 to 26 stay zero, so
            ' registers 0x0423 to 0x0429 are written as 0 on every write.
            CMDSET = New Byte(36) {}
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H4
            CMDSET(3) = &H20
            CMDSET(4) = &H0
            CMDSET(5) = &HE
            CMDSET(6) = &H1C

            CMDSET(8) = IHighYesNo_G2
            Split_Int(IHighThreshold_G2, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib

            Split_Int(IHighDly_G2, Ia, Ib)
            CMDSET(11) = Ia
            CMDSET(12) = Ib

            ' The second stage shares this frame: register 10 enable, 11 sample setting, 12
            ' threshold, 13 delay.
            CMDSET(28) = IxHighYesNo_G2
            CMDSET(30) = IxHighSample_G2
            Split_Int(IxHighThreshold_G2, Ia, Ib)
            CMDSET(31) = Ia
            CMDSET(32) = Ib

            Split_Int(IxHighDly_G2, Ia, Ib)
            CMDSET(33) = Ia
            CMDSET(34) = Ib
            CMDSET(35) = 0
            CMDSET(36) = 0

            CheckModel = False

            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If

            ' The earth-fault low stage at 0x0430 uses the same six-register layout as the current
            ' low stage at 0x0410.
            CMDSET = New Byte(20) {}
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10  'function
            CMDSET(2) = &H4
            CMDSET(3) = &H30
            CMDSET(4) = &H0
            CMDSET(5) = &H6
            CMDSET(6) = &HC

            CMDSET(8) = EFLowYesNo_G2
            Split_Int(EFLowThreshold_G2, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib
            CMDSET(12) = EFLowDlyType_G2
            CMDSET(16) = EFLowIDMTCurve_G2
            CMDSET(18) = EFLowTms_G2
            Split_Int(EFLowDly_G2, Ia, Ib)
            CMDSET(13) = Ia
            CMDSET(14) = Ib
            CMDSET(19) = 0
            CMDSET(20) = 0
            CheckModel = False
            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If


            ' The earth-fault high stages at 0x0440 are laid out exactly like the 0x0420 frame,
            ' including the zeroed registers 3 to 9.
            CMDSET = New Byte(36) {}
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H4
            CMDSET(3) = &H40
            CMDSET(4) = &H0
            CMDSET(5) = &HE
            CMDSET(6) = &H1C

            CMDSET(8) = EFHighYesNo_G2
            Split_Int(EFHighThreshold_G2, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib

            Split_Int(EFHighDly_G2, Ia, Ib)
            CMDSET(11) = Ia
            CMDSET(12) = Ib

            CMDSET(28) = EFxHighYesNo_G2
            CMDSET(30) = EFxHighSample_G2
            Split_Int(EFxHighThreshold_G2, Ia, Ib)
            CMDSET(31) = Ia
            CMDSET(32) = Ib

            Split_Int(EFxHighDly_G2, Ia, Ib)
            CMDSET(33) = Ia
            CMDSET(34) = Ib
            CMDSET(35) = 0
            CMDSET(36) = 0

            CheckModel = False
            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next


            If CheckModel = False Then
                GoTo E_Write
            End If

            '===== I2 Low ======
            CMDSET = New Byte(20) {}

            ' The I2 low stage at 0x0450 repeats the six-register low-stage layout.
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H4
            CMDSET(3) = &H50
            CMDSET(4) = &H0
            CMDSET(5) = &H6
            CMDSET(6) = &HC

            CMDSET(8) = I2LowYesNo_G2
            Split_Int(I2LowThreshold_G2, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib
            CMDSET(12) = I2LowDlyType_G2
            CMDSET(16) = I2LowIDMTCurve_G2
            CMDSET(18) = I2LowTms_G2
            Split_Int(I2LowDly_G2, Ia, Ib)
            CMDSET(13) = Ia
            CMDSET(14) = Ib
            CMDSET(19) = 0
            CMDSET(20) = 0

            CheckModel = False
            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If

            '===== I2 HIGH ======
            CMDSET = New Byte(14) {}
            ' Only 3 registers at 0x0460 (6 data bytes, a 15-byte frame): enable, threshold,
            ' delay, with no second stage.
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H4
            CMDSET(3) = &H60
            CMDSET(4) = &H0
            CMDSET(5) = &H3
            CMDSET(6) = &H6
            CMDSET(8) = I2HighYesNo_G2
            Split_Int(I2HighThreshold_G2, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib

            Split_Int(I2HighDly_G2, Ia, Ib)
            CMDSET(11) = Ia
            CMDSET(12) = Ib

            CMDSET(13) = 0
            CMDSET(14) = 0

            CheckModel = False

            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If
            ' Reached only after all six frames were acknowledged.
            Show_Status1("Write OK", 0)
            Me.Cursor = Cursors.Default
            Return True
        End If
E_Write:
        ' Single exit for every failure: the status goes red, and the message depends on whether
        ' check_model_1 reported a different relay.
        If Error_wrong_target = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If

        Me.Cursor = Cursors.Default
        Return False
    End Function

    ''' <summary>
    ''' Writes the second page of group 2: thermal settings at 0x0400, then anti-repeat timing and
    ''' per-stage cycle masks at 0x0470. Model check, retries and status handling work as in
    ''' Protection_G2_to_Relay.
    ''' </summary>
    Private Function Protection_G2_p2_to_Relay(ByVal x As Integer)
        Dim Ia As Byte
        Dim Ib As Byte

        Dim WriteLoop As Integer
        Dim ModelChecked As Integer = 0
        Dim Error_wrong_target As Integer = 0
        Dim CheckModel As Boolean

        Protection_G2_P2_to_Set()

        Me.Cursor = Cursors.WaitCursor

        'If checkbox x = 1 used for other function to call this procedure
        If x = 0 Then

            CheckModel = False

            For WriteLoop = 0 To 5
                ModelChecked = check_model_1()
                If ModelChecked = 1 Then
                    CheckModel = True
                    Error_wrong_target = 0
                    Exit For
                ElseIf ModelChecked = 2 Then
                    Error_wrong_target = 1
                    Exit For

                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If

        End If

        Show_Status1("Writing to Relay...", 0)

        Dim CMDSET As Byte() = New Byte(20) {}

        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H4
        CMDSET(3) = &H0
        CMDSET(4) = &H0
        CMDSET(5) = &H6
        CMDSET(6) = &HC

        ' Thermal block: register 0 enable, 1 threshold, then the low bytes of registers 2–5 hold
        ' T, k, trip and alarm.
        CMDSET(8) = ThmlYesNo_G2
        Split_Int(ThmlThreshold_G2, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib

        CMDSET(12) = Thml_T_G2
        CMDSET(14) = Thml_k_G2
        CMDSET(16) = Thml_Trip_G2
        CMDSET(18) = Thml_Alrm_G2


        CMDSET(19) = 0
        CMDSET(20) = 0

        CheckModel = False
        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next

        If CheckModel = False Then
            GoTo E_Write
        End If
        '***************ANTI-REPEAT**************************
        CMDSET = New Byte(42) {}
        ' 17 registers (0x11) from 0x0470 give 34 data bytes (0x22) and a 7 + 34 + 2 = 43 byte
        ' frame, hence New Byte(42).
        CMDSET(0) = RelayAddress
        CMDSET(1) = &H10
        CMDSET(2) = &H4
        CMDSET(3) = &H70
        CMDSET(4) = &H0
        CMDSET(5) = &H11
        CMDSET(6) = &H22

        CMDSET(8) = ARYesNo_G2
        ' Registers 1–4 hold the four dead times, 5 the reclaim time, 6 the inhibit time, 7 and 8
        ' the phase and earth cycle counts.
        Split_Int(ARtD1_G2, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib
        Split_Int(ARtD2_G2, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib
        Split_Int(ARtD3_G2, Ia, Ib)
        CMDSET(13) = Ia
        CMDSET(14) = Ib
        Split_Int(ARtD4_G2, Ia, Ib)
        CMDSET(15) = Ia
        CMDSET(16) = Ib

        Split_Int(ARReclaimTime_G2, Ia, Ib)
        CMDSET(17) = Ia
        CMDSET(18) = Ib

        Split_Int(ARInhibitTime_G2, Ia, Ib)
        CMDSET(19) = Ia
        CMDSET(20) = Ib

        Split_Int(ARPhaseCyc_G2, Ia, Ib)
        CMDSET(21) = Ia
        CMDSET(22) = Ib

        Split_Int(AREarthCyc_G2, Ia, Ib)
        CMDSET(23) = Ia
        CMDSET(24) = Ib

        ' Registers 9–16 each pack four 2-bit values for one stage, cycle 4 in bits 7–6 down to
        ' cycle 1 in bits 1–0. Example: Cyc1 = 1, Cyc2 = 0, Cyc3 = 2, Cyc4 = 3 gives 192 + 32 + 0
        ' + 1 = 225 (0xE1). A value above 3 would spill into the next field.
        CMDSET(26) = (ARtILowCyc4_G2 << 6) + (ARtILowCyc3_G2 << 4) + (ARtILowCyc2_G2 << 2) + ARtILowCyc1_G2
        CMDSET(28) = (ARtIHighCyc4_G2 << 6) + (ARtIHighCyc3_G2 << 4) + (ARtIHighCyc2_G2 << 2) + ARtIHighCyc1_G2

        CMDSET(30) = (ARtIxHighCyc4_G2 << 6) + (ARtIxHighCyc3_G2 << 4) + (ARtIxHighCyc2_G2 << 2) + ARtIxHighCyc1_G2

        CMDSET(32) = (ARtEFLowCyc4_G2 << 6) + (ARtEFLowCyc3_G2 << 4) + (ARtEFLowCyc2_G2 << 2) + ARtEFLowCyc1_G2

        CMDSET(34) = (ARtEFHighCyc4_G2 << 6) + (ARtEFHighCyc3_G2 << 4) + (ARtEFHighCyc2_G2 << 2) + ARtEFHighCyc1_G2

        CMDSET(36) = (ARtEFxHighCyc4_G2 << 6) + (ARtEFxHighCyc3_G2 << 4) + (ARtEFxHighCyc2_G2 << 2) + ARtEFxHighCyc1_G2

        CMDSET(38) = (ARtAux1Cyc4_G2 << 6) + (ARtAux1Cyc3_G2 << 4) + (ARtAux1Cyc2_G2 << 2) + ARtAux1Cyc1_G2

        CMDSET(40) = (ARtAux2Cyc4_G2 << 6) + (ARtAux2Cyc3_G2 << 4) + (ARtAux2Cyc2_G2 << 2) + ARtAux2Cyc1_G2
        CMDSET(41) = 0
        CMDSET(42) = 0

        ' If this last frame fails after 11 tries, Write OK is never shown and the function
        ' returns False.
        CheckModel = False

        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If

        Next
        If CheckModel = False Then
            GoTo E_Write
        End If

        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default

        Return True

E_Write:
        If Error_wrong_target = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If

        Me.Cursor = Cursors.Default
        Return False
    End Function

    ''' <summary>
    ''' Writes only the input settings, passing 0 so the model check runs. Input_to_Relay shows its
    ''' own status, so its result is not used here; the buttons are re-enabled and the port closed
    ''' whether or not the write succeeded.
    ''' </summary>
    Private Sub btnWriteInputSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteInputSet.Click

        If Confirm_write_setting("Input") = MsgBoxResult.Ok Then

            Call StopAutoUpdate()

            If OpenSerialPort() Then

                Disable_buttons()
                Input_to_Relay(0)
                Enable_buttons()
                SerialPort1.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes inputs 1 and 2 as ten registers at 0x0240 and, when BIGPANEL is 1, inputs 3 and 4 as
    ''' the next ten at 0x024A (0x0240 + 10).
    ''' </summary>
    Private Function Input_to_Relay(ByVal x As Integer)
        Dim Ia As Byte 'LSB
        Dim Ib As Byte  'MSB
        Dim WriteLoop As Integer
        Dim ModelChecked As Integer = 0
        Dim Error_wrong_target As Integer = 0
        Dim CheckModel As Boolean
        ' Input_to_Set is called before the model check, so it runs even when the write is
        ' aborted.
        Input_to_Set()

        Me.Cursor = Cursors.WaitCursor

        'If checkbox x = 1 used for other function to call this procedure
        If x = 0 Then

            CheckModel = False
            For WriteLoop = 0 To 5
                ModelChecked = check_model_1()
                If ModelChecked = 1 Then
                    CheckModel = True
                    Error_wrong_target = 0
                    Exit For
                ElseIf ModelChecked = 2 Then
                    Error_wrong_target = 1
                    Exit For

                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If

        End If


        Show_Status1("Writing to Relay...", 0)

        ' 10 registers give 20 data bytes (0x14) and a 7 + 20 + 2 = 29 byte frame. Each input
        ' takes five registers: function (low byte), reset (low byte), block, aux timer, TCS
        ' delay. Input 2 starts at register 5, whose low byte is byte 18.
        Dim CMDSET As Byte() = New Byte(28) {}

        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H2
        CMDSET(3) = &H40
        CMDSET(4) = &H0
        CMDSET(5) = &HA
        CMDSET(6) = &H14

        CMDSET(8) = Ip1Func
        CMDSET(10) = Ip1Rst 'Reset
        Split_Int(Ip1Blk, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib
        Split_Int(Ip1AuxTimer, Ia, Ib)
        CMDSET(13) = Ia
        CMDSET(14) = Ib
        Split_Int(Ip1TCSDly, Ia, Ib)
        CMDSET(15) = Ia
        CMDSET(16) = Ib

        CMDSET(18) = Ip2Func
        CMDSET(20) = Ip2Rst 'Reset
        Split_Int(Ip2Blk, Ia, Ib)
        CMDSET(21) = Ia
        CMDSET(22) = Ib
        Split_Int(Ip2AuxTimer, Ia, Ib)
        CMDSET(23) = Ia
        CMDSET(24) = Ib
        Split_Int(Ip2TCSDly, Ia, Ib)
        CMDSET(25) = Ia
        CMDSET(26) = Ib

        CMDSET(27) = 0
        CMDSET(28) = 0

        CheckModel = False

        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next

        If CheckModel = False Then
            GoTo E_Write
        End If
        '===========================================
        'check big panel to access I3 44I/O
        If BIGPANEL = 1 Then


            ' Inputs 3 and 4 are sent only when BIGPANEL is 1; otherwise the first block alone is
            ' written and the function still reports Write OK.
            Show_Status1("Writing to Relay...", 0)

            CMDSET = New Byte(28) {}
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H2
            CMDSET(3) = &H4A
            CMDSET(4) = &H0
            CMDSET(5) = &HA
            CMDSET(6) = &H14

            CMDSET(8) = Ip3Func
            CMDSET(10) = Ip3Rst 'Reset
            Split_Int(Ip3Blk, Ia, Ib)
            CMDSET(11) = Ia
            CMDSET(12) = Ib
            Split_Int(Ip3AuxTimer, Ia, Ib) 'Ip3AuxTimer
            CMDSET(13) = Ia
            CMDSET(14) = Ib
            Split_Int(Ip3TCSDly, Ia, Ib)
            CMDSET(15) = Ia
            CMDSET(16) = Ib

            CMDSET(18) = Ip4Func
            CMDSET(20) = Ip4Rst 'Reset
            Split_Int(Ip4Blk, Ia, Ib)
            CMDSET(21) = Ia
            CMDSET(22) = Ib
            Split_Int(Ip4AuxTimer, Ia, Ib) 'Ip4AuxTimer
            CMDSET(23) = Ia
            CMDSET(24) = Ib
            Split_Int(Ip4TCSDly, Ia, Ib)
            CMDSET(25) = Ia
            CMDSET(26) = Ib

            CMDSET(27) = 0
            CMDSET(28) = 0

            CheckModel = False

            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next


            If CheckModel = False Then
                GoTo E_Write
            End If
        End If
        '===========================================
        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        Return True

E_Write:
        If Error_wrong_target = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Return False
    End Function

    ''' <summary>
    ''' Same confirm, stop, open, lock, write, unlock and close sequence as the input button, for
    ''' the output settings.
    ''' </summary>
    Private Sub btnWriteOutputSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteOutputSet.Click
        If Confirm_write_setting("Output") = MsgBoxResult.Ok Then
            Call StopAutoUpdate()
            If OpenSerialPort() Then
                Disable_buttons()
                Output_to_Relay(0)
                Enable_buttons()
                SerialPort1.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the outputs as one three-register block at 0x026F, then five-register blocks at
    ''' 0x0275, 0x027A and 0x027F, plus 0x0284 when BIGPANEL is 1. Each five-register block starts
    ''' five registers after the previous one.
    ''' </summary>
    Private Function Output_to_Relay(ByVal x As Integer)
        Dim Ia As Byte 'LSB
        Dim Ib As Byte  'MSB
        Dim WriteLoop As Integer
        Dim ModelChecked As Integer = 0
        Dim Error_wrong_target As Integer = 0
        Dim CheckModel As Boolean
        Output_to_Set()

        Me.Cursor = Cursors.WaitCursor

        'If checkbox x = 1 used for other function to call this procedure
        If x = 0 Then

            CheckModel = False
            For WriteLoop = 0 To 5
                ModelChecked = check_model_1()
                If ModelChecked = 1 Then
                    CheckModel = True
                    Error_wrong_target = 0
                    Exit For
                ElseIf ModelChecked = 2 Then
                    Error_wrong_target = 1
                    Exit For

                End If
            Next

            If CheckModel = False Then
                GoTo E_Write
            End If

        End If

        Show_Status1("Writing to Relay...", 0)

        ' 3 registers give 6 data bytes and a 15-byte frame. The low byte of register 0 carries
        ' IRFYesNo, register 1 the output 1 reset flag, register 2 the link value.
        Dim CMDSET As Byte() = New Byte(14) {}
        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H2
        CMDSET(3) = &H6F
        CMDSET(4) = &H0
        CMDSET(5) = &H3
        CMDSET(6) = &H6
        'Output 1
        CMDSET(8) = IRFYesNo

        ' The reset flag goes in bit 7 of the low byte of register 1, so Op1Rst = 1 sends 0x80.
        CMDSET(10) = (Op1Rst << 7)
        Split_Int(Op1Link, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib

        CMDSET(13) = 0
        CMDSET(14) = 0

        CheckModel = False

        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next


        If CheckModel = False Then
            GoTo E_Write
        End If

        '==========================================

        CMDSET = New Byte(18) {}
        ' 5 registers give 10 data bytes (0xA) and a 19-byte frame. Register 0 low byte holds
        ' function plus reset flag, 1 link, 2 second link, 3 low byte CBFP aux inclusion, 4 CBFP
        ' delay.
        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H2
        CMDSET(3) = &H75
        CMDSET(4) = &H0
        CMDSET(5) = &H5
        CMDSET(6) = &HA

        ' Or lays the reset flag in bit 7 over the function code: Op2Func = 5 with Op2Rst = 1
        ' gives 5 Or 128 = 133 (0x85). A function code of 128 or more would share that bit with
        ' the flag.
        CMDSET(8) = Op2Func Or (Op2Rst << 7)
        Split_Int(Op2Link, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib
        Split_Int(Op2Link2, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib
        CMDSET(14) = Op2CBFP_InclAux
        Split_Int(Op2CBFP_Dly, Ia, Ib)
        CMDSET(15) = Ia
        CMDSET(16) = Ib
        CMDSET(17) = 0
        CMDSET(18) = 0

        CheckModel = False

        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next

        If CheckModel = False Then
            GoTo E_Write
        End If
        '============================================================
        CMDSET = New Byte(18) {}
        ' Output 3 uses the same five-register layout at 0x027A.
        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H2
        CMDSET(3) = &H7A
        CMDSET(4) = &H0
        CMDSET(5) = &H5
        CMDSET(6) = &HA
        CMDSET(8) = Op3Func Or (Op3Rst << 7)
        Split_Int(Op3Link, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib

        Split_Int(Op3Link2, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib
        CMDSET(14) = Op3CBFP_InclAux
        Split_Int(Op3CBFP_Dly, Ia, Ib)
        CMDSET(15) = Ia
        CMDSET(16) = Ib
        CMDSET(17) = 0
        CMDSET(18) = 0
        CheckModel = False

        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next

        If CheckModel = False Then
            GoTo E_Write
        End If

        '=====================================================

        CMDSET = New Byte(18) {}
        ' Output 4 uses the same five-register layout at 0x027F.
        CMDSET(0) = RelayAddress       'address
        CMDSET(1) = &H10 'function
        CMDSET(2) = &H2
        CMDSET(3) = &H7F
        CMDSET(4) = &H0
        CMDSET(5) = &H5
        CMDSET(6) = &HA
        CMDSET(8) = Op4Func Or (Op4Rst << 7)
        Split_Int(Op4Link, Ia, Ib)
        CMDSET(9) = Ia
        CMDSET(10) = Ib

        Split_Int(Op4Link2, Ia, Ib)
        CMDSET(11) = Ia
        CMDSET(12) = Ib
        CMDSET(14) = Op4CBFP_InclAux
        Split_Int(Op4CBFP_Dly, Ia, Ib)
        CMDSET(15) = Ia
        CMDSET(16) = Ib
        CMDSET(17) = 0
        CMDSET(18) = 0

        CheckModel = False
        For WriteLoop = 0 To 10
            If SendSerialData(CMDSET) = 1 Then
                CheckModel = 1
                Exit For
            End If
        Next


        If CheckModel = False Then
            GoTo E_Write
        End If


        '========================Check big panel for Output 5========
        If BIGPANEL = 1 Then
            ' Output 5 at 0x0284 exists only when BIGPANEL is 1.
            CMDSET = New Byte(18) {}
            CMDSET(0) = RelayAddress       'address
            CMDSET(1) = &H10 'function
            CMDSET(2) = &H2
            CMDSET(3) = &H84
            CMDSET(4) = &H0
            CMDSET(5) = &H5
            CMDSET(6) = &HA
            CMDSET(8) = Op5Func Or (Op5Rst << 7)
            Split_Int(Op5Link, Ia, Ib)
            CMDSET(9) = Ia
            CMDSET(10) = Ib

            Split_Int(Op5Link2, Ia, Ib)
            CMDSET(11) = Ia
            CMDSET(12) = Ib
            CMDSET(14) = Op5CBFP_InclAux
            Split_Int(Op5CBFP_Dly, Ia, Ib)
            CMDSET(15) = Ia
            CMDSET(16) = Ib
            CMDSET(17) = 0
            CMDSET(18) = 0

            CheckModel = False
            For WriteLoop = 0 To 10
                If SendSerialData(CMDSET) = 1 Then
                    CheckModel = 1
                    Exit For
                End If
            Next


            If CheckModel = False Then
                GoTo E_Write
            End If
        End If
        Show_Status1("Write OK", 0)
        Me.Cursor = Cursors.Default
        Return True

E_Write:
        If Error_wrong_target = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Write Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Return False
    End Function
    ''' <summary>
    ''' DefaultButton2 makes Cancel the default, so pressing Enter does not start a write; callers
    ''' go ahead only on MsgBoxResult.Ok.
    ''' </summary>
    Private Function Confirm_write_setting(ByVal SetName As String) As MsgBoxResult
        Dim ConfirmWriteSetting As MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton2
        Return MsgBox("Write " & SetName & " settings to relay?", ConfirmWriteSetting, "Confirm Write Settings")
    End Function
    ''' <summary>
    ''' Runs every group in order over one open port. Configuration goes first with x = 0, so it
    ''' alone does the model check. LEDs, group 1 pages 1 and 2, group 2 pages 1 and 2, inputs and
    ''' outputs follow with x = 1. The first False jumps to E_Write and skips the rest; groups
    ''' already sent are not undone.
    ''' </summary>
    Private Sub btnWriteAllSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteAllSet.Click
        ' FailCount is cleared at the start of every click, even when the user then cancels.
        FailCount = 0
        If Confirm_write_setting("ALL") = MsgBoxResult.Ok Then
            Call StopAutoUpdate()

            If OpenSerialPort() Then
                Me.Cursor = Cursors.WaitCursor
                Disable_buttons()

                If (Configuration_to_Relay(0) = False) Then
                    GoTo E_Write
                End If

                If (LED_to_Relay(1) = False) Then
                    GoTo E_Write
                End If
                If (Protection_G1_to_Relay(1) = False) Then
                    GoTo E_Write
                End If
                If (Protection_G1_p2_to_Relay(1) = False) Then
                    GoTo E_Write
                End If

                If (Protection_G2_to_Relay(1) = False) Then
                    GoTo E_Write
                End If
                If (Protection_G2_p2_to_Relay(1) = False) Then
                    GoTo E_Write
                End If

                If (Input_to_Relay(1) = False) Then
                    GoTo E_Write
                End If

                If (Output_to_Relay(1) = False) Then
                    GoTo E_Write
                End If

                ' On success the port is closed here and then again at E_Write.
                SerialPort1.Close()
            End If
        End If
' Every path ends here: a cancelled confirmation, a port that failed to open, a failure or a
' success. So the cursor is reset, the buttons are re-enabled and Close is called in every case.
E_Write:
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()

    End Sub
    ''' <summary>
    ''' Locks every read and write control and the tab pages while frames are being sent;
    ''' Enable_buttons must list the same controls, or one stays disabled after a write.
    ''' </summary>
    Private Sub Disable_buttons()
        btnWriteConfSet.Enabled = False
        TabControl1.Enabled = False
        btnWriteInputSet.Enabled = False
        btnWriteOutputSet.Enabled = False
        btnWriteProGrp1Set.Enabled = False
        btnWriteProGrp2Set.Enabled = False
        btnWriteAllSet.Enabled = False
        btnReadFrmRelay.Enabled = False
        btnWriteLEDSet.Enabled = False
        btnWriteLED58Set.Enabled = False
        btnWriteProGrp1Set_pg2.Enabled = False
        btnWriteProGrp2Set_pg2.Enabled = False

    End Sub
    Private Sub Enable_buttons()
        btnWriteConfSet.Enabled = True
        TabControl1.Enabled = True
        btnWriteInputSet.Enabled = True
        btnWriteOutputSet.Enabled = True
        btnWriteProGrp1Set.Enabled = True
        btnWriteProGrp2Set.Enabled = True
        btnWriteAllSet.Enabled = True
        btnReadFrmRelay.Enabled = True
        btnWriteLEDSet.Enabled = True
        btnWriteLED58Set.Enabled = True
        btnWriteProGrp1Set_pg2.Enabled = True
        btnWriteProGrp2Set_pg2.Enabled = True

    End Sub

    ''' <summary>
    ''' x = 1 shows the text in red for errors; any other value shows it in black.
    ''' </summary>
    Private Sub Show_Status1(ByVal Text As String, ByVal x As Integer)
        If x = 1 Then
            StatusLabel1.ForeColor = Color.Red
        Else
            StatusLabel1.ForeColor = Color.Black
        End If
        StatusLabel1.Text = Text
    End Sub

    ''' <summary>
    ''' Shows the link settings in StatusLabel2.
    ''' </summary>
    Private Sub Show_Comm_setting()
        StatusLabel2.Text = Comm_setting_text()
    End Sub
End Class
