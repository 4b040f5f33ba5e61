' Translates the state of checkboxes on the relay settings form into bit flags for the sixth,
' seventh and eighth LED, one method per LED. Each method walks a fixed list of checkboxes. For
' each one it either ORs a single-bit value into a field or ANDs the field with the complement of
' that value, so exactly one bit changes per checkbox and every other bit keeps its earlier value.
' The first fifteen checkboxes map to bits 0 to 14 of the LEDnConf1 field, and the remaining
' fourteen map to bits 0 to 13 of LEDnConf2. The three methods touch separate fields, so they do
' not depend on each other and may run in any order; running one twice gives the same result as
' running it once.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FrmRlySettings1
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Packs the LED6 checkboxes into LED6Conf1 and LED6Conf2. The result depends on the prior
    ''' contents of both fields: only bits 0 to 14 of LED6Conf1 and bits 0 to 13 of LED6Conf2 are
    ''' rewritten, so any higher bits carry over unchanged. For example, suppose LED6Conf1 =
    ''' &amp;H0, ctrLED6No is unchecked, ctrLED6_ILow is checked and the rest of the first group is
    ''' unchecked; the field then ends as &amp;H3.
    ''' </summary>
    Private Sub LED6_to_Set()

        ' Bit 0 is the only inverted flag: it is cleared when ctrLED6No is checked and set when it
        ' is not, the opposite of every other checkbox in this method. The mask &HFFFFFFFFFFFFFFFE
        ' is the complement of &H1, so the AND keeps all other bits.
        If (ctrLED6No.Checked = True) Then
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED6Conf1 = LED6Conf1 Or &H1UL
        End If
        ' From here each checkbox owns the next bit up, doubling the value each time (&H2, &H4,
        ' &H8, ...). Each AND mask is the bitwise complement of the matching OR value; for
        ' example, &HFFFFFFFFFFFFFFFD clears only bit 1. Changing one of the pair without the
        ' other would make checking and unchecking hit different bits.
        If (ctrLED6_ILow.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H2UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED6_tILow.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H4UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED6_IHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H8UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED6_tIHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H10UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED6_IxHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H20UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED6_tIxHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H40UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        ' The bit positions continue unbroken through this group: ctrLED6_EFLow takes bit 7 (&H80)
        ' and ctrLED6_tEFxHigh ends at bit 12 (&H1000).
        If (ctrLED6_EFLow.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H80UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrLED6_tEFLow.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H100UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED6_EFHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H200UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED6_tEFHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H400UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED6_EFxHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H800UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED6_tEFxHigh.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H1000UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' The last two checkboxes of the first group take bits 13 and 14 (&H2000 and &H4000), the
        ' highest bits this method writes in LED6Conf1.
        If (ctrLED6_tI2Low.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H2000UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        If (ctrLED6_tI2High.Checked = True) Then
            LED6Conf1 = LED6Conf1 Or &H4000UL
        Else
            LED6Conf1 = LED6Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' The second field starts again from bit 0, so ctrLED6_Input1 uses the same value &H1 as
        ' ctrLED6No. It writes that bit to LED6Conf2, and in the normal sense: checked sets the
        ' bit. Bits 0 to 3 go to the four Input checkboxes and bits 4 to 7 to the four Aux
        ' checkboxes.
        If (ctrLED6_Input1.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H1UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrLED6_Input2.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H2UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED6_Input3.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H4UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED6_Input4.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H8UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED6_Aux1.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H10UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED6_Aux2.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H20UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED6_Aux3.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H40UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrLED6_Aux4.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H80UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        ' Bits 8 and 9 (&H100 and &H200) of LED6Conf2 follow the two ThmlOL checkboxes, with
        ' CBFail and the two Recloser checkboxes taking bits 10 to 12 after them.
        If (ctrLED6_ThmlOLAlrm.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H100UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED6_ThmlOLTrip.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H200UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED6_CBFail.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H400UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED6_RecloserRun.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H800UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED6_RecloserBlock.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H1000UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' Bit 13 (&H2000) is the highest bit written to LED6Conf2. If every checkbox of this group
        ' is checked and no higher bits were set beforehand, the field ends as &H3FFF.
        If (ctrLED6_TCSAlarm.Checked = True) Then
            LED6Conf2 = LED6Conf2 Or &H2000UL
        Else
            LED6Conf2 = LED6Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub
    ''' <summary>
    ''' Same layout as LED6_to_Set, applied to the LED7 checkboxes and the LED7Conf1 and LED7Conf2
    ''' fields. The bit positions match the LED6 method one for one, so any change to the layout has
    ''' to be made in all three methods to keep them consistent.
    ''' </summary>
    Private Sub LED7_to_Set()

        ' Again the inverted flag: ctrLED7No checked clears bit 0 of LED7Conf1, and unchecked sets
        ' it. With ctrLED7No checked and all other LED7 checkboxes unchecked, bits 0 to 14 all end
        ' at 0.
        If (ctrLED7No.Checked = True) Then
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED7Conf1 = LED7Conf1 Or &H1UL
        End If
        If (ctrLED7_ILow.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H2UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED7_tILow.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H4UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED7_IHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H8UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED7_tIHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H10UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED7_IxHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H20UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED7_tIxHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H40UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrLED7_EFLow.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H80UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrLED7_tEFLow.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H100UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED7_EFHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H200UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED7_tEFHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H400UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED7_EFxHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H800UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED7_tEFxHigh.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H1000UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' Bits 13 and 14 close the LED7Conf1 group. With ctrLED7No unchecked and all other
        ' checkboxes of this group checked, bits 0 to 14 all end at 1, giving &H7FFF in the low
        ' fifteen bits.
        If (ctrLED7_tI2Low.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H2000UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        If (ctrLED7_tI2High.Checked = True) Then
            LED7Conf1 = LED7Conf1 Or &H4000UL
        Else
            LED7Conf1 = LED7Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' LED7Conf2 is filled from bit 0 again, with no inverted flag in this group.
        If (ctrLED7_Input1.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H1UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrLED7_Input2.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H2UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED7_Input3.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H4UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED7_Input4.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H8UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED7_Aux1.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H10UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED7_Aux2.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H20UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED7_Aux3.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H40UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrLED7_Aux4.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H80UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrLED7_ThmlOLAlrm.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H100UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED7_ThmlOLTrip.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H200UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED7_CBFail.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H400UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED7_RecloserRun.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H800UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED7_RecloserBlock.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H1000UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' Bit 13 ends LED7Conf2; bits from 14 upward in that field are left exactly as they were
        ' before the call.
        If (ctrLED7_TCSAlarm.Checked = True) Then
            LED7Conf2 = LED7Conf2 Or &H2000UL
        Else
            LED7Conf2 = LED7Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub
    ''' <summary>
    ''' Third copy of the same mapping, for the LED8 checkboxes and the LED8Conf1 and LED8Conf2
    ''' fields. Because it only sets or clears individual bits, any higher bits already present in
    ''' those fields survive. The final values therefore reflect both the checkboxes and whatever
    ''' the fields held on entry.
    ''' </summary>
    Private Sub LED8_to_Set()

        ' ctrLED8No works inverted like its LED6 and LED7 counterparts. For example, take
        ' LED8Conf1 = &H8001 on entry, with ctrLED8No checked and only ctrLED8_IHigh checked
        ' besides it. The result is &H8008: bit 0 is cleared, bit 3 is set, and bit 15 lies
        ' outside the bits this method touches.
        If (ctrLED8No.Checked = True) Then
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFFEUL
        Else
            LED8Conf1 = LED8Conf1 Or &H1UL
        End If
        If (ctrLED8_ILow.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H2UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED8_tILow.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H4UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED8_IHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H8UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED8_tIHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H10UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED8_IxHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H20UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED8_tIxHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H40UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrLED8_EFLow.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H80UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrLED8_tEFLow.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H100UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED8_EFHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H200UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED8_tEFHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H400UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED8_EFxHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H800UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED8_tEFxHigh.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H1000UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFEFFFUL
        End If
        If (ctrLED8_tI2Low.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H2000UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFDFFFUL
        End If
        If (ctrLED8_tI2High.Checked = True) Then
            LED8Conf1 = LED8Conf1 Or &H4000UL
        Else
            LED8Conf1 = LED8Conf1 And &HFFFFFFFFFFFFBFFFUL
        End If
        ' Second group for LED8, again starting from bit 0 of LED8Conf2, with checked meaning set.
        If (ctrLED8_Input1.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H1UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrLED8_Input2.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H2UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrLED8_Input3.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H4UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrLED8_Input4.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H8UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrLED8_Aux1.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H10UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrLED8_Aux2.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H20UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrLED8_Aux3.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H40UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrLED8_Aux4.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H80UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrLED8_ThmlOLAlrm.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H100UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrLED8_ThmlOLTrip.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H200UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrLED8_CBFail.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H400UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrLED8_RecloserRun.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H800UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrLED8_RecloserBlock.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H1000UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFEFFFUL
        End If
        ' The final checkbox takes bit 13, matching the last bit in the LED6 and LED7 methods.
        If (ctrLED8_TCSAlarm.Checked = True) Then
            LED8Conf2 = LED8Conf2 Or &H2000UL
        Else
            LED8Conf2 = LED8Conf2 And &HFFFFFFFFFFFFDFFFUL
        End If
    End Sub
End Class
