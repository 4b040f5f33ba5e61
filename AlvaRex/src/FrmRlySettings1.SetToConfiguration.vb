' Copies relay settings between the form's fields and its controls, in both directions.
' Set_to_Configuration loads each field into its control and Configuration_to_Set reads the
' controls back. The two must stay mirror images: each scale factor, index offset and bit position
' used on one side is undone on the other. Yes/no settings become paired No/Yes controls, and the
' CLPUElement and InrBlk bit masks become one checkbox per bit. Set_to_LED fills the LED
' assignment checkboxes from per-LED configuration words and handles LEDs 5 to 8 only on the big
' panel.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

#Region "Set to FrmRlySettings1"

    ''' <summary>
    ''' Fills the controls from the stored fields. Numeric fields kept as scaled integers are
    ''' divided here, by 100 or by 10 for InrH2Ratio. Configuration_to_Set multiplies them back, so
    ''' a factor changed on one side must be changed on the other.
    ''' </summary>
    Private Sub Set_to_Configuration()
        ' Index-valued fields go straight to SelectedIndex, so each stored number must be a valid
        ' position in its list. The same holds for every SelectedIndex assignment below.
        ctrFreq.SelectedIndex = Freq
        ctrTimeWindow.Value = TimeWindow
        ' key_pressed is set to 1 right before ctrLCTPri is assigned and again before ctrECTPri,
        ' so the flag holds 1 at the moment each of these two values changes.
        key_pressed = 1
        ctrLCTPri.Value = LCTPri
        key_pressed = 1
        ctrECTPri.Value = ECTPri

        ctrLCTSec.SelectedIndex = LCTSec
        ctrECTSec.SelectedIndex = ECTSec
        ' Only the exact value 1 checks the box. Any other value, such as 2, leaves it unchecked,
        ' and Configuration_to_Set then writes 0 back.
        If SynTime = &H1 Then
            ctrSynTime.Checked = True
        Else
            ctrSynTime.Checked = False
        End If
        ' The date and time formats, setting groups, LCD brightness and RstScroll are all plain
        ' list indexes with no offset.
        ctrDateFormat.SelectedIndex = DateFormat
        ctrTimeFormat.SelectedIndex = TimeFormat

        ctrChangeGrp.SelectedIndex = ChangeGrp
        ctrSettingGrp.SelectedIndex = SettingGrp

        ctrLCDOnTime.Value = LCDOnTime
        ctrLCDBrightness.SelectedIndex = LCDBrightness

        ctrRstScroll.SelectedIndex = RstScroll

        ' Zero selects No and any nonzero value selects Yes. Both controls are set explicitly
        ' rather than relying on one clearing the other. Configuration_to_Set writes back only 0
        ' or 1, so a stored 2 returns as 1.
        If DmdYesNo = 0 Then
            ctrDmdNo.Checked = True
            ctrDmdYes.Checked = False
        Else
            ctrDmdNo.Checked = False
            ctrDmdYes.Checked = True
        End If
        key_pressed = 1
        ' These are stored in hundredths. An IdmdThreshold of 250 displays as 2.5, and
        ' Configuration_to_Set turns 2.5 back into 250.
        ctrIdmdThreshold.Value = IdmdThreshold / 100
        key_pressed = 1
        ctrtIdmdDly.Value = tIdmdDly / 100

        ' key_pressed is 0 while ctrCLPULevel is assigned, 1 while ctrCLPUDelay is assigned, and 0
        ' for the rest of the method. Keep this pattern if these assignments are reordered.
        key_pressed = 0
        ctrCLPULevel.Value = CLPULevel
        key_pressed = 1
        ctrCLPUDelay.Value = CLPUDelay / 100
        key_pressed = 0
        ' CLPUElement is a bit mask with one checkbox per bit, from &H1 for ctrCLPU_ILow up to
        ' &H100 for ctrCLPU_I2High. For example, &H41 checks only ILow and Thermal. Bits above
        ' &H100 have no checkbox and are not displayed.
        If (CLPUElement And &H1) <> 0 Then
            ctrCLPU_ILow.Checked = True
        Else
            ctrCLPU_ILow.Checked = False
        End If
        If (CLPUElement And &H2) <> 0 Then
            ctrCLPU_IHigh.Checked = True
        Else
            ctrCLPU_IHigh.Checked = False
        End If
        If (CLPUElement And &H4) <> 0 Then
            ctrCLPU_IxHigh.Checked = True
        Else
            ctrCLPU_IxHigh.Checked = False
        End If
        If (CLPUElement And &H8) <> 0 Then
            ctrCLPU_IEFLow.Checked = True
        Else
            ctrCLPU_IEFLow.Checked = False
        End If
        If (CLPUElement And &H10) <> 0 Then
            ctrCLPU_IEFHigh.Checked = True
        Else
            ctrCLPU_IEFHigh.Checked = False
        End If
        If (CLPUElement And &H20) <> 0 Then
            ctrCLPU_IEFxHigh.Checked = True
        Else
            ctrCLPU_IEFxHigh.Checked = False
        End If
        If (CLPUElement And &H40) <> 0 Then
            ctrCLPU_Thermal.Checked = True
        Else
            ctrCLPU_Thermal.Checked = False
        End If
        If (CLPUElement And &H80) <> 0 Then
            ctrCLPU_I2Low.Checked = True
        Else
            ctrCLPU_I2Low.Checked = False
        End If
        If (CLPUElement And &H100) <> 0 Then
            ctrCLPU_I2High.Checked = True
        Else
            ctrCLPU_I2High.Checked = False
        End If

        ' DistRecno and DistRecTrigger are plain list indexes. DistPreTime is in hundredths, like
        ' the other times.
        ctrDistRecNo.SelectedIndex = DistRecno
        ctrDistPreTime.Value = DistPreTime / 100
        ctrDistRecTrigger.SelectedIndex = DistRecTrigger

        ' This uses the same zero/nonzero rule as DmdYesNo, and so do the three breaker yes/no
        ' pairs that follow.
        If CBOpenYesNo = 0 Then
            ctrCBOpenNo.Checked = True
            ctrCBOpenYes.Checked = False
        Else
            ctrCBOpenNo.Checked = False
            ctrCBOpenYes.Checked = True
        End If

        If CbCloseYesNo = 0 Then
            ctrCBCloseNo.Checked = True
            ctrCBCloseYes.Checked = False
        Else
            ctrCBCloseNo.Checked = False
            ctrCBCloseYes.Checked = True
        End If
        If CBOperationsYesNo = 0 Then
            ctrCBOperationNo.Checked = True
            ctrCBOperationYes.Checked = False
        Else
            ctrCBOperationNo.Checked = False
            ctrCBOperationYes.Checked = True
        End If
        If CBEAmpsYesNo = 0 Then
            ctrCBEAmpsNo.Checked = True
            ctrCBEAmpsYes.Checked = False
        Else
            ctrCBEAmpsNo.Checked = False
            ctrCBEAmpsYes.Checked = True
        End If

        ' The open and close times are stored in hundredths, while the operation count and CBEAmps
        ' are shown unscaled.
        ctrCBOpenTime.Value = CBOpenTime / 100
        ctrCBCloseTime.Value = CBCloseTime / 100
        ctrCBOperation.Value = CBOperations
        ctrCBEAmps.Value = CBEAmps
        ' CB_n counts from 1 while the list index counts from 0. CB_n = 3 selects index 2, and a
        ' CB_n of 0 gives index -1.
        ctr_n.SelectedIndex = CB_n - 1

        If InrYesNo = 0 Then
            ctrInrBlkNo.Checked = True
            ctrInrBlkYes.Checked = False
        Else
            ctrInrBlkNo.Checked = False
            ctrInrBlkYes.Checked = True
        End If

        ' InrH2Ratio is stored in tenths, so 155 shows as 15.5. InrtReset is stored in hundredths.
        ctrInrH2Ratio.Value = InrH2Ratio / 10
        ctrInrtReset.Value = InrtReset / 100
        ' InrBlk has its own bit layout, not CLPUElement's. It has no thermal bit, so ctrInr_I2Low
        ' is &H40 and ctrInr_I2High is &H80, whereas CLPUElement uses &H80 and &H100 for the
        ' matching checkboxes.
        If (InrBlk And &H1) <> 0 Then
            ctrInr_ILow.Checked = True
        Else
            ctrInr_ILow.Checked = False
        End If

        If (InrBlk And &H2) <> 0 Then
            ctrInr_IHigh.Checked = True
        Else
            ctrInr_IHigh.Checked = False
        End If

        If (InrBlk And &H4) <> 0 Then
            ctrInr_IxHigh.Checked = True
        Else
            ctrInr_IxHigh.Checked = False
        End If
        If (InrBlk And &H8) <> 0 Then
            ctrInr_IEFLow.Checked = True
        Else
            ctrInr_IEFLow.Checked = False
        End If

        If (InrBlk And &H10) <> 0 Then
            ctrInr_IEFHigh.Checked = True
        Else
            ctrInr_IEFHigh.Checked = False
        End If
        If (InrBlk And &H20) <> 0 Then
            ctrInr_IEFxHigh.Checked = True
        Else
            ctrInr_IEFxHigh.Checked = False
        End If

        If (InrBlk And &H40) <> 0 Then
            ctrInr_I2Low.Checked = True
        Else
            ctrInr_I2Low.Checked = False
        End If

        If (InrBlk And &H80) <> 0 Then
            ctrInr_I2High.Checked = True
        Else
            ctrInr_I2High.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Reads the controls back into the fields, reversing Set_to_Configuration. Scaled values are
    ''' multiplied, the CB_n offset is added back, and yes/no pairs collapse to 0 or 1. No range
    ''' check is done here.
    ''' </summary>
    Private Sub Configuration_to_Set()
        Freq = ctrFreq.SelectedIndex
        TimeWindow = ctrTimeWindow.Value
        LCTPri = ctrLCTPri.Value
        ECTPri = ctrECTPri.Value

        LCTSec = ctrLCTSec.SelectedIndex
        ECTSec = ctrECTSec.SelectedIndex
        ' Writes exactly 1 or 0, so any other stored value is normalized by one load-and-save
        ' cycle.
        If ctrSynTime.Checked = True Then
            SynTime = &H1
        Else
            SynTime = &H0
        End If

        DateFormat = ctrDateFormat.SelectedIndex
        TimeFormat = ctrTimeFormat.SelectedIndex

        ChangeGrp = ctrChangeGrp.SelectedIndex
        SettingGrp = ctrSettingGrp.SelectedIndex

        LCDOnTime = ctrLCDOnTime.Value
        LCDBrightness = ctrLCDBrightness.SelectedIndex

        RstScroll = ctrRstScroll.SelectedIndex


        ' Only the No control is tested. If it is unchecked the setting is stored as 1, whether or
        ' not Yes is checked.
        If ctrDmdNo.Checked = True Then
            DmdYesNo = &H0
        Else
            DmdYesNo = &H1
        End If

        ' Multiplying by 100 reverses the load step, so a shown 2.5 is stored as 250.
        IdmdThreshold = ctrIdmdThreshold.Value * 100
        tIdmdDly = ctrtIdmdDly.Value * 100


        ' CLPULevel goes back unscaled, and CLPUDelay is multiplied by 100 to return to
        ' hundredths.
        CLPULevel = ctrCLPULevel.Value
        CLPUDelay = ctrCLPUDelay.Value * 100

        ' Each checkbox sets or clears only its own bit, starting from the current CLPUElement, so
        ' bits above &H100 keep whatever value they had. For example, &H205 with ILow unchecked
        ' and the other boxes matching becomes &H204, and the &H200 bit survives.
        If ctrCLPU_ILow.Checked = True Then
            CLPUElement = CLPUElement Or &H1
        Else
            ' The mask has every bit set except &H1, so the And clears that bit alone. Each later
            ' mask clears only its own bit in the same way.
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFFE
        End If

        If ctrCLPU_IHigh.Checked = True Then
            CLPUElement = CLPUElement Or &H2
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFFD
        End If
        If ctrCLPU_IxHigh.Checked = True Then
            CLPUElement = CLPUElement Or &H4
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFFB
        End If

        If ctrCLPU_IEFLow.Checked = True Then
            CLPUElement = CLPUElement Or &H8
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFF7
        End If

        If ctrCLPU_IEFHigh.Checked = True Then
            CLPUElement = CLPUElement Or &H10
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFEF
        End If

        If ctrCLPU_IEFxHigh.Checked = True Then
            CLPUElement = CLPUElement Or &H20
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFDF
        End If

        If ctrCLPU_Thermal.Checked = True Then
            CLPUElement = CLPUElement Or &H40
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFFBF
        End If

        If ctrCLPU_I2Low.Checked = True Then
            CLPUElement = CLPUElement Or &H80
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFF7F
        End If
        If ctrCLPU_I2High.Checked = True Then
            CLPUElement = CLPUElement Or &H100
        Else
            CLPUElement = CLPUElement And &HFFFFFFFFFFFFFEFF
        End If
        ' DistPreTime is multiplied back to hundredths, and the two list settings go back as plain
        ' indexes.
        DistPreTime = ctrDistPreTime.Value * 100
        DistRecno = ctrDistRecNo.SelectedIndex
        DistRecTrigger = ctrDistRecTrigger.SelectedIndex


        ' Each of the four breaker yes/no settings is taken from its No control alone. It is 0
        ' when No is checked and 1 otherwise.
        If ctrCBOpenNo.Checked = True Then
            CBOpenYesNo = &H0
        Else
            CBOpenYesNo = &H1
        End If
        If ctrCBCloseNo.Checked = True Then
            CbCloseYesNo = &H0
        Else
            CbCloseYesNo = &H1
        End If

        If ctrCBOperationNo.Checked = True Then
            CBOperationsYesNo = &H0
        Else
            CBOperationsYesNo = &H1
        End If

        If ctrCBEAmpsNo.Checked = True Then
            CBEAmpsYesNo = &H0
        Else
            CBEAmpsYesNo = &H1
        End If
        ' Adds back the 1 removed on load, so index 2 stores CB_n = 3. With nothing selected the
        ' index is -1 and CB_n becomes 0.
        CB_n = ctr_n.SelectedIndex + 1
        CBOpenTime = ctrCBOpenTime.Value * 100
        CBCloseTime = ctrCBCloseTime.Value * 100
        ' The operation count and CBEAmps go back unscaled, matching the load step.
        CBOperations = ctrCBOperation.Value
        CBEAmps = ctrCBEAmps.Value


        If ctrInrBlkNo.Checked = True Then
            InrYesNo = &H0
        Else
            InrYesNo = &H1
        End If
        ' The ratio is stored in tenths and the reset time in hundredths, matching the divisors in
        ' Set_to_Configuration.
        InrH2Ratio = ctrInrH2Ratio.Value * 10
        InrtReset = ctrInrtReset.Value * 100


        ' Uses the same set-or-clear pattern as CLPUElement, but with InrBlk's layout. Bits &H1 to
        ' &H80 are updated and any higher bits are left as found.
        If ctrInr_ILow.Checked = True Then
            InrBlk = InrBlk Or &H1
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFFE
        End If

        If ctrInr_IHigh.Checked = True Then
            InrBlk = InrBlk Or &H2
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFFD
        End If

        If ctrInr_IxHigh.Checked = True Then
            InrBlk = InrBlk Or &H4
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFFB
        End If

        If ctrInr_IEFLow.Checked = True Then
            InrBlk = InrBlk Or &H8
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFF7
        End If
        If ctrInr_IEFHigh.Checked = True Then
            InrBlk = InrBlk Or &H10
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFEF
        End If
        If ctrInr_IEFxHigh.Checked = True Then
            InrBlk = InrBlk Or &H20
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFDF
        End If
        If ctrInr_I2Low.Checked = True Then
            InrBlk = InrBlk Or &H40
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFFBF
        End If
        If ctrInr_I2High.Checked = True Then
            InrBlk = InrBlk Or &H80
        Else
            InrBlk = InrBlk And &HFFFFFFFFFFFFFF7F
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the LED assignment controls from the configuration words. LEDs 1 to 4 are always
    ''' filled. LEDs 5 to 8 are filled only when BIGPANEL is exactly 1; otherwise their controls
    ''' keep their previous state.
    ''' </summary>
    Private Sub Set_to_LED()
        Set_to_LED1()
        Set_to_LED2()
        Set_to_LED3()
        Set_to_LED4()

        If (BIGPANEL = 1) Then
            Set_to_LED5()
            Set_to_LED6()
            Set_to_LED7()
            Set_to_LED8()
        End If
    End Sub
    ''' <summary>
    ''' Loads LED1's assignments from two words. In LED1Conf1, bit &amp;H1 is the enable flag and
    ''' bits &amp;H2 to &amp;H4000 map in order to the protection checkboxes. In LED1Conf2, bits
    ''' &amp;H1 to &amp;H2000 map to the input, auxiliary, thermal, breaker, recloser and TCS
    ''' checkboxes. For example, LED1Conf1 = &amp;H3 turns LED1 on with only ctrLED1_ILow checked.
    ''' </summary>
    Private Sub Set_to_LED1()
        'LED1 : yes / No
        If (LED1Conf1 And &H1) = &H0 Then
            ' A clear &H1 bit means LED1 is off. Both No and Yes are set explicitly, so their
            ' states stay consistent.
            ctrLED1No.Checked = True
            ctrLED1Yes.Checked = False
        Else
            ctrLED1No.Checked = False
            ctrLED1Yes.Checked = True
        End If

        'LED1 : name: Ix Low
        If (LED1Conf1 And &H2) <> 0 Then
            ctrLED1_ILow.Checked = True
        Else
            ctrLED1_ILow.Checked = False
        End If

        'LED1 : name: t Ix Low
        If (LED1Conf1 And &H4) <> 0 Then
            ctrLED1_tILow.Checked = True
        Else
            ctrLED1_tILow.Checked = False
        End If

        'LED1 : name: I high
        If (LED1Conf1 And &H8) <> 0 Then
            ctrLED1_IHigh.Checked = True
        Else
            ctrLED1_IHigh.Checked = False
        End If

        'LED1 : name: t Ix high
        If (LED1Conf1 And &H10) <> 0 Then
            ctrLED1_tIHigh.Checked = True
        Else
            ctrLED1_tIHigh.Checked = False
        End If

        'LED1 : name: Ix x high
        If (LED1Conf1 And &H20) <> 0 Then
            ctrLED1_IxHigh.Checked = True
        Else
            ctrLED1_IxHigh.Checked = False
        End If

        'LED1 : name: t Ix x high
        If (LED1Conf1 And &H40) <> 0 Then
            ctrLED1_tIxHigh.Checked = True
        Else
            ctrLED1_tIxHigh.Checked = False
        End If

        'LED1 : name: EF low
        If (LED1Conf1 And &H80) <> 0 Then
            ctrLED1_EFLow.Checked = True
        Else
            ctrLED1_EFLow.Checked = False
        End If
        'LED1 : name: t EF low
        If (LED1Conf1 And &H100) <> 0 Then
            ctrLED1_tEFLow.Checked = True
        Else
            ctrLED1_tEFLow.Checked = False
        End If
        'LED1 : name: EFhigh
        If (LED1Conf1 And &H200) <> 0 Then
            ctrLED1_EFHigh.Checked = True
        Else
            ctrLED1_EFHigh.Checked = False
        End If
        'LED1 : name: tEFhigh
        If (LED1Conf1 And &H400) <> 0 Then
            ctrLED1_tEFHigh.Checked = True
        Else
            ctrLED1_tEFHigh.Checked = False
        End If

        'LED1 : name:EFxhigh
        If (LED1Conf1 And &H800) <> 0 Then
            ctrLED1_EFxHigh.Checked = True
        Else
            ctrLED1_EFxHigh.Checked = False
        End If
        'LED1 : name:tEFxhigh
        If (LED1Conf1 And &H1000) <> 0 Then
            ctrLED1_tEFxHigh.Checked = True
        Else
            ctrLED1_tEFxHigh.Checked = False
        End If

        'LED1 : name:I2 low
        If (LED1Conf1 And &H2000) <> 0 Then
            ' Bits &H2000 and &H4000 are the highest bits read from LED1Conf1. Any bit above
            ' &H4000 has no checkbox and is ignored.
            ctrLED1_tI2Low.Checked = True
        Else
            ctrLED1_tI2Low.Checked = False
        End If
        'LED1 : name:I2 high
        If (LED1Conf1 And &H4000) <> 0 Then
            ctrLED1_tI2High.Checked = True
        Else
            ctrLED1_tI2High.Checked = False
        End If
        'LED1 : name: Input 1
        If (LED1Conf2 And &H1) <> 0 Then
            ' From here the second word, LED1Conf2, is read. Its numbering starts again at &H1, so
            ' a bit value alone does not say which word it belongs to.
            ctrLED1_Input1.Checked = True
        Else
            ctrLED1_Input1.Checked = False
        End If
        'LED1 : name: Input 2
        If (LED1Conf2 And &H2) <> 0 Then
            ctrLED1_Input2.Checked = True
        Else
            ctrLED1_Input2.Checked = False
        End If
        'LED1 : name: Input 3
        If (LED1Conf2 And &H4) <> 0 Then
            ctrLED1_Input3.Checked = True
        Else
            ctrLED1_Input3.Checked = False
        End If
        'LED1 : name: Input 4
        If (LED1Conf2 And &H8) <> 0 Then
            ctrLED1_Input4.Checked = True
        Else
            ctrLED1_Input4.Checked = False
        End If

        'LED1 : name: Aux1
        If (LED1Conf2 And &H10) <> 0 Then
            ctrLED1_Aux1.Checked = True
        Else
            ctrLED1_Aux1.Checked = False
        End If
        'LED1 : name: Aux2
        If (LED1Conf2 And &H20) <> 0 Then
            ctrLED1_Aux2.Checked = True
        Else
            ctrLED1_Aux2.Checked = False
        End If

        'LED1 : name: Aux3
        If (LED1Conf2 And &H40) <> 0 Then
            ctrLED1_Aux3.Checked = True
        Else
            ctrLED1_Aux3.Checked = False
        End If
        'LED1 : name: Aux4
        If (LED1Conf2 And &H80) <> 0 Then
            ctrLED1_Aux4.Checked = True
        Else
            ctrLED1_Aux4.Checked = False
        End If
        'LED1 : name: ThmlOLAlrm
        If (LED1Conf2 And &H100) <> 0 Then
            ctrLED1_ThmlOLAlrm.Checked = True
        Else
            ctrLED1_ThmlOLAlrm.Checked = False
        End If
        'LED1 : name: ThmlOLTrip
        If (LED1Conf2 And &H200) <> 0 Then
            ctrLED1_ThmlOLTrip.Checked = True
        Else
            ctrLED1_ThmlOLTrip.Checked = False
        End If
        'LED1 : name: CB Fail
        If (LED1Conf2 And &H400) <> 0 Then
            ctrLED1_CBFail.Checked = True
        Else
            ctrLED1_CBFail.Checked = False
        End If

        'LED1 : name: Recloser Running
        If (LED1Conf2 And &H800) <> 0 Then
            ctrLED1_RecloserRun.Checked = True
        Else
            ctrLED1_RecloserRun.Checked = False
        End If

        'LED1 : name: Recloser Blocked
        If (LED1Conf2 And &H1000) <> 0 Then
            ctrLED1_RecloserBlock.Checked = True
        Else
            ctrLED1_RecloserBlock.Checked = False
        End If
        'LED1 : name: TCS Alarm
        If (LED1Conf2 And &H2000) <> 0 Then
            ' &H2000 is the highest bit read from LED1Conf2, and higher bits are ignored.
            ctrLED1_TCSAlarm.Checked = True
        Else
            ctrLED1_TCSAlarm.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Uses the same layout as Set_to_LED1, reading LED2Conf1 and LED2Conf2 into the ctrLED2
    ''' controls. A change to the bit map in Set_to_LED1 should be mirrored here to keep the LEDs
    ''' consistent.
    ''' </summary>
    Private Sub Set_to_LED2()
        'LE2 : yes / No
        If (LED2Conf1 And &H1) = &H0 Then
            ' A clear &H1 bit means LED2 is off, the same as for LED1.
            ctrLED2No.Checked = True
            ctrLED2Yes.Checked = False
        Else
            ctrLED2No.Checked = False
            ctrLED2Yes.Checked = True
        End If

        'LE2 : name: Ix Low
        If (LED2Conf1 And &H2) <> 0 Then
            ctrLED2_ILow.Checked = True
        Else
            ctrLED2_ILow.Checked = False
        End If

        'LE2 : name: t Ix Low
        If (LED2Conf1 And &H4) <> 0 Then
            ctrLED2_tILow.Checked = True
        Else
            ctrLED2_tILow.Checked = False
        End If

        'LE2 : name: I high
        If (LED2Conf1 And &H8) <> 0 Then
            ctrLED2_IHigh.Checked = True
        Else
            ctrLED2_IHigh.Checked = False
        End If

        'LE2 : name: t Ix high
        If (LED2Conf1 And &H10) <> 0 Then
            ctrLED2_tIHigh.Checked = True
        Else
            ctrLED2_tIHigh.Checked = False
        End If

        'LE2 : name: Ix x high
        If (LED2Conf1 And &H20) <> 0 Then
            ctrLED2_IxHigh.Checked = True
        Else
            ctrLED2_IxHigh.Checked = False
        End If

        'LE2 : name: t Ix x high
        If (LED2Conf1 And &H40) <> 0 Then
            ctrLED2_tIxHigh.Checked = True
        Else
            ctrLED2_tIxHigh.Checked = False
        End If

        'LE2 : name: EF low
        If (LED2Conf1 And &H80) <> 0 Then
            ctrLED2_EFLow.Checked = True
        Else
            ctrLED2_EFLow.Checked = False
        End If
        'LE2 : name: t EF low
        If (LED2Conf1 And &H100) <> 0 Then
            ctrLED2_tEFLow.Checked = True
        Else
            ctrLED2_tEFLow.Checked = False
        End If
        'LE2 : name: EFhigh
        If (LED2Conf1 And &H200) <> 0 Then
            ctrLED2_EFHigh.Checked = True
        Else
            ctrLED2_EFHigh.Checked = False
        End If
        'LE2 : name: tEFhigh
        If (LED2Conf1 And &H400) <> 0 Then
            ctrLED2_tEFHigh.Checked = True
        Else
            ctrLED2_tEFHigh.Checked = False
        End If

        'LE2 : name:EFxhigh
        If (LED2Conf1 And &H800) <> 0 Then
            ctrLED2_EFxHigh.Checked = True
        Else
            ctrLED2_EFxHigh.Checked = False
        End If
        'LE2 : name:tEFxhigh
        If (LED2Conf1 And &H1000) <> 0 Then
            ctrLED2_tEFxHigh.Checked = True
        Else
            ctrLED2_tEFxHigh.Checked = False
        End If

        'LE2 : name:I2 low
        If (LED2Conf1 And &H2000) <> 0 Then
            ctrLED2_tI2Low.Checked = True
        Else
            ctrLED2_tI2Low.Checked = False
        End If
        'LE2 : name:I2 high
        If (LED2Conf1 And &H4000) <> 0 Then
            ctrLED2_tI2High.Checked = True
        Else
            ctrLED2_tI2High.Checked = False
        End If
        'LE2 : name: Input 1
        If (LED2Conf2 And &H1) <> 0 Then
            ' LED2Conf2 holds the inputs, auxiliaries and remaining alarm and recloser bits, &H1
            ' to &H2000, in the same order as for LED1.
            ctrLED2_Input1.Checked = True
        Else
            ctrLED2_Input1.Checked = False
        End If
        'LE2 : name: Input 2
        If (LED2Conf2 And &H2) <> 0 Then
            ctrLED2_Input2.Checked = True
        Else
            ctrLED2_Input2.Checked = False
        End If
        'LE2 : name: Input 3
        If (LED2Conf2 And &H4) <> 0 Then
            ctrLED2_Input3.Checked = True
        Else
            ctrLED2_Input3.Checked = False
        End If
        'LE2 : name: Input 4
        If (LED2Conf2 And &H8) <> 0 Then
            ctrLED2_Input4.Checked = True
        Else
            ctrLED2_Input4.Checked = False
        End If

        'LE2 : name: Aux1
        If (LED2Conf2 And &H10) <> 0 Then
            ctrLED2_Aux1.Checked = True
        Else
            ctrLED2_Aux1.Checked = False
        End If
        'LE2 : name: Aux2
        If (LED2Conf2 And &H20) <> 0 Then
            ctrLED2_Aux2.Checked = True
        Else
            ctrLED2_Aux2.Checked = False
        End If

        'LE2 : name: Aux3
        If (LED2Conf2 And &H40) <> 0 Then
            ctrLED2_Aux3.Checked = True
        Else
            ctrLED2_Aux3.Checked = False
        End If
        'LE2 : name: Aux4
        If (LED2Conf2 And &H80) <> 0 Then
            ctrLED2_Aux4.Checked = True
        Else
            ctrLED2_Aux4.Checked = False
        End If
        'LE2 : name: ThmlOLAlrm
        If (LED2Conf2 And &H100) <> 0 Then
            ctrLED2_ThmlOLAlrm.Checked = True
        Else
            ctrLED2_ThmlOLAlrm.Checked = False
        End If
        'LE2 : name: ThmlOLTrip
        If (LED2Conf2 And &H200) <> 0 Then
            ctrLED2_ThmlOLTrip.Checked = True
        Else
            ctrLED2_ThmlOLTrip.Checked = False
        End If
        'LE2 : name: CB Fail
        If (LED2Conf2 And &H400) <> 0 Then
            ctrLED2_CBFail.Checked = True
        Else
            ctrLED2_CBFail.Checked = False
        End If

        'LE2 : name: Recloser Running
        If (LED2Conf2 And &H800) <> 0 Then
            ctrLED2_RecloserRun.Checked = True
        Else
            ctrLED2_RecloserRun.Checked = False
        End If

        'LE2 : name: Recloser Blocked
        If (LED2Conf2 And &H1000) <> 0 Then
            ctrLED2_RecloserBlock.Checked = True
        Else
            ctrLED2_RecloserBlock.Checked = False
        End If
        'LE2 : name: TCS Alarm
        If (LED2Conf2 And &H2000) <> 0 Then
            ctrLED2_TCSAlarm.Checked = True
        Else
            ctrLED2_TCSAlarm.Checked = False
        End If

    End Sub

#End Region

End Class
