' Copies the stored settings for LEDs 3 through 7 onto this form's check controls, with one method
' per LED. Each method decodes two bit-packed words, LEDnConf1 and LEDnConf2. In the first word,
' bit &H1 picks between a No and a Yes control, and the fourteen bits &H2 to &H4000 each drive one
' event checkbox; in the second word, the fourteen bits &H1 to &H2000 each drive another. Every
' control is assigned in both branches of its test, so a call replaces whatever the form showed
' before, and the methods can run in any order or be repeated. Each method reads only its own
' LED's two fields and writes only that LED's controls.
Option Strict Off
Option Explicit On

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form
#Region "Read Form Data"
    ''' <summary>
    ''' Decodes LED3Conf1 and LED3Conf2 into the LED 3 controls by testing one mask per control,
    ''' from the lowest bit upward. No test depends on an earlier one or on what the form showed
    ''' before. Bits above &amp;H4000 in the first word and above &amp;H2000 in the second are never
    ''' tested, so they change nothing on the form. Example: LED3Conf1 = &amp;H2A (32 + 8 + 2, bits
    ''' &amp;H20, &amp;H8 and &amp;H2) leaves bit &amp;H1 clear, so No is checked; ILow, IHigh and
    ''' IxHigh are checked, and every other first-word box is cleared.
    ''' </summary>
    Private Sub Set_to_LED3()
        
        '--- Normally OFF (0)
        If (LED3Conf1 And &H1UL) = 0UL Then
            ' A clear bit &H1 selects No and a set bit selects Yes. Both controls of the pair are
            ' written explicitly, so the pair ends with exactly one of them checked whatever state
            ' it had before.
            ctrLED3No.Checked = True
            ctrLED3Yes.Checked = False
        Else
            ctrLED3No.Checked = False
            ctrLED3Yes.Checked = True
        End If
        ' With Option Strict Off, the masked number can stand as the condition: a nonzero result
        ' counts as True and checks the box, and zero clears it. Under Option Strict On these
        ' implicit numeric-to-Boolean conditions would not compile unless they compared against
        ' 0UL, as the selector test above does.
        If (LED3Conf1 And &H2UL) Then
            ctrLED3_ILow.Checked = True
        Else
            ctrLED3_ILow.Checked = False
        End If
        If (LED3Conf1 And &H4UL) Then
            ctrLED3_tILow.Checked = True
        Else
            ctrLED3_tILow.Checked = False
        End If
        If (LED3Conf1 And &H8UL) Then
            ctrLED3_IHigh.Checked = True
        Else
            ctrLED3_IHigh.Checked = False
        End If
        If (LED3Conf1 And &H10UL) Then
            ctrLED3_tIHigh.Checked = True
        Else
            ctrLED3_tIHigh.Checked = False
        End If
        If (LED3Conf1 And &H20UL) Then
            ctrLED3_IxHigh.Checked = True
        Else
            ctrLED3_IxHigh.Checked = False
        End If
        If (LED3Conf1 And &H40UL) Then
            ctrLED3_tIxHigh.Checked = True
        Else
            ctrLED3_tIxHigh.Checked = False
        End If
        If (LED3Conf1 And &H80UL) Then
            ctrLED3_EFLow.Checked = True
        Else
            ctrLED3_EFLow.Checked = False
        End If
        If (LED3Conf1 And &H100UL) Then
            ctrLED3_tEFLow.Checked = True
        Else
            ctrLED3_tEFLow.Checked = False
        End If
        If (LED3Conf1 And &H200UL) Then
            ctrLED3_EFHigh.Checked = True
        Else
            ctrLED3_EFHigh.Checked = False
        End If
        If (LED3Conf1 And &H400UL) Then
            ctrLED3_tEFHigh.Checked = True
        Else
            ctrLED3_tEFHigh.Checked = False
        End If
        If (LED3Conf1 And &H800UL) Then
            ctrLED3_EFxHigh.Checked = True
        Else
            ctrLED3_EFxHigh.Checked = False
        End If
        If (LED3Conf1 And &H1000UL) Then
            ctrLED3_tEFxHigh.Checked = True
        Else
            ctrLED3_tEFxHigh.Checked = False
        End If
        If (LED3Conf1 And &H2000UL) Then
            ' From here on, the first word holds only t-prefixed I2 entries. Bits &H2000 and
            ' &H4000 have no untimed partners, unlike the paired bits from &H2 through &H1000.
            ctrLED3_tI2Low.Checked = True
        Else
            ctrLED3_tI2Low.Checked = False
        End If
        If (LED3Conf1 And &H4000UL) Then
            ctrLED3_tI2High.Checked = True
        Else
            ctrLED3_tI2High.Checked = False
        End If

        ' The second word starts again at &H1 and has no selector bit, so all fourteen bits from
        ' &H1 to &H2000 map straight to controls. Here &H1 means Input1, not the No/Yes choice it
        ' selects in the first word.
        If (LED3Conf2 And &H1UL) Then
            ctrLED3_Input1.Checked = True
        Else
            ctrLED3_Input1.Checked = False
        End If
        If (LED3Conf2 And &H2UL) Then
            ctrLED3_Input2.Checked = True
        Else
            ctrLED3_Input2.Checked = False
        End If
        If (LED3Conf2 And &H4UL) Then
            ctrLED3_Input3.Checked = True
        Else
            ctrLED3_Input3.Checked = False
        End If
        If (LED3Conf2 And &H8UL) Then
            ctrLED3_Input4.Checked = True
        Else
            ctrLED3_Input4.Checked = False
        End If
        If (LED3Conf2 And &H10UL) Then
            ' Bits &H10 through &H80 repeat the Input pattern one nibble higher: Aux1 to Aux4
            ' follow the same order as Input1 to Input4 at &H1 to &H8.
            ctrLED3_Aux1.Checked = True
        Else
            ctrLED3_Aux1.Checked = False
        End If
        If (LED3Conf2 And &H20UL) Then
            ctrLED3_Aux2.Checked = True
        Else
            ctrLED3_Aux2.Checked = False
        End If
        If (LED3Conf2 And &H40UL) Then
            ctrLED3_Aux3.Checked = True
        Else
            ctrLED3_Aux3.Checked = False
        End If
        If (LED3Conf2 And &H80UL) Then
            ctrLED3_Aux4.Checked = True
        Else
            ctrLED3_Aux4.Checked = False
        End If
        If (LED3Conf2 And &H100UL) Then
            ' Bits &H100 to &H2000 cover the six remaining single-bit flags. &H2000 is the highest
            ' bit this method reads from the second word.
            ctrLED3_ThmlOLAlrm.Checked = True
        Else
            ctrLED3_ThmlOLAlrm.Checked = False
        End If
        If (LED3Conf2 And &H200UL) Then
            ctrLED3_ThmlOLTrip.Checked = True
        Else
            ctrLED3_ThmlOLTrip.Checked = False
        End If
        If (LED3Conf2 And &H400UL) Then
            ctrLED3_CBFail.Checked = True
        Else
            ctrLED3_CBFail.Checked = False
        End If
        If (LED3Conf2 And &H800UL) Then
            ctrLED3_RecloserRun.Checked = True
        Else
            ctrLED3_RecloserRun.Checked = False
        End If
        If (LED3Conf2 And &H1000UL) Then
            ctrLED3_RecloserBlock.Checked = True
        Else
            ctrLED3_RecloserBlock.Checked = False
        End If
        If (LED3Conf2 And &H2000UL) Then
            ctrLED3_TCSAlarm.Checked = True
        Else
            ctrLED3_TCSAlarm.Checked = False
        End If

        End Sub
    ''' <summary>
    ''' Applies the same decoding as Set_to_LED3 to LED4Conf1, LED4Conf2 and the ctrLED4 controls. A
    ''' change to the bit layout has to be made in all five methods alike, or the LEDs will decode
    ''' the same value differently. Example: LED4Conf1 = &amp;H1 checks Yes and clears every event
    ''' box from ILow to tI2High.
    ''' </summary>
    Private Sub Set_to_LED4()
        
        '--- Normally OFF (0)
        If (LED4Conf1 And &H1UL) = 0UL Then
            ' The selector bit and the event bits are read independently. With LED4Conf1 = &H4000,
            ' bit &H1 is clear, so No is checked here even though tI2High is checked further down.
            ctrLED4No.Checked = True
            ctrLED4Yes.Checked = False
        Else
            ctrLED4No.Checked = False
            ctrLED4Yes.Checked = True
        End If
        If (LED4Conf1 And &H2UL) Then
            ctrLED4_ILow.Checked = True
        Else
            ctrLED4_ILow.Checked = False
        End If
        If (LED4Conf1 And &H4UL) Then
            ctrLED4_tILow.Checked = True
        Else
            ctrLED4_tILow.Checked = False
        End If
        If (LED4Conf1 And &H8UL) Then
            ctrLED4_IHigh.Checked = True
        Else
            ctrLED4_IHigh.Checked = False
        End If
        If (LED4Conf1 And &H10UL) Then
            ctrLED4_tIHigh.Checked = True
        Else
            ctrLED4_tIHigh.Checked = False
        End If
        If (LED4Conf1 And &H20UL) Then
            ctrLED4_IxHigh.Checked = True
        Else
            ctrLED4_IxHigh.Checked = False
        End If
        If (LED4Conf1 And &H40UL) Then
            ctrLED4_tIxHigh.Checked = True
        Else
            ctrLED4_tIxHigh.Checked = False
        End If
        If (LED4Conf1 And &H80UL) Then
            ctrLED4_EFLow.Checked = True
        Else
            ctrLED4_EFLow.Checked = False
        End If
        ' Example: LED4Conf1 = &H180 sets &H100 and &H80, so tEFLow and EFLow are both checked,
        ' and because bit &H1 is clear, No is checked as well.
        If (LED4Conf1 And &H100UL) Then
            ctrLED4_tEFLow.Checked = True
        Else
            ctrLED4_tEFLow.Checked = False
        End If
        If (LED4Conf1 And &H200UL) Then
            ctrLED4_EFHigh.Checked = True
        Else
            ctrLED4_EFHigh.Checked = False
        End If
        If (LED4Conf1 And &H400UL) Then
            ctrLED4_tEFHigh.Checked = True
        Else
            ctrLED4_tEFHigh.Checked = False
        End If
        If (LED4Conf1 And &H800UL) Then
            ctrLED4_EFxHigh.Checked = True
        Else
            ctrLED4_EFxHigh.Checked = False
        End If
        If (LED4Conf1 And &H1000UL) Then
            ctrLED4_tEFxHigh.Checked = True
        Else
            ctrLED4_tEFxHigh.Checked = False
        End If
        If (LED4Conf1 And &H2000UL) Then
            ctrLED4_tI2Low.Checked = True
        Else
            ctrLED4_tI2Low.Checked = False
        End If
        If (LED4Conf1 And &H4000UL) Then
            ctrLED4_tI2High.Checked = True
        Else
            ctrLED4_tI2High.Checked = False
        End If

        ' Example: LED4Conf2 = &HC01 (&H800 + &H400 + &H1) checks Input1, CBFail and RecloserRun
        ' and clears the other eleven second-word controls.
        If (LED4Conf2 And &H1UL) Then
            ctrLED4_Input1.Checked = True
        Else
            ctrLED4_Input1.Checked = False
        End If
        If (LED4Conf2 And &H2UL) Then
            ctrLED4_Input2.Checked = True
        Else
            ctrLED4_Input2.Checked = False
        End If
        If (LED4Conf2 And &H4UL) Then
            ctrLED4_Input3.Checked = True
        Else
            ctrLED4_Input3.Checked = False
        End If
        If (LED4Conf2 And &H8UL) Then
            ctrLED4_Input4.Checked = True
        Else
            ctrLED4_Input4.Checked = False
        End If
        If (LED4Conf2 And &H10UL) Then
            ctrLED4_Aux1.Checked = True
        Else
            ctrLED4_Aux1.Checked = False
        End If
        If (LED4Conf2 And &H20UL) Then
            ctrLED4_Aux2.Checked = True
        Else
            ctrLED4_Aux2.Checked = False
        End If
        If (LED4Conf2 And &H40UL) Then
            ctrLED4_Aux3.Checked = True
        Else
            ctrLED4_Aux3.Checked = False
        End If
        If (LED4Conf2 And &H80UL) Then
            ctrLED4_Aux4.Checked = True
        Else
            ctrLED4_Aux4.Checked = False
        End If
        If (LED4Conf2 And &H100UL) Then
            ctrLED4_ThmlOLAlrm.Checked = True
        Else
            ctrLED4_ThmlOLAlrm.Checked = False
        End If
        If (LED4Conf2 And &H200UL) Then
            ctrLED4_ThmlOLTrip.Checked = True
        Else
            ctrLED4_ThmlOLTrip.Checked = False
        End If
        If (LED4Conf2 And &H400UL) Then
            ctrLED4_CBFail.Checked = True
        Else
            ctrLED4_CBFail.Checked = False
        End If
        If (LED4Conf2 And &H800UL) Then
            ctrLED4_RecloserRun.Checked = True
        Else
            ctrLED4_RecloserRun.Checked = False
        End If
        If (LED4Conf2 And &H1000UL) Then
            ctrLED4_RecloserBlock.Checked = True
        Else
            ctrLED4_RecloserBlock.Checked = False
        End If
        If (LED4Conf2 And &H2000UL) Then
            ctrLED4_TCSAlarm.Checked = True
        Else
            ctrLED4_TCSAlarm.Checked = False
        End If

        End Sub
    ''' <summary>
    ''' Decodes LED5Conf1 and LED5Conf2 with the same mapping as the other LED methods. It reads no
    ''' other LED's fields, so it can be called on its own to refresh only the LED 5 controls.
    ''' </summary>
    Private Sub Set_to_LED5()
        
        '--- Normally OFF (0)
        If (LED5Conf1 And &H1UL) = 0UL Then
            ' Example: LED5Conf1 = &H7FFF sets all fifteen tested bits, so Yes is checked along
            ' with all fourteen event boxes. A value of zero instead checks No and clears every
            ' box.
            ctrLED5No.Checked = True
            ctrLED5Yes.Checked = False
        Else
            ctrLED5No.Checked = False
            ctrLED5Yes.Checked = True
        End If
        If (LED5Conf1 And &H2UL) Then
            ctrLED5_ILow.Checked = True
        Else
            ctrLED5_ILow.Checked = False
        End If
        If (LED5Conf1 And &H4UL) Then
            ctrLED5_tILow.Checked = True
        Else
            ctrLED5_tILow.Checked = False
        End If
        If (LED5Conf1 And &H8UL) Then
            ctrLED5_IHigh.Checked = True
        Else
            ctrLED5_IHigh.Checked = False
        End If
        If (LED5Conf1 And &H10UL) Then
            ctrLED5_tIHigh.Checked = True
        Else
            ctrLED5_tIHigh.Checked = False
        End If
        If (LED5Conf1 And &H20UL) Then
            ctrLED5_IxHigh.Checked = True
        Else
            ctrLED5_IxHigh.Checked = False
        End If
        If (LED5Conf1 And &H40UL) Then
            ctrLED5_tIxHigh.Checked = True
        Else
            ctrLED5_tIxHigh.Checked = False
        End If
        If (LED5Conf1 And &H80UL) Then
            ctrLED5_EFLow.Checked = True
        Else
            ctrLED5_EFLow.Checked = False
        End If
        ' Each test masks a single bit, so neighbouring flags never affect each other. LED5Conf1 =
        ' &H300 checks both tEFLow (&H100) and EFHigh (&H200) and leaves EFLow (&H80) cleared.
        If (LED5Conf1 And &H100UL) Then
            ctrLED5_tEFLow.Checked = True
        Else
            ctrLED5_tEFLow.Checked = False
        End If
        If (LED5Conf1 And &H200UL) Then
            ctrLED5_EFHigh.Checked = True
        Else
            ctrLED5_EFHigh.Checked = False
        End If
        If (LED5Conf1 And &H400UL) Then
            ctrLED5_tEFHigh.Checked = True
        Else
            ctrLED5_tEFHigh.Checked = False
        End If
        If (LED5Conf1 And &H800UL) Then
            ctrLED5_EFxHigh.Checked = True
        Else
            ctrLED5_EFxHigh.Checked = False
        End If
        If (LED5Conf1 And &H1000UL) Then
            ctrLED5_tEFxHigh.Checked = True
        Else
            ctrLED5_tEFxHigh.Checked = False
        End If
        If (LED5Conf1 And &H2000UL) Then
            ctrLED5_tI2Low.Checked = True
        Else
            ctrLED5_tI2Low.Checked = False
        End If
        If (LED5Conf1 And &H4000UL) Then
            ctrLED5_tI2High.Checked = True
        Else
            ctrLED5_tI2High.Checked = False
        End If

        ' LED5Conf2 = &H3FFF is the widest value that still changes something here. Bits &H4000
        ' and above fall outside every mask and have no effect on the form.
        If (LED5Conf2 And &H1UL) Then
            ctrLED5_Input1.Checked = True
        Else
            ctrLED5_Input1.Checked = False
        End If
        If (LED5Conf2 And &H2UL) Then
            ctrLED5_Input2.Checked = True
        Else
            ctrLED5_Input2.Checked = False
        End If
        If (LED5Conf2 And &H4UL) Then
            ctrLED5_Input3.Checked = True
        Else
            ctrLED5_Input3.Checked = False
        End If
        If (LED5Conf2 And &H8UL) Then
            ctrLED5_Input4.Checked = True
        Else
            ctrLED5_Input4.Checked = False
        End If
        If (LED5Conf2 And &H10UL) Then
            ctrLED5_Aux1.Checked = True
        Else
            ctrLED5_Aux1.Checked = False
        End If
        If (LED5Conf2 And &H20UL) Then
            ctrLED5_Aux2.Checked = True
        Else
            ctrLED5_Aux2.Checked = False
        End If
        If (LED5Conf2 And &H40UL) Then
            ctrLED5_Aux3.Checked = True
        Else
            ctrLED5_Aux3.Checked = False
        End If
        If (LED5Conf2 And &H80UL) Then
            ctrLED5_Aux4.Checked = True
        Else
            ctrLED5_Aux4.Checked = False
        End If
        If (LED5Conf2 And &H100UL) Then
            ctrLED5_ThmlOLAlrm.Checked = True
        Else
            ctrLED5_ThmlOLAlrm.Checked = False
        End If
        If (LED5Conf2 And &H200UL) Then
            ctrLED5_ThmlOLTrip.Checked = True
        Else
            ctrLED5_ThmlOLTrip.Checked = False
        End If
        If (LED5Conf2 And &H400UL) Then
            ctrLED5_CBFail.Checked = True
        Else
            ctrLED5_CBFail.Checked = False
        End If
        If (LED5Conf2 And &H800UL) Then
            ctrLED5_RecloserRun.Checked = True
        Else
            ctrLED5_RecloserRun.Checked = False
        End If
        If (LED5Conf2 And &H1000UL) Then
            ctrLED5_RecloserBlock.Checked = True
        Else
            ctrLED5_RecloserBlock.Checked = False
        End If
        If (LED5Conf2 And &H2000UL) Then
            ctrLED5_TCSAlarm.Checked = True
        Else
            ctrLED5_TCSAlarm.Checked = False
        End If

        End Sub
    ''' <summary>
    ''' Decodes LED6Conf1 and LED6Conf2 into the ctrLED6 controls with the same layout as the other
    ''' LED methods. Each If names its control in both branches, so renaming or replacing a control
    ''' means editing both assignments. The form must declare every ctrLED6 control referenced here
    ''' for the class to compile.
    ''' </summary>
    Private Sub Set_to_LED6()
        
        '--- Normally OFF (0)
        If (LED6Conf1 And &H1UL) = 0UL Then
            ctrLED6No.Checked = True
            ctrLED6Yes.Checked = False
        Else
            ctrLED6No.Checked = False
            ctrLED6Yes.Checked = True
        End If
        If (LED6Conf1 And &H2UL) Then
            ctrLED6_ILow.Checked = True
        Else
            ctrLED6_ILow.Checked = False
        End If
        If (LED6Conf1 And &H4UL) Then
            ctrLED6_tILow.Checked = True
        Else
            ctrLED6_tILow.Checked = False
        End If
        If (LED6Conf1 And &H8UL) Then
            ctrLED6_IHigh.Checked = True
        Else
            ctrLED6_IHigh.Checked = False
        End If
        If (LED6Conf1 And &H10UL) Then
            ctrLED6_tIHigh.Checked = True
        Else
            ctrLED6_tIHigh.Checked = False
        End If
        If (LED6Conf1 And &H20UL) Then
            ctrLED6_IxHigh.Checked = True
        Else
            ctrLED6_IxHigh.Checked = False
        End If
        If (LED6Conf1 And &H40UL) Then
            ctrLED6_tIxHigh.Checked = True
        Else
            ctrLED6_tIxHigh.Checked = False
        End If
        If (LED6Conf1 And &H80UL) Then
            ctrLED6_EFLow.Checked = True
        Else
            ctrLED6_EFLow.Checked = False
        End If
        If (LED6Conf1 And &H100UL) Then
            ctrLED6_tEFLow.Checked = True
        Else
            ctrLED6_tEFLow.Checked = False
        End If
        If (LED6Conf1 And &H200UL) Then
            ctrLED6_EFHigh.Checked = True
        Else
            ctrLED6_EFHigh.Checked = False
        End If
        If (LED6Conf1 And &H400UL) Then
            ctrLED6_tEFHigh.Checked = True
        Else
            ctrLED6_tEFHigh.Checked = False
        End If
        If (LED6Conf1 And &H800UL) Then
            ctrLED6_EFxHigh.Checked = True
        Else
            ctrLED6_EFxHigh.Checked = False
        End If
        If (LED6Conf1 And &H1000UL) Then
            ctrLED6_tEFxHigh.Checked = True
        Else
            ctrLED6_tEFxHigh.Checked = False
        End If
        ' Bits &H2000 and &H4000 drive tI2Low and tI2High for LED 6. LED6Conf1 = &H6000 checks
        ' both of them and, since bit &H1 is clear, also checks No.
        If (LED6Conf1 And &H2000UL) Then
            ctrLED6_tI2Low.Checked = True
        Else
            ctrLED6_tI2Low.Checked = False
        End If
        If (LED6Conf1 And &H4000UL) Then
            ctrLED6_tI2High.Checked = True
        Else
            ctrLED6_tI2High.Checked = False
        End If

        ' Example: LED6Conf2 = &H300 sets &H100 and &H200, so ThmlOLAlrm and ThmlOLTrip are both
        ' checked while all Input, Aux and later flag boxes are cleared.
        If (LED6Conf2 And &H1UL) Then
            ctrLED6_Input1.Checked = True
        Else
            ctrLED6_Input1.Checked = False
        End If
        If (LED6Conf2 And &H2UL) Then
            ctrLED6_Input2.Checked = True
        Else
            ctrLED6_Input2.Checked = False
        End If
        If (LED6Conf2 And &H4UL) Then
            ctrLED6_Input3.Checked = True
        Else
            ctrLED6_Input3.Checked = False
        End If
        If (LED6Conf2 And &H8UL) Then
            ctrLED6_Input4.Checked = True
        Else
            ctrLED6_Input4.Checked = False
        End If
        If (LED6Conf2 And &H10UL) Then
            ctrLED6_Aux1.Checked = True
        Else
            ctrLED6_Aux1.Checked = False
        End If
        If (LED6Conf2 And &H20UL) Then
            ctrLED6_Aux2.Checked = True
        Else
            ctrLED6_Aux2.Checked = False
        End If
        If (LED6Conf2 And &H40UL) Then
            ctrLED6_Aux3.Checked = True
        Else
            ctrLED6_Aux3.Checked = False
        End If
        If (LED6Conf2 And &H80UL) Then
            ctrLED6_Aux4.Checked = True
        Else
            ctrLED6_Aux4.Checked = False
        End If
        If (LED6Conf2 And &H100UL) Then
            ctrLED6_ThmlOLAlrm.Checked = True
        Else
            ctrLED6_ThmlOLAlrm.Checked = False
        End If
        If (LED6Conf2 And &H200UL) Then
            ctrLED6_ThmlOLTrip.Checked = True
        Else
            ctrLED6_ThmlOLTrip.Checked = False
        End If
        If (LED6Conf2 And &H400UL) Then
            ctrLED6_CBFail.Checked = True
        Else
            ctrLED6_CBFail.Checked = False
        End If
        If (LED6Conf2 And &H800UL) Then
            ctrLED6_RecloserRun.Checked = True
        Else
            ctrLED6_RecloserRun.Checked = False
        End If
        If (LED6Conf2 And &H1000UL) Then
            ctrLED6_RecloserBlock.Checked = True
        Else
            ctrLED6_RecloserBlock.Checked = False
        End If
        If (LED6Conf2 And &H2000UL) Then
            ctrLED6_TCSAlarm.Checked = True
        Else
            ctrLED6_TCSAlarm.Checked = False
        End If

        End Sub
    ''' <summary>
    ''' The last of the five decoders, for LED7Conf1, LED7Conf2 and the ctrLED7 controls, using the
    ''' same bit-to-control mapping as LEDs 3 to 6.
    ''' </summary>
    Private Sub Set_to_LED7()
        
        '--- Normally OFF (0)
        If (LED7Conf1 And &H1UL) = 0UL Then
            ' Example: LED7Conf1 = &H3 checks Yes and ILow, while &H2 alone checks No and ILow.
            ' The event boxes follow their own bits whatever the selector shows.
            ctrLED7No.Checked = True
            ctrLED7Yes.Checked = False
        Else
            ctrLED7No.Checked = False
            ctrLED7Yes.Checked = True
        End If
        If (LED7Conf1 And &H2UL) Then
            ctrLED7_ILow.Checked = True
        Else
            ctrLED7_ILow.Checked = False
        End If
        If (LED7Conf1 And &H4UL) Then
            ctrLED7_tILow.Checked = True
        Else
            ctrLED7_tILow.Checked = False
        End If
        If (LED7Conf1 And &H8UL) Then
            ctrLED7_IHigh.Checked = True
        Else
            ctrLED7_IHigh.Checked = False
        End If
        If (LED7Conf1 And &H10UL) Then
            ctrLED7_tIHigh.Checked = True
        Else
            ctrLED7_tIHigh.Checked = False
        End If
        If (LED7Conf1 And &H20UL) Then
            ctrLED7_IxHigh.Checked = True
        Else
            ctrLED7_IxHigh.Checked = False
        End If
        If (LED7Conf1 And &H40UL) Then
            ctrLED7_tIxHigh.Checked = True
        Else
            ctrLED7_tIxHigh.Checked = False
        End If
        If (LED7Conf1 And &H80UL) Then
            ctrLED7_EFLow.Checked = True
        Else
            ctrLED7_EFLow.Checked = False
        End If
        If (LED7Conf1 And &H100UL) Then
            ctrLED7_tEFLow.Checked = True
        Else
            ctrLED7_tEFLow.Checked = False
        End If
        If (LED7Conf1 And &H200UL) Then
            ctrLED7_EFHigh.Checked = True
        Else
            ctrLED7_EFHigh.Checked = False
        End If
        If (LED7Conf1 And &H400UL) Then
            ctrLED7_tEFHigh.Checked = True
        Else
            ctrLED7_tEFHigh.Checked = False
        End If
        If (LED7Conf1 And &H800UL) Then
            ctrLED7_EFxHigh.Checked = True
        Else
            ctrLED7_EFxHigh.Checked = False
        End If
        If (LED7Conf1 And &H1000UL) Then
            ctrLED7_tEFxHigh.Checked = True
        Else
            ctrLED7_tEFxHigh.Checked = False
        End If
        If (LED7Conf1 And &H2000UL) Then
            ctrLED7_tI2Low.Checked = True
        Else
            ctrLED7_tI2Low.Checked = False
        End If
        If (LED7Conf1 And &H4000UL) Then
            ctrLED7_tI2High.Checked = True
        Else
            ctrLED7_tI2High.Checked = False
        End If

        If (LED7Conf2 And &H1UL) Then
            ctrLED7_Input1.Checked = True
        Else
            ctrLED7_Input1.Checked = False
        End If
        If (LED7Conf2 And &H2UL) Then
            ctrLED7_Input2.Checked = True
        Else
            ctrLED7_Input2.Checked = False
        End If
        If (LED7Conf2 And &H4UL) Then
            ctrLED7_Input3.Checked = True
        Else
            ctrLED7_Input3.Checked = False
        End If
        If (LED7Conf2 And &H8UL) Then
            ctrLED7_Input4.Checked = True
        Else
            ctrLED7_Input4.Checked = False
        End If
        If (LED7Conf2 And &H10UL) Then
            ctrLED7_Aux1.Checked = True
        Else
            ctrLED7_Aux1.Checked = False
        End If
        If (LED7Conf2 And &H20UL) Then
            ctrLED7_Aux2.Checked = True
        Else
            ctrLED7_Aux2.Checked = False
        End If
        If (LED7Conf2 And &H40UL) Then
            ctrLED7_Aux3.Checked = True
        Else
            ctrLED7_Aux3.Checked = False
        End If
        If (LED7Conf2 And &H80UL) Then
            ctrLED7_Aux4.Checked = True
        Else
            ctrLED7_Aux4.Checked = False
        End If
        ' Example: LED7Conf2 = &H1000 checks only RecloserBlock. RecloserRun at &H800 stays
        ' cleared, because each bit is decoded separately.
        If (LED7Conf2 And &H100UL) Then
            ctrLED7_ThmlOLAlrm.Checked = True
        Else
            ctrLED7_ThmlOLAlrm.Checked = False
        End If
        If (LED7Conf2 And &H200UL) Then
            ctrLED7_ThmlOLTrip.Checked = True
        Else
            ctrLED7_ThmlOLTrip.Checked = False
        End If
        If (LED7Conf2 And &H400UL) Then
            ctrLED7_CBFail.Checked = True
        Else
            ctrLED7_CBFail.Checked = False
        End If
        If (LED7Conf2 And &H800UL) Then
            ctrLED7_RecloserRun.Checked = True
        Else
            ctrLED7_RecloserRun.Checked = False
        End If
        If (LED7Conf2 And &H1000UL) Then
            ctrLED7_RecloserBlock.Checked = True
        Else
            ctrLED7_RecloserBlock.Checked = False
        End If
        ' &H2000 is the last bit read for LED 7, matching the other four methods. Any higher bit
        ' in LED7Conf2 leaves the form unchanged.
        If (LED7Conf2 And &H2000UL) Then
            ctrLED7_TCSAlarm.Checked = True
        Else
            ctrLED7_TCSAlarm.Checked = False
        End If

        End Sub
#End Region
End Class
