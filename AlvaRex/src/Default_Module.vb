' Keeps a shadow copy of the relay settings in module fields that carry a _2 suffix, and uses it
' as the default reference for the live settings of the same names without the suffix, which are
' declared elsewhere. prepare_default fills the shadow fields with fixed values.
' VerifyDefaultSetting walks the same list and counts each live setting that differs from its
' shadow. Set_default copies the shadows back over the live settings. Both later routines only
' read the shadow fields, so prepare_default has to run first; otherwise they compare against, and
' copy, the zeros the fields start with. The global BIGPANEL decides whether LED 5 to 8, inputs 3
' and 4 and output 5 take part in all three routines, while Inrush_Blk gates only the inrush
' comparison.
Option Explicit On

''' <summary>
''' As a Module, every field and routine here is shared and reachable by bare name from the rest of
''' the project. That is how the shadow values and the live settings meet without any object being
''' passed around. Adding a setting means adding a field here, an assignment in prepare_default, a
''' comparison in VerifyDefaultSetting and a copy in Set_default, or the lists drift apart.
''' </summary>
Module Default_Module
    ''' <summary>
    ''' Each _2 field pairs by name with a live setting that lacks the suffix. The three routines
    ''' below depend on that pairing alone: no table or reflection links them. A renamed field
    ''' therefore has to be renamed in all three places.
    ''' </summary>
    Public Freq_2 As Integer
    Public TimeWindow_2 As Integer
    Public LCTPri_2 As Integer
    Public ECTPri_2 As Integer
    ''' <summary>
    ''' The two secondary values are UInteger while their primary partners above are Integer. A
    ''' negative value can never be stored in these shadows, so any default chosen for them must
    ''' stay at zero or above.
    ''' </summary>
    Public LCTSec_2 As UInteger
    Public ECTSec_2 As UInteger
    ''' <summary>
    ''' SynTime_2 is assigned by prepare_default and copied by Set_default, but VerifyDefaultSetting
    ''' has no check for it. A live SynTime that differs from this value never adds to the count.
    ''' </summary>
    Public SynTime_2 As Integer
    Public DateFormat_2 As Integer
    Public TimeFormat_2 As Integer
    Public ChangeGrp_2 As Integer
    Public SettingGrp_2 As Integer
    Public LCDOnTime_2 As Integer
    Public LCDBrightness_2 As Integer
    Public RstScroll_2 As Integer
    Public DmdYesNo_2 As Integer
    Public IdmdThreshold_2 As Integer
    Public tIdmdDly_2 As Integer
    Public CLPULevel_2 As Integer
    Public CLPUDelay_2 As Integer
    Public CLPUElement_2 As Integer
    ''' <summary>
    ''' From here the breaker and record fields switch to UInteger, while the fields above them are
    ''' Integer. The declared type only limits what a shadow can hold; the routines treat both kinds
    ''' the same way.
    ''' </summary>
    Public CBOpenYesNo_2 As UInteger
    Public CBOpenTime_2 As UInteger
    Public CbCloseYesNo_2 As UInteger
    Public CBCloseTime_2 As UInteger
    Public CBOperationsYesNo_2 As UInteger
    Public CBOperations_2 As UInteger
    Public CBEAmpsYesNo_2 As UInteger
    Public CBEAmps_2 As UInteger
    Public CB_n_2 As UInteger
    Public DistRecno_2 As UInteger
    Public DistPreTime_2 As UInteger
    Public DistRecTrigger_2 As UInteger
    'autoreclose_G1
    Public ARYesNo_G1_2 As UInteger
    ''' <summary>
    ''' The four numbered fields are handled as one run in every routine. prepare_default gives all
    ''' four the same value in both groups, so none of them is special-cased.
    ''' </summary>
    Public ARtD1_G1_2 As UInteger
    Public ARtD2_G1_2 As UInteger
    Public ARtD3_G1_2 As UInteger
    Public ARtD4_G1_2 As UInteger
    Public ARReclaimTime_G1_2 As UInteger
    Public ARInhibitTime_G1_2 As UInteger
    Public ARPhaseCyc_G1_2 As UInteger
    Public AREarthCyc_G1_2 As UInteger
    ''' <summary>
    ''' The Cyc fields come in sets of four numbered 4 down to 1, one set per element named in the
    ''' middle of the field name. Each routine walks them in that descending order, which keeps the
    ''' three lists easy to line up when one is edited.
    ''' </summary>
    Public ARtILowCyc4_G1_2 As UInteger
    Public ARtILowCyc3_G1_2 As UInteger
    Public ARtILowCyc2_G1_2 As UInteger
    Public ARtILowCyc1_G1_2 As UInteger
    Public ARtIHighCyc4_G1_2 As UInteger
    Public ARtIHighCyc3_G1_2 As UInteger
    Public ARtIHighCyc2_G1_2 As UInteger
    Public ARtIHighCyc1_G1_2 As UInteger
    Public ARtIxHighCyc4_G1_2 As UInteger
    Public ARtIxHighCyc3_G1_2 As UInteger
    Public ARtIxHighCyc2_G1_2 As UInteger
    Public ARtIxHighCyc1_G1_2 As UInteger
    Public ARtEFLowCyc4_G1_2 As UInteger
    Public ARtEFLowCyc3_G1_2 As UInteger
    Public ARtEFLowCyc2_G1_2 As UInteger
    Public ARtEFLowCyc1_G1_2 As UInteger
    Public ARtEFHighCyc4_G1_2 As UInteger
    Public ARtEFHighCyc3_G1_2 As UInteger
    Public ARtEFHighCyc2_G1_2 As UInteger
    Public ARtEFHighCyc1_G1_2 As UInteger
    Public ARtEFxHighCyc4_G1_2 As UInteger
    Public ARtEFxHighCyc3_G1_2 As UInteger
    Public ARtEFxHighCyc2_G1_2 As UInteger
    Public ARtEFxHighCyc1_G1_2 As UInteger
    Public ARtAux1Cyc4_G1_2 As UInteger
    Public ARtAux1Cyc3_G1_2 As UInteger
    Public ARtAux1Cyc2_G1_2 As UInteger
    Public ARtAux1Cyc1_G1_2 As UInteger
    Public ARtAux2Cyc4_G1_2 As UInteger
    Public ARtAux2Cyc3_G1_2 As UInteger
    Public ARtAux2Cyc2_G1_2 As UInteger
    Public ARtAux2Cyc1_G1_2 As UInteger

    'autoreclose_G2
    Public ARYesNo_G2_2 As UInteger
    Public ARtD1_G2_2 As UInteger
    Public ARtD2_G2_2 As UInteger
    Public ARtD3_G2_2 As UInteger
    Public ARtD4_G2_2 As UInteger
    Public ARReclaimTime_G2_2 As UInteger
    Public ARInhibitTime_G2_2 As UInteger
    Public ARPhaseCyc_G2_2 As UInteger
    Public AREarthCyc_G2_2 As UInteger
    Public ARtILowCyc4_G2_2 As UInteger
    Public ARtILowCyc3_G2_2 As UInteger
    Public ARtILowCyc2_G2_2 As UInteger
    Public ARtILowCyc1_G2_2 As UInteger
    Public ARtIHighCyc4_G2_2 As UInteger
    Public ARtIHighCyc3_G2_2 As UInteger
    Public ARtIHighCyc2_G2_2 As UInteger
    Public ARtIHighCyc1_G2_2 As UInteger
    Public ARtIxHighCyc4_G2_2 As UInteger
    Public ARtIxHighCyc3_G2_2 As UInteger
    Public ARtIxHighCyc2_G2_2 As UInteger
    Public ARtIxHighCyc1_G2_2 As UInteger
    Public ARtEFLowCyc4_G2_2 As UInteger
    Public ARtEFLowCyc3_G2_2 As UInteger
    Public ARtEFLowCyc2_G2_2 As UInteger
    Public ARtEFLowCyc1_G2_2 As UInteger
    Public ARtEFHighCyc4_G2_2 As UInteger
    Public ARtEFHighCyc3_G2_2 As UInteger
    Public ARtEFHighCyc2_G2_2 As UInteger
    Public ARtEFHighCyc1_G2_2 As UInteger
    Public ARtEFxHighCyc4_G2_2 As UInteger
    Public ARtEFxHighCyc3_G2_2 As UInteger
    Public ARtEFxHighCyc2_G2_2 As UInteger
    Public ARtEFxHighCyc1_G2_2 As UInteger

    ''' <summary>
    ''' Aux1 and Aux2 close each autoreclose group with the same four-field pattern. They are part
    ''' of the counted comparisons whatever BIGPANEL holds.
    ''' </summary>
    Public ARtAux1Cyc4_G2_2 As UInteger
    Public ARtAux1Cyc3_G2_2 As UInteger
    Public ARtAux1Cyc2_G2_2 As UInteger
    Public ARtAux1Cyc1_G2_2 As UInteger

    Public ARtAux2Cyc4_G2_2 As UInteger
    Public ARtAux2Cyc3_G2_2 As UInteger
    Public ARtAux2Cyc2_G2_2 As UInteger
    Public ARtAux2Cyc1_G2_2 As UInteger

    ''' <summary>
    ''' Each LED has two configuration words. LED1 to LED4 are always assigned, compared and copied.
    ''' LED5 to LED8 are touched only when BIGPANEL = 1, so on any other panel value their shadows
    ''' keep what they held before.
    ''' </summary>
    Public LED1Conf1_2 As UInteger
    Public LED1Conf2_2 As UInteger
    Public LED2Conf1_2 As UInteger
    Public LED2Conf2_2 As UInteger
    Public LED3Conf1_2 As UInteger
    Public LED3Conf2_2 As UInteger
    Public LED4Conf1_2 As UInteger
    Public LED4Conf2_2 As UInteger
    Public LED5Conf1_2 As UInteger
    Public LED5Conf2_2 As UInteger
    Public LED6Conf1_2 As UInteger
    Public LED6Conf2_2 As UInteger
    Public LED7Conf1_2 As UInteger
    Public LED7Conf2_2 As UInteger
    Public LED8Conf1_2 As UInteger
    Public LED8Conf2_2 As UInteger

    'ocef/Line
    Public ILowYesNo_G1_2 As Integer
    Public ILowThreshold_G1_2 As Integer
    Public ILowDlyType_G1_2 As Integer
    Public ILowIDMTCurve_G1_2 As Integer
    Public ILowTms_G1_2 As Integer
    Public ILowDly_G1_2 As Integer
    Public IHighYesNo_G1_2 As Integer
    Public IHighThreshold_G1_2 As Integer
    Public IHighDly_G1_2 As Integer

    ''' <summary>
    ''' The xHigh set has a Sample field that the IHigh set lacks. Apart from that, its threshold
    ''' and delay defaults are copies of IHigh's.
    ''' </summary>
    Public IxHighYesNo_G1_2 As Integer
    Public IxHighSample_G1_2 As Integer
    Public IxHighThreshold_G1_2 As Integer
    Public IxHighDly_G1_2 As Integer

    Public EFLowYesNo_G1_2 As Integer
    Public EFLowThreshold_G1_2 As Integer
    Public EFLowDlyType_G1_2 As Integer
    Public EFLowIDMTCurve_G1_2 As Integer
    Public EFLowTms_G1_2 As Integer
    Public EFLowDly_G1_2 As Integer
    Public EFHighYesNo_G1_2 As Integer
    Public EFHighThreshold_G1_2 As Integer
    Public EFHighDly_G1_2 As Integer

    ''' <summary>
    ''' EFxHigh, like the I2 block after it, is declared UInteger while the EF fields above are
    ''' Integer. The G2 block repeats that same split.
    ''' </summary>
    Public EFxHighYesNo_G1_2 As UInteger
    Public EFxHighSample_G1_2 As UInteger
    Public EFxHighThreshold_G1_2 As UInteger
    Public EFxHighDly_G1_2 As UInteger

    ''' <summary>
    ''' The I2 set uses the same nine-field layout as ILow/IHigh: enable, threshold, delay type,
    ''' curve, multiplier and delay for the low stage, then enable, threshold and delay for the high
    ''' stage.
    ''' </summary>
    Public I2LowYesNo_G1_2 As UInteger
    Public I2LowThreshold_G1_2 As UInteger
    Public I2LowDlyType_G1_2 As UInteger
    Public I2LowIDMTCurve_G1_2 As UInteger
    Public I2LowTms_G1_2 As UInteger
    Public I2LowDly_G1_2 As UInteger
    Public I2HighYesNo_G1_2 As UInteger
    Public I2HighThreshold_G1_2 As UInteger
    Public I2HighDly_G1_2 As UInteger

    ''' <summary>
    ''' The six thermal fields close group 1. The same six appear at the end of group 2.
    ''' </summary>
    Public ThmlYesNo_G1_2 As Integer
    Public ThmlThreshold_G1_2 As Integer
    Public Thml_T_G1_2 As Integer
    Public Thml_k_G1_2 As Integer
    Public Thml_Trip_G1_2 As Integer
    Public Thml_Alrm_G1_2 As Integer

    'ocef/bus
    Public ILowYesNo_G2_2 As Integer
    Public ILowThreshold_G2_2 As Integer
    Public ILowDlyType_G2_2 As Integer
    Public ILowIDMTCurve_G2_2 As Integer
    Public ILowTms_G2_2 As Integer
    Public ILowDly_G2_2 As Integer
    Public IHighYesNo_G2_2 As Integer
    Public IHighThreshold_G2_2 As Integer
    Public IHighDly_G2_2 As Integer

    Public IxHighYesNo_G2_2 As Integer
    Public IxHighSample_G2_2 As Integer
    Public IxHighThreshold_G2_2 As Integer
    Public IxHighDly_G2_2 As Integer

    Public EFLowYesNo_G2_2 As Integer
    Public EFLowThreshold_G2_2 As Integer
    Public EFLowDlyType_G2_2 As Integer
    Public EFLowIDMTCurve_G2_2 As Integer
    Public EFLowTms_G2_2 As Integer
    Public EFLowDly_G2_2 As Integer
    Public EFHighYesNo_G2_2 As Integer
    Public EFHighThreshold_G2_2 As Integer
    Public EFHighDly_G2_2 As Integer

    Public EFxHighYesNo_G2_2 As UInteger
    Public EFxHighSample_G2_2 As UInteger
    Public EFxHighThreshold_G2_2 As UInteger
    Public EFxHighDly_G2_2 As UInteger

    Public I2LowYesNo_G2_2 As UInteger
    Public I2LowThreshold_G2_2 As UInteger
    Public I2LowDlyType_G2_2 As UInteger
    Public I2LowIDMTCurve_G2_2 As UInteger
    Public I2LowTms_G2_2 As UInteger
    Public I2LowDly_G2_2 As UInteger
    Public I2HighYesNo_G2_2 As UInteger
    Public I2HighThreshold_G2_2 As UInteger
    Public I2HighDly_G2_2 As UInteger

    Public ThmlYesNo_G2_2 As Integer
    Public ThmlThreshold_G2_2 As Integer
    Public Thml_T_G2_2 As Integer
    Public Thml_k_G2_2 As Integer
    Public Thml_Trip_G2_2 As Integer
    Public Thml_Alrm_G2_2 As Integer

    ''' <summary>
    ''' Inputs 1 and 2 are Integer and inputs 3 and 4 UInteger. Input 2 declares TCSDly before Rst,
    ''' but all three routines handle every input in the order Func, AuxTimer, TCSDly, Rst, Blk.
    ''' </summary>
    Public Ip1Func_2 As Integer
    Public Ip1AuxTimer_2 As Integer
    Public Ip1Rst_2 As Integer
    Public Ip1TCSDly_2 As Integer
    Public Ip1Blk_2 As Integer

    Public Ip2Func_2 As Integer
    Public Ip2AuxTimer_2 As Integer
    Public Ip2TCSDly_2 As Integer
    Public Ip2Rst_2 As Integer
    Public Ip2Blk_2 As Integer

    Public Ip3Func_2 As UInteger
    Public Ip3AuxTimer_2 As UInteger
    Public Ip3TCSDly_2 As UInteger
    Public Ip3Rst_2 As UInteger
    Public Ip3Blk_2 As UInteger

    Public Ip4Func_2 As UInteger
    Public Ip4AuxTimer_2 As UInteger
    Public Ip4TCSDly_2 As UInteger
    Public Ip4Rst_2 As UInteger
    Public Ip4Blk_2 As UInteger

    Public IRFYesNo_2 As Integer

    ''' <summary>
    ''' Output 1 has only reset and link fields, with no Func or CBFP fields. Every routine
    ''' therefore handles just two settings for it, against six for outputs 2 to 5.
    ''' </summary>
    Public Op1Rst_2 As Integer
    Public Op1Link_2 As Integer

    ''' <summary>
    ''' prepare_default assigns the Func, Rst, Link and CBFP fields of this output but not
    ''' Op2Link2_2. Unless other code stores a value, it stays at the zero a module field starts
    ''' with. The same holds for the Link2 fields of outputs 3 to 5.
    ''' </summary>
    Public Op2Func_2 As Integer
    Public Op2Rst_2 As Integer
    Public Op2Link_2 As Integer
    Public Op2Link2_2 As Integer

    Public Op2CBFP_Dly_2 As Integer
    Public Op2CBFP_InclAux_2 As Integer

    Public Op3Func_2 As Integer
    Public Op3Rst_2 As Integer
    Public Op3Link_2 As Integer
    Public Op3Link2_2 As Integer

    Public Op3CBFP_Dly_2 As Integer
    Public Op3CBFP_InclAux_2 As Integer

    Public Op4Func_2 As Integer
    Public Op4Rst_2 As Integer
    Public Op4Link_2 As Integer
    Public Op4Link2_2 As Integer
    Public Op4CBFP_Dly_2 As Integer
    Public Op4CBFP_InclAux_2 As Integer

    ''' <summary>
    ''' Output 5 is UInteger and exists in the routines only under BIGPANEL = 1, matching inputs 3
    ''' and 4 and LEDs 5 to 8.
    ''' </summary>
    Public Op5Func_2 As UInteger
    Public Op5Rst_2 As UInteger
    Public Op5Link_2 As UInteger
    Public Op5Link2_2 As UInteger
    Public Op5CBFP_Dly_2 As UInteger
    Public Op5CBFP_InclAux_2 As UInteger

    ''' <summary>
    ''' The four inrush shadows are always assigned and always copied by Set_default.
    ''' VerifyDefaultSetting compares them only when Inrush_Blk = 1.
    ''' </summary>
    Public InrYesNo_2 As UInteger
    Public InrH2Ratio_2 As UInteger
    Public InrtReset_2 As UInteger
    Public InrBlk_2 As UInteger

    ''' <summary>
    ''' Writes fixed defaults into the shadow fields only and touches no live setting. Calling it
    ''' again resets every shadow it assigns, overwriting anything a caller stored there. Fields it
    ''' skips keep their earlier value, which is zero on first use: the Link2 fields always, and the
    ''' BIGPANEL-gated fields when BIGPANEL is not 1.
    ''' </summary>
    Public Sub prepare_default()
        Freq_2 = 0
        ' TimeWindow_2 and LCDOnTime_2 share the default 10, and LCTPri_2 and ECTPri_2 share 5.
        ' The secondaries pair with them at 1.
        TimeWindow_2 = 10
        LCTPri_2 = 5
        ECTPri_2 = 5
        LCTSec_2 = 1
        ECTSec_2 = 1
        ' This assignment takes effect only through Set_default, because VerifyDefaultSetting
        ' never reads SynTime_2.
        SynTime_2 = 1
        DateFormat_2 = 0
        TimeFormat_2 = 0
        ChangeGrp_2 = 0
        SettingGrp_2 = 0
        LCDOnTime_2 = 10
        LCDBrightness_2 = 1
        RstScroll_2 = 1
        DmdYesNo_2 = 0
        ' IdmdThreshold_2 and CLPULevel_2 are both 200. Their delays differ: 100 for the first,
        ' 1000 for the second.
        IdmdThreshold_2 = 200
        tIdmdDly_2 = 100
        CLPULevel_2 = 200
        CLPUDelay_2 = 1000
        CLPUElement_2 = 0
        ' Each breaker check pairs a YesNo field set to 0 with a value field. The two time values
        ' are 30, the operation count is 200 and the amps value is 4000.
        CBOpenYesNo_2 = 0
        CBOpenTime_2 = 30
        CbCloseYesNo_2 = 0
        CBCloseTime_2 = 30
        CBOperationsYesNo_2 = 0
        CBOperations_2 = 200
        CBEAmpsYesNo_2 = 0
        CBEAmps_2 = 4000
        CB_n_2 = 1
        DistRecno_2 = 1
        DistPreTime_2 = 10
        DistRecTrigger_2 = 0
        'autoreclose_G1
        ARYesNo_G1_2 = 0
        ARtD1_G1_2 = 5
        ARtD2_G1_2 = 5
        ARtD3_G1_2 = 5
        ARtD4_G1_2 = 5
        ARReclaimTime_G1_2 = 10
        ARInhibitTime_G1_2 = 10
        ' ARPhaseCyc and AREarthCyc default to 4, which matches the four numbered Cyc fields for
        ' each element.
        ARPhaseCyc_G1_2 = 4
        AREarthCyc_G1_2 = 4
        ARtILowCyc4_G1_2 = 1
        ARtILowCyc3_G1_2 = 1
        ARtILowCyc2_G1_2 = 1
        ARtILowCyc1_G1_2 = 1
        ARtIHighCyc4_G1_2 = 1
        ARtIHighCyc3_G1_2 = 1
        ARtIHighCyc2_G1_2 = 1
        ARtIHighCyc1_G1_2 = 1
        ARtIxHighCyc4_G1_2 = 1
        ARtIxHighCyc3_G1_2 = 1
        ARtIxHighCyc2_G1_2 = 1
        ARtIxHighCyc1_G1_2 = 1
        ARtEFLowCyc4_G1_2 = 1
        ARtEFLowCyc3_G1_2 = 1
        ARtEFLowCyc2_G1_2 = 1
        ARtEFLowCyc1_G1_2 = 1
        ARtEFHighCyc4_G1_2 = 1
        ARtEFHighCyc3_G1_2 = 1
        ARtEFHighCyc2_G1_2 = 1
        ARtEFHighCyc1_G1_2 = 1
        ARtEFxHighCyc4_G1_2 = 1
        ARtEFxHighCyc3_G1_2 = 1
        ARtEFxHighCyc2_G1_2 = 1
        ARtEFxHighCyc1_G1_2 = 1
        ARtAux1Cyc4_G1_2 = 1
        ARtAux1Cyc3_G1_2 = 1
        ARtAux1Cyc2_G1_2 = 1
        ARtAux1Cyc1_G1_2 = 1
        ARtAux2Cyc4_G1_2 = 1
        ARtAux2Cyc3_G1_2 = 1
        ARtAux2Cyc2_G1_2 = 1
        ARtAux2Cyc1_G1_2 = 1

        'autoreclose_G2
        ARYesNo_G2_2 = 0
        ARtD1_G2_2 = 5
        ARtD2_G2_2 = 5
        ARtD3_G2_2 = 5
        ARtD4_G2_2 = 5
        ARReclaimTime_G2_2 = 10
        ARInhibitTime_G2_2 = 10
        ARPhaseCyc_G2_2 = 4
        AREarthCyc_G2_2 = 4
        ARtILowCyc4_G2_2 = 1
        ARtILowCyc3_G2_2 = 1
        ARtILowCyc2_G2_2 = 1
        ARtILowCyc1_G2_2 = 1
        ARtIHighCyc4_G2_2 = 1
        ARtIHighCyc3_G2_2 = 1
        ARtIHighCyc2_G2_2 = 1
        ARtIHighCyc1_G2_2 = 1
        ARtIxHighCyc4_G2_2 = 1
        ARtIxHighCyc3_G2_2 = 1
        ARtIxHighCyc2_G2_2 = 1
        ARtIxHighCyc1_G2_2 = 1
        ARtEFLowCyc4_G2_2 = 1
        ARtEFLowCyc3_G2_2 = 1
        ARtEFLowCyc2_G2_2 = 1
        ARtEFLowCyc1_G2_2 = 1
        ARtEFHighCyc4_G2_2 = 1
        ARtEFHighCyc3_G2_2 = 1
        ARtEFHighCyc2_G2_2 = 1
        ARtEFHighCyc1_G2_2 = 1
        ARtEFxHighCyc4_G2_2 = 1
        ARtEFxHighCyc3_G2_2 = 1
        ARtEFxHighCyc2_G2_2 = 1
        ARtEFxHighCyc1_G2_2 = 1
        ARtAux1Cyc4_G2_2 = 1
        ARtAux1Cyc3_G2_2 = 1
        ARtAux1Cyc2_G2_2 = 1
        ARtAux1Cyc1_G2_2 = 1
        ARtAux2Cyc4_G2_2 = 1
        ARtAux2Cyc3_G2_2 = 1
        ARtAux2Cyc2_G2_2 = 1
        ARtAux2Cyc1_G2_2 = 1

        ' Every LED configuration default is 0, so with BIGPANEL = 1 all sixteen LED shadows end
        ' up 0. With another BIGPANEL value only the first eight are written here.
        LED1Conf1_2 = 0
        LED1Conf2_2 = 0
        LED2Conf1_2 = 0
        LED2Conf2_2 = 0
        LED3Conf1_2 = 0
        LED3Conf2_2 = 0
        LED4Conf1_2 = 0
        LED4Conf2_2 = 0

        ' BIGPANEL is read at the moment of each call. If it changes from 0 to 1 after
        ' prepare_default ran, the other two routines start including the gated fields while their
        ' shadows still hold zero, until prepare_default runs again. For example, Ip3Func_2 would
        ' read 0 instead of 128.
        If BIGPANEL = 1 Then
            LED5Conf1_2 = 0
            LED5Conf2_2 = 0
            LED6Conf1_2 = 0
            LED6Conf2_2 = 0
            LED7Conf1_2 = 0
            LED7Conf2_2 = 0
            LED8Conf1_2 = 0
            LED8Conf2_2 = 0
        End If

        'ocef/Line
        ILowYesNo_G1_2 = 1
        ' ILow uses threshold 200, delay type 1, curve 0, Tms 20 and delay 100. EFLow and I2Low
        ' below reuse exactly these five numbers.
        ILowThreshold_G1_2 = 200
        ILowDlyType_G1_2 = 1
        ILowIDMTCurve_G1_2 = 0
        ILowTms_G1_2 = 20
        ILowDly_G1_2 = 100
        IHighYesNo_G1_2 = 1
        ' The IHigh threshold is 2000 with delay 5. IxHigh below copies both values, while EFHigh,
        ' EFxHigh and I2High use 1000 with the same delay 5.
        IHighThreshold_G1_2 = 2000
        IHighDly_G1_2 = 5

        IxHighYesNo_G1_2 = 0
        ' Sample is 1 for both xHigh sets in both groups.
        IxHighSample_G1_2 = 1
        IxHighThreshold_G1_2 = 2000
        IxHighDly_G1_2 = 5

        EFLowYesNo_G1_2 = 1
        EFLowThreshold_G1_2 = 200
        EFLowDlyType_G1_2 = 1
        EFLowIDMTCurve_G1_2 = 0
        EFLowTms_G1_2 = 20
        EFLowDly_G1_2 = 100
        EFHighYesNo_G1_2 = 1
        EFHighThreshold_G1_2 = 1000
        EFHighDly_G1_2 = 5

        EFxHighYesNo_G1_2 = 0
        EFxHighSample_G1_2 = 1
        EFxHighThreshold_G1_2 = 1000
        EFxHighDly_G1_2 = 5

        ' The I2 defaults are the ILow and EFHigh numbers reused, with both of its YesNo fields at
        ' 0.
        I2LowYesNo_G1_2 = 0
        I2LowThreshold_G1_2 = 200
        I2LowDlyType_G1_2 = 1
        I2LowIDMTCurve_G1_2 = 0
        I2LowTms_G1_2 = 20
        I2LowDly_G1_2 = 100
        I2HighYesNo_G1_2 = 0
        I2HighThreshold_G1_2 = 1000
        I2HighDly_G1_2 = 5

        ' The thermal defaults are threshold 100, T 10, k 110, trip 100 and alarm 100, identical
        ' in both groups.
        ThmlYesNo_G1_2 = 0
        ThmlThreshold_G1_2 = 100
        Thml_T_G1_2 = 10
        Thml_k_G1_2 = 110
        Thml_Trip_G1_2 = 100
        Thml_Alrm_G1_2 = 100

        'ocef/bus
        ILowYesNo_G2_2 = 1
        ILowThreshold_G2_2 = 200
        ILowDlyType_G2_2 = 1
        ILowIDMTCurve_G2_2 = 0
        ILowTms_G2_2 = 20
        ILowDly_G2_2 = 100
        IHighYesNo_G2_2 = 1
        IHighThreshold_G2_2 = 2000
        IHighDly_G2_2 = 5

        IxHighYesNo_G2_2 = 0
        IxHighSample_G2_2 = 1
        IxHighThreshold_G2_2 = 2000
        IxHighDly_G2_2 = 5

        EFLowYesNo_G2_2 = 1
        EFLowThreshold_G2_2 = 200
        EFLowDlyType_G2_2 = 1
        EFLowIDMTCurve_G2_2 = 0
        EFLowTms_G2_2 = 20
        EFLowDly_G2_2 = 100
        EFHighYesNo_G2_2 = 1
        EFHighThreshold_G2_2 = 1000
        EFHighDly_G2_2 = 5

        EFxHighYesNo_G2_2 = 0
        EFxHighSample_G2_2 = 1
        EFxHighThreshold_G2_2 = 1000
        EFxHighDly_G2_2 = 5

        I2LowYesNo_G2_2 = 0
        I2LowThreshold_G2_2 = 200
        I2LowDlyType_G2_2 = 1
        I2LowIDMTCurve_G2_2 = 0
        I2LowTms_G2_2 = 20
        I2LowDly_G2_2 = 100
        I2HighYesNo_G2_2 = 0
        I2HighThreshold_G2_2 = 1000
        I2HighDly_G2_2 = 5

        ThmlYesNo_G2_2 = 0
        ThmlThreshold_G2_2 = 100
        Thml_T_G2_2 = 10
        Thml_k_G2_2 = 110
        Thml_Trip_G2_2 = 100
        Thml_Alrm_G2_2 = 100

        ' Inputs share Func 128, AuxTimer 200, TCSDly 50 and Rst 1. Blk is &H1FF = 511, which has
        ' the nine lowest bits set and all higher bits clear.
        Ip1Func_2 = 128
        Ip1AuxTimer_2 = 200
        Ip1TCSDly_2 = 50
        Ip1Rst_2 = 1
        Ip1Blk_2 = &H1FF

        Ip2Func_2 = 128
        Ip2AuxTimer_2 = 200
        Ip2TCSDly_2 = 50
        Ip2Rst_2 = 1
        Ip2Blk_2 = &H1FF

        ' Inputs 3 and 4 get the same five values as inputs 1 and 2, but only under BIGPANEL = 1.
        If BIGPANEL = 1 Then
            Ip3Func_2 = 128
            Ip3AuxTimer_2 = 200
            Ip3TCSDly_2 = 50
            Ip3Rst_2 = 1
            Ip3Blk_2 = &H1FF

            Ip4Func_2 = 128
            Ip4AuxTimer_2 = 200
            Ip4TCSDly_2 = 50
            Ip4Rst_2 = 1
            Ip4Blk_2 = &H1FF
        End If

        IRFYesNo_2 = 1

        ' Op1Link is &H3DFF = 15871: bits 0 to 13 set except bit 9. Op2Link below is &H3FFF =
        ' 16383, with all fourteen bits set. The two defaults differ only by &H200 = 512, that is,
        ' by bit 9.
        Op1Rst_2 = 1
        Op1Link_2 = &H3DFF

        ' Output 2 is the only output given Func 1 and a nonzero link. Outputs 3, 4 and 5 get Func
        ' 0 and Link &H0. Every output gets CBFP delay 10 and InclAux 0.
        Op2Func_2 = 1
        Op2Rst_2 = 1
        Op2Link_2 = &H3FFF
        Op2CBFP_Dly_2 = 10
        Op2CBFP_InclAux_2 = 0

        Op3Func_2 = 0
        Op3Rst_2 = 1
        Op3Link_2 = &H0
        Op3CBFP_Dly_2 = 10
        Op3CBFP_InclAux_2 = 0

        Op4Func_2 = 0
        Op4Rst_2 = 1
        Op4Link_2 = &H0
        Op4CBFP_Dly_2 = 10
        Op4CBFP_InclAux_2 = 0
        ' Output 5 defaults match outputs 3 and 4, but they are written only when BIGPANEL = 1.
        If BIGPANEL = 1 Then
            Op5Func_2 = 0
            Op5Rst_2 = 1
            Op5Link_2 = &H0
            Op5CBFP_Dly_2 = 10
            Op5CBFP_InclAux_2 = 0
        End If

        ' Inrush defaults are YesNo 0, ratio 200, reset 10 and Blk 0. They are assigned whatever
        ' Inrush_Blk holds.
        InrYesNo_2 = 0
        InrH2Ratio_2 = 200
        InrtReset_2 = 10
        InrBlk_2 = 0
    End Sub

    ''' <summary>
    ''' Returns how many current settings differ from their defaults. 0 means every compared setting
    ''' matches. The result is a count, not an error code. 234 comparisons are always made, 24 more
    ''' when BIGPANEL = 1, and 4 more when Inrush_Blk = 1, so the result runs from 0 to 262. If
    ''' prepare_default has not run, every nonzero setting counts.
    ''' </summary>
    Public Function VerifyDefaultSetting() As Integer
        ' Each check stands alone and adds 1 on any difference, however large. Freq = 1 against
        ' Freq_2 = 0 adds 1, the same as a value 1000 away. The total says how many settings
        ' moved, not by how much.
        Dim iError As Integer = 0
        If Freq <> Freq_2 Then iError += 1
        If TimeWindow <> TimeWindow_2 Then iError += 1
        If LCTPri <> LCTPri_2 Then iError += 1
        If ECTPri <> ECTPri_2 Then iError += 1
        If LCTSec <> LCTSec_2 Then iError += 1
        If ECTSec <> ECTSec_2 Then iError += 1
        ' SynTime has no check here between ECTSec and DateFormat, although Set_default copies it.
        ' A device whose only change is SynTime still returns 0.
        If DateFormat <> DateFormat_2 Then iError += 1
        If TimeFormat <> TimeFormat_2 Then iError += 1
        If ChangeGrp <> ChangeGrp_2 Then iError += 1
        If SettingGrp <> SettingGrp_2 Then iError += 1
        If LCDOnTime <> LCDOnTime_2 Then iError += 1
        If LCDBrightness <> LCDBrightness_2 Then iError += 1
        If RstScroll <> RstScroll_2 Then iError += 1
        If DmdYesNo <> DmdYesNo_2 Then iError += 1
        If IdmdThreshold <> IdmdThreshold_2 Then iError += 1
        If tIdmdDly <> tIdmdDly_2 Then iError += 1
        If CLPULevel <> CLPULevel_2 Then iError += 1
        If CLPUDelay <> CLPUDelay_2 Then iError += 1
        If CLPUElement <> CLPUElement_2 Then iError += 1
        If CBOpenYesNo <> CBOpenYesNo_2 Then iError += 1
        If CBOpenTime <> CBOpenTime_2 Then iError += 1
        If CbCloseYesNo <> CbCloseYesNo_2 Then iError += 1
        If CBCloseTime <> CBCloseTime_2 Then iError += 1
        If CBOperationsYesNo <> CBOperationsYesNo_2 Then iError += 1
        If CBOperations <> CBOperations_2 Then iError += 1
        If CBEAmpsYesNo <> CBEAmpsYesNo_2 Then iError += 1
        If CBEAmps <> CBEAmps_2 Then iError += 1
        If CB_n <> CB_n_2 Then iError += 1
        If DistRecno <> DistRecno_2 Then iError += 1
        If DistPreTime <> DistPreTime_2 Then iError += 1
        If DistRecTrigger <> DistRecTrigger_2 Then iError += 1
        'autoreclose_G1
        If ARYesNo_G1 <> ARYesNo_G1_2 Then iError += 1
        If ARtD1_G1 <> ARtD1_G1_2 Then iError += 1
        If ARtD2_G1 <> ARtD2_G1_2 Then iError += 1
        If ARtD3_G1 <> ARtD3_G1_2 Then iError += 1
        If ARtD4_G1 <> ARtD4_G1_2 Then iError += 1
        If ARReclaimTime_G1 <> ARReclaimTime_G1_2 Then iError += 1
        If ARInhibitTime_G1 <> ARInhibitTime_G1_2 Then iError += 1
        If ARPhaseCyc_G1 <> ARPhaseCyc_G1_2 Then iError += 1
        If AREarthCyc_G1 <> AREarthCyc_G1_2 Then iError += 1
        If ARtILowCyc4_G1 <> ARtILowCyc4_G1_2 Then iError += 1
        If ARtILowCyc3_G1 <> ARtILowCyc3_G1_2 Then iError += 1
        If ARtILowCyc2_G1 <> ARtILowCyc2_G1_2 Then iError += 1
        If ARtILowCyc1_G1 <> ARtILowCyc1_G1_2 Then iError += 1
        If ARtIHighCyc4_G1 <> ARtIHighCyc4_G1_2 Then iError += 1
        If ARtIHighCyc3_G1 <> ARtIHighCyc3_G1_2 Then iError += 1
        If ARtIHighCyc2_G1 <> ARtIHighCyc2_G1_2 Then iError += 1
        If ARtIHighCyc1_G1 <> ARtIHighCyc1_G1_2 Then iError += 1
        If ARtIxHighCyc4_G1 <> ARtIxHighCyc4_G1_2 Then iError += 1
        If ARtIxHighCyc3_G1 <> ARtIxHighCyc3_G1_2 Then iError += 1
        If ARtIxHighCyc2_G1 <> ARtIxHighCyc2_G1_2 Then iError += 1
        If ARtIxHighCyc1_G1 <> ARtIxHighCyc1_G1_2 Then iError += 1
        If ARtEFLowCyc4_G1 <> ARtEFLowCyc4_G1_2 Then iError += 1
        If ARtEFLowCyc3_G1 <> ARtEFLowCyc3_G1_2 Then iError += 1
        If ARtEFLowCyc2_G1 <> ARtEFLowCyc2_G1_2 Then iError += 1
        If ARtEFLowCyc1_G1 <> ARtEFLowCyc1_G1_2 Then iError += 1
        If ARtEFHighCyc4_G1 <> ARtEFHighCyc4_G1_2 Then iError += 1
        If ARtEFHighCyc3_G1 <> ARtEFHighCyc3_G1_2 Then iError += 1
        If ARtEFHighCyc2_G1 <> ARtEFHighCyc2_G1_2 Then iError += 1
        If ARtEFHighCyc1_G1 <> ARtEFHighCyc1_G1_2 Then iError += 1
        If ARtEFxHighCyc4_G1 <> ARtEFxHighCyc4_G1_2 Then iError += 1
        If ARtEFxHighCyc3_G1 <> ARtEFxHighCyc3_G1_2 Then iError += 1
        If ARtEFxHighCyc2_G1 <> ARtEFxHighCyc2_G1_2 Then iError += 1
        If ARtEFxHighCyc1_G1 <> ARtEFxHighCyc1_G1_2 Then iError += 1
        If ARtAux1Cyc4_G1 <> ARtAux1Cyc4_G1_2 Then iError += 1
        If ARtAux1Cyc3_G1 <> ARtAux1Cyc3_G1_2 Then iError += 1
        If ARtAux1Cyc2_G1 <> ARtAux1Cyc2_G1_2 Then iError += 1
        If ARtAux1Cyc1_G1 <> ARtAux1Cyc1_G1_2 Then iError += 1
        If ARtAux2Cyc4_G1 <> ARtAux2Cyc4_G1_2 Then iError += 1
        If ARtAux2Cyc3_G1 <> ARtAux2Cyc3_G1_2 Then iError += 1
        If ARtAux2Cyc2_G1 <> ARtAux2Cyc2_G1_2 Then iError += 1
        If ARtAux2Cyc1_G1 <> ARtAux2Cyc1_G1_2 Then iError += 1

        'autoreclose_G2
        If ARYesNo_G2 <> ARYesNo_G2_2 Then iError += 1
        If ARtD1_G2 <> ARtD1_G2_2 Then iError += 1
        If ARtD2_G2 <> ARtD2_G2_2 Then iError += 1
        If ARtD3_G2 <> ARtD3_G2_2 Then iError += 1
        If ARtD4_G2 <> ARtD4_G2_2 Then iError += 1
        If ARReclaimTime_G2 <> ARReclaimTime_G2_2 Then iError += 1
        If ARInhibitTime_G2 <> ARInhibitTime_G2_2 Then iError += 1
        If ARPhaseCyc_G2 <> ARPhaseCyc_G2_2 Then iError += 1
        If AREarthCyc_G2 <> AREarthCyc_G2_2 Then iError += 1
        If ARtILowCyc4_G2 <> ARtILowCyc4_G2_2 Then iError += 1
        If ARtILowCyc3_G2 <> ARtILowCyc3_G2_2 Then iError += 1
        If ARtILowCyc2_G2 <> ARtILowCyc2_G2_2 Then iError += 1
        If ARtILowCyc1_G2 <> ARtILowCyc1_G2_2 Then iError += 1
        If ARtIHighCyc4_G2 <> ARtIHighCyc4_G2_2 Then iError += 1
        If ARtIHighCyc3_G2 <> ARtIHighCyc3_G2_2 Then iError += 1
        If ARtIHighCyc2_G2 <> ARtIHighCyc2_G2_2 Then iError += 1
        If ARtIHighCyc1_G2 <> ARtIHighCyc1_G2_2 Then iError += 1
        If ARtIxHighCyc4_G2 <> ARtIxHighCyc4_G2_2 Then iError += 1
        If ARtIxHighCyc3_G2 <> ARtIxHighCyc3_G2_2 Then iError += 1
        If ARtIxHighCyc2_G2 <> ARtIxHighCyc2_G2_2 Then iError += 1
        If ARtIxHighCyc1_G2 <> ARtIxHighCyc1_G2_2 Then iError += 1
        If ARtEFLowCyc4_G2 <> ARtEFLowCyc4_G2_2 Then iError += 1
        If ARtEFLowCyc3_G2 <> ARtEFLowCyc3_G2_2 Then iError += 1
        If ARtEFLowCyc2_G2 <> ARtEFLowCyc2_G2_2 Then iError += 1
        If ARtEFLowCyc1_G2 <> ARtEFLowCyc1_G2_2 Then iError += 1
        If ARtEFHighCyc4_G2 <> ARtEFHighCyc4_G2_2 Then iError += 1
        If ARtEFHighCyc3_G2 <> ARtEFHighCyc3_G2_2 Then iError += 1
        If ARtEFHighCyc2_G2 <> ARtEFHighCyc2_G2_2 Then iError += 1
        If ARtEFHighCyc1_G2 <> ARtEFHighCyc1_G2_2 Then iError += 1
        If ARtEFxHighCyc4_G2 <> ARtEFxHighCyc4_G2_2 Then iError += 1
        If ARtEFxHighCyc3_G2 <> ARtEFxHighCyc3_G2_2 Then iError += 1
        If ARtEFxHighCyc2_G2 <> ARtEFxHighCyc2_G2_2 Then iError += 1
        If ARtEFxHighCyc1_G2 <> ARtEFxHighCyc1_G2_2 Then iError += 1
        If ARtAux1Cyc4_G2 <> ARtAux1Cyc4_G2_2 Then iError += 1
        If ARtAux1Cyc3_G2 <> ARtAux1Cyc3_G2_2 Then iError += 1
        If ARtAux1Cyc2_G2 <> ARtAux1Cyc2_G2_2 Then iError += 1
        If ARtAux1Cyc1_G2 <> ARtAux1Cyc1_G2_2 Then iError += 1
        If ARtAux2Cyc4_G2 <> ARtAux2Cyc4_G2_2 Then iError += 1
        If ARtAux2Cyc3_G2 <> ARtAux2Cyc3_G2_2 Then iError += 1
        If ARtAux2Cyc2_G2 <> ARtAux2Cyc2_G2_2 Then iError += 1
        If ARtAux2Cyc1_G2 <> ARtAux2Cyc1_G2_2 Then iError += 1

        ' LED1 to LED4 contribute 8 checks on every call.
        If LED1Conf1 <> LED1Conf1_2 Then iError += 1
        If LED1Conf2 <> LED1Conf2_2 Then iError += 1
        If LED2Conf1 <> LED2Conf1_2 Then iError += 1
        If LED2Conf2 <> LED2Conf2_2 Then iError += 1
        If LED3Conf1 <> LED3Conf1_2 Then iError += 1
        If LED3Conf2 <> LED3Conf2_2 Then iError += 1
        If LED4Conf1 <> LED4Conf1_2 Then iError += 1
        If LED4Conf2 <> LED4Conf2_2 Then iError += 1

        ' These 8 LED checks run only when BIGPANEL is exactly 1. Any other value, including 2,
        ' leaves them out.
        If BIGPANEL = 1 Then
            If LED5Conf1 <> LED5Conf1_2 Then iError += 1
            If LED5Conf2 <> LED5Conf2_2 Then iError += 1
            If LED6Conf1 <> LED6Conf1_2 Then iError += 1
            If LED6Conf2 <> LED6Conf2_2 Then iError += 1
            If LED7Conf1 <> LED7Conf1_2 Then iError += 1
            If LED7Conf2 <> LED7Conf2_2 Then iError += 1
            If LED8Conf1 <> LED8Conf1_2 Then iError += 1
            If LED8Conf2 <> LED8Conf2_2 Then iError += 1
        End If

        'ocef/Line
        If ILowYesNo_G1 <> ILowYesNo_G1_2 Then iError += 1
        If ILowThreshold_G1 <> ILowThreshold_G1_2 Then iError += 1
        If ILowDlyType_G1 <> ILowDlyType_G1_2 Then iError += 1
        If ILowIDMTCurve_G1 <> ILowIDMTCurve_G1_2 Then iError += 1
        If ILowTms_G1 <> ILowTms_G1_2 Then iError += 1
        If ILowDly_G1 <> ILowDly_G1_2 Then iError += 1
        If IHighYesNo_G1 <> IHighYesNo_G1_2 Then iError += 1
        If IHighThreshold_G1 <> IHighThreshold_G1_2 Then iError += 1
        If IHighDly_G1 <> IHighDly_G1_2 Then iError += 1

        If IxHighYesNo_G1 <> IxHighYesNo_G1_2 Then iError += 1
        If IxHighSample_G1 <> IxHighSample_G1_2 Then iError += 1
        If IxHighThreshold_G1 <> IxHighThreshold_G1_2 Then iError += 1
        If IxHighDly_G1 <> IxHighDly_G1_2 Then iError += 1

        If EFLowYesNo_G1 <> EFLowYesNo_G1_2 Then iError += 1
        If EFLowThreshold_G1 <> EFLowThreshold_G1_2 Then iError += 1
        If EFLowDlyType_G1 <> EFLowDlyType_G1_2 Then iError += 1
        If EFLowIDMTCurve_G1 <> EFLowIDMTCurve_G1_2 Then iError += 1
        If EFLowTms_G1 <> EFLowTms_G1_2 Then iError += 1
        If EFLowDly_G1 <> EFLowDly_G1_2 Then iError += 1
        If EFHighYesNo_G1 <> EFHighYesNo_G1_2 Then iError += 1
        If EFHighThreshold_G1 <> EFHighThreshold_G1_2 Then iError += 1
        If EFHighDly_G1 <> EFHighDly_G1_2 Then iError += 1

        If EFxHighYesNo_G1 <> EFxHighYesNo_G1_2 Then iError += 1
        If EFxHighSample_G1 <> EFxHighSample_G1_2 Then iError += 1
        If EFxHighThreshold_G1 <> EFxHighThreshold_G1_2 Then iError += 1
        If EFxHighDly_G1 <> EFxHighDly_G1_2 Then iError += 1

        If I2LowYesNo_G1 <> I2LowYesNo_G1_2 Then iError += 1
        If I2LowThreshold_G1 <> I2LowThreshold_G1_2 Then iError += 1
        If I2LowDlyType_G1 <> I2LowDlyType_G1_2 Then iError += 1
        If I2LowIDMTCurve_G1 <> I2LowIDMTCurve_G1_2 Then iError += 1
        If I2LowTms_G1 <> I2LowTms_G1_2 Then iError += 1
        If I2LowDly_G1 <> I2LowDly_G1_2 Then iError += 1
        If I2HighYesNo_G1 <> I2HighYesNo_G1_2 Then iError += 1
        If I2HighThreshold_G1 <> I2HighThreshold_G1_2 Then iError += 1
        If I2HighDly_G1 <> I2HighDly_G1_2 Then iError += 1

        If ThmlYesNo_G1 <> ThmlYesNo_G1_2 Then iError += 1
        If ThmlThreshold_G1 <> ThmlThreshold_G1_2 Then iError += 1
        If Thml_T_G1 <> Thml_T_G1_2 Then iError += 1
        If Thml_k_G1 <> Thml_k_G1_2 Then iError += 1
        If Thml_Trip_G1 <> Thml_Trip_G1_2 Then iError += 1
        If Thml_Alrm_G1 <> Thml_Alrm_G1_2 Then iError += 1

        'ocef/bus
        If ILowYesNo_G2 <> ILowYesNo_G2_2 Then iError += 1
        If ILowThreshold_G2 <> ILowThreshold_G2_2 Then iError += 1
        If ILowDlyType_G2 <> ILowDlyType_G2_2 Then iError += 1
        If ILowIDMTCurve_G2 <> ILowIDMTCurve_G2_2 Then iError += 1
        If ILowTms_G2 <> ILowTms_G2_2 Then iError += 1
        If ILowDly_G2 <> ILowDly_G2_2 Then iError += 1
        If IHighYesNo_G2 <> IHighYesNo_G2_2 Then iError += 1
        If IHighThreshold_G2 <> IHighThreshold_G2_2 Then iError += 1
        If IHighDly_G2 <> IHighDly_G2_2 Then iError += 1

        If IxHighYesNo_G2 <> IxHighYesNo_G2_2 Then iError += 1
        If IxHighSample_G2 <> IxHighSample_G2_2 Then iError += 1
        If IxHighThreshold_G2 <> IxHighThreshold_G2_2 Then iError += 1
        If IxHighDly_G2 <> IxHighDly_G2_2 Then iError += 1

        If EFLowYesNo_G2 <> EFLowYesNo_G2_2 Then iError += 1
        If EFLowThreshold_G2 <> EFLowThreshold_G2_2 Then iError += 1
        If EFLowDlyType_G2 <> EFLowDlyType_G2_2 Then iError += 1
        If EFLowIDMTCurve_G2 <> EFLowIDMTCurve_G2_2 Then iError += 1
        If EFLowTms_G2 <> EFLowTms_G2_2 Then iError += 1
        If EFLowDly_G2 <> EFLowDly_G2_2 Then iError += 1
        If EFHighYesNo_G2 <> EFHighYesNo_G2_2 Then iError += 1
        If EFHighThreshold_G2 <> EFHighThreshold_G2_2 Then iError += 1
        If EFHighDly_G2 <> EFHighDly_G2_2 Then iError += 1

        If EFxHighYesNo_G2 <> EFxHighYesNo_G2_2 Then iError += 1
        If EFxHighSample_G2 <> EFxHighSample_G2_2 Then iError += 1
        If EFxHighThreshold_G2 <> EFxHighThreshold_G2_2 Then iError += 1
        If EFxHighDly_G2 <> EFxHighDly_G2_2 Then iError += 1

        If I2LowYesNo_G2 <> I2LowYesNo_G2_2 Then iError += 1
        If I2LowThreshold_G2 <> I2LowThreshold_G2_2 Then iError += 1
        If I2LowDlyType_G2 <> I2LowDlyType_G2_2 Then iError += 1
        If I2LowIDMTCurve_G2 <> I2LowIDMTCurve_G2_2 Then iError += 1
        If I2LowTms_G2 <> I2LowTms_G2_2 Then iError += 1
        If I2LowDly_G2 <> I2LowDly_G2_2 Then iError += 1
        If I2HighYesNo_G2 <> I2HighYesNo_G2_2 Then iError += 1
        If I2HighThreshold_G2 <> I2HighThreshold_G2_2 Then iError += 1
        If I2HighDly_G2 <> I2HighDly_G2_2 Then iError += 1

        If ThmlYesNo_G2 <> ThmlYesNo_G2_2 Then iError += 1
        If ThmlThreshold_G2 <> ThmlThreshold_G2_2 Then iError += 1
        If Thml_T_G2 <> Thml_T_G2_2 Then iError += 1
        If Thml_k_G2 <> Thml_k_G2_2 Then iError += 1
        If Thml_Trip_G2 <> Thml_Trip_G2_2 Then iError += 1
        If Thml_Alrm_G2 <> Thml_Alrm_G2_2 Then iError += 1

        ' Inputs 1 and 2 add 5 checks each, on every call.
        If Ip1Func <> Ip1Func_2 Then iError += 1
        If Ip1AuxTimer <> Ip1AuxTimer_2 Then iError += 1
        If Ip1TCSDly <> Ip1TCSDly_2 Then iError += 1
        If Ip1Rst <> Ip1Rst_2 Then iError += 1
        If Ip1Blk <> Ip1Blk_2 Then iError += 1

        If Ip2Func <> Ip2Func_2 Then iError += 1
        If Ip2AuxTimer <> Ip2AuxTimer_2 Then iError += 1
        If Ip2TCSDly <> Ip2TCSDly_2 Then iError += 1
        If Ip2Rst <> Ip2Rst_2 Then iError += 1
        If Ip2Blk <> Ip2Blk_2 Then iError += 1

        ' Inputs 3 and 4 add 10 checks, only under BIGPANEL = 1, and compare against shadows that
        ' prepare_default filled only if BIGPANEL was already 1 when it ran.
        If BIGPANEL = 1 Then
            If Ip3Func <> Ip3Func_2 Then iError += 1
            If Ip3AuxTimer <> Ip3AuxTimer_2 Then iError += 1
            If Ip3TCSDly <> Ip3TCSDly_2 Then iError += 1
            If Ip3Rst <> Ip3Rst_2 Then iError += 1
            If Ip3Blk <> Ip3Blk_2 Then iError += 1

            If Ip4Func <> Ip4Func_2 Then iError += 1
            If Ip4AuxTimer <> Ip4AuxTimer_2 Then iError += 1
            If Ip4TCSDly <> Ip4TCSDly_2 Then iError += 1
            If Ip4Rst <> Ip4Rst_2 Then iError += 1
            If Ip4Blk <> Ip4Blk_2 Then iError += 1
        End If

        ' IRFYesNo and output 1's two fields are unconditional.
        If IRFYesNo <> IRFYesNo_2 Then iError += 1

        If Op1Rst <> Op1Rst_2 Then iError += 1
        If Op1Link <> Op1Link_2 Then iError += 1

        If Op2Func <> Op2Func_2 Then iError += 1
        If Op2Rst <> Op2Rst_2 Then iError += 1
        If Op2Link <> Op2Link_2 Then iError += 1
        ' Op2Link2_2 is not assigned by prepare_default. Unless other code sets it, it holds zero,
        ' so any nonzero live Op2Link2 adds 1. The Link2 checks of outputs 3 to 5 behave the same
        ' way.
        If Op2Link2 <> Op2Link2_2 Then iError += 1
        If Op2CBFP_Dly <> Op2CBFP_Dly_2 Then iError += 1
        If Op2CBFP_InclAux <> Op2CBFP_InclAux_2 Then iError += 1

        If Op3Func <> Op3Func_2 Then iError += 1
        If Op3Rst <> Op3Rst_2 Then iError += 1
        If Op3Link <> Op3Link_2 Then iError += 1
        If Op3Link2 <> Op3Link2_2 Then iError += 1
        If Op3CBFP_Dly <> Op3CBFP_Dly_2 Then iError += 1
        If Op3CBFP_InclAux <> Op3CBFP_InclAux_2 Then iError += 1

        If Op4Func <> Op4Func_2 Then iError += 1
        If Op4Rst <> Op4Rst_2 Then iError += 1
        If Op4Link <> Op4Link_2 Then iError += 1
        If Op4Link2 <> Op4Link2_2 Then iError += 1
        If Op4CBFP_Dly <> Op4CBFP_Dly_2 Then iError += 1
        If Op4CBFP_InclAux <> Op4CBFP_InclAux_2 Then iError += 1

        ' Output 5 adds 6 checks under BIGPANEL = 1.
        If BIGPANEL = 1 Then
            If Op5Func <> Op5Func_2 Then iError += 1
            If Op5Rst <> Op5Rst_2 Then iError += 1
            If Op5Link <> Op5Link_2 Then iError += 1
            If Op5Link2 <> Op5Link2_2 Then iError += 1
            If Op5CBFP_Dly <> Op5CBFP_Dly_2 Then iError += 1
            If Op5CBFP_InclAux <> Op5CBFP_InclAux_2 Then iError += 1
        End If

        ' The test is for Inrush_Blk equal to 1. With any other value these four checks are
        ' skipped, so inrush changes go uncounted even though Set_default still restores the
        ' inrush defaults.
        If Inrush_Blk = 1 Then
            If InrYesNo <> InrYesNo_2 Then iError += 1
            If InrH2Ratio <> InrH2Ratio_2 Then iError += 1
            If InrtReset <> InrtReset_2 Then iError += 1
            If InrBlk <> InrBlk_2 Then iError += 1
        End If

        ' The count is returned as is, with no cap or sign. It cannot go negative because it only
        ' ever increments from 0.
        Return iError

    End Function


    ''' <summary>
    ''' Overwrites the live settings with the shadow values and does not call prepare_default first,
    ''' so running it before prepare_default copies zeros into every live setting it touches. Its
    ''' list matches VerifyDefaultSetting's, except that SynTime is also copied and the inrush
    ''' fields are copied whatever Inrush_Blk holds. Nothing is returned. Straight after, with
    ''' BIGPANEL unchanged, VerifyDefaultSetting finds each copied pair equal.
    ''' </summary>
    Public Sub Set_default()
        ' The assignments do not depend on each other, so their order carries no meaning. What
        ' matters is that this list, the declarations and the comparison list name the same
        ' settings.
        Freq = Freq_2
        TimeWindow = TimeWindow_2
        LCTPri = LCTPri_2
        ECTPri = ECTPri_2
        LCTSec = LCTSec_2
        ECTSec = ECTSec_2
        ' This is the one copy with no matching check in VerifyDefaultSetting.
        SynTime = SynTime_2
        DateFormat = DateFormat_2
        TimeFormat = TimeFormat_2
        ChangeGrp = ChangeGrp_2
        SettingGrp = SettingGrp_2
        LCDOnTime = LCDOnTime_2
        LCDBrightness = LCDBrightness_2
        RstScroll = RstScroll_2
        DmdYesNo = DmdYesNo_2
        IdmdThreshold = IdmdThreshold_2
        tIdmdDly = tIdmdDly_2
        CLPULevel = CLPULevel_2
        CLPUDelay = CLPUDelay_2
        CLPUElement = CLPUElement_2
        CBOpenYesNo = CBOpenYesNo_2
        CBOpenTime = CBOpenTime_2
        CbCloseYesNo = CbCloseYesNo_2
        CBCloseTime = CBCloseTime_2
        CBOperationsYesNo = CBOperationsYesNo_2
        CBOperations = CBOperations_2
        CBEAmpsYesNo = CBEAmpsYesNo_2
        CBEAmps = CBEAmps_2
        CB_n = CB_n_2
        DistRecno = DistRecno_2
        DistPreTime = DistPreTime_2
        DistRecTrigger = DistRecTrigger_2
        'autoreclose_G1
        ARYesNo_G1 = ARYesNo_G1_2
        ARtD1_G1 = ARtD1_G1_2
        ARtD2_G1 = ARtD2_G1_2
        ARtD3_G1 = ARtD3_G1_2
        ARtD4_G1 = ARtD4_G1_2
        ARReclaimTime_G1 = ARReclaimTime_G1_2
        ARInhibitTime_G1 = ARInhibitTime_G1_2
        ARPhaseCyc_G1 = ARPhaseCyc_G1_2
        AREarthCyc_G1 = AREarthCyc_G1_2
        ARtILowCyc4_G1 = ARtILowCyc4_G1_2
        ARtILowCyc3_G1 = ARtILowCyc3_G1_2
        ARtILowCyc2_G1 = ARtILowCyc2_G1_2
        ARtILowCyc1_G1 = ARtILowCyc1_G1_2
        ARtIHighCyc4_G1 = ARtIHighCyc4_G1_2
        ARtIHighCyc3_G1 = ARtIHighCyc3_G1_2
        ARtIHighCyc2_G1 = ARtIHighCyc2_G1_2
        ARtIHighCyc1_G1 = ARtIHighCyc1_G1_2
        ARtIxHighCyc4_G1 = ARtIxHighCyc4_G1_2
        ARtIxHighCyc3_G1 = ARtIxHighCyc3_G1_2
        ARtIxHighCyc2_G1 = ARtIxHighCyc2_G1_2
        ARtIxHighCyc1_G1 = ARtIxHighCyc1_G1_2
        ARtEFLowCyc4_G1 = ARtEFLowCyc4_G1_2
        ARtEFLowCyc3_G1 = ARtEFLowCyc3_G1_2
        ARtEFLowCyc2_G1 = ARtEFLowCyc2_G1_2
        ARtEFLowCyc1_G1 = ARtEFLowCyc1_G1_2
        ARtEFHighCyc4_G1 = ARtEFHighCyc4_G1_2
        ARtEFHighCyc3_G1 = ARtEFHighCyc3_G1_2
        ARtEFHighCyc2_G1 = ARtEFHighCyc2_G1_2
        ARtEFHighCyc1_G1 = ARtEFHighCyc1_G1_2
        ARtEFxHighCyc4_G1 = ARtEFxHighCyc4_G1_2
        ARtEFxHighCyc3_G1 = ARtEFxHighCyc3_G1_2
        ARtEFxHighCyc2_G1 = ARtEFxHighCyc2_G1_2
        ARtEFxHighCyc1_G1 = ARtEFxHighCyc1_G1_2
        ARtAux1Cyc4_G1 = ARtAux1Cyc4_G1_2
        ARtAux1Cyc3_G1 = ARtAux1Cyc3_G1_2
        ARtAux1Cyc2_G1 = ARtAux1Cyc2_G1_2
        ARtAux1Cyc1_G1 = ARtAux1Cyc1_G1_2
        ARtAux2Cyc4_G1 = ARtAux2Cyc4_G1_2
        ARtAux2Cyc3_G1 = ARtAux2Cyc3_G1_2
        ARtAux2Cyc2_G1 = ARtAux2Cyc2_G1_2
        ARtAux2Cyc1_G1 = ARtAux2Cyc1_G1_2

        'autoreclose_G2
        ARYesNo_G2 = ARYesNo_G2_2
        ARtD1_G2 = ARtD1_G2_2
        ARtD2_G2 = ARtD2_G2_2
        ARtD3_G2 = ARtD3_G2_2
        ARtD4_G2 = ARtD4_G2_2
        ARReclaimTime_G2 = ARReclaimTime_G2_2
        ARInhibitTime_G2 = ARInhibitTime_G2_2
        ARPhaseCyc_G2 = ARPhaseCyc_G2_2
        AREarthCyc_G2 = AREarthCyc_G2_2
        ARtILowCyc4_G2 = ARtILowCyc4_G2_2
        ARtILowCyc3_G2 = ARtILowCyc3_G2_2
        ARtILowCyc2_G2 = ARtILowCyc2_G2_2
        ARtILowCyc1_G2 = ARtILowCyc1_G2_2
        ARtIHighCyc4_G2 = ARtIHighCyc4_G2_2
        ARtIHighCyc3_G2 = ARtIHighCyc3_G2_2
        ARtIHighCyc2_G2 = ARtIHighCyc2_G2_2
        ARtIHighCyc1_G2 = ARtIHighCyc1_G2_2
        ARtIxHighCyc4_G2 = ARtIxHighCyc4_G2_2
        ARtIxHighCyc3_G2 = ARtIxHighCyc3_G2_2
        ARtIxHighCyc2_G2 = ARtIxHighCyc2_G2_2
        ARtIxHighCyc1_G2 = ARtIxHighCyc1_G2_2
        ARtEFLowCyc4_G2 = ARtEFLowCyc4_G2_2
        ARtEFLowCyc3_G2 = ARtEFLowCyc3_G2_2
        ARtEFLowCyc2_G2 = ARtEFLowCyc2_G2_2
        ARtEFLowCyc1_G2 = ARtEFLowCyc1_G2_2
        ARtEFHighCyc4_G2 = ARtEFHighCyc4_G2_2
        ARtEFHighCyc3_G2 = ARtEFHighCyc3_G2_2
        ARtEFHighCyc2_G2 = ARtEFHighCyc2_G2_2
        ARtEFHighCyc1_G2 = ARtEFHighCyc1_G2_2
        ARtEFxHighCyc4_G2 = ARtEFxHighCyc4_G2_2
        ARtEFxHighCyc3_G2 = ARtEFxHighCyc3_G2_2
        ARtEFxHighCyc2_G2 = ARtEFxHighCyc2_G2_2
        ARtEFxHighCyc1_G2 = ARtEFxHighCyc1_G2_2
        ARtAux1Cyc4_G2 = ARtAux1Cyc4_G2_2
        ARtAux1Cyc3_G2 = ARtAux1Cyc3_G2_2
        ARtAux1Cyc2_G2 = ARtAux1Cyc2_G2_2
        ARtAux1Cyc1_G2 = ARtAux1Cyc1_G2_2
        ARtAux2Cyc4_G2 = ARtAux2Cyc4_G2_2
        ARtAux2Cyc3_G2 = ARtAux2Cyc3_G2_2
        ARtAux2Cyc2_G2 = ARtAux2Cyc2_G2_2
        ARtAux2Cyc1_G2 = ARtAux2Cyc1_G2_2

        ' LED1 to LED4 are always copied.
        LED1Conf1 = LED1Conf1_2
        LED1Conf2 = LED1Conf2_2
        LED2Conf1 = LED2Conf1_2
        LED2Conf2 = LED2Conf2_2
        LED3Conf1 = LED3Conf1_2
        LED3Conf2 = LED3Conf2_2
        LED4Conf1 = LED4Conf1_2
        LED4Conf2 = LED4Conf2_2

        ' LED5 to LED8 are copied only under BIGPANEL = 1. On a small panel the live values stay
        ' as they were, and VerifyDefaultSetting ignores them too, so the count still reaches 0.
        If BIGPANEL = 1 Then
            LED5Conf1 = LED5Conf1_2
            LED5Conf2 = LED5Conf2_2
            LED6Conf1 = LED6Conf1_2
            LED6Conf2 = LED6Conf2_2
            LED7Conf1 = LED7Conf1_2
            LED7Conf2 = LED7Conf2_2
            LED8Conf1 = LED8Conf1_2
            LED8Conf2 = LED8Conf2_2
        End If

        'ocef/Line
        ILowYesNo_G1 = ILowYesNo_G1_2
        ILowThreshold_G1 = ILowThreshold_G1_2
        ILowDlyType_G1 = ILowDlyType_G1_2
        ILowIDMTCurve_G1 = ILowIDMTCurve_G1_2
        ILowTms_G1 = ILowTms_G1_2
        ILowDly_G1 = ILowDly_G1_2
        IHighYesNo_G1 = IHighYesNo_G1_2
        IHighThreshold_G1 = IHighThreshold_G1_2
        IHighDly_G1 = IHighDly_G1_2

        IxHighYesNo_G1 = IxHighYesNo_G1_2
        IxHighSample_G1 = IxHighSample_G1_2
        IxHighThreshold_G1 = IxHighThreshold_G1_2
        IxHighDly_G1 = IxHighDly_G1_2

        EFLowYesNo_G1 = EFLowYesNo_G1_2
        EFLowThreshold_G1 = EFLowThreshold_G1_2
        EFLowDlyType_G1 = EFLowDlyType_G1_2
        EFLowIDMTCurve_G1 = EFLowIDMTCurve_G1_2
        EFLowTms_G1 = EFLowTms_G1_2
        EFLowDly_G1 = EFLowDly_G1_2
        EFHighYesNo_G1 = EFHighYesNo_G1_2
        EFHighThreshold_G1 = EFHighThreshold_G1_2
        EFHighDly_G1 = EFHighDly_G1_2

        EFxHighYesNo_G1 = EFxHighYesNo_G1_2
        EFxHighSample_G1 = EFxHighSample_G1_2
        EFxHighThreshold_G1 = EFxHighThreshold_G1_2
        EFxHighDly_G1 = EFxHighDly_G1_2

        I2LowYesNo_G1 = I2LowYesNo_G1_2
        I2LowThreshold_G1 = I2LowThreshold_G1_2
        I2LowDlyType_G1 = I2LowDlyType_G1_2
        I2LowIDMTCurve_G1 = I2LowIDMTCurve_G1_2
        I2LowTms_G1 = I2LowTms_G1_2
        I2LowDly_G1 = I2LowDly_G1_2
        I2HighYesNo_G1 = I2HighYesNo_G1_2
        I2HighThreshold_G1 = I2HighThreshold_G1_2
        I2HighDly_G1 = I2HighDly_G1_2

        ThmlYesNo_G1 = ThmlYesNo_G1_2
        ThmlThreshold_G1 = ThmlThreshold_G1_2
        Thml_T_G1 = Thml_T_G1_2
        Thml_k_G1 = Thml_k_G1_2
        Thml_Trip_G1 = Thml_Trip_G1_2
        Thml_Alrm_G1 = Thml_Alrm_G1_2

        'ocef/bus
        ILowYesNo_G2 = ILowYesNo_G2_2
        ILowThreshold_G2 = ILowThreshold_G2_2
        ILowDlyType_G2 = ILowDlyType_G2_2
        ILowIDMTCurve_G2 = ILowIDMTCurve_G2_2
        ILowTms_G2 = ILowTms_G2_2
        ILowDly_G2 = ILowDly_G2_2
        IHighYesNo_G2 = IHighYesNo_G2_2
        IHighThreshold_G2 = IHighThreshold_G2_2
        IHighDly_G2 = IHighDly_G2_2

        IxHighYesNo_G2 = IxHighYesNo_G2_2
        IxHighSample_G2 = IxHighSample_G2_2
        IxHighThreshold_G2 = IxHighThreshold_G2_2
        IxHighDly_G2 = IxHighDly_G2_2

        EFLowYesNo_G2 = EFLowYesNo_G2_2
        EFLowThreshold_G2 = EFLowThreshold_G2_2
        EFLowDlyType_G2 = EFLowDlyType_G2_2
        EFLowIDMTCurve_G2 = EFLowIDMTCurve_G2_2
        EFLowTms_G2 = EFLowTms_G2_2
        EFLowDly_G2 = EFLowDly_G2_2
        EFHighYesNo_G2 = EFHighYesNo_G2_2
        EFHighThreshold_G2 = EFHighThreshold_G2_2
        EFHighDly_G2 = EFHighDly_G2_2

        EFxHighYesNo_G2 = EFxHighYesNo_G2_2
        EFxHighSample_G2 = EFxHighSample_G2_2
        EFxHighThreshold_G2 = EFxHighThreshold_G2_2
        EFxHighDly_G2 = EFxHighDly_G2_2

        I2LowYesNo_G2 = I2LowYesNo_G2_2
        I2LowThreshold_G2 = I2LowThreshold_G2_2
        I2LowDlyType_G2 = I2LowDlyType_G2_2
        I2LowIDMTCurve_G2 = I2LowIDMTCurve_G2_2
        I2LowTms_G2 = I2LowTms_G2_2
        I2LowDly_G2 = I2LowDly_G2_2
        I2HighYesNo_G2 = I2HighYesNo_G2_2
        I2HighThreshold_G2 = I2HighThreshold_G2_2
        I2HighDly_G2 = I2HighDly_G2_2

        ThmlYesNo_G2 = ThmlYesNo_G2_2
        ThmlThreshold_G2 = ThmlThreshold_G2_2
        Thml_T_G2 = Thml_T_G2_2
        Thml_k_G2 = Thml_k_G2_2
        Thml_Trip_G2 = Thml_Trip_G2_2
        Thml_Alrm_G2 = Thml_Alrm_G2_2

        ' Inputs 1 and 2 are always copied.
        Ip1Func = Ip1Func_2
        Ip1AuxTimer = Ip1AuxTimer_2
        Ip1TCSDly = Ip1TCSDly_2
        Ip1Rst = Ip1Rst_2
        Ip1Blk = Ip1Blk_2

        Ip2Func = Ip2Func_2
        Ip2AuxTimer = Ip2AuxTimer_2
        Ip2TCSDly = Ip2TCSDly_2
        Ip2Rst = Ip2Rst_2
        Ip2Blk = Ip2Blk_2

        ' Inputs 3 and 4 are copied only when BIGPANEL = 1, which is the same condition their
        ' shadows and checks use.
        If BIGPANEL = 1 Then
            Ip3Func = Ip3Func_2
            Ip3AuxTimer = Ip3AuxTimer_2
            Ip3TCSDly = Ip3TCSDly_2
            Ip3Rst = Ip3Rst_2
            Ip3Blk = Ip3Blk_2

            Ip4Func = Ip4Func_2
            Ip4AuxTimer = Ip4AuxTimer_2
            Ip4TCSDly = Ip4TCSDly_2
            Ip4Rst = Ip4Rst_2
            Ip4Blk = Ip4Blk_2
        End If

        ' IRFYesNo is copied unconditionally, like its check.
        IRFYesNo = IRFYesNo_2

        Op1Rst = Op1Rst_2
        Op1Link = Op1Link_2

        Op2Func = Op2Func_2
        Op2Rst = Op2Rst_2
        Op2Link = Op2Link_2
        ' Op2Link2 receives whatever Op2Link2_2 holds, which prepare_default leaves untouched. The
        ' same applies to the other Link2 copies.
        Op2Link2 = Op2Link2_2
        Op2CBFP_Dly = Op2CBFP_Dly_2
        Op2CBFP_InclAux = Op2CBFP_InclAux_2

        Op3Func = Op3Func_2
        Op3Rst = Op3Rst_2
        Op3Link = Op3Link_2
        Op3Link2 = Op3Link2_2
        Op3CBFP_Dly = Op3CBFP_Dly_2
        Op3CBFP_InclAux = Op3CBFP_InclAux_2

        Op4Func = Op4Func_2
        Op4Rst = Op4Rst_2
        Op4Link = Op4Link_2
        Op4Link2 = Op4Link2_2
        Op4CBFP_Dly = Op4CBFP_Dly_2
        Op4CBFP_InclAux = Op4CBFP_InclAux_2

        ' Output 5 is copied under BIGPANEL = 1 only.
        If BIGPANEL = 1 Then
            Op5Func = Op5Func_2
            Op5Rst = Op5Rst_2
            Op5Link = Op5Link_2
            Op5Link2 = Op5Link2_2
            Op5CBFP_Dly = Op5CBFP_Dly_2
            Op5CBFP_InclAux = Op5CBFP_InclAux_2
        End If

        ' Unlike in VerifyDefaultSetting, the inrush settings are restored with no Inrush_Blk
        ' test. Resetting to defaults therefore changes them even on a device where the count
        ' ignores them.
        InrYesNo = InrYesNo_2
        InrH2Ratio = InrH2Ratio_2
        InrtReset = InrtReset_2
        InrBlk = InrBlk_2

    End Sub
End Module
