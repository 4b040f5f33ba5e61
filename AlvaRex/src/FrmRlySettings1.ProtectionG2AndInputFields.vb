' Copies the group 2 protection settings and the binary-input settings between the form's controls
' and the class's numeric fields. The *_to_Set methods read controls into fields: each decimal
' value is multiplied by 100, and each No/Yes option pair becomes 0 or 1. Set_to_Protection_G2 and
' Set_to_Input go the other way: they divide by 100 and unpack bit fields into check boxes.
' Protection_G2_to_Set covers ILow through I2High, and Protection_G2_P2_to_Set covers the thermal
' and auto-reclose controls, so both are needed to capture every group 2 control. The loaders set
' key_pressed to 1 around their numeric assignments and clear it to 0 when they finish.
Partial Public Class FrmRlySettings1
    Inherits Form

#Region "Group setting"
    ''' <summary>
    ''' Reads the thermal and auto-reclose controls of group 2 into their fields. Decimal inputs are
    ''' scaled by 100, and count and list inputs are copied as they are. The stored values
    ''' round-trip only if Set_to_Protection_G2 applies the same scaling to the same fields on the
    ''' way back.
    ''' </summary>
    Private Sub Protection_G2_P2_to_Set()

        ' The flag is 0 only when the No option is checked. Any other state gives 1, including a
        ' state where neither option is checked.
        If ctrThmlNo_G2.Checked = True Then
            ThmlYesNo_G2 = 0
        Else
            ThmlYesNo_G2 = 1
        End If

        ' The fixed-point scaling works like this: a threshold shown as 1.25 is stored as 125, and
        ' Set_to_Protection_G2 divides by 100 to show 1.25 again.
        ThmlThreshold_G2 = ctrThmlThreshold_G2.Value * 100

        Thml_T_G2 = ctrThml_T_G2.Value

        ' The k factor uses the same ×100 scaling as the threshold, so 1.05 is stored as 105.
        Thml_k_G2 = ctrThml_k_G2.Value * 100
        Thml_Trip_G2 = ctrThml_Trip_G2.Value
        Thml_Alrm_G2 = ctrThml_Alrm_G2.Value

        ' The auto-reclose enable follows the same rule: 0 only when the No option is checked.
        If ctrARNo_G2.Checked = True Then
            ARYesNo_G2 = 0
        Else
            ARYesNo_G2 = 1
        End If
        ' Each of the four dead times is stored ×100. A dead time of 0.5 is stored as 50, and
        ' reclaim and inhibit times are scaled the same way.
        ARtD1_G2 = ctrARtD1_G2.Value * 100
        ARtD2_G2 = ctrARtD2_G2.Value * 100
        ARtD3_G2 = ctrARtD3_G2.Value * 100
        ARtD4_G2 = ctrARtD4_G2.Value * 100
        ARReclaimTime_G2 = ctrARReclaimTime_G2.Value * 100
        ARInhibitTime_G2 = ctrARInhibitTime_G2.Value * 100
        ' Phase and earth cycle counts are whole numbers and are copied without scaling.
        ARPhaseCyc_G2 = ctrARPhaseCyc_G2.Value
        AREarthCyc_G2 = ctrAREarthCyc_G2.Value

        ' For each protection element, one list per reclose cycle (4 down to 1) is saved by list
        ' position, not item text. Reordering or inserting items in these lists therefore changes
        ' what a stored number means. The same holds for every block down to Aux2.
        ARtILowCyc4_G2 = ctrARtILowCyc4_G2.SelectedIndex
        ARtILowCyc3_G2 = ctrARtILowCyc3_G2.SelectedIndex
        ARtILowCyc2_G2 = ctrARtILowCyc2_G2.SelectedIndex
        ARtILowCyc1_G2 = ctrARtILowCyc1_G2.SelectedIndex

        ARtIHighCyc4_G2 = ctrARtIHighCyc4_G2.SelectedIndex
        ARtIHighCyc3_G2 = ctrARtIHighCyc3_G2.SelectedIndex
        ARtIHighCyc2_G2 = ctrARtIHighCyc2_G2.SelectedIndex
        ARtIHighCyc1_G2 = ctrARtIHighCyc1_G2.SelectedIndex

        ARtIxHighCyc4_G2 = ctrARtIxHighCyc4_G2.SelectedIndex
        ARtIxHighCyc3_G2 = ctrARtIxHighCyc3_G2.SelectedIndex
        ARtIxHighCyc2_G2 = ctrARtIxHighCyc2_G2.SelectedIndex
        ARtIxHighCyc1_G2 = ctrARtIxHighCyc1_G2.SelectedIndex

        ARtEFLowCyc4_G2 = ctrARtEFLowCyc4_G2.SelectedIndex
        ARtEFLowCyc3_G2 = ctrARtEFLowCyc3_G2.SelectedIndex
        ARtEFLowCyc2_G2 = ctrARtEFLowCyc2_G2.SelectedIndex
        ARtEFLowCyc1_G2 = ctrARtEFLowCyc1_G2.SelectedIndex

        ARtEFHighCyc4_G2 = ctrARtEFHighCyc4_G2.SelectedIndex
        ARtEFHighCyc3_G2 = ctrARtEFHighCyc3_G2.SelectedIndex
        ARtEFHighCyc2_G2 = ctrARtEFHighCyc2_G2.SelectedIndex
        ARtEFHighCyc1_G2 = ctrARtEFHighCyc1_G2.SelectedIndex

        ARtEFxHighCyc4_G2 = ctrARtEFxHighCyc4_G2.SelectedIndex
        ARtEFxHighCyc3_G2 = ctrARtEFxHighCyc3_G2.SelectedIndex
        ARtEFxHighCyc2_G2 = ctrARtEFxHighCyc2_G2.SelectedIndex
        ARtEFxHighCyc1_G2 = ctrARtEFxHighCyc1_G2.SelectedIndex

        ARtAux1Cyc4_G2 = ctrARtAux1Cyc4_G2.SelectedIndex
        ARtAux1Cyc3_G2 = ctrARtAux1Cyc3_G2.SelectedIndex
        ARtAux1Cyc2_G2 = ctrARtAux1Cyc2_G2.SelectedIndex
        ARtAux1Cyc1_G2 = ctrARtAux1Cyc1_G2.SelectedIndex

        ARtAux2Cyc4_G2 = ctrARtAux2Cyc4_G2.SelectedIndex
        ARtAux2Cyc3_G2 = ctrARtAux2Cyc3_G2.SelectedIndex
        ARtAux2Cyc2_G2 = ctrARtAux2Cyc2_G2.SelectedIndex
        ARtAux2Cyc1_G2 = ctrARtAux2Cyc1_G2.SelectedIndex
    End Sub

    ''' <summary>
    ''' Loads the group 2 fields back into the controls for ILow through Thml, the inverse of
    ''' Protection_G2_to_Set plus the thermal part of Protection_G2_P2_to_Set. The auto-reclose
    ''' controls are not written here.
    ''' </summary>
    Private Sub Set_to_Protection_G2()
        'ILow
        If ILowYesNo_G2 = 0 Then
            ' Both options are set explicitly rather than relying on radio-button grouping. Any
            ' stored value other than 0, not only 1, shows as Yes.
            ctrILowNo_G2.Checked = True
            ctrILowYes_G2.Checked = False
        Else
            ctrILowNo_G2.Checked = False
            ctrILowYes_G2.Checked = True
        End If
        ' key_pressed is set to 1 again right before each numeric Value assignment rather than
        ' once at the top. The flag is therefore 1 at every such assignment even if something
        ' clears it in between.
        key_pressed = 1
        ' Divides by 100 to undo the scaling on save, so a stored 125 appears as 1.25.
        ctrILowThreshold_G2.Value = ILowThreshold_G2 / 100
        ' The stored integer is used directly as the list position, so it must fall within the
        ' list's item range. Delay type and curve are written without touching key_pressed.
        ctrILowDlyType_G2.SelectedIndex = ILowDlyType_G2
        ctrILowIDMTCurve_G2.SelectedIndex = ILowIDMTCurve_G2
        key_pressed = 1
        ctrILowTms_G2.Value = ILowTms_G2 / 100

        key_pressed = 1
        ' Same ×100 fixed-point rule for the definite delay: a stored 300 shows as 3.
        ctrILowDly_G2.Value = ILowDly_G2 / 100
        'IHigh
        If IHighYesNo_G2 = 0 Then
            ctrIHighNo_G2.Checked = True
            ctrIHighYes_G2.Checked = False
        Else
            ctrIHighNo_G2.Checked = False
            ctrIHighYes_G2.Checked = True
        End If
        key_pressed = 1
        ctrIHighThreshold_G2.Value = IHighThreshold_G2 / 100
        key_pressed = 1
        ctrIHighDly_G2.Value = IHighDly_G2 / 100
        'IxHigh
        If IxHighYesNo_G2 = 0 Then
            ctrIxHighNo_G2.Checked = True
            ctrIxHighYes_G2.Checked = False
        Else
            ctrIxHighNo_G2.Checked = False
            ctrIxHighYes_G2.Checked = True
        End If
        ' The sample choice is a list position, restored before the flagged numeric assignments.
        ctrIxHighSample_G2.SelectedIndex = IxHighSample_G2
        key_pressed = 1
        ctrIxHighThreshold_G2.Value = IxHighThreshold_G2 / 100

        key_pressed = 1
        ctrIxHighDly_G2.Value = IxHighDly_G2 / 100
        'EFLow
        If EFLowYesNo_G2 = 0 Then
            ctrEFLowNo_G2.Checked = True
            ctrEFLowYes_G2.Checked = False
        Else
            ctrEFLowNo_G2.Checked = False
            ctrEFLowYes_G2.Checked = True
        End If
        key_pressed = 1
        ctrEFLowThreshold_G2.Value = EFLowThreshold_G2 / 100
        ctrEFLowDlyType_G2.SelectedIndex = EFLowDlyType_G2
        ctrEFLowIDMTCurve_G2.SelectedIndex = EFLowIDMTCurve_G2

        key_pressed = 1
        ctrEFLowTms_G2.Value = EFLowTms_G2 / 100
        key_pressed = 1
        ctrEFLowDly_G2.Value = EFLowDly_G2 / 100
        'EFHigh
        If EFHighYesNo_G2 = 0 Then
            ctrEFHighNo_G2.Checked = True
            ctrEFHighYes_G2.Checked = False
        Else
            ctrEFHighNo_G2.Checked = False
            ctrEFHighYes_G2.Checked = True
        End If
        key_pressed = 1
        ctrEFHighThreshold_G2.Value = EFHighThreshold_G2 / 100
        key_pressed = 1
        ctrEFHighDly_G2.Value = EFHighDly_G2 / 100
        'EFxHigh
        If EFxHighYesNo_G2 = 0 Then
            ctrEFxHighNo_G2.Checked = True
            ctrEFxHighYes_G2.Checked = False
        Else
            ctrEFxHighNo_G2.Checked = False
            ctrEFxHighYes_G2.Checked = True
        End If
        ctrEFxHighSample_G2.SelectedIndex = EFxHighSample_G2
        key_pressed = 1
        ctrEFxHighThreshold_G2.Value = EFxHighThreshold_G2 / 100
        key_pressed = 1
        ctrEFxHighDly_G2.Value = EFxHighDly_G2 / 100
        'I2Low
        If I2LowYesNo_G2 = 0 Then
            ctrI2LowNo_G2.Checked = True
            ctrI2LowYes_G2.Checked = False
        Else
            ctrI2LowNo_G2.Checked = False
            ctrI2LowYes_G2.Checked = True
        End If
        key_pressed = 1
        ctrI2LowThreshold_G2.Value = I2LowThreshold_G2 / 100
        ctrI2LowDlyType_G2.SelectedIndex = I2LowDlyType_G2
        ctrI2LowIDMTCurve_G2.SelectedIndex = I2LowIDMTCurve_G2

        key_pressed = 1
        ' The control name uses TMS in capitals here, while the field uses Tms. Both refer to the
        ' same setting.
        ctrI2LowTMS_G2.Value = I2LowTms_G2 / 100
        key_pressed = 1
        ctrI2LowDly_G2.Value = I2LowDly_G2 / 100
        'I2High
        If I2HighYesNo_G2 = 0 Then
            ctrI2HighNo_G2.Checked = True
            ctrI2HighYes_G2.Checked = False
        Else
            ctrI2HighNo_G2.Checked = False
            ctrI2HighYes_G2.Checked = True
        End If
        key_pressed = 1
        ctrI2HighThreshold_G2.Value = I2HighThreshold_G2 / 100
        key_pressed = 1
        ctrI2HighDly_G2.Value = I2HighDly_G2 / 100
        'Thml
        If ThmlYesNo_G2 = 0 Then
            ctrThmlNo_G2.Checked = True
            ctrThmlYes_G2.Checked = False
        Else
            ctrThmlNo_G2.Checked = False
            ctrThmlYes_G2.Checked = True
        End If
        ' The thermal block mirrors Protection_G2_P2_to_Set. Threshold and k are divided by 100,
        ' while time constant, trip and alarm are copied unscaled.
        key_pressed = 1
        ctrThmlThreshold_G2.Value = ThmlThreshold_G2 / 100
        ctrThml_T_G2.Value = Thml_T_G2

        key_pressed = 1
        ctrThml_k_G2.Value = Thml_k_G2 / 100
        ctrThml_Trip_G2.Value = Thml_Trip_G2
        ctrThml_Alrm_G2.Value = Thml_Alrm_G2
        ' The flag is cleared only once, after every control has been written. If an assignment
        ' above raises an exception, the flag stays at 1.
        key_pressed = 0
    End Sub

    ''' <summary>
    ''' Reads the group 2 controls for ILow through I2High into their fields. Options become 0/1,
    ''' lists become indexes, and decimal inputs are multiplied by 100. Thermal and auto-reclose
    ''' values are gathered by Protection_G2_P2_to_Set instead.
    ''' </summary>
    Private Sub Protection_G2_to_Set()
        'ILow
        If ctrILowNo_G2.Checked = True Then
            ILowYesNo_G2 = 0
        Else
            ILowYesNo_G2 = 1
        End If
        ' The control value is multiplied by 100 before storage, so 0.8 is stored as 80.
        ' Set_to_Protection_G2 divides by 100 to restore it.
        ILowThreshold_G2 = ctrILowThreshold_G2.Value * 100
        ILowDlyType_G2 = ctrILowDlyType_G2.SelectedIndex
        ILowIDMTCurve_G2 = ctrILowIDMTCurve_G2.SelectedIndex
        ' The time multiplier uses the same scaling, so 0.05 is stored as 5.
        ILowTms_G2 = ctrILowTms_G2.Value * 100
        ILowDly_G2 = ctrILowDly_G2.Value * 100
        'IHigh
        If ctrIHighNo_G2.Checked = True Then
            IHighYesNo_G2 = 0
        Else
            IHighYesNo_G2 = 1
        End If
        IHighThreshold_G2 = ctrIHighThreshold_G2.Value * 100
        IHighDly_G2 = ctrIHighDly_G2.Value * 100
        'IxHigh
        If ctrIxHighNo_G2.Checked = True Then
            IxHighYesNo_G2 = 0
        Else
            IxHighYesNo_G2 = 1
        End If
        ' The sample choice is stored as its list position, with no scaling.
        IxHighSample_G2 = ctrIxHighSample_G2.SelectedIndex
        IxHighThreshold_G2 = ctrIxHighThreshold_G2.Value * 100
        IxHighDly_G2 = ctrIxHighDly_G2.Value * 100
        'EFLow
        If ctrEFLowNo_G2.Checked = True Then
            EFLowYesNo_G2 = 0
        Else
            EFLowYesNo_G2 = 1
        End If
        EFLowThreshold_G2 = ctrEFLowThreshold_G2.Value * 100
        EFLowDlyType_G2 = ctrEFLowDlyType_G2.SelectedIndex
        EFLowIDMTCurve_G2 = ctrEFLowIDMTCurve_G2.SelectedIndex
        ' The earth-fault TMS and delay are scaled ×100 like the phase-current ones above.
        EFLowTms_G2 = ctrEFLowTms_G2.Value * 100
        EFLowDly_G2 = ctrEFLowDly_G2.Value * 100
        'EFHigh
        If ctrEFHighNo_G2.Checked = True Then
            EFHighYesNo_G2 = 0
        Else
            EFHighYesNo_G2 = 1
        End If
        EFHighThreshold_G2 = ctrEFHighThreshold_G2.Value * 100
        EFHighDly_G2 = ctrEFHighDly_G2.Value * 100
        'EFxHigh
        If ctrEFxHighNo_G2.Checked = True Then
            EFxHighYesNo_G2 = 0
        Else
            EFxHighYesNo_G2 = 1
        End If
        EFxHighSample_G2 = ctrEFxHighSample_G2.SelectedIndex
        EFxHighThreshold_G2 = ctrEFxHighThreshold_G2.Value * 100
        EFxHighDly_G2 = ctrEFxHighDly_G2.Value * 100
        'I2Low
        If ctrI2LowNo_G2.Checked = True Then
            I2LowYesNo_G2 = 0
        Else
            I2LowYesNo_G2 = 1
        End If
        I2LowThreshold_G2 = ctrI2LowThreshold_G2.Value * 100
        I2LowDlyType_G2 = ctrI2LowDlyType_G2.SelectedIndex
        I2LowIDMTCurve_G2 = ctrI2LowIDMTCurve_G2.SelectedIndex
        I2LowTms_G2 = ctrI2LowTMS_G2.Value * 100
        I2LowDly_G2 = ctrI2LowDly_G2.Value * 100
        'I2High
        If ctrI2HighNo_G2.Checked = True Then
            I2HighYesNo_G2 = 0
        Else
            I2HighYesNo_G2 = 1
        End If
        I2HighThreshold_G2 = ctrI2HighThreshold_G2.Value * 100
        I2HighDly_G2 = ctrI2HighDly_G2.Value * 100
    End Sub
