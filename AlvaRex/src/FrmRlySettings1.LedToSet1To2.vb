Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Check boxes for LED1, one per signal. LED1_to_Set reads each Checked state into a single bit
    ''' of LED1Conf1 or LED1Conf2. The bit a box owns is fixed inside that method, not by the order
    ''' of these declarations.
    ''' </summary>
    Friend WithEvents ctrLED1_EFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_EFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_IxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_IHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_ILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_EFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tI2Low As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' RecloserRun, ThmlOLAlrm, CBFail and the Input and Aux boxes in this group land in LED1Conf2.
    ''' The current and earth-fault stage boxes land in LED1Conf1.
    ''' </summary>
    Friend WithEvents ctrLED1_RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_ThmlOLAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Aux1 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Input1 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_tI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Aux2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Input4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Input3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_Input2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_ThmlOLTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_TCSAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED1_RecloserBlock As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Check boxes for LED8 that Set_to_LED8 fills from LED8Conf1 and LED8Conf2. WithEvents lets a
    ''' handler declared with Handles react when that method changes their Checked state.
    ''' </summary>
    Friend WithEvents ctrLED8_TCSAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_RecloserBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_ThmlOLTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Aux2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_ThmlOLAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Input2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_tI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Input4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_tEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Aux1 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Input3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_tI2Low As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_EFxHigh As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ctrLED8No and ctrLED8Yes together show the LED8 enable bit. Assigning Checked from code
    ''' raises CheckedChanged whenever the value actually changes, so attached handlers run during a
    ''' load as well as on a click.
    ''' </summary>
    Friend WithEvents ctrLED8No As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED8Yes As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED8_Input1 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_tIxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_tEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_EFHigh As System.Windows.Forms.CheckBox

    'Set to LED8 Config
    Private Sub Set_to_LED8()
        ' Bit 0 of LED8Conf1 is the enable flag, and zero selects No. Both radios are assigned so
        ' the pair always matches the bit, whatever was checked before.
        If (LED8Conf1 And 1) = 0 Then
            ' For example, LED8Conf1 = 6 has bit 0 clear, so No is selected here even though ILow
            ' and tILow are checked further down.
            ctrLED8No.Checked() = True
            ctrLED8Yes.Checked() = False
        Else
            ' Any odd LED8Conf1 value, such as 1 or 4097, lands in this branch and selects Yes.
            ctrLED8No.Checked() = False
            ctrLED8Yes.Checked() = True
        End If
        ' LED8Conf1 bits 1 to 14 (values 2 to 16384) drive the current and earth-fault stage
        ' boxes, in the same order LED1_to_Set and LED2_to_Set write them. Changing a value here
        ' without changing the writers would load a setting into the wrong box. For example,
        ' LED8Conf1 = 7 checks Yes, ILow and tILow and clears every other box in this group.
        If (LED8Conf1 And 2) <> 0 Then
            ' The And keeps one bit, so the result is either 0 or the mask itself. Testing it
            ' against zero therefore reads this bit alone, whatever the other bits hold.
            ctrLED8_ILow.Checked() = True
        Else
            ' Each box gets an explicit False in its Else branch. A box left checked by an earlier
            ' load or a click is cleared whenever its bit is off.
            ctrLED8_ILow.Checked() = False
        End If
        If (LED8Conf1 And 4) <> 0 Then
            ctrLED8_tILow.Checked() = True
        Else
            ctrLED8_tILow.Checked() = False
        End If
        If (LED8Conf1 And 8) <> 0 Then
            ctrLED8_IHigh.Checked() = True
        Else
            ctrLED8_IHigh.Checked() = False
        End If
        If (LED8Conf1 And 16) <> 0 Then
            ctrLED8_tIHigh.Checked() = True
        Else
            ctrLED8_tIHigh.Checked() = False
        End If
        If (LED8Conf1 And 32) <> 0 Then
            ctrLED8_IxHigh.Checked() = True
        Else
            ctrLED8_IxHigh.Checked() = False
        End If

        ' Bit 64 feeds the timed counterpart of the 32 stage. It matches the 64 that LED1_to_Set
        ' writes from ctrLED1_tIxHigh.
        If (LED8Conf1 And 64) <> 0 Then
            ctrLED8_tIxHigh.Checked() = True
        Else
            ctrLED8_tIxHigh.Checked() = False
        End If
        ' The earth-fault stages start at 128: EFLow 128, tEFLow 256, EFHigh 512. For example,
        ' LED8Conf1 = 384 checks only EFLow and tEFLow in this group and leaves No selected.
        If (LED8Conf1 And 128) <> 0 Then
            ctrLED8_EFLow.Checked() = True
        Else
            ctrLED8_EFLow.Checked() = False
        End If
        If (LED8Conf1 And 256) <> 0 Then
            ctrLED8_tEFLow.Checked() = True
        Else
            ctrLED8_tEFLow.Checked() = False
        End If
        If (LED8Conf1 And 512) <> 0 Then
            ctrLED8_EFHigh.Checked() = True
        Else
            ctrLED8_EFHigh.Checked() = False
        End If

        ' tEFHigh, EFxHigh and tEFxHigh continue the doubling at 1024, 2048 and 4096. The writers
        ' use the same values.
        If (LED8Conf1 And 1024) <> 0 Then
            ctrLED8_tEFHigh.Checked() = True
        Else
            ctrLED8_tEFHigh.Checked() = False
        End If
        If (LED8Conf1 And 2048) <> 0 Then
            ctrLED8_EFxHigh.Checked() = True
        Else
            ctrLED8_EFxHigh.Checked() = False
        End If
        If (LED8Conf1 And 4096) <> 0 Then
            ctrLED8_tEFxHigh.Checked() = True
        Else
            ctrLED8_tEFxHigh.Checked() = False
        End If
        ' tI2Low and tI2High sit at 8192 and 16384, after the earth-fault stages, not next to the
        ' other current stages.
        If (LED8Conf1 And 8192) <> 0 Then
            ctrLED8_tI2Low.Checked() = True
        Else
            ctrLED8_tI2Low.Checked() = False
        End If
        ' 16384 is the highest LED8Conf1 bit read here. A value with 32768 set changes no box.
        If (LED8Conf1 And 16384) <> 0 Then
            ctrLED8_tI2High.Checked() = True
        Else
            ctrLED8_tI2High.Checked() = False
        End If

        ' LED8Conf2 has no enable bit and numbers from 1. Inputs 1 to 4 sit at 1 to 8 and
        ' auxiliaries 1 to 4 at 16 to 128.
        If (LED8Conf2 And 1) <> 0 Then
            ' For example, LED8Conf2 = 1040 is 1024 + 16. Only Aux1 and CBFail end up checked, and
            ' every other box in this second group is cleared.
            ctrLED8_Input1.Checked() = True
        Else
            ctrLED8_Input1.Checked() = False
        End If
        If (LED8Conf2 And 2) <> 0 Then
            ctrLED8_Input2.Checked() = True
        Else
            ctrLED8_Input2.Checked() = False
        End If
        If (LED8Conf2 And 4) <> 0 Then
            ctrLED8_Input3.Checked() = True
        Else
            ctrLED8_Input3.Checked() = False
        End If
        If (LED8Conf2 And 8) <> 0 Then
            ctrLED8_Input4.Checked() = True
        Else
            ctrLED8_Input4.Checked() = False
        End If
        ' The Aux boxes start at 16, directly above the four input bits. Aux1 to Aux4 take 16, 32,
        ' 64 and 128.
        If (LED8Conf2 And 16) <> 0 Then
            ctrLED8_Aux1.Checked() = True
        Else
            ctrLED8_Aux1.Checked() = False
        End If
        If (LED8Conf2 And 32) <> 0 Then
            ctrLED8_Aux2.Checked() = True
        Else
            ctrLED8_Aux2.Checked() = False
        End If
        If (LED8Conf2 And 64) <> 0 Then
            ctrLED8_Aux3.Checked() = True
        Else
            ctrLED8_Aux3.Checked() = False
        End If
        If (LED8Conf2 And 128) <> 0 Then
            ctrLED8_Aux4.Checked() = True
        Else
            ctrLED8_Aux4.Checked() = False
        End If

        ' Bits 256 to 8192 of LED8Conf2 hold thermal overload alarm and trip, breaker failure,
        ' recloser run and block, and trip circuit alarm. Bits above 8192 have no box on this
        ' screen.
        If (LED8Conf2 And 256) <> 0 Then
            ' Thermal overload alarm is 256 and trip is 512, matching what LED1_to_Set and
            ' LED2_to_Set write into their Conf2 words.
            ctrLED8_ThmlOLAlrm.Checked() = True
        Else
            ctrLED8_ThmlOLAlrm.Checked() = False
        End If
        If (LED8Conf2 And 512) <> 0 Then
            ctrLED8_ThmlOLTrip.Checked() = True
        Else
            ctrLED8_ThmlOLTrip.Checked() = False
        End If
        If (LED8Conf2 And 1024) <> 0 Then
            ctrLED8_CBFail.Checked() = True
        Else
            ctrLED8_CBFail.Checked() = False
        End If
        ' Recloser run at 2048 and block at 4096 are separate bits, so both boxes can be checked
        ' at the same time.
        If (LED8Conf2 And 2048) <> 0 Then
            ctrLED8_RecloserRun.Checked() = True
        Else
            ctrLED8_RecloserRun.Checked() = False
        End If
        If (LED8Conf2 And 4096) <> 0 Then
            ctrLED8_RecloserBlock.Checked() = True
        Else
            ctrLED8_RecloserBlock.Checked() = False
        End If

        ' After this last step, every LED8 box named in this method reflects its bit in LED8Conf1
        ' or LED8Conf2.
        If (LED8Conf2 And 8192) <> 0 Then
            ctrLED8_TCSAlarm.Checked() = True
        Else
            ctrLED8_TCSAlarm.Checked() = False
        End If
    End Sub

    'Convert the LED Configs to bits
    Private Sub LED_to_Set()
        ' LED1 to LED4 are converted on every call, whatever the panel size.
        LED1_to_Set()
        ' LED1_to_Set and LED2_to_Set each write only their own LED's two config words. Neither
        ' reads the other's result.
        LED2_to_Set()
        LED3_to_Set()
        LED4_to_Set()
        ' LED5 to LED8 are converted only when BIGPANEL is 1. For any other value this method does
        ' not touch their config words, so they keep whatever they held before.
        If BIGPANEL = 1 Then
            ' Because LED8_to_Set runs only on this path, LED8 boxes changed on a panel where
            ' BIGPANEL is not 1 are not written back by this method.
            LED5_to_Set()
            LED6_to_Set()
            LED7_to_Set()
            LED8_to_Set()
        End If
    End Sub

    'LED#1 set
    Private Sub LED1_to_Set()
        'If you don't want LED#1
        If ctrLED1No.Checked() = True Then
            ' Each bit is set or cleared in place rather than rebuilding the word, so any bit with
            ' no box on this screen, such as 32768 in LED1Conf1, keeps its loaded value. Bit 0 is
            ' the enable flag with inverted sense: only the No radio is read, so any state where
            ' it is unchecked sets the bit.
            LED1Conf1 = LED1Conf1 And Not (1)
        Else
            ' Reached whenever ctrLED1No is unchecked. For example, LED1Conf1 = 0 becomes 1 here,
            ' while 1 with No checked becomes 0 in the branch above.
            LED1Conf1 = LED1Conf1 Or 1
        End If
        'If you want ILow
        If ctrLED1_ILow.Checked() = True Then
            ' For example, with only ILow and tIHigh checked and No unchecked, bits 1, 2 and 16
            ' are set and bits 4 to 16384 are cleared, so the low 15 bits of LED1Conf1 become 19.
            LED1Conf1 = LED1Conf1 Or 2
        Else
            ' Not (2) is a mask with every bit set except 2. The And clears only this bit and
            ' leaves the others alone, including the enable bit just written.
            LED1Conf1 = LED1Conf1 And Not (2)
        End If
        If ctrLED1_tILow.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 4
        Else
            LED1Conf1 = LED1Conf1 And Not (4)
        End If
        If ctrLED1_IHigh.Checked() = True Then
            ' IHigh owns 8. Set_to_LED8 reads the same value into ctrLED8_IHigh, so the two sides
            ' must keep this number in step.
            LED1Conf1 = LED1Conf1 Or 8
        Else
            LED1Conf1 = LED1Conf1 And Not (8)
        End If
        If ctrLED1_tIHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 16
        Else
            LED1Conf1 = LED1Conf1 And Not (16)
        End If

        If ctrLED1_IxHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 32
        Else
            LED1Conf1 = LED1Conf1 And Not (32)
        End If
        If ctrLED1_tIxHigh.Checked() = True Then
            ' The timed IxHigh box owns 64, one step above the 32 of its untimed stage. Each stage
            ' and its timed form sit on adjacent bits.
            LED1Conf1 = LED1Conf1 Or 64
        Else
            LED1Conf1 = LED1Conf1 And Not (64)
        End If
        If ctrLED1_EFLow.Checked() = True Then
            ' 128 starts the earth-fault stages in LED1Conf1. They run through 4096 in the same
            ' order that Set_to_LED8 reads them.
            LED1Conf1 = LED1Conf1 Or 128
        Else
            LED1Conf1 = LED1Conf1 And Not (128)
        End If
        If ctrLED1_tEFLow.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 256
        Else
            LED1Conf1 = LED1Conf1 And Not (256)
        End If
        If ctrLED1_EFHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 512
        Else
            LED1Conf1 = LED1Conf1 And Not (512)
        End If

        If ctrLED1_tEFHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 1024
        Else
            LED1Conf1 = LED1Conf1 And Not (1024)
        End If
        If ctrLED1_EFxHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 2048
        Else
            LED1Conf1 = LED1Conf1 And Not (2048)
        End If
        If ctrLED1_tEFxHigh.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 4096
        Else
            LED1Conf1 = LED1Conf1 And Not (4096)
        End If
        ' tI2Low and tI2High come last in LED1Conf1, at 8192 and 16384. Adding a new signal means
        ' choosing a free bit and updating the reader too.
        If ctrLED1_tI2Low.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 8192
        Else
            LED1Conf1 = LED1Conf1 And Not (8192)
        End If
        If ctrLED1_tI2High.Checked() = True Then
            LED1Conf1 = LED1Conf1 Or 16384
        Else
            LED1Conf1 = LED1Conf1 And Not (16384)
        End If

        ' LED1Conf2 uses the same bit values Set_to_LED8 reads from LED8Conf2. Any change to one
        ' side must be mirrored in the other.
        If ctrLED1_Input1.Checked() = True Then
            ' For example, with only Input1 and RecloserRun checked, bits 1 and 2048 are set and
            ' the others up to 8192 are cleared. The low 14 bits of LED1Conf2 become 2049.
            LED1Conf2 = LED1Conf2 Or 1
        Else
            LED1Conf2 = LED1Conf2 And Not (1)
        End If
        If ctrLED1_Input2.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 2
        Else
            LED1Conf2 = LED1Conf2 And Not (2)
        End If
        If ctrLED1_Input3.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 4
        Else
            LED1Conf2 = LED1Conf2 And Not (4)
        End If
        If ctrLED1_Input4.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 8
        Else
            LED1Conf2 = LED1Conf2 And Not (8)
        End If
        ' The Aux boxes take 16 to 128, just above the input bits. That keeps the eight digital
        ' signals in the low byte of LED1Conf2.
        If ctrLED1_Aux1.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 16
        Else
            LED1Conf2 = LED1Conf2 And Not (16)
        End If
        If ctrLED1_Aux2.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 32
        Else
            LED1Conf2 = LED1Conf2 And Not (32)
        End If
        If ctrLED1_Aux3.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 64
        Else
            LED1Conf2 = LED1Conf2 And Not (64)
        End If
        If ctrLED1_Aux4.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 128
        Else
            LED1Conf2 = LED1Conf2 And Not (128)
        End If

        ' Bits from 256 upward carry thermal overload, breaker failure, recloser and trip circuit
        ' signals. Each is patched in place like the bits below.
        If ctrLED1_ThmlOLAlrm.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 256
        Else
            LED1Conf2 = LED1Conf2 And Not (256)
        End If
        If ctrLED1_ThmlOLTrip.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 512
        Else
            LED1Conf2 = LED1Conf2 And Not (512)
        End If
        If ctrLED1_CBFail.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 1024
        Else
            LED1Conf2 = LED1Conf2 And Not (1024)
        End If
        If ctrLED1_RecloserRun.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 2048
        Else
            LED1Conf2 = LED1Conf2 And Not (2048)
        End If
        If ctrLED1_RecloserBlock.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 4096
        Else
            LED1Conf2 = LED1Conf2 And Not (4096)
        End If

        ' 8192 is the highest LED1Conf2 bit written here; higher bits keep their prior value.
        If ctrLED1_TCSAlarm.Checked() = True Then
            LED1Conf2 = LED1Conf2 Or 8192
        Else
            LED1Conf2 = LED1Conf2 And Not (8192)
        End If
    End Sub

    'LED#2 set
    Private Sub LED2_to_Set()
        'If you don't want LED#2
        If ctrLED2No.Checked() = True Then
            ' The layout is the same as in LED1_to_Set. LED2Conf1 bit 0 is set whenever ctrLED2No
            ' is unchecked.
            LED2Conf1 = LED2Conf1 And Not (1)
        Else
            ' LED2Conf1 is not reset to zero first. It keeps its loaded value and is patched one
            ' bit at a time, so bits above 16384 survive the call.
            LED2Conf1 = LED2Conf1 Or 1
        End If
        'If you want ILow
        If ctrLED2_ILow.Checked() = True Then
            ' For example, with No checked and only EFLow and tEFLow checked, bit 0 is cleared and
            ' just 128 and 256 are set among bits 0 to 14. That gives 384 there.
            LED2Conf1 = LED2Conf1 Or 2
        Else
            LED2Conf1 = LED2Conf1 And Not (2)
        End If
        If ctrLED2_tILow.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 4
        Else
            LED2Conf1 = LED2Conf1 And Not (4)
        End If
        If ctrLED2_IHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 8
        Else
            LED2Conf1 = LED2Conf1 And Not (8)
        End If
        If ctrLED2_tIHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 16
        Else
            LED2Conf1 = LED2Conf1 And Not (16)
        End If

        ' IxHigh and its timed form take 32 and 64 in LED2Conf1, the same values LED1_to_Set uses
        ' for LED1.
        If ctrLED2_IxHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 32
        Else
            LED2Conf1 = LED2Conf1 And Not (32)
        End If
        If ctrLED2_tIxHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 64
        Else
            LED2Conf1 = LED2Conf1 And Not (64)
        End If
        If ctrLED2_EFLow.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 128
        Else
            LED2Conf1 = LED2Conf1 And Not (128)
        End If
        If ctrLED2_tEFLow.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 256
        Else
            LED2Conf1 = LED2Conf1 And Not (256)
        End If
        If ctrLED2_EFHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 512
        Else
            LED2Conf1 = LED2Conf1 And Not (512)
        End If

        If ctrLED2_tEFHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 1024
        Else
            LED2Conf1 = LED2Conf1 And Not (1024)
        End If
        ' EFxHigh at 2048 and tEFxHigh at 4096 close the earth-fault range before the tI2 bits.
        If ctrLED2_EFxHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 2048
        Else
            LED2Conf1 = LED2Conf1 And Not (2048)
        End If
        If ctrLED2_tEFxHigh.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 4096
        Else
            LED2Conf1 = LED2Conf1 And Not (4096)
        End If
        If ctrLED2_tI2Low.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 8192
        Else
            LED2Conf1 = LED2Conf1 And Not (8192)
        End If
        If ctrLED2_tI2High.Checked() = True Then
            LED2Conf1 = LED2Conf1 Or 16384
        Else
            LED2Conf1 = LED2Conf1 And Not (16384)
        End If

        ' LED2Conf2 gets Input1 to Input4 at 1, 2, 4 and 8, the same values LED1Conf2 uses.
        If ctrLED2_Input1.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 1
        Else
            LED2Conf2 = LED2Conf2 And Not (1)
        End If
        If ctrLED2_Input2.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 2
        Else
            LED2Conf2 = LED2Conf2 And Not (2)
        End If
        If ctrLED2_Input3.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 4
        Else
            LED2Conf2 = LED2Conf2 And Not (4)
        End If
        If ctrLED2_Input4.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 8
        Else
            LED2Conf2 = LED2Conf2 And Not (8)
        End If
        ' The Aux boxes again fill 16 to 128. With the inputs, every bit of the low byte of
        ' LED2Conf2 is rewritten on each call.
        If ctrLED2_Aux1.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 16
        Else
            LED2Conf2 = LED2Conf2 And Not (16)
        End If
        If ctrLED2_Aux2.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 32
        Else
            LED2Conf2 = LED2Conf2 And Not (32)
        End If
        If ctrLED2_Aux3.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 64
        Else
            LED2Conf2 = LED2Conf2 And Not (64)
        End If
        If ctrLED2_Aux4.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 128
        Else
            LED2Conf2 = LED2Conf2 And Not (128)
        End If

        If ctrLED2_ThmlOLAlrm.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 256
        Else
            LED2Conf2 = LED2Conf2 And Not (256)
        End If
        If ctrLED2_ThmlOLTrip.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 512
        Else
            LED2Conf2 = LED2Conf2 And Not (512)
        End If
        ' Breaker failure is 1024 in LED2Conf2, as it is in LED1Conf2 and in the value Set_to_LED8
        ' reads.
        If ctrLED2_CBFail.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 1024
        Else
            LED2Conf2 = LED2Conf2 And Not (1024)
        End If
        If ctrLED2_RecloserRun.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 2048
        Else
            LED2Conf2 = LED2Conf2 And Not (2048)
        End If
        If ctrLED2_RecloserBlock.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 4096
        Else
            LED2Conf2 = LED2Conf2 And Not (4096)
        End If

        ' This is the last write in LED2_to_Set. LED_to_Set calls it on every pass, whatever
        ' BIGPANEL holds.
        If ctrLED2_TCSAlarm.Checked() = True Then
            LED2Conf2 = LED2Conf2 Or 8192
        Else
            LED2Conf2 = LED2Conf2 And Not (8192)
        End If
    End Sub

End Class
