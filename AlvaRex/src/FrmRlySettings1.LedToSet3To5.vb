' Copies the state of the check boxes for LEDs 3, 4 and 5 into pairs of bit-field variables, one
' pair per LED (LEDnConf1 and LEDnConf2). Each of the three methods goes through a fixed list of
' controls. For each control it ORs in a single-bit mask when the box is checked, or ANDs with the
' complement of that mask when it is not, so every bit it covers ends up matching the form. Bits
' outside the covered ranges are never touched and keep whatever the variables held before. The
' methods share no state with one another, so they can run in any order, and running one twice
' gives the same result.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds bits 0 to 14 of LED3Conf1 and bits 0 to 13 of LED3Conf2 from the LED 3 controls.
    ''' Each bit is written exactly once, so the order of the If blocks does not change the result.
    ''' Example: start from LED3Conf1 = &amp;H0, with ctrLED3No unchecked and only ctrLED3_ILow and
    ''' ctrLED3_tIHigh checked. The bits &amp;H1, &amp;H2 and &amp;H10 are set and the rest are
    ''' cleared, giving &amp;H13.
    ''' </summary>
    Private Sub LED3_to_Set()
        ' Bit 0 has the opposite polarity to every other bit here: it is cleared when the "No" box
        ' is checked and set when it is not. Copying this block as a template for a normal bit
        ' would invert that bit.
        If ctrLED3No.Checked Then
            ' The mask &HFFFFFFFFFFFFFFFEUL is Not &H1UL written out in full, so the AND clears
            ' only bit 0 and keeps bits 1 to 63.
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED3Conf1 = LED3Conf1 Or &H1UL
        End If
        ' From here on Conf1 uses the normal polarity: a checked box sets its bit and an unchecked
        ' one clears it. The bit position moves up by one per control, from ILow at bit 1 to
        ' tI2High at bit 14 (&H4000).
        If ctrLED3_ILow.Checked Then
            LED3Conf1 = LED3Conf1 Or &H2UL
        Else
            ' Each clearing mask is the bitwise complement of the setting mask just above it; here
            ' &HFFFFFFFFFFFFFFFDUL is Not &H2UL. Moving a control to another bit means editing
            ' both literals together, or the set and the clear would act on different bits.
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED3_tILow.Checked Then
            LED3Conf1 = LED3Conf1 Or &H4UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED3_IHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H8UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If ctrLED3_tIHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H10UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED3_IxHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H20UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED3_tIxHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H40UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED3_EFLow.Checked Then
            LED3Conf1 = LED3Conf1 Or &H80UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If ctrLED3_tEFLow.Checked Then
            LED3Conf1 = LED3Conf1 Or &H100UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED3_EFHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H200UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED3_tEFHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H400UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED3_EFxHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H800UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED3_tEFxHigh.Checked Then
            LED3Conf1 = LED3Conf1 Or &H1000UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        If ctrLED3_tI2Low.Checked Then
            LED3Conf1 = LED3Conf1 Or &H2000UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        ' tI2High is the last Conf1 bit written, so bits 15 and above of LED3Conf1 keep their
        ' previous value.
        If ctrLED3_tI2High.Checked Then
            LED3Conf1 = LED3Conf1 Or &H4000UL
        Else
            LED3Conf1 = LED3Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' A second variable starts here with its own numbering from bit 0. The literals &H1UL,
        ' &H2UL and so on repeat those used above, but they now land in LED3Conf2, not LED3Conf1.
        If ctrLED3_Input1.Checked Then
            LED3Conf2 = LED3Conf2 Or &H1UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If ctrLED3_Input2.Checked Then
            LED3Conf2 = LED3Conf2 Or &H2UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED3_Input3.Checked Then
            LED3Conf2 = LED3Conf2 Or &H4UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED3_Input4.Checked Then
            LED3Conf2 = LED3Conf2 Or &H8UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        ' Aux1 to Aux4 take bits 4 to 7 (&H10 to &H80), directly after the four inputs at bits 0
        ' to 3.
        If ctrLED3_Aux1.Checked Then
            LED3Conf2 = LED3Conf2 Or &H10UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED3_Aux2.Checked Then
            LED3Conf2 = LED3Conf2 Or &H20UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED3_Aux3.Checked Then
            LED3Conf2 = LED3Conf2 Or &H40UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED3_Aux4.Checked Then
            LED3Conf2 = LED3Conf2 Or &H80UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        ' The six remaining single-flag controls take bits 8 to 13 (&H100 to &H2000), in the order
        ' they appear.
        If ctrLED3_ThmlOLAlrm.Checked Then
            LED3Conf2 = LED3Conf2 Or &H100UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED3_ThmlOLTrip.Checked Then
            LED3Conf2 = LED3Conf2 Or &H200UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED3_CBFail.Checked Then
            LED3Conf2 = LED3Conf2 Or &H400UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED3_RecloserRun.Checked Then
            LED3Conf2 = LED3Conf2 Or &H800UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED3_RecloserBlock.Checked Then
            LED3Conf2 = LED3Conf2 Or &H1000UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' TCSAlarm at bit 13 is the highest LED3Conf2 bit written; bits 14 and up are left as they
        ' were.
        If ctrLED3_TCSAlarm.Checked Then
            LED3Conf2 = LED3Conf2 Or &H2000UL
        Else
            LED3Conf2 = LED3Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub

    ''' <summary>
    ''' Applies the same bit layout as LED3_to_Set to the LED 4 controls and LED4Conf1/LED4Conf2. A
    ''' given kind of control therefore maps to the same bit position for every LED, and a change to
    ''' the layout in one method has to be repeated in the other two to keep them aligned.
    ''' </summary>
    Private Sub LED4_to_Set()
        ' As for LED 3, bit 0 is set when ctrLED4No is unchecked and cleared when it is checked,
        ' the reverse of every other bit in this method.
        If ctrLED4No.Checked Then
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED4Conf1 = LED4Conf1 Or &H1UL
        End If
        If ctrLED4_ILow.Checked Then
            LED4Conf1 = LED4Conf1 Or &H2UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED4_tILow.Checked Then
            LED4Conf1 = LED4Conf1 Or &H4UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED4_IHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H8UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If ctrLED4_tIHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H10UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED4_IxHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H20UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED4_tIxHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H40UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED4_EFLow.Checked Then
            LED4Conf1 = LED4Conf1 Or &H80UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If ctrLED4_tEFLow.Checked Then
            LED4Conf1 = LED4Conf1 Or &H100UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED4_EFHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H200UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED4_tEFHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H400UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED4_EFxHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H800UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED4_tEFxHigh.Checked Then
            LED4Conf1 = LED4Conf1 Or &H1000UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' Example: with only ctrLED4_tI2Low checked of the two I2 boxes, bit 13 (&H2000) is set
        ' and bit 14 is cleared, so bits 13 and 14 of LED4Conf1 together read &H2000.
        If ctrLED4_tI2Low.Checked Then
            LED4Conf1 = LED4Conf1 Or &H2000UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        If ctrLED4_tI2High.Checked Then
            LED4Conf1 = LED4Conf1 Or &H4000UL
        Else
            LED4Conf1 = LED4Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' LED4Conf2 bit 0 is Input1. The constants repeat those used for LED4Conf1 but act on a
        ' separate variable.
        If ctrLED4_Input1.Checked Then
            LED4Conf2 = LED4Conf2 Or &H1UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If ctrLED4_Input2.Checked Then
            LED4Conf2 = LED4Conf2 Or &H2UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED4_Input3.Checked Then
            LED4Conf2 = LED4Conf2 Or &H4UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED4_Input4.Checked Then
            LED4Conf2 = LED4Conf2 Or &H8UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        If ctrLED4_Aux1.Checked Then
            LED4Conf2 = LED4Conf2 Or &H10UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED4_Aux2.Checked Then
            LED4Conf2 = LED4Conf2 Or &H20UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED4_Aux3.Checked Then
            LED4Conf2 = LED4Conf2 Or &H40UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED4_Aux4.Checked Then
            LED4Conf2 = LED4Conf2 Or &H80UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        If ctrLED4_ThmlOLAlrm.Checked Then
            LED4Conf2 = LED4Conf2 Or &H100UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED4_ThmlOLTrip.Checked Then
            LED4Conf2 = LED4Conf2 Or &H200UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED4_CBFail.Checked Then
            LED4Conf2 = LED4Conf2 Or &H400UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED4_RecloserRun.Checked Then
            LED4Conf2 = LED4Conf2 Or &H800UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED4_RecloserBlock.Checked Then
            LED4Conf2 = LED4Conf2 Or &H1000UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' After this block, bits 0 to 13 of LED4Conf2 mirror the fourteen controls from Input1 to
        ' TCSAlarm, in that order.
        If ctrLED4_TCSAlarm.Checked Then
            LED4Conf2 = LED4Conf2 Or &H2000UL
        Else
            LED4Conf2 = LED4Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the layout, reading the LED 5 controls into LED5Conf1 and LED5Conf2. The
    ''' result depends only on the current check states, plus any bits above 14 in LED5Conf1 and
    ''' above 13 in LED5Conf2, which pass through unchanged.
    ''' </summary>
    Private Sub LED5_to_Set()
        ' Inverted bit 0 again: checking ctrLED5No leaves bit 0 of LED5Conf1 at 0, and unchecking
        ' it gives 1.
        If ctrLED5No.Checked Then
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED5Conf1 = LED5Conf1 Or &H1UL
        End If
        If ctrLED5_ILow.Checked Then
            LED5Conf1 = LED5Conf1 Or &H2UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED5_tILow.Checked Then
            LED5Conf1 = LED5Conf1 Or &H4UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED5_IHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H8UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If ctrLED5_tIHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H10UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED5_IxHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H20UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED5_tIxHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H40UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED5_EFLow.Checked Then
            LED5Conf1 = LED5Conf1 Or &H80UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If ctrLED5_tEFLow.Checked Then
            LED5Conf1 = LED5Conf1 Or &H100UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED5_EFHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H200UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED5_tEFHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H400UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED5_EFxHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H800UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED5_tEFxHigh.Checked Then
            LED5Conf1 = LED5Conf1 Or &H1000UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        If ctrLED5_tI2Low.Checked Then
            LED5Conf1 = LED5Conf1 Or &H2000UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        If ctrLED5_tI2High.Checked Then
            LED5Conf1 = LED5Conf1 Or &H4000UL
        Else
            LED5Conf1 = LED5Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' Conf2 numbering restarts at bit 0 for Input1, independent of the fifteen bits already
        ' written to LED5Conf1.
        If ctrLED5_Input1.Checked Then
            LED5Conf2 = LED5Conf2 Or &H1UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If ctrLED5_Input2.Checked Then
            LED5Conf2 = LED5Conf2 Or &H2UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If ctrLED5_Input3.Checked Then
            LED5Conf2 = LED5Conf2 Or &H4UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If ctrLED5_Input4.Checked Then
            LED5Conf2 = LED5Conf2 Or &H8UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        If ctrLED5_Aux1.Checked Then
            LED5Conf2 = LED5Conf2 Or &H10UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If ctrLED5_Aux2.Checked Then
            LED5Conf2 = LED5Conf2 Or &H20UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If ctrLED5_Aux3.Checked Then
            LED5Conf2 = LED5Conf2 Or &H40UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If ctrLED5_Aux4.Checked Then
            LED5Conf2 = LED5Conf2 Or &H80UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        ' ThmlOLAlrm and ThmlOLTrip sit at bits 8 and 9 (&H100 and &H200), the same positions they
        ' hold in the LED 3 and LED 4 methods.
        If ctrLED5_ThmlOLAlrm.Checked Then
            LED5Conf2 = LED5Conf2 Or &H100UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If ctrLED5_ThmlOLTrip.Checked Then
            LED5Conf2 = LED5Conf2 Or &H200UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If ctrLED5_CBFail.Checked Then
            LED5Conf2 = LED5Conf2 Or &H400UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If ctrLED5_RecloserRun.Checked Then
            LED5Conf2 = LED5Conf2 Or &H800UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If ctrLED5_RecloserBlock.Checked Then
            LED5Conf2 = LED5Conf2 Or &H1000UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' Example: suppose LED5Conf2 was &HFFFF and, of the fourteen controls, only
        ' ctrLED5_TCSAlarm is checked. Bits 0 to 12 are cleared, bit 13 is set, and bits 14 and 15
        ' are kept, giving &HE000.
        If ctrLED5_TCSAlarm.Checked Then
            LED5Conf2 = LED5Conf2 Or &H2000UL
        Else
            LED5Conf2 = LED5Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub
End Class