#End Region

#Region " Set Input"
    ''' <summary>
    ''' Unpacks the stored input words into the controls for inputs 1 and 2, and for inputs 3 and 4
    ''' when BIGPANEL is 1. Each input has a function/type word, two timers stored ×100, a reset bit
    ''' field and a blocking bit field.
    ''' </summary>
    Private Sub Set_to_Input()

        'Input Function, Type and Reset
        ctrIp1Func.SelectedIndex = Ip1Func And &H7F
        ' The function word holds the function index in bits 0–6 and the type in bit 7. For
        ' example, Ip1Func = &H83 selects function index 3 and type index 1, and &H03 selects
        ' function 3 with type index 0.
        If (Ip1Func And &H80) <> 0 Then
            ctrIp1Type.SelectedIndex = 1
        Else
            ctrIp1Type.SelectedIndex = 0
        End If
        key_pressed = 1
        ' Both timers use the ×100 fixed-point form, so a stored 250 shows as 2.5. key_pressed is
        ' set to 1 before each assignment, as in Set_to_Protection_G2.
        ctrIp1AuxTimer.Value = Ip1AuxTimer / 100
        key_pressed = 1
        ctrIp1TCSDly.Value = Ip1TCSDly / 100
        ' In the reset word, bit 0 selects the trip reset and bit 1 selects the thermal reset.
        ' Other bits are ignored here.
        If (Ip1Rst And &H1) <> 0 Then
            ctrIp1RstTrip.Checked = True
        Else
            ctrIp1RstTrip.Checked = False
        End If
        If (Ip1Rst And &H2) <> 0 Then
            ctrIp1RstThml.Checked = True
        Else
            ctrIp1RstThml.Checked = False
        End If
        ' In the blocking word, bits 0 through 8 map in order to ILow, IHigh, IxHigh, EFLow,
        ' EFHigh, EFxHigh, Thml, I2Low and I2High. For example, Ip1Blk = &H41 checks only ILow and
        ' Thml, and bits above 8 have no box.
        If (Ip1Blk And &H1) <> 0 Then
            ctrIp1BlkILow.Checked = True
        Else
            ctrIp1BlkILow.Checked = False
        End If
        If (Ip1Blk And &H2) <> 0 Then
            ctrIp1BlkIHigh.Checked = True
        Else
            ctrIp1BlkIHigh.Checked = False
        End If
        If (Ip1Blk And &H4) <> 0 Then
            ctrIp1BlkIxHigh.Checked = True
        Else
            ctrIp1BlkIxHigh.Checked = False
        End If
        If (Ip1Blk And &H8) <> 0 Then
            ctrIp1BlkEFLow.Checked = True
        Else
            ctrIp1BlkEFLow.Checked = False
        End If
        If (Ip1Blk And &H10) <> 0 Then
            ctrIp1BlkEFHigh.Checked = True
        Else
            ctrIp1BlkEFHigh.Checked = False
        End If
        If (Ip1Blk And &H20) <> 0 Then
            ctrIp1BlkEFxHigh.Checked = True
        Else
            ctrIp1BlkEFxHigh.Checked = False
        End If
        If (Ip1Blk And &H40) <> 0 Then
            ctrIp1BlkThml.Checked = True
        Else
            ctrIp1BlkThml.Checked = False
        End If
        If (Ip1Blk And &H80) <> 0 Then
            ctrIp1BlkI2Low.Checked = True
        Else
            ctrIp1BlkI2Low.Checked = False
        End If
        If (Ip1Blk And &H100) <> 0 Then
            ctrIp1BlkI2High.Checked = True
        Else
            ctrIp1BlkI2High.Checked = False
        End If
        'input2
        ctrIp2Func.SelectedIndex = Ip2Func And &H7F
        ' Input 2 uses exactly the same layout as input 1: bit 7 for type, bits 0–6 for function,
        ' and the same reset and block bit assignments.
        If (Ip2Func And &H80) <> 0 Then
            ctrIp2Type.SelectedIndex = 1
        Else
            ctrIp2Type.SelectedIndex = 0
        End If
        key_pressed = 1
        ctrIp2AuxTimer.Value = Ip2AuxTimer / 100
        key_pressed = 1
        ctrIp2TCSDly.Value = Ip2TCSDly / 100
        If (Ip2Rst And &H1) <> 0 Then
            ctrIp2RstTrip.Checked = True
        Else
            ctrIp2RstTrip.Checked = False
        End If
        If (Ip2Rst And &H2) <> 0 Then
            ctrIp2RstThml.Checked = True
        Else
            ctrIp2RstThml.Checked = False
        End If
        If (Ip2Blk And &H1) <> 0 Then
            ctrIp2BlkILow.Checked = True
        Else
            ctrIp2BlkILow.Checked = False
        End If
        If (Ip2Blk And &H2) <> 0 Then
            ctrIp2BlkIHigh.Checked = True
        Else
            ctrIp2BlkIHigh.Checked = False
        End If
        If (Ip2Blk And &H4) <> 0 Then
            ctrIp2BlkIxHigh.Checked = True
        Else
            ctrIp2BlkIxHigh.Checked = False
        End If
        If (Ip2Blk And &H8) <> 0 Then
            ctrIp2BlkEFLow.Checked = True
        Else
            ctrIp2BlkEFLow.Checked = False
        End If
        If (Ip2Blk And &H10) <> 0 Then
            ctrIp2BlkEFHigh.Checked = True
        Else
            ctrIp2BlkEFHigh.Checked = False
        End If
        If (Ip2Blk And &H20) <> 0 Then
            ctrIp2BlkEFxHigh.Checked = True
        Else
            ctrIp2BlkEFxHigh.Checked = False
        End If
        If (Ip2Blk And &H40) <> 0 Then
            ctrIp2BlkThml.Checked = True
        Else
            ctrIp2BlkThml.Checked = False
        End If
        If (Ip2Blk And &H80) <> 0 Then
            ctrIp2BlkI2Low.Checked = True
        Else
            ctrIp2BlkI2Low.Checked = False
        End If
        If (Ip2Blk And &H100) <> 0 Then
            ctrIp2BlkI2High.Checked = True
        Else
            ctrIp2BlkI2High.Checked = False
        End If

        'input 3 4
        If BIGPANEL = 1 Then

            ' Inputs 3 and 4 are loaded only when BIGPANEL is 1. With any other value, their
            ' controls are not written and keep whatever they showed before.
            ctrIp3Func.SelectedIndex = Ip3Func And &H7F
            If (Ip3Func And &H80) <> 0 Then
                ctrIp3Type.SelectedIndex = 1
            Else
                ctrIp3Type.SelectedIndex = 0
            End If
            key_pressed = 1
            ctrIp3AuxTimer.Value = Ip3AuxTimer / 100
            key_pressed = 1
            ctrIp3TCSDly.Value = Ip3TCSDly / 100
            If (Ip3Rst And &H1) <> 0 Then
                ctrIp3RstTrip.Checked = True
            Else
                ctrIp3RstTrip.Checked = False
            End If
            If (Ip3Rst And &H2) <> 0 Then
                ctrIp3RstThml.Checked = True
            Else
                ctrIp3RstThml.Checked = False
            End If
            If (Ip3Blk And &H1) <> 0 Then
                ctrIp3BlkILow.Checked = True
            Else
                ctrIp3BlkILow.Checked = False
            End If
            If (Ip3Blk And &H2) <> 0 Then
                ctrIp3BlkIHigh.Checked = True
            Else
                ctrIp3BlkIHigh.Checked = False
            End If
            If (Ip3Blk And &H4) <> 0 Then
                ctrIp3BlkIxHigh.Checked = True
            Else
                ctrIp3BlkIxHigh.Checked = False
            End If
            If (Ip3Blk And &H8) <> 0 Then
                ctrIp3BlkEFLow.Checked = True
            Else
                ctrIp3BlkEFLow.Checked = False
            End If
            If (Ip3Blk And &H10) <> 0 Then
                ctrIp3BlkEFHigh.Checked = True
            Else
                ctrIp3BlkEFHigh.Checked = False
            End If
            If (Ip3Blk And &H20) <> 0 Then
                ctrIp3BlkEFxHigh.Checked = True
            Else
                ctrIp3BlkEFxHigh.Checked = False
            End If
            If (Ip3Blk And &H40) <> 0 Then
                ctrIp3BlkThml.Checked = True
            Else
                ctrIp3BlkThml.Checked = False
            End If
            If (Ip3Blk And &H80) <> 0 Then
                ctrIp3BlkI2Low.Checked = True
            Else
                ctrIp3BlkI2Low.Checked = False
            End If
            If (Ip3Blk And &H100) <> 0 Then
                ctrIp3BlkI2High.Checked = True
            Else
                ctrIp3BlkI2High.Checked = False
            End If

            ' Input 4 is unpacked with the same masks as inputs 1 to 3.
            ctrIp4Func.SelectedIndex = Ip4Func And &H7F
            If (Ip4Func And &H80) <> 0 Then
                ctrIp4Type.SelectedIndex = 1
            Else
                ctrIp4Type.SelectedIndex = 0
            End If
            key_pressed = 1
            ctrIp4AuxTimer.Value = Ip4AuxTimer / 100
            key_pressed = 1
            ctrIp4TCSDly.Value = Ip4TCSDly / 100
            If (Ip4Rst And &H1) <> 0 Then
                ctrIp4RstTrip.Checked = True
            Else
                ctrIp4RstTrip.Checked = False
            End If
            If (Ip4Rst And &H2) <> 0 Then
                ctrIp4RstThml.Checked = True
            Else
                ctrIp4RstThml.Checked = False
            End If
            If (Ip4Blk And &H1) <> 0 Then
                ctrIp4BlkILow.Checked = True
            Else
                ctrIp4BlkILow.Checked = False
            End If
            If (Ip4Blk And &H2) <> 0 Then
                ctrIp4BlkIHigh.Checked = True
            Else
                ctrIp4BlkIHigh.Checked = False
            End If
            If (Ip4Blk And &H4) <> 0 Then
                ctrIp4BlkIxHigh.Checked = True
            Else
                ctrIp4BlkIxHigh.Checked = False
            End If
            If (Ip4Blk And &H8) <> 0 Then
                ctrIp4BlkEFLow.Checked = True
            Else
                ctrIp4BlkEFLow.Checked = False
            End If
            If (Ip4Blk And &H10) <> 0 Then
                ctrIp4BlkEFHigh.Checked = True
            Else
                ctrIp4BlkEFHigh.Checked = False
            End If
            If (Ip4Blk And &H20) <> 0 Then
                ctrIp4BlkEFxHigh.Checked = True
            Else
                ctrIp4BlkEFxHigh.Checked = False
            End If
            If (Ip4Blk And &H40) <> 0 Then
                ctrIp4BlkThml.Checked = True
            Else
                ctrIp4BlkThml.Checked = False
            End If
            If (Ip4Blk And &H80) <> 0 Then
                ctrIp4BlkI2Low.Checked = True
            Else
                ctrIp4BlkI2Low.Checked = False
            End If
            If (Ip4Blk And &H100) <> 0 Then
                ctrIp4BlkI2High.Checked = True
            Else
                ctrIp4BlkI2High.Checked = False
            End If

        End If
        ' Clears key_pressed after all timer assignments, including the BIGPANEL branch, have been
        ' made.
        key_pressed = 0
    End Sub
#End Region
End Class
