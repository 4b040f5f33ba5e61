' Decodes reply frames from the relay and copies them into the form's setting fields, and writes
' the configuration back to the relay from a button. Each Comm_to_Set_ routine reads the shared
' rx_data buffer at fixed offsets from index 4 upward, so rx_data must already hold the matching
' reply when one is called. Two-byte values go through Combine_byte, and small counts are unpacked
' from shared bytes with masks and shifts. Inputs 3 and 4 and output 5 are decoded only when
' BIGPANEL is 1. The write path confirms with the user, stops auto-update, and keeps the serial
' port open only for the duration of the write.
Imports System.Math
Imports System.IO.Ports
Imports vb = Microsoft.VisualBasic

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form


#Region " Relay Functions "

    ''' <summary>
    ''' Decodes the second protection frame for group 1 into the _G1 auto-reclose fields: an enable
    ''' byte, eight byte-pair timings and counts, then eight bytes that each pack four 2-bit cycle
    ''' values.
    ''' </summary>
    Private Sub Comm_to_Set_ProtectionG1_p2()
        ARYesNo_G1 = rx_data(4)

        ' Each value is built from two adjacent bytes, and the pairs run back to back from index 5
        ' to index 20.
        ARtD1_G1 = Combine_byte(rx_data(5), rx_data(6))
        ARtD2_G1 = Combine_byte(rx_data(7), rx_data(8))
        ARtD3_G1 = Combine_byte(rx_data(9), rx_data(10))
        ARtD4_G1 = Combine_byte(rx_data(11), rx_data(12))
        ARReclaimTime_G1 = Combine_byte(rx_data(13), rx_data(14))
        ARInhibitTime_G1 = Combine_byte(rx_data(15), rx_data(16))
        ARPhaseCyc_G1 = Combine_byte(rx_data(17), rx_data(18))
        AREarthCyc_G1 = Combine_byte(rx_data(19), rx_data(20))

        ' Each packed byte holds cycles 1 to 4 in bit pairs from low to high, so every value is 0
        ' to 3. For example, byte &HB4 (1011 0100) gives Cyc1 = 0, Cyc2 = 1, Cyc3 = 3 and Cyc4 =
        ' 2.
        ARtILowCyc1_G1 = (rx_data(22) And &H3)
        ARtILowCyc2_G1 = (rx_data(22) And &HC) >> 2
        ARtILowCyc3_G1 = (rx_data(22) And &H30) >> 4
        ARtILowCyc4_G1 = (rx_data(22) And &HC0) >> 6

        ARtIHighCyc1_G1 = (rx_data(24) And &H3)
        ARtIHighCyc2_G1 = (rx_data(24) And &HC) >> 2
        ARtIHighCyc3_G1 = (rx_data(24) And &H30) >> 4
        ARtIHighCyc4_G1 = (rx_data(24) And &HC0) >> 6

        ' The packed bytes sit at even offsets, 22 through 36, and the odd bytes between them are
        ' not read.
        ARtIxHighCyc1_G1 = (rx_data(26) And &H3)
        ARtIxHighCyc2_G1 = (rx_data(26) And &HC) >> 2
        ARtIxHighCyc3_G1 = (rx_data(26) And &H30) >> 4
        ARtIxHighCyc4_G1 = (rx_data(26) And &HC0) >> 6

        ARtEFLowCyc1_G1 = (rx_data(28) And &H3)
        ARtEFLowCyc2_G1 = (rx_data(28) And &HC) >> 2
        ARtEFLowCyc3_G1 = (rx_data(28) And &H30) >> 4
        ARtEFLowCyc4_G1 = (rx_data(28) And &HC0) >> 6

        ARtEFHighCyc1_G1 = (rx_data(30) And &H3)
        ARtEFHighCyc2_G1 = (rx_data(30) And &HC) >> 2
        ARtEFHighCyc3_G1 = (rx_data(30) And &H30) >> 4
        ARtEFHighCyc4_G1 = (rx_data(30) And &HC0) >> 6

        ARtEFxHighCyc1_G1 = (rx_data(32) And &H3)
        ARtEFxHighCyc2_G1 = (rx_data(32) And &HC) >> 2
        ARtEFxHighCyc3_G1 = (rx_data(32) And &H30) >> 4
        ARtEFxHighCyc4_G1 = (rx_data(32) And &HC0) >> 6

        ARtAux1Cyc1_G1 = (rx_data(34) And &H3)
        ARtAux1Cyc2_G1 = (rx_data(34) And &HC) >> 2
        ARtAux1Cyc3_G1 = (rx_data(34) And &H30) >> 4
        ARtAux1Cyc4_G1 = (rx_data(34) And &HC0) >> 6

        ARtAux2Cyc1_G1 = (rx_data(36) And &H3)
        ARtAux2Cyc2_G1 = (rx_data(36) And &HC) >> 2
        ARtAux2Cyc3_G1 = (rx_data(36) And &H30) >> 4
        ARtAux2Cyc4_G1 = (rx_data(36) And &HC0) >> 6
    End Sub

    ''' <summary>
    ''' Uses exactly the same offsets and bit layout as the group 1 decoder but fills the _G2
    ''' fields, so a change to the frame layout has to be made in both routines.
    ''' </summary>
    Private Sub Comm_to_Set_ProtectionG2_p2()
        ARYesNo_G2 = rx_data(4)

        ARtD1_G2 = Combine_byte(rx_data(5), rx_data(6))
        ARtD2_G2 = Combine_byte(rx_data(7), rx_data(8))
        ARtD3_G2 = Combine_byte(rx_data(9), rx_data(10))
        ARtD4_G2 = Combine_byte(rx_data(11), rx_data(12))
        ARReclaimTime_G2 = Combine_byte(rx_data(13), rx_data(14))
        ARInhibitTime_G2 = Combine_byte(rx_data(15), rx_data(16))
        ARPhaseCyc_G2 = Combine_byte(rx_data(17), rx_data(18))
        AREarthCyc_G2 = Combine_byte(rx_data(19), rx_data(20))

        ARtILowCyc1_G2 = (rx_data(22) And &H3)
        ARtILowCyc2_G2 = (rx_data(22) And &HC) >> 2
        ARtILowCyc3_G2 = (rx_data(22) And &H30) >> 4
        ARtILowCyc4_G2 = (rx_data(22) And &HC0) >> 6

        ARtIHighCyc1_G2 = (rx_data(24) And &H3)
        ARtIHighCyc2_G2 = (rx_data(24) And &HC) >> 2
        ARtIHighCyc3_G2 = (rx_data(24) And &H30) >> 4
        ARtIHighCyc4_G2 = (rx_data(24) And &HC0) >> 6

        ARtIxHighCyc1_G2 = (rx_data(26) And &H3)
        ARtIxHighCyc2_G2 = (rx_data(26) And &HC) >> 2
        ARtIxHighCyc3_G2 = (rx_data(26) And &H30) >> 4
        ARtIxHighCyc4_G2 = (rx_data(26) And &HC0) >> 6

        ARtEFLowCyc1_G2 = (rx_data(28) And &H3)
        ARtEFLowCyc2_G2 = (rx_data(28) And &HC) >> 2
        ARtEFLowCyc3_G2 = (rx_data(28) And &H30) >> 4
        ARtEFLowCyc4_G2 = (rx_data(28) And &HC0) >> 6

        ARtEFHighCyc1_G2 = (rx_data(30) And &H3)
        ARtEFHighCyc2_G2 = (rx_data(30) And &HC) >> 2
        ARtEFHighCyc3_G2 = (rx_data(30) And &H30) >> 4
        ARtEFHighCyc4_G2 = (rx_data(30) And &HC0) >> 6

        ARtEFxHighCyc1_G2 = (rx_data(32) And &H3)
        ARtEFxHighCyc2_G2 = (rx_data(32) And &HC) >> 2
        ARtEFxHighCyc3_G2 = (rx_data(32) And &H30) >> 4
        ARtEFxHighCyc4_G2 = (rx_data(32) And &HC0) >> 6

        ARtAux1Cyc1_G2 = (rx_data(34) And &H3)
        ARtAux1Cyc2_G2 = (rx_data(34) And &HC) >> 2
        ARtAux1Cyc3_G2 = (rx_data(34) And &H30) >> 4
        ARtAux1Cyc4_G2 = (rx_data(34) And &HC0) >> 6

        ARtAux2Cyc1_G2 = (rx_data(36) And &H3)
        ARtAux2Cyc2_G2 = (rx_data(36) And &HC) >> 2
        ARtAux2Cyc3_G2 = (rx_data(36) And &H30) >> 4
        ARtAux2Cyc4_G2 = (rx_data(36) And &HC0) >> 6
    End Sub

    ''' <summary>
    ''' Decodes the group 2 protection-element frame. Each element's block begins at a fixed offset
    ''' (36, 68, 88, 100, 132, 152, 164, 196), with its enable byte first and its threshold in the
    ''' next byte pair.
    ''' </summary>
    Private Sub Comm_to_Set_ProtectionG2()
        ThmlYesNo_G2 = rx_data(4)
        ThmlThreshold_G2 = Combine_byte(rx_data(5), rx_data(6))
        ' The thermal time constant, k, trip and alarm values are single bytes at even offsets,
        ' not byte pairs.
        Thml_T_G2 = rx_data(8)
        Thml_k_G2 = rx_data(10)
        Thml_Trip_G2 = rx_data(12)
        Thml_Alrm_G2 = rx_data(14)

        ILowYesNo_G2 = rx_data(36)
        ILowThreshold_G2 = Combine_byte(rx_data(37), rx_data(38))
        ILowDlyType_G2 = rx_data(40)
        ILowIDMTCurve_G2 = rx_data(44)
        ILowTms_G2 = rx_data(46)
        ' The delay pair at 41-42 comes before the delay type and curve in the frame, even though
        ' it is assigned last here. Only the offsets matter, so the order of these assignments has
        ' no effect.
        ILowDly_G2 = Combine_byte(rx_data(41), rx_data(42))

        IHighYesNo_G2 = rx_data(68)
        IHighThreshold_G2 = Combine_byte(rx_data(69), rx_data(70))
        IHighDly_G2 = Combine_byte(rx_data(71), rx_data(72))

        IxHighYesNo_G2 = rx_data(88)
        ' The extra-high sample value is one byte, which sits between the enable flag and the
        ' threshold pair.
        IxHighSample_G2 = rx_data(90)
        IxHighThreshold_G2 = Combine_byte(rx_data(91), rx_data(92))
        IxHighDly_G2 = Combine_byte(rx_data(93), rx_data(94))

        EFLowYesNo_G2 = rx_data(100)
        EFLowThreshold_G2 = Combine_byte(rx_data(101), rx_data(102))
        EFLowDlyType_G2 = rx_data(104)
        EFLowIDMTCurve_G2 = rx_data(108)
        ' The earth-fault low TMS is read as a byte pair, while the phase and negative-sequence
        ' TMS values are single bytes.
        EFLowTms_G2 = Combine_byte(rx_data(109), rx_data(110))
        EFLowDly_G2 = Combine_byte(rx_data(105), rx_data(106))

        EFHighYesNo_G2 = rx_data(132)
        EFHighThreshold_G2 = Combine_byte(rx_data(133), rx_data(134))
        EFHighDly_G2 = Combine_byte(rx_data(135), rx_data(136))

        EFxHighYesNo_G2 = rx_data(152)
        EFxHighSample_G2 = rx_data(154)
        EFxHighThreshold_G2 = Combine_byte(rx_data(155), rx_data(156))
        EFxHighDly_G2 = Combine_byte(rx_data(157), rx_data(158))

        ' The negative-sequence low block follows the same layout as the phase low block, shifted
        ' by 128 bytes.
        I2LowYesNo_G2 = rx_data(164)
        I2LowThreshold_G2 = Combine_byte(rx_data(165), rx_data(166))
        I2LowDlyType_G2 = rx_data(168)
        I2LowIDMTCurve_G2 = rx_data(172)
        I2LowTms_G2 = rx_data(174)
        I2LowDly_G2 = Combine_byte(rx_data(169), rx_data(170))

        I2HighYesNo_G2 = rx_data(196)
        I2HighThreshold_G2 = Combine_byte(rx_data(197), rx_data(198))
        I2HighDly_G2 = Combine_byte(rx_data(199), rx_data(200))

    End Sub

    ''' <summary>
    ''' Decodes the input settings. Each input takes a 10-byte block, so input 2 starts at 14, input
    ''' 3 at 24 and input 4 at 34. Within a block, the reset flag is 2 bytes after the function
    ''' byte, followed by three byte pairs.
    ''' </summary>
    Private Sub Comm_to_Set_Input()
        Ip1Func = rx_data(4)
        Ip1Rst = rx_data(6)
        Ip1Blk = Combine_byte(rx_data(7), rx_data(8))
        Ip1AuxTimer = Combine_byte(rx_data(9), rx_data(10))
        Ip1TCSDly = Combine_byte(rx_data(11), rx_data(12))

        Ip2Func = rx_data(14)
        Ip2Rst = rx_data(16)
        Ip2Blk = Combine_byte(rx_data(17), rx_data(18))
        Ip2AuxTimer = Combine_byte(rx_data(19), rx_data(20))
        Ip2TCSDly = Combine_byte(rx_data(21), rx_data(22))

        ' On a panel where BIGPANEL is not 1, inputs 3 and 4 are left untouched and keep whatever
        ' values they held before.
        If BIGPANEL = 1 Then
            Ip3Func = rx_data(24)
            Ip3Rst = rx_data(26)
            Ip3Blk = Combine_byte(rx_data(27), rx_data(28))
            Ip3AuxTimer = Combine_byte(rx_data(29), rx_data(30))
            Ip3TCSDly = Combine_byte(rx_data(31), rx_data(32))

            Ip4Func = rx_data(34)
            Ip4Rst = rx_data(36)
            Ip4Blk = Combine_byte(rx_data(37), rx_data(38))
            Ip4AuxTimer = Combine_byte(rx_data(39), rx_data(40))
            Ip4TCSDly = Combine_byte(rx_data(41), rx_data(42))
        End If
    End Sub

    ''' <summary>
    ''' Decodes the output settings. Outputs 2 to 4 each take a 10-byte block starting at 16, 26 and
    ''' 36, and output 5 takes the block at 46.
    ''' </summary>
    Private Sub Comm_to_Set_Output()
        IRFYesNo = rx_data(4)
        ' For output 1, only the top bit of byte 6 is decoded, as the reset flag. No function
        ' value is taken from that byte.
        Op1Rst = (rx_data(6) And &H80) >> 7
        Op1Link = Combine_byte(rx_data(7), rx_data(8))

        ' The low 7 bits hold the function and bit 7 holds the reset flag. For example, byte &H85
        ' gives Op2Func = 5 and Op2Rst = 1.
        Op2Func = rx_data(16) And &H7F
        Op2Rst = (rx_data(16) And &H80) >> 7
        Op2Link = Combine_byte(rx_data(17), rx_data(18))
        Op2Link2 = Combine_byte(rx_data(19), rx_data(20))
        ' The CBFP include-aux value is a whole byte at the block's offset + 6, and its delay pair
        ' follows at offsets + 7 and + 8.
        Op2CBFP_InclAux = rx_data(22)
        Op2CBFP_Dly = Combine_byte(rx_data(23), rx_data(24))

        Op3Func = rx_data(26) And &H7F
        Op3Rst = (rx_data(26) And &H80) >> 7
        Op3Link = Combine_byte(rx_data(27), rx_data(28))
        Op3Link2 = Combine_byte(rx_data(29), rx_data(30))
        Op3CBFP_InclAux = rx_data(32)
        Op3CBFP_Dly = Combine_byte(rx_data(33), rx_data(34))

        Op4Func = rx_data(36) And &H7F
        Op4Rst = (rx_data(36) And &H80) >> 7
        Op4Link = Combine_byte(rx_data(37), rx_data(38))
        Op4Link2 = Combine_byte(rx_data(39), rx_data(40))
        Op4CBFP_InclAux = rx_data(42)
        Op4CBFP_Dly = Combine_byte(rx_data(43), rx_data(44))

        ' As with the inputs, output 5 is decoded only on a panel where BIGPANEL is 1; otherwise
        ' its fields keep their earlier values.
        If BIGPANEL = 1 Then
            Op5Func = rx_data(46) And &H7F
            Op5Rst = (rx_data(46) And &H80) >> 7
            Op5Link = Combine_byte(rx_data(47), rx_data(48))
            Op5Link2 = Combine_byte(rx_data(49), rx_data(50))
            Op5CBFP_InclAux = rx_data(52)
            Op5CBFP_Dly = Combine_byte(rx_data(53), rx_data(54))
        End If
    End Sub

#End Region


#Region " SPIN Buttons "

    ''' <summary>
    ''' Nothing is sent unless the user answers OK to the confirmation. Auto-update is stopped
    ''' first, before the port is opened.
    ''' </summary>
    Private Sub btnWriteConfSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteConfSet.Click
        If Confirm_write_setting("Configuration") = MsgBoxResult.Ok Then
            StopAutoUpdate()

            ' If the port fails to open, the routine exits without writing, and auto-update stays
            ' stopped.
            If OpenSerialPort() Then
                ' The buttons stay disabled while Configuration_to_Relay runs, so no other command
                ' can be started in the middle of the write.
                Disable_buttons()
                Configuration_to_Relay(0)
                Enable_buttons()
                ' The port is closed right after the write, so each write opens its own session.
                SerialPort1.Close()
            End If
        End If
    End Sub

#End Region


End Class
