' Copies relay protection settings between the form's stored whole-number fields and its controls,
' in both directions. The Set_to_ methods load stored values into controls, and the _to_Set
' methods read the controls back into the same fields. A value survives a round trip only because
' both sides share the same conventions: thresholds and times are kept in hundredths and divided
' or multiplied by 100, list choices are kept as the selection index, and enable flags are 0 for
' No and 1 for Yes. During loading, key_pressed is set to 1 before scaled numeric assignments.
' Thml settings are loaded by Set_to_Protection_G1 but saved by Protection_G1_P2_to_Set, so
' loading and saving split the fields differently.
Option Strict Off
Option Explicit On

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the group 1 ILow, IHigh, IxHigh, EFLow, EFHigh, EFxHigh, I2Low, I2High and Thml
    ''' settings into their controls. Each block follows the same pattern: flag, then scaled values,
    ''' then list indices. It ends by clearing key_pressed to 0.
    ''' </summary>
    Private Sub Set_to_Protection_G1()

        ' Relay settings

        If ILowYesNo_G1 = 0 Then
            ctrILowNo_G1.Checked = True
            ctrILowYes_G1.Checked = False
        Else
            ctrILowNo_G1.Checked = False
            ctrILowYes_G1.Checked = True
        End If

        ' key_pressed is set to 1 immediately before each divided-by-100 Value assignment in these
        ' loaders, so anything reading it during that assignment sees 1. The SelectedIndex
        ' assignments in between get no fresh set of their own.
        key_pressed = 1
        ' The stored value is in hundredths: 150 / 100 is computed as the Double 1.5, and CDec
        ' turns it into 1.5 for the control. Protection_G1_to_Set reverses this with Value * 100.
        ctrILowThreshold_G1.Value = CDec(ILowThreshold_G1 / 100)
        ' The stored number is used directly as the list position, so it must lie within the
        ' control's item range for the index assignment to succeed. Protection_G1_to_Set stores
        ' SelectedIndex back unchanged.
        ctrILowDlyType_G1.SelectedIndex = CInt(ILowDlyType_G1)
        ctrILowIDMTCurve_G1.SelectedIndex = CInt(ILowIDMTCurve_G1)
        key_pressed = 1
        ctrILowTms_G1.Value = CDec(ILowTms_G1 / 100)
        key_pressed = 1
        ctrILowDly_G1.Value = CDec(ILowDly_G1 / 100)

        If IHighYesNo_G1 = 0 Then
            ctrIHighNo_G1.Checked = True
            ctrIHighYes_G1.Checked = False
        Else
            ctrIHighNo_G1.Checked = False
            ctrIHighYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrIHighThreshold_G1.Value = CDec(IHighThreshold_G1 / 100)
        key_pressed = 1
        ctrIHighDly_G1.Value = CDec(IHighDly_G1 / 100)

        If IxHighYesNo_G1 = 0 Then
            ctrIxHighNo_G1.Checked = True
            ctrIxHighYes_G1.Checked = False
        Else
            ctrIxHighNo_G1.Checked = False
            ctrIxHighYes_G1.Checked = True
        End If

        ' Sample is only an index with no scaling, unlike the threshold and delay that follow it.
        ctrIxHighSample_G1.SelectedIndex = CInt(IxHighSample_G1)
        key_pressed = 1
        ctrIxHighThreshold_G1.Value = CDec(IxHighThreshold_G1 / 100)
        key_pressed = 1
        ctrIxHighDly_G1.Value = CDec(IxHighDly_G1 / 100)

        If EFLowYesNo_G1 = 0 Then
            ctrEFLowNo_G1.Checked = True
            ctrEFLowYes_G1.Checked = False
        Else
            ctrEFLowNo_G1.Checked = False
            ctrEFLowYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrEFLowThreshold_G1.Value = CDec(EFLowThreshold_G1 / 100)
        ctrEFLowDlyType_G1.SelectedIndex = CInt(EFLowDlyType_G1)
        ctrEFLowIDMTCurve_G1.SelectedIndex = CInt(EFLowIDMTCurve_G1)
        key_pressed = 1
        ctrEFLowTMS_G1.Value = CDec(EFLowTms_G1 / 100)
        key_pressed = 1
        ctrEFLowDly_G1.Value = CDec(EFLowDly_G1 / 100)

        If EFHighYesNo_G1 = 0 Then
            ctrEFHighNo_G1.Checked = True
            ctrEFHighYes_G1.Checked = False
        Else
            ctrEFHighNo_G1.Checked = False
            ctrEFHighYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrEFHighThreshold_G1.Value = CDec(EFHighThreshold_G1 / 100)
        key_pressed = 1
        ctrEFHighDly_G1.Value = CDec(EFHighDly_G1 / 100)

        If EFxHighYesNo_G1 = 0 Then
            ctrEFxHighNo_G1.Checked = True
            ctrEFxHighYes_G1.Checked = False
        Else
            ctrEFxHighNo_G1.Checked = False
            ctrEFxHighYes_G1.Checked = True
        End If

        ctrEFxHighSample_G1.SelectedIndex = CInt(EFxHighSample_G1)
        key_pressed = 1
        ctrEFxHighThreshold_G1.Value = CDec(EFxHighThreshold_G1 / 100)
        key_pressed = 1
        ctrEFxHighDly_G1.Value = CDec(EFxHighDly_G1 / 100)

        If I2LowYesNo_G1 = 0 Then
            ctrI2LowNo_G1.Checked = True
            ctrI2LowYes_G1.Checked = False
        Else
            ctrI2LowNo_G1.Checked = False
            ctrI2LowYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrI2LowThreshold_G1.Value = CDec(I2LowThreshold_G1 / 100)
        ctrI2LowDlyType_G1.SelectedIndex = CInt(I2LowDlyType_G1)
        ctrI2LowIDMTCurve_G1.SelectedIndex = CInt(I2LowIDMTCurve_G1)
        key_pressed = 1
        ctrI2LowTMS_G1.Value = CDec(I2LowTms_G1 / 100)
        key_pressed = 1
        ctrI2LowDly_G1.Value = CDec(I2LowDly_G1 / 100)

        If I2HighYesNo_G1 = 0 Then
            ctrI2HighNo_G1.Checked = True
            ctrI2HighYes_G1.Checked = False
        Else
            ctrI2HighNo_G1.Checked = False
            ctrI2HighYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrI2HighThreshold_G1.Value = CDec(I2HighThreshold_G1 / 100)
        key_pressed = 1
        ctrI2HighDly_G1.Value = CDec(I2HighDly_G1 / 100)

        If ThmlYesNo_G1 = 0 Then
            ctrThmlNo_G1.Checked = True
            ctrThmlYes_G1.Checked = False
        Else
            ctrThmlNo_G1.Checked = False
            ctrThmlYes_G1.Checked = True
        End If

        key_pressed = 1
        ctrThmlThreshold_G1.Value = CDec(ThmlThreshold_G1 / 100)
        ' Thml_T_G1 is passed without dividing by 100, so this control shows the stored integer as
        ' is. The same holds for Thml_Trip_G1 and Thml_Alrm_G1 below, while the threshold and k
        ' are scaled.
        ctrThml_T_G1.Value = Thml_T_G1
        key_pressed = 1
        ctrThml_k_G1.Value = CDec(Thml_k_G1 / 100)
        ctrThml_Trip_G1.Value = Thml_Trip_G1
        ctrThml_Alrm_G1.Value = Thml_Alrm_G1

        ' After this line key_pressed reads 0. The two _p2 loaders end without such a reset, so
        ' after them its value is 1.
        key_pressed = 0
    End Sub


    ''' <summary>
    ''' Loads the group 1 AR settings: the enable flag, six times in hundredths, two unscaled cycle
    ''' counts, and eight sets of four per-cycle list selections (ILow through Aux2, cycles 4 down
    ''' to 1).
    ''' </summary>
    Private Sub Set_to_Protection_G1_p2()

        ' Relay settings

        If ARYesNo_G1 = 0 Then
            ctrARNo_G1.Checked = True
            ctrARYes_G1.Checked = False
        Else
            ctrARNo_G1.Checked = False
            ctrARYes_G1.Checked = True
        End If

        ' For example, a stored ARtD1_G1 of 250 is shown as 2.5.
        key_pressed = 1
        ctrARtD1_G1.Value = CDec(ARtD1_G1 / 100)
        key_pressed = 1
        ctrARtD2_G1.Value = CDec(ARtD2_G1 / 100)
        key_pressed = 1
        ctrARtD3_G1.Value = CDec(ARtD3_G1 / 100)
        key_pressed = 1
        ctrARtD4_G1.Value = CDec(ARtD4_G1 / 100)
        key_pressed = 1
        ctrARReclaimTime_G1.Value = CDec(ARReclaimTime_G1 / 100)
        key_pressed = 1
        ctrARInhibitTime_G1.Value = CDec(ARInhibitTime_G1 / 100)
        ' The cycle counts are copied unscaled, matching Protection_G1_P2_to_Set, which reads them
        ' back with ToUInt32 and no multiplication.
        ctrARPhaseCyc_G1.Value = ARPhaseCyc_G1
        ctrAREarthCyc_G1.Value = AREarthCyc_G1
        ' Each per-cycle selection is stored as a list position. They are written from cycle 4
        ' down to cycle 1, and Protection_G1_P2_to_Set reads them back in the same order.
        ctrARtILowCyc4_G1.SelectedIndex = CInt(ARtILowCyc4_G1)
        ctrARtILowCyc3_G1.SelectedIndex = CInt(ARtILowCyc3_G1)
        ctrARtILowCyc2_G1.SelectedIndex = CInt(ARtILowCyc2_G1)
        ctrARtILowCyc1_G1.SelectedIndex = CInt(ARtILowCyc1_G1)
        ctrARtIHighCyc4_G1.SelectedIndex = CInt(ARtIHighCyc4_G1)
        ctrARtIHighCyc3_G1.SelectedIndex = CInt(ARtIHighCyc3_G1)
        ctrARtIHighCyc2_G1.SelectedIndex = CInt(ARtIHighCyc2_G1)
        ctrARtIHighCyc1_G1.SelectedIndex = CInt(ARtIHighCyc1_G1)
        ctrARtIxHighCyc4_G1.SelectedIndex = CInt(ARtIxHighCyc4_G1)
        ctrARtIxHighCyc3_G1.SelectedIndex = CInt(ARtIxHighCyc3_G1)
        ctrARtIxHighCyc2_G1.SelectedIndex = CInt(ARtIxHighCyc2_G1)
        ctrARtIxHighCyc1_G1.SelectedIndex = CInt(ARtIxHighCyc1_G1)
        ctrARtEFLowCyc4_G1.SelectedIndex = CInt(ARtEFLowCyc4_G1)
        ctrARtEFLowCyc3_G1.SelectedIndex = CInt(ARtEFLowCyc3_G1)
        ctrARtEFLowCyc2_G1.SelectedIndex = CInt(ARtEFLowCyc2_G1)
        ctrARtEFLowCyc1_G1.SelectedIndex = CInt(ARtEFLowCyc1_G1)
        ctrARtEFHighCyc4_G1.SelectedIndex = CInt(ARtEFHighCyc4_G1)
        ctrARtEFHighCyc3_G1.SelectedIndex = CInt(ARtEFHighCyc3_G1)
        ctrARtEFHighCyc2_G1.SelectedIndex = CInt(ARtEFHighCyc2_G1)
        ctrARtEFHighCyc1_G1.SelectedIndex = CInt(ARtEFHighCyc1_G1)
        ctrARtEFxHighCyc4_G1.SelectedIndex = CInt(ARtEFxHighCyc4_G1)
        ctrARtEFxHighCyc3_G1.SelectedIndex = CInt(ARtEFxHighCyc3_G1)
        ctrARtEFxHighCyc2_G1.SelectedIndex = CInt(ARtEFxHighCyc2_G1)
        ctrARtEFxHighCyc1_G1.SelectedIndex = CInt(ARtEFxHighCyc1_G1)
        ctrARtAux1Cyc4_G1.SelectedIndex = CInt(ARtAux1Cyc4_G1)
        ctrARtAux1Cyc3_G1.SelectedIndex = CInt(ARtAux1Cyc3_G1)
        ctrARtAux1Cyc2_G1.SelectedIndex = CInt(ARtAux1Cyc2_G1)
        ctrARtAux1Cyc1_G1.SelectedIndex = CInt(ARtAux1Cyc1_G1)
        ctrARtAux2Cyc4_G1.SelectedIndex = CInt(ARtAux2Cyc4_G1)
        ctrARtAux2Cyc3_G1.SelectedIndex = CInt(ARtAux2Cyc3_G1)
        ctrARtAux2Cyc2_G1.SelectedIndex = CInt(ARtAux2Cyc2_G1)
        ctrARtAux2Cyc1_G1.SelectedIndex = CInt(ARtAux2Cyc1_G1)

    End Sub


    ''' <summary>
    ''' Mirrors Set_to_Protection_G1_p2 field for field, using the _G2 fields and controls, so a
    ''' layout change to one needs the same change in the other. None of the _to_Set methods here
    ''' read the _G2 controls back.
    ''' </summary>
    Private Sub Set_to_Protection_G2_p2()

        ' Relay settings

        If ARYesNo_G2 = 0 Then
            ctrARNo_G2.Checked = True
            ctrARYes_G2.Checked = False
        Else
            ctrARNo_G2.Checked = False
            ctrARYes_G2.Checked = True
        End If

        ' Same hundredths scaling as group 1: a stored 1000 appears as 10.
        key_pressed = 1
        ctrARtD1_G2.Value = CDec(ARtD1_G2 / 100)
        key_pressed = 1
        ctrARtD2_G2.Value = CDec(ARtD2_G2 / 100)
        key_pressed = 1
        ctrARtD3_G2.Value = CDec(ARtD3_G2 / 100)
        key_pressed = 1
        ctrARtD4_G2.Value = CDec(ARtD4_G2 / 100)
        key_pressed = 1
        ctrARReclaimTime_G2.Value = CDec(ARReclaimTime_G2 / 100)
        key_pressed = 1
        ctrARInhibitTime_G2.Value = CDec(ARInhibitTime_G2 / 100)
        ctrARPhaseCyc_G2.Value = ARPhaseCyc_G2
        ctrAREarthCyc_G2.Value = AREarthCyc_G2
        ctrARtILowCyc4_G2.SelectedIndex = CInt(ARtILowCyc4_G2)
        ctrARtILowCyc3_G2.SelectedIndex = CInt(ARtILowCyc3_G2)
        ctrARtILowCyc2_G2.SelectedIndex = CInt(ARtILowCyc2_G2)
        ctrARtILowCyc1_G2.SelectedIndex = CInt(ARtILowCyc1_G2)
        ctrARtIHighCyc4_G2.SelectedIndex = CInt(ARtIHighCyc4_G2)
        ctrARtIHighCyc3_G2.SelectedIndex = CInt(ARtIHighCyc3_G2)
        ctrARtIHighCyc2_G2.SelectedIndex = CInt(ARtIHighCyc2_G2)
        ctrARtIHighCyc1_G2.SelectedIndex = CInt(ARtIHighCyc1_G2)
        ctrARtIxHighCyc4_G2.SelectedIndex = CInt(ARtIxHighCyc4_G2)
        ctrARtIxHighCyc3_G2.SelectedIndex = CInt(ARtIxHighCyc3_G2)
        ctrARtIxHighCyc2_G2.SelectedIndex = CInt(ARtIxHighCyc2_G2)
        ctrARtIxHighCyc1_G2.SelectedIndex = CInt(ARtIxHighCyc1_G2)
        ctrARtEFLowCyc4_G2.SelectedIndex = CInt(ARtEFLowCyc4_G2)
        ctrARtEFLowCyc3_G2.SelectedIndex = CInt(ARtEFLowCyc3_G2)
        ctrARtEFLowCyc2_G2.SelectedIndex = CInt(ARtEFLowCyc2_G2)
        ctrARtEFLowCyc1_G2.SelectedIndex = CInt(ARtEFLowCyc1_G2)
        ctrARtEFHighCyc4_G2.SelectedIndex = CInt(ARtEFHighCyc4_G2)
        ctrARtEFHighCyc3_G2.SelectedIndex = CInt(ARtEFHighCyc3_G2)
        ctrARtEFHighCyc2_G2.SelectedIndex = CInt(ARtEFHighCyc2_G2)
        ctrARtEFHighCyc1_G2.SelectedIndex = CInt(ARtEFHighCyc1_G2)
        ctrARtEFxHighCyc4_G2.SelectedIndex = CInt(ARtEFxHighCyc4_G2)
        ctrARtEFxHighCyc3_G2.SelectedIndex = CInt(ARtEFxHighCyc3_G2)
        ctrARtEFxHighCyc2_G2.SelectedIndex = CInt(ARtEFxHighCyc2_G2)
        ctrARtEFxHighCyc1_G2.SelectedIndex = CInt(ARtEFxHighCyc1_G2)
        ctrARtAux1Cyc4_G2.SelectedIndex = CInt(ARtAux1Cyc4_G2)
        ctrARtAux1Cyc3_G2.SelectedIndex = CInt(ARtAux1Cyc3_G2)
        ctrARtAux1Cyc2_G2.SelectedIndex = CInt(ARtAux1Cyc2_G2)
        ctrARtAux1Cyc1_G2.SelectedIndex = CInt(ARtAux1Cyc1_G2)
        ctrARtAux2Cyc4_G2.SelectedIndex = CInt(ARtAux2Cyc4_G2)
        ctrARtAux2Cyc3_G2.SelectedIndex = CInt(ARtAux2Cyc3_G2)
        ctrARtAux2Cyc2_G2.SelectedIndex = CInt(ARtAux2Cyc2_G2)
        ctrARtAux2Cyc1_G2.SelectedIndex = CInt(ARtAux2Cyc1_G2)

    End Sub


    ''' <summary>
    ''' Reads the group 1 element controls back into the stored fields, from ILow through I2High.
    ''' The Thml and AR values are handled by Protection_G1_P2_to_Set, and key_pressed is not
    ''' touched here.
    ''' </summary>
    Private Sub Protection_G1_to_Set()

        ' Relay settings

        If ctrILowNo_G1.Checked = True Then
            ILowYesNo_G1 = 0
        Else
            ILowYesNo_G1 = 1
        End If
        ' The Decimal Value times 100 goes through Convert.ToUInt32, which rounds to the nearest
        ' whole number with halves going to the even neighbour. So 1.5 gives 150, and 1.225 gives
        ' 122.5, stored as 122. A negative product, or one above UInt32.MaxValue, raises
        ' OverflowException.
        ILowThreshold_G1 = System.Convert.ToUInt32(ctrILowThreshold_G1.Value * 100)
        ' CUInt of SelectedIndex needs a selection to exist. An index of -1 (nothing selected)
        ' cannot become an unsigned value, and the conversion raises OverflowException.
        ILowDlyType_G1 = CUInt(ctrILowDlyType_G1.SelectedIndex)
        ILowIDMTCurve_G1 = CUInt(ctrILowIDMTCurve_G1.SelectedIndex)
        ILowTms_G1 = System.Convert.ToUInt32(ctrILowTms_G1.Value * 100)
        ILowDly_G1 = System.Convert.ToUInt32(ctrILowDly_G1.Value * 100)

        If ctrIHighNo_G1.Checked = True Then
            IHighYesNo_G1 = 0
        Else
            IHighYesNo_G1 = 1
        End If
        IHighThreshold_G1 = System.Convert.ToUInt32(ctrIHighThreshold_G1.Value * 100)
        IHighDly_G1 = System.Convert.ToUInt32(ctrIHighDly_G1.Value * 100)

        If ctrIxHighNo_G1.Checked = True Then
            IxHighYesNo_G1 = 0
        Else
            IxHighYesNo_G1 = 1
        End If
        IxHighSample_G1 = CUInt(ctrIxHighSample_G1.SelectedIndex)
        IxHighThreshold_G1 = System.Convert.ToUInt32(ctrIxHighThreshold_G1.Value * 100)
        IxHighDly_G1 = System.Convert.ToUInt32(ctrIxHighDly_G1.Value * 100)

        If ctrEFLowNo_G1.Checked = True Then
            EFLowYesNo_G1 = 0
        Else
            EFLowYesNo_G1 = 1
        End If
        EFLowThreshold_G1 = System.Convert.ToUInt32(ctrEFLowThreshold_G1.Value * 100)
        EFLowDlyType_G1 = CUInt(ctrEFLowDlyType_G1.SelectedIndex)
        EFLowIDMTCurve_G1 = CUInt(ctrEFLowIDMTCurve_G1.SelectedIndex)
        EFLowTms_G1 = System.Convert.ToUInt32(ctrEFLowTMS_G1.Value * 100)
        EFLowDly_G1 = System.Convert.ToUInt32(ctrEFLowDly_G1.Value * 100)

        If ctrEFHighNo_G1.Checked = True Then
            EFHighYesNo_G1 = 0
        Else
            EFHighYesNo_G1 = 1
        End If
        EFHighThreshold_G1 = System.Convert.ToUInt32(ctrEFHighThreshold_G1.Value * 100)
        EFHighDly_G1 = System.Convert.ToUInt32(ctrEFHighDly_G1.Value * 100)

        If ctrEFxHighNo_G1.Checked = True Then
            EFxHighYesNo_G1 = 0
        Else
            EFxHighYesNo_G1 = 1
        End If
        EFxHighSample_G1 = CUInt(ctrEFxHighSample_G1.SelectedIndex)
        EFxHighThreshold_G1 = System.Convert.ToUInt32(ctrEFxHighThreshold_G1.Value * 100)
        EFxHighDly_G1 = System.Convert.ToUInt32(ctrEFxHighDly_G1.Value * 100)

        If ctrI2LowNo_G1.Checked = True Then
            I2LowYesNo_G1 = 0
        Else
            I2LowYesNo_G1 = 1
        End If
        I2LowThreshold_G1 = System.Convert.ToUInt32(ctrI2LowThreshold_G1.Value * 100)
        I2LowDlyType_G1 = CUInt(ctrI2LowDlyType_G1.SelectedIndex)
        I2LowIDMTCurve_G1 = CUInt(ctrI2LowIDMTCurve_G1.SelectedIndex)
        I2LowTms_G1 = System.Convert.ToUInt32(ctrI2LowTMS_G1.Value * 100)
        I2LowDly_G1 = System.Convert.ToUInt32(ctrI2LowDly_G1.Value * 100)

        If ctrI2HighNo_G1.Checked = True Then
            I2HighYesNo_G1 = 0
        Else
            I2HighYesNo_G1 = 1
        End If
        I2HighThreshold_G1 = System.Convert.ToUInt32(ctrI2HighThreshold_G1.Value * 100)
        I2HighDly_G1 = System.Convert.ToUInt32(ctrI2HighDly_G1.Value * 100)

    End Sub


    ''' <summary>
    ''' Reads the group 1 Thml and AR controls back. Together with Protection_G1_to_Set, it covers
    ''' the fields loaded by Set_to_Protection_G1 and Set_to_Protection_G1_p2.
    ''' </summary>
    Private Sub Protection_G1_P2_to_Set()

        ' Relay settings

        If ctrThmlNo_G1.Checked = True Then
            ThmlYesNo_G1 = 0
        Else
            ThmlYesNo_G1 = 1
        End If
        ThmlThreshold_G1 = System.Convert.ToUInt32(ctrThmlThreshold_G1.Value * 100)
        ' T, Trip and Alrm are converted without multiplying, matching their unscaled load.
        ' Convert.ToUInt32 still rounds any fractional Value to the nearest whole number.
        Thml_T_G1 = System.Convert.ToUInt32(ctrThml_T_G1.Value)
        ' k is kept in hundredths, so a displayed 1.05 is stored as 105.
        Thml_k_G1 = System.Convert.ToUInt32(ctrThml_k_G1.Value * 100)
        Thml_Trip_G1 = System.Convert.ToUInt32(ctrThml_Trip_G1.Value)
        Thml_Alrm_G1 = System.Convert.ToUInt32(ctrThml_Alrm_G1.Value)

        If ctrARNo_G1.Checked = True Then
            ARYesNo_G1 = 0
        Else
            ARYesNo_G1 = 1
        End If
        ' The six AR times use hundredths like the loader does, so 2.5 becomes 250.
        ARtD1_G1 = System.Convert.ToUInt32(ctrARtD1_G1.Value * 100)
        ARtD2_G1 = System.Convert.ToUInt32(ctrARtD2_G1.Value * 100)
        ARtD3_G1 = System.Convert.ToUInt32(ctrARtD3_G1.Value * 100)
        ARtD4_G1 = System.Convert.ToUInt32(ctrARtD4_G1.Value * 100)
        ARReclaimTime_G1 = System.Convert.ToUInt32(ctrARReclaimTime_G1.Value * 100)
        ARInhibitTime_G1 = System.Convert.ToUInt32(ctrARInhibitTime_G1.Value * 100)
        ' Cycle counts are stored as whole numbers, the same unscaled form the loader puts back
        ' into the controls.
        ARPhaseCyc_G1 = System.Convert.ToUInt32(ctrARPhaseCyc_G1.Value)
        AREarthCyc_G1 = System.Convert.ToUInt32(ctrAREarthCyc_G1.Value)
        ' Per-cycle selections go back as raw list positions, in the same cycle 4 to cycle 1 order
        ' as the loader. Each one needs a selection to convert.
        ARtILowCyc4_G1 = CUInt(ctrARtILowCyc4_G1.SelectedIndex)
        ARtILowCyc3_G1 = CUInt(ctrARtILowCyc3_G1.SelectedIndex)
        ARtILowCyc2_G1 = CUInt(ctrARtILowCyc2_G1.SelectedIndex)
        ARtILowCyc1_G1 = CUInt(ctrARtILowCyc1_G1.SelectedIndex)
        ARtIHighCyc4_G1 = CUInt(ctrARtIHighCyc4_G1.SelectedIndex)
        ARtIHighCyc3_G1 = CUInt(ctrARtIHighCyc3_G1.SelectedIndex)
        ARtIHighCyc2_G1 = CUInt(ctrARtIHighCyc2_G1.SelectedIndex)
        ARtIHighCyc1_G1 = CUInt(ctrARtIHighCyc1_G1.SelectedIndex)
        ARtIxHighCyc4_G1 = CUInt(ctrARtIxHighCyc4_G1.SelectedIndex)
        ARtIxHighCyc3_G1 = CUInt(ctrARtIxHighCyc3_G1.SelectedIndex)
        ARtIxHighCyc2_G1 = CUInt(ctrARtIxHighCyc2_G1.SelectedIndex)
        ARtIxHighCyc1_G1 = CUInt(ctrARtIxHighCyc1_G1.SelectedIndex)
        ARtEFLowCyc4_G1 = CUInt(ctrARtEFLowCyc4_G1.SelectedIndex)
        ARtEFLowCyc3_G1 = CUInt(ctrARtEFLowCyc3_G1.SelectedIndex)
        ARtEFLowCyc2_G1 = CUInt(ctrARtEFLowCyc2_G1.SelectedIndex)
        ARtEFLowCyc1_G1 = CUInt(ctrARtEFLowCyc1_G1.SelectedIndex)
        ARtEFHighCyc4_G1 = CUInt(ctrARtEFHighCyc4_G1.SelectedIndex)
        ARtEFHighCyc3_G1 = CUInt(ctrARtEFHighCyc3_G1.SelectedIndex)
        ARtEFHighCyc2_G1 = CUInt(ctrARtEFHighCyc2_G1.SelectedIndex)
        ARtEFHighCyc1_G1 = CUInt(ctrARtEFHighCyc1_G1.SelectedIndex)
        ARtEFxHighCyc4_G1 = CUInt(ctrARtEFxHighCyc4_G1.SelectedIndex)
        ARtEFxHighCyc3_G1 = CUInt(ctrARtEFxHighCyc3_G1.SelectedIndex)
        ARtEFxHighCyc2_G1 = CUInt(ctrARtEFxHighCyc2_G1.SelectedIndex)
        ARtEFxHighCyc1_G1 = CUInt(ctrARtEFxHighCyc1_G1.SelectedIndex)
        ARtAux1Cyc4_G1 = CUInt(ctrARtAux1Cyc4_G1.SelectedIndex)
        ARtAux1Cyc3_G1 = CUInt(ctrARtAux1Cyc3_G1.SelectedIndex)
        ARtAux1Cyc2_G1 = CUInt(ctrARtAux1Cyc2_G1.SelectedIndex)
        ARtAux1Cyc1_G1 = CUInt(ctrARtAux1Cyc1_G1.SelectedIndex)
        ARtAux2Cyc4_G1 = CUInt(ctrARtAux2Cyc4_G1.SelectedIndex)
        ARtAux2Cyc3_G1 = CUInt(ctrARtAux2Cyc3_G1.SelectedIndex)
        ARtAux2Cyc2_G1 = CUInt(ctrARtAux2Cyc2_G1.SelectedIndex)
        ARtAux2Cyc1_G1 = CUInt(ctrARtAux2Cyc1_G1.SelectedIndex)

    End Sub

End Class
