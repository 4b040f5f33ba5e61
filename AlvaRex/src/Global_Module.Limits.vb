Partial Module Global_Module

    ''' <summary>
    ''' Puts back the factory default (X_2) of every setting that a Set_to_ routine of
    ''' FrmRlySettings1 could not show: a list index outside its list (-1 too), or a value that,
    ''' scaled as the routine scales it, lies outside its spin box's Minimum..Maximum. The limits are
    ''' the designer's and Main_Load's, in the control's units. Check boxes and bit masks take any
    ''' value and are not checked.
    ''' </summary>
    Public Sub check_setting_limits()
        ' The defaults must be filled for the current BIGPANEL
        prepare_default()

        'Set_to_Configuration
        Limit_index(Freq, 2, Freq_2)
        Limit_value(TimeWindow, 1, 1, 60, TimeWindow_2)
        Limit_value(LCTPri, 1, 1, 10000, LCTPri_2)
        Limit_value(ECTPri, 1, 1, 10000, ECTPri_2)
        Limit_index(LCTSec, 2, LCTSec_2)
        Limit_index(ECTSec, 2, ECTSec_2)
        ' ctrDateFormat gains "Persian YYYY/MM/DD" when one of these relays is read
        If Device_code = "00020310" Or Device_code = "00020312" Then
            Limit_index(DateFormat, 3, DateFormat_2)
        Else
            Limit_index(DateFormat, 2, DateFormat_2)
        End If
        Limit_index(TimeFormat, 2, TimeFormat_2)
        Limit_index(ChangeGrp, 2, ChangeGrp_2)
        Limit_index(SettingGrp, 2, SettingGrp_2)
        Limit_value(LCDOnTime, 1, 1, 60, LCDOnTime_2)
        Limit_index(LCDBrightness, 3, LCDBrightness_2)
        Limit_index(RstScroll, 2, RstScroll_2)
        Limit_value(IdmdThreshold, 100, 0.1D, 20, IdmdThreshold_2)
        Limit_value(tIdmdDly, 100, 0.03D, 900, tIdmdDly_2)
        Limit_value(CLPULevel, 1, 100, 500, CLPULevel_2)
        Limit_value(CLPUDelay, 100, 0.1D, 600, CLPUDelay_2)
        Limit_index(DistRecno, 6, DistRecno_2)
        ' ctrDistRecNo's handler sets ctrDistPreTime.Maximum before the pre-time goes in
        Limit_value(DistPreTime, 100, 0.1D, DistPreTimeMax(DistRecno) / 100, DistPreTime_2)
        Limit_index(DistRecTrigger, 2, DistRecTrigger_2)
        Limit_value(CBOpenTime, 100, 0.05D, 1, CBOpenTime_2)
        Limit_value(CBCloseTime, 100, 0.05D, 1, CBCloseTime_2)
        Limit_value(CBOperations, 1, 0, 10000, CBOperations_2)
        Limit_value(CBEAmps, 1, 0, 4000, CBEAmps_2)
        ' ctr_n lists 1 and 2, at index CB_n - 1
        Limit_value(CB_n, 1, 1, 2, CB_n_2)
        ' Inrush is shown whatever Inrush_Blk holds
        Limit_value(InrH2Ratio, 10, 10, 35, InrH2Ratio_2)
        Limit_value(InrtReset, 100, 0, 2, InrtReset_2)

        'Set_to_Protection_G1 (the delays keep the designer's 0 to 100)
        Limit_value(ILowThreshold_G1, 100, 0.1D, 25, ILowThreshold_G1_2)
        Limit_index(ILowDlyType_G1, 2, ILowDlyType_G1_2)
        Limit_index(ILowIDMTCurve_G1, 5, ILowIDMTCurve_G1_2)
        Limit_value(ILowTms_G1, 100, 0.01D, 1, ILowTms_G1_2)
        Limit_value(ILowDly_G1, 100, 0, 100, ILowDly_G1_2)
        Limit_value(IHighThreshold_G1, 100, 0.5D, 40, IHighThreshold_G1_2)
        Limit_value(IHighDly_G1, 100, 0, 100, IHighDly_G1_2)
        Limit_index(IxHighSample_G1, 2, IxHighSample_G1_2)
        Limit_value(IxHighThreshold_G1, 100, 0.5D, 40, IxHighThreshold_G1_2)
        Limit_value(IxHighDly_G1, 100, 0, 100, IxHighDly_G1_2)
        Limit_value(EFLowThreshold_G1, 100, 0.02D, 2, EFLowThreshold_G1_2)
        Limit_index(EFLowDlyType_G1, 2, EFLowDlyType_G1_2)
        Limit_index(EFLowIDMTCurve_G1, 5, EFLowIDMTCurve_G1_2)
        Limit_value(EFLowTms_G1, 100, 0.01D, 1, EFLowTms_G1_2)
        Limit_value(EFLowDly_G1, 100, 0, 100, EFLowDly_G1_2)
        Limit_value(EFHighThreshold_G1, 100, 0.1D, 10, EFHighThreshold_G1_2)
        Limit_value(EFHighDly_G1, 100, 0, 100, EFHighDly_G1_2)
        Limit_index(EFxHighSample_G1, 2, EFxHighSample_G1_2)
        Limit_value(EFxHighThreshold_G1, 100, 0.1D, 10, EFxHighThreshold_G1_2)
        Limit_value(EFxHighDly_G1, 100, 0, 100, EFxHighDly_G1_2)
        Limit_value(I2LowThreshold_G1, 100, 0.1D, 40, I2LowThreshold_G1_2)
        Limit_index(I2LowDlyType_G1, 2, I2LowDlyType_G1_2)
        Limit_index(I2LowIDMTCurve_G1, 5, I2LowIDMTCurve_G1_2)
        Limit_value(I2LowTms_G1, 100, 0.01D, 1, I2LowTms_G1_2)
        Limit_value(I2LowDly_G1, 100, 0, 100, I2LowDly_G1_2)
        Limit_value(I2HighThreshold_G1, 100, 0.1D, 40, I2HighThreshold_G1_2)
        Limit_value(I2HighDly_G1, 100, 0, 100, I2HighDly_G1_2)
        Limit_value(ThmlThreshold_G1, 100, 0.1D, 3, ThmlThreshold_G1_2)
        Limit_value(Thml_T_G1, 1, 1, 200, Thml_T_G1_2)
        Limit_value(Thml_k_G1, 100, 1, 1.5D, Thml_k_G1_2)
        Limit_value(Thml_Trip_G1, 1, 50, 200, Thml_Trip_G1_2)
        Limit_value(Thml_Alrm_G1, 1, 50, 200, Thml_Alrm_G1_2)

        'Set_to_Protection_G1_p2
        Limit_value(ARtD1_G1, 100, 0.05D, 600, ARtD1_G1_2)
        Limit_value(ARtD2_G1, 100, 0.05D, 600, ARtD2_G1_2)
        Limit_value(ARtD3_G1, 100, 0.05D, 600, ARtD3_G1_2)
        Limit_value(ARtD4_G1, 100, 0.05D, 600, ARtD4_G1_2)
        Limit_value(ARReclaimTime_G1, 100, 0.02D, 600, ARReclaimTime_G1_2)
        Limit_value(ARInhibitTime_G1, 100, 0.02D, 600, ARInhibitTime_G1_2)
        Limit_value(ARPhaseCyc_G1, 1, 0, 4, ARPhaseCyc_G1_2)
        Limit_value(AREarthCyc_G1, 1, 0, 4, AREarthCyc_G1_2)
        ' Every cycle list holds 0, 1 and 2
        Limit_index(ARtILowCyc4_G1, 3, ARtILowCyc4_G1_2)
        Limit_index(ARtILowCyc3_G1, 3, ARtILowCyc3_G1_2)
        Limit_index(ARtILowCyc2_G1, 3, ARtILowCyc2_G1_2)
        Limit_index(ARtILowCyc1_G1, 3, ARtILowCyc1_G1_2)
        Limit_index(ARtIHighCyc4_G1, 3, ARtIHighCyc4_G1_2)
        Limit_index(ARtIHighCyc3_G1, 3, ARtIHighCyc3_G1_2)
        Limit_index(ARtIHighCyc2_G1, 3, ARtIHighCyc2_G1_2)
        Limit_index(ARtIHighCyc1_G1, 3, ARtIHighCyc1_G1_2)
        Limit_index(ARtIxHighCyc4_G1, 3, ARtIxHighCyc4_G1_2)
        Limit_index(ARtIxHighCyc3_G1, 3, ARtIxHighCyc3_G1_2)
        Limit_index(ARtIxHighCyc2_G1, 3, ARtIxHighCyc2_G1_2)
        Limit_index(ARtIxHighCyc1_G1, 3, ARtIxHighCyc1_G1_2)
        Limit_index(ARtEFLowCyc4_G1, 3, ARtEFLowCyc4_G1_2)
        Limit_index(ARtEFLowCyc3_G1, 3, ARtEFLowCyc3_G1_2)
        Limit_index(ARtEFLowCyc2_G1, 3, ARtEFLowCyc2_G1_2)
        Limit_index(ARtEFLowCyc1_G1, 3, ARtEFLowCyc1_G1_2)
        Limit_index(ARtEFHighCyc4_G1, 3, ARtEFHighCyc4_G1_2)
        Limit_index(ARtEFHighCyc3_G1, 3, ARtEFHighCyc3_G1_2)
        Limit_index(ARtEFHighCyc2_G1, 3, ARtEFHighCyc2_G1_2)
        Limit_index(ARtEFHighCyc1_G1, 3, ARtEFHighCyc1_G1_2)
        Limit_index(ARtEFxHighCyc4_G1, 3, ARtEFxHighCyc4_G1_2)
        Limit_index(ARtEFxHighCyc3_G1, 3, ARtEFxHighCyc3_G1_2)
        Limit_index(ARtEFxHighCyc2_G1, 3, ARtEFxHighCyc2_G1_2)
        Limit_index(ARtEFxHighCyc1_G1, 3, ARtEFxHighCyc1_G1_2)
        Limit_index(ARtAux1Cyc4_G1, 3, ARtAux1Cyc4_G1_2)
        Limit_index(ARtAux1Cyc3_G1, 3, ARtAux1Cyc3_G1_2)
        Limit_index(ARtAux1Cyc2_G1, 3, ARtAux1Cyc2_G1_2)
        Limit_index(ARtAux1Cyc1_G1, 3, ARtAux1Cyc1_G1_2)
        Limit_index(ARtAux2Cyc4_G1, 3, ARtAux2Cyc4_G1_2)
        Limit_index(ARtAux2Cyc3_G1, 3, ARtAux2Cyc3_G1_2)
        Limit_index(ARtAux2Cyc2_G1, 3, ARtAux2Cyc2_G1_2)
        Limit_index(ARtAux2Cyc1_G1, 3, ARtAux2Cyc1_G1_2)

        'Set_to_Protection_G2
        Limit_value(ILowThreshold_G2, 100, 0.1D, 25, ILowThreshold_G2_2)
        Limit_index(ILowDlyType_G2, 2, ILowDlyType_G2_2)
        Limit_index(ILowIDMTCurve_G2, 5, ILowIDMTCurve_G2_2)
        Limit_value(ILowTms_G2, 100, 0.01D, 1, ILowTms_G2_2)
        Limit_value(ILowDly_G2, 100, 0, 100, ILowDly_G2_2)
        Limit_value(IHighThreshold_G2, 100, 0.5D, 40, IHighThreshold_G2_2)
        Limit_value(IHighDly_G2, 100, 0, 100, IHighDly_G2_2)
        Limit_index(IxHighSample_G2, 2, IxHighSample_G2_2)
        Limit_value(IxHighThreshold_G2, 100, 0.5D, 40, IxHighThreshold_G2_2)
        Limit_value(IxHighDly_G2, 100, 0, 100, IxHighDly_G2_2)
        Limit_value(EFLowThreshold_G2, 100, 0.02D, 2, EFLowThreshold_G2_2)
        Limit_index(EFLowDlyType_G2, 2, EFLowDlyType_G2_2)
        Limit_index(EFLowIDMTCurve_G2, 5, EFLowIDMTCurve_G2_2)
        Limit_value(EFLowTms_G2, 100, 0.01D, 1, EFLowTms_G2_2)
        Limit_value(EFLowDly_G2, 100, 0, 100, EFLowDly_G2_2)
        Limit_value(EFHighThreshold_G2, 100, 0.1D, 10, EFHighThreshold_G2_2)
        Limit_value(EFHighDly_G2, 100, 0, 100, EFHighDly_G2_2)
        Limit_index(EFxHighSample_G2, 2, EFxHighSample_G2_2)
        Limit_value(EFxHighThreshold_G2, 100, 0.1D, 10, EFxHighThreshold_G2_2)
        Limit_value(EFxHighDly_G2, 100, 0, 100, EFxHighDly_G2_2)
        Limit_value(I2LowThreshold_G2, 100, 0.1D, 40, I2LowThreshold_G2_2)
        Limit_index(I2LowDlyType_G2, 2, I2LowDlyType_G2_2)
        Limit_index(I2LowIDMTCurve_G2, 5, I2LowIDMTCurve_G2_2)
        Limit_value(I2LowTms_G2, 100, 0.01D, 1, I2LowTms_G2_2)
        Limit_value(I2LowDly_G2, 100, 0, 100, I2LowDly_G2_2)
        Limit_value(I2HighThreshold_G2, 100, 0.1D, 40, I2HighThreshold_G2_2)
        Limit_value(I2HighDly_G2, 100, 0, 100, I2HighDly_G2_2)
        Limit_value(ThmlThreshold_G2, 100, 0.1D, 3, ThmlThreshold_G2_2)
        Limit_value(Thml_T_G2, 1, 1, 200, Thml_T_G2_2)
        Limit_value(Thml_k_G2, 100, 1, 1.5D, Thml_k_G2_2)
        Limit_value(Thml_Trip_G2, 1, 50, 200, Thml_Trip_G2_2)
        Limit_value(Thml_Alrm_G2, 1, 50, 200, Thml_Alrm_G2_2)

        'Set_to_Protection_G2_p2
        Limit_value(ARtD1_G2, 100, 0.05D, 600, ARtD1_G2_2)
        Limit_value(ARtD2_G2, 100, 0.05D, 600, ARtD2_G2_2)
        Limit_value(ARtD3_G2, 100, 0.05D, 600, ARtD3_G2_2)
        Limit_value(ARtD4_G2, 100, 0.05D, 600, ARtD4_G2_2)
        Limit_value(ARReclaimTime_G2, 100, 0.02D, 600, ARReclaimTime_G2_2)
        Limit_value(ARInhibitTime_G2, 100, 0.02D, 600, ARInhibitTime_G2_2)
        Limit_value(ARPhaseCyc_G2, 1, 0, 4, ARPhaseCyc_G2_2)
        Limit_value(AREarthCyc_G2, 1, 0, 4, AREarthCyc_G2_2)
        Limit_index(ARtILowCyc4_G2, 3, ARtILowCyc4_G2_2)
        Limit_index(ARtILowCyc3_G2, 3, ARtILowCyc3_G2_2)
        Limit_index(ARtILowCyc2_G2, 3, ARtILowCyc2_G2_2)
        Limit_index(ARtILowCyc1_G2, 3, ARtILowCyc1_G2_2)
        Limit_index(ARtIHighCyc4_G2, 3, ARtIHighCyc4_G2_2)
        Limit_index(ARtIHighCyc3_G2, 3, ARtIHighCyc3_G2_2)
        Limit_index(ARtIHighCyc2_G2, 3, ARtIHighCyc2_G2_2)
        Limit_index(ARtIHighCyc1_G2, 3, ARtIHighCyc1_G2_2)
        Limit_index(ARtIxHighCyc4_G2, 3, ARtIxHighCyc4_G2_2)
        Limit_index(ARtIxHighCyc3_G2, 3, ARtIxHighCyc3_G2_2)
        Limit_index(ARtIxHighCyc2_G2, 3, ARtIxHighCyc2_G2_2)
        Limit_index(ARtIxHighCyc1_G2, 3, ARtIxHighCyc1_G2_2)
        Limit_index(ARtEFLowCyc4_G2, 3, ARtEFLowCyc4_G2_2)
        Limit_index(ARtEFLowCyc3_G2, 3, ARtEFLowCyc3_G2_2)
        Limit_index(ARtEFLowCyc2_G2, 3, ARtEFLowCyc2_G2_2)
        Limit_index(ARtEFLowCyc1_G2, 3, ARtEFLowCyc1_G2_2)
        Limit_index(ARtEFHighCyc4_G2, 3, ARtEFHighCyc4_G2_2)
        Limit_index(ARtEFHighCyc3_G2, 3, ARtEFHighCyc3_G2_2)
        Limit_index(ARtEFHighCyc2_G2, 3, ARtEFHighCyc2_G2_2)
        Limit_index(ARtEFHighCyc1_G2, 3, ARtEFHighCyc1_G2_2)
        Limit_index(ARtEFxHighCyc4_G2, 3, ARtEFxHighCyc4_G2_2)
        Limit_index(ARtEFxHighCyc3_G2, 3, ARtEFxHighCyc3_G2_2)
        Limit_index(ARtEFxHighCyc2_G2, 3, ARtEFxHighCyc2_G2_2)
        Limit_index(ARtEFxHighCyc1_G2, 3, ARtEFxHighCyc1_G2_2)
        Limit_index(ARtAux1Cyc4_G2, 3, ARtAux1Cyc4_G2_2)
        Limit_index(ARtAux1Cyc3_G2, 3, ARtAux1Cyc3_G2_2)
        Limit_index(ARtAux1Cyc2_G2, 3, ARtAux1Cyc2_G2_2)
        Limit_index(ARtAux1Cyc1_G2, 3, ARtAux1Cyc1_G2_2)
        Limit_index(ARtAux2Cyc4_G2, 3, ARtAux2Cyc4_G2_2)
        Limit_index(ARtAux2Cyc3_G2, 3, ARtAux2Cyc3_G2_2)
        Limit_index(ARtAux2Cyc2_G2, 3, ARtAux2Cyc2_G2_2)
        Limit_index(ARtAux2Cyc1_G2, 3, ARtAux2Cyc1_G2_2)

        'Set_to_Input: the function is the low seven bits, bit 7 the type
        Limit_index(Ip1Func, 14, Ip1Func_2, &H7F)
        Limit_value(Ip1AuxTimer, 100, 0, 600, Ip1AuxTimer_2)
        Limit_value(Ip1TCSDly, 100, 0.1D, 10, Ip1TCSDly_2)
        Limit_index(Ip2Func, 14, Ip2Func_2, &H7F)
        Limit_value(Ip2AuxTimer, 100, 0, 600, Ip2AuxTimer_2)
        Limit_value(Ip2TCSDly, 100, 0.1D, 10, Ip2TCSDly_2)
        ' Inputs 3 and 4 are shown on the big panel only
        If BIGPANEL = 1 Then
            Limit_index(Ip3Func, 14, Ip3Func_2, &H7F)
            Limit_value(Ip3AuxTimer, 100, 0, 600, Ip3AuxTimer_2)
            Limit_value(Ip3TCSDly, 100, 0.1D, 10, Ip3TCSDly_2)
            Limit_index(Ip4Func, 14, Ip4Func_2, &H7F)
            Limit_value(Ip4AuxTimer, 100, 0, 600, Ip4AuxTimer_2)
            Limit_value(Ip4TCSDly, 100, 0.1D, 10, Ip4TCSDly_2)
        End If

        'Set_to_Output
        Limit_index(Op1Rst, 2, Op1Rst_2)
        Limit_index(Op2Func, 4, Op2Func_2)
        Limit_index(Op2Rst, 2, Op2Rst_2)
        Limit_value(Op2CBFP_Dly, 100, 0.05D, 10, Op2CBFP_Dly_2)
        Limit_index(Op3Func, 4, Op3Func_2)
        Limit_index(Op3Rst, 2, Op3Rst_2)
        Limit_value(Op3CBFP_Dly, 100, 0.05D, 10, Op3CBFP_Dly_2)
        Limit_index(Op4Func, 4, Op4Func_2)
        Limit_index(Op4Rst, 2, Op4Rst_2)
        Limit_value(Op4CBFP_Dly, 100, 0.05D, 10, Op4CBFP_Dly_2)
        ' Output 5 is shown on the big panel only
        If BIGPANEL = 1 Then
            Limit_index(Op5Func, 4, Op5Func_2)
            Limit_index(Op5Rst, 2, Op5Rst_2)
            Limit_value(Op5CBFP_Dly, 100, 0.05D, 10, Op5CBFP_Dly_2)
        End If
    End Sub

    ''' <summary>
    ''' A list index: setting And mask must lie in 0 to count - 1, else the default goes in. The
    ''' setting comes in and goes back through the Long, whatever its own type.
    ''' </summary>
    Private Sub Limit_index(ByRef setting As Long, ByVal count As Integer, ByVal default_value As Long, Optional ByVal mask As Long = -1)
        If (setting And mask) < 0 Or (setting And mask) >= count Then setting = default_value
    End Sub

    ''' <summary>
    ''' A spin box value: setting / scale, as the Set_to_ routine puts it in, must lie in min to
    ''' max, else the default goes in.
    ''' </summary>
    Private Sub Limit_value(ByRef setting As Long, ByVal scale As Integer, ByVal min As Decimal, ByVal max As Decimal, ByVal default_value As Long)
        Dim shown As Decimal = CDec(setting / scale)
        If shown < min Or shown > max Then setting = default_value
    End Sub

End Module
